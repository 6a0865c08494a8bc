Module modSales

    Public Function GetNextInvoiceNumber()

        Dim intNextInvoice As Integer

        connPart.Open()
        sSQL = "SELECT next_invoice FROM system_numbers"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader

        If reader.HasRows Then
            reader.Read()
            intNextInvoice = reader.Item("next_invoice")
        Else
            intNextInvoice = 10001
        End If

        ' The reader must be closed before the UPDATE runs, because the shared connection allows
        ' only one open reader.
        reader.Close()

        ' The caller gets the value read from the table; only the incremented value is written
        ' back, so the stored counter always holds the next unused number.
        GetNextInvoiceNumber = intNextInvoice

        intNextInvoice = intNextInvoice + 1
        sSQL = "UPDATE system_numbers SET next_invoice = " & intNextInvoice
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        If cmd.ExecuteNonQuery() = 0 Then AddNumbersRow(intNextInvoice, 10001, 10001)
        connPart.Close()

    End Function

    Public Function GetNextPaymentNumber()

        Dim intNextPayment As Integer

        connPart.Open()
        sSQL = "SELECT next_payment FROM system_numbers"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader

        If reader.HasRows Then
            reader.Read()
            intNextPayment = reader.Item("next_payment")
        Else
            intNextPayment = 10001
        End If

        reader.Close()

        GetNextPaymentNumber = intNextPayment

        intNextPayment = intNextPayment + 1
        sSQL = "UPDATE system_numbers SET next_payment = " & intNextPayment
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        If cmd.ExecuteNonQuery() = 0 Then AddNumbersRow(10001, intNextPayment, 10001)
        connPart.Close()

    End Function

    Public Function GetNextPONumber()

        Dim intNextPO As Integer

        connPart.Open()
        sSQL = "SELECT next_po FROM system_numbers"
        cmd.Parameters.Clear()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader

        If reader.HasRows Then
            reader.Read()
            intNextPO = reader.Item("next_po")
        Else
            intNextPO = 10001
        End If

        reader.Close()

        GetNextPONumber = intNextPO

        sSQL = "UPDATE system_numbers SET next_po = ?"
        cmd.Parameters.AddWithValue("@next_po", intNextPO + 1)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        If cmd.ExecuteNonQuery() = 0 Then AddNumbersRow(10001, 10001, intNextPO + 1)
        cmd.Parameters.Clear()
        connPart.Close()

    End Function

    ''' <summary>
    ''' Makes the system_numbers row when a counter's UPDATE found none, on the open connPart; a
    ''' counter not yet used starts at 10001, as the readers above assume.
    ''' </summary>
    Private Sub AddNumbersRow(ByVal NextInvoice As Integer, ByVal NextPayment As Integer, ByVal NextPO As Integer)

        cmd.CommandText = "INSERT INTO system_numbers (next_invoice, next_payment, next_po) VALUES (?, ?, ?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@next_invoice", NextInvoice)
        cmd.Parameters.AddWithValue("@next_payment", NextPayment)
        cmd.Parameters.AddWithValue("@next_po", NextPO)
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()

    End Sub

    Public Function TrimDollar(DollarString As String) As Double

        Dim DollarAmount As Double
        Dim TrimmedString As String

        ' CDbl would throw on an empty string, so empty input returns 0 instead.
        If DollarString = "" Then
            Return 0
        End If

        If Trim(DollarString.Substring(0, 1)) = "$" Then
            TrimmedString = Trim(DollarString)
            TrimmedString = TrimmedString.Substring(1, TrimmedString.Length - 1)
        Else
            TrimmedString = Trim(DollarString)
        End If

        ' Non-numeric text throws InvalidCastException here.
        DollarAmount = CDbl(TrimmedString)

        ' Rounds to cents, e.g. "$19.999" becomes 20.
        DollarAmount = Math.Round(DollarAmount, 2)

        Return DollarAmount

    End Function

    ''' <summary>
    ''' Charges (positive) and payments or credits (negative) to a customer's account: the balance
    ''' changes by Amount, and the account line is what statements and the aged report read.
    ''' connPart must be open; cmd's parameters are cleared afterwards.
    ''' </summary>
    Public Sub PostToAccount(ByVal CustomerNumber As Integer, ByVal Period As Integer, ByVal TransactionType As String,
                             ByVal TransactionNumber As Integer, ByVal PONumber As String, ByVal TransactionDate As Date, ByVal Amount As Double)

        sSQL = "UPDATE customers SET current_balance = current_balance + @amount WHERE customer_id = @customer_id"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@amount", Amount)
        cmd.Parameters.AddWithValue("@customer_id", CustomerNumber)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        sSQL = "INSERT INTO customer_transaction_details (customer_id, period, transaction_type,"
        sSQL = sSQL & " transaction_number, po_number, transaction_date, amount)"
        sSQL = sSQL & " VALUES (@customer_id, @period, @transaction_type, @transaction_number, @po_number, @transaction_date, @amount)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@customer_id", CustomerNumber)
        cmd.Parameters.AddWithValue("@period", Period)
        cmd.Parameters.AddWithValue("@transaction_type", TransactionType)
        cmd.Parameters.AddWithValue("@transaction_number", TransactionNumber)
        cmd.Parameters.AddWithValue("@po_number", PONumber)
        cmd.Parameters.AddWithValue("@transaction_date", TransactionDate)
        cmd.Parameters.AddWithValue("@amount", Amount)
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()

    End Sub

    ''' <summary>
    ''' The customer's current balance as currency, or "" for an unknown customer. It opens and
    ''' closes connPart itself.
    ''' </summary>
    Public Function GetCustomerBalance(ByVal CustomerNumber As Integer) As String

        GetCustomerBalance = ""

        connPart.Open()
        sSQL = "SELECT current_balance FROM customers WHERE customer_id = @customer_id"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@customer_id", CustomerNumber)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
            reader.Read()
            GetCustomerBalance = CDbl(reader("current_balance")).ToString("C")
        End If
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

    End Function

    ''' <summary>
    ''' Fills an invoice report for one invoice: its lines (invoice_print), the company name, the
    ''' invoice message and the two tax names. The sales screen prints it; Reprint Invoices shows it.
    ''' </summary>
    Public Sub FillInvoice(ByVal Invoice As crInvoice, ByVal InvoiceNumber As Integer)

        Dim oleConnect As OleDb.OleDbConnection
        Dim oleAdapter As OleDb.OleDbDataAdapter
        Dim dsInvoice As New dsOrders

        oleConnect = New OleDb.OleDbConnection
        oleConnect.ConnectionString = strConn

        sSQL = "SELECT * FROM invoice_print WHERE invoice_number = ? ORDER BY ID"
        oleAdapter = New OleDb.OleDbDataAdapter(sSQL, oleConnect)
        oleAdapter.SelectCommand.Parameters.AddWithValue("@invoice_number", InvoiceNumber)
        dsInvoice.EnforceConstraints = False
        oleAdapter.Fill(dsInvoice, "invoice_print")
        oleConnect.Close()

        ' Formula texts are Crystal string literals, so each value is wrapped in single quotes.
        Invoice.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        Invoice.DataDefinition.FormulaFields("InvoiceMessage").Text = "'" & BlessSQL(InvoiceMessage) & "'"
        Invoice.DataDefinition.FormulaFields("Tax1Name").Text = "'" & BlessSQL(Tax1Print) & "'"
        Invoice.DataDefinition.FormulaFields("Tax2Name").Text = "'" & BlessSQL(Tax2Print) & "'"
        Invoice.SetDataSource(dsInvoice)

    End Sub

    ''' <summary>
    ''' What to order of a part whose available quantity is short of its minimum: the shortfall
    ''' rounded up to the product multiple (below 1, single units), or 0 when it isn't short. E.g.
    ''' minimum 10, available 3, multiple 4: 7 are short, so 8 are ordered.
    ''' </summary>
    Public Function OrderQuantity(ByVal Available As Integer, ByVal Minimum As Integer, ByVal Multiple As Integer) As Integer

        If Available >= Minimum Then
            Return 0
        End If
        If Multiple < 1 Then
            Multiple = 1
        End If
        Return ((Minimum - Available + Multiple - 1) \ Multiple) * Multiple

    End Function

End Module
