' Rebuilds the customer_aged_report table and shows it in a Crystal report when the form loads.
' Load empties the table and collects every customer_id. It then calls CreateCustomerAging once
' per customer, and PrintReport fills a dataset from the rebuilt table and binds it to
' crAgedReport. All methods share connPart, cmd, reader and sSQL. Each method opens connPart and
' closes it before returning, so they must run one after another and never while the connection is
' already open.
Imports System.Data.OleDb

Public Class frmCustomerAging

    Private Sub frmCustomerAging_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim intCount As Integer
        Dim intCustNum As Object
        ' Starts with room for two entries; the loop keeps one spare slot past the last filled
        ' index, and the trim after the loop removes it.
        Dim intCustomers(1) As Integer

        connPart.Open()

        'Clear the Customer Aged Report Table
        sSQL = "DELETE FROM customer_aged_report"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        'Get customer numbers from the Customers table and add them to the array
        intCount = 0
        sSQL = "SELECT customer_id FROM customers"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        If reader.HasRows Then
            Do While reader.Read
                intCustomers(intCount) = reader.Item(0)
                intCount = intCount + 1
                ' After each read the array has one unused slot at index intCount, e.g. after
                ' three customers its upper bound is 3 with slots 0 to 2 filled.
                ReDim Preserve intCustomers(intCount)
            Loop
        End If
        connPart.Close()

        ' Drops the spare slot, so three customers give upper bound 2. With no customers intCount
        ' is 0 and the bound becomes -1, an empty array, so no aging rows are built and the report
        ' prints from the emptied table.
        ReDim Preserve intCustomers(intCount - 1)

        For Each intCustNum In intCustomers
            CreateCustomerAging(intCustNum)
        Next

        PrintReport()
        
    End Sub

    ''' <summary>
    ''' Reads the rebuilt table through a separate OleDbConnection built from strConn; Fill opens
    ''' and closes that connection itself, so connPart takes no part in the fill.
    ''' </summary>
    Private Sub PrintReport()

        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        Dim dsOrders As New dsOrders

        'Open the local database connection
        connPart.Open()

        'Get the aged report records
        sSQL = "SELECT * FROM customer_aged_report ORDER BY customer_id"

        'Create an ADO.net connection for reading the report data
        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        'Create the adapter that will go and get all of the records based on the query clause passed into the adapter.
        'Then, open and fill the dataset with the aged report information
        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        ' Turns off constraint checking so the rows loaded into the typed dsOrders table are not
        ' checked against its constraints.
        dsOrders.EnforceConstraints = False
        oleAdapter.Fill(dsOrders, "customer_aged_report")

        ' The company name is wrapped in single quotes so the formula field holds a string
        ' literal.
        crAgedReport.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

        crAgedReport.SetDataSource(dsOrders)

        connPart.Close()
        oleConnect.Close()

    End Sub

    ''' <summary>
    ''' Returns the ID of the periods row whose period_end is the last day of PeriodDate's month, or
    ''' 0 when there is no such row; the function has no declared type, so the caller's Integer
    ''' receives it by conversion.
    ''' </summary>
    Private Function GetAgedPeriod(ByVal PeriodDate As Date)

        Dim dtmPeriod As Date
        Dim lngPeriod As Object

        connPart.Open()

        ' Moves the date to its month end, e.g. the 15th of a 30-day month becomes the 30th, so
        ' any day in a month matches that month's period row.
        dtmPeriod = New Date(PeriodDate.Year, PeriodDate.Month, Date.DaysInMonth(PeriodDate.Year, PeriodDate.Month))

        sSQL = "SELECT * FROM periods WHERE period_end = #" & Format(dtmPeriod, "yyyy-MM-dd") & "#"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        If reader.HasRows Then
            reader.Read()
            lngPeriod = reader.Item("ID")
        Else
            lngPeriod = 0
        End If
        reader.Close()
        connPart.Close()

        GetAgedPeriod = lngPeriod

    End Function

    ''' <summary>
    ''' Builds one aging row for a customer. The previous period's bucket balances are carried over
    ''' and the current period's invoice and payment sums are added to the current bucket. A row is
    ''' inserted only when the customer's current_balance is nonzero.
    ''' </summary>
    Private Sub CreateCustomerAging(ByVal CustomerNumber As Integer)

        Dim dbl30 As Double
        Dim dbl60 As Double
        Dim dbl90 As Double
        Dim dblOver90 As Double
        Dim dblTotalInvoices As Double
        Dim dblTotalPayments As Double
        Dim dblCurrent As Double
        Dim dblTotal As Double
        ' Evaluated before connPart.Open below, which matters because GetAgedPeriod opens and
        ' closes connPart itself, and opening an already open connection throws.
        Dim intAgedPeriod As Integer = GetAgedPeriod(Now)
        Dim intShowCustomer As Integer
        Dim strCustomerName As String = ""

        connPart.Open()

        'Get the Customer name and Current balance
        sSQL = "SELECT * FROM customers WHERE customer_id = " & CustomerNumber
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        If reader.HasRows Then
            reader.Read()
            strCustomerName = reader.Item("name")
            ' A customer with no matching row keeps intShowCustomer at 0 and gets no report row.
            If reader.Item("current_balance") <> 0 Then
                intShowCustomer = 1
            Else
                intShowCustomer = 0
            End If
        End If

        reader.Close()

        'Get the Customers Beginning balances for the aged period minus one
        sSQL = "SELECT * FROM customer_transaction_headers WHERE customer_id = " & CustomerNumber
        ' Treats the period ID minus one as the previous period; when no current period was found
        ' this asks for period -1, and a missing row leaves every bucket at 0.
        sSQL = sSQL & " AND period = " & intAgedPeriod - 1
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        If reader.HasRows Then
            reader.Read()
            dblCurrent = reader.Item("days_0_30")
            dbl30 = reader.Item("days_30_60")
            dbl60 = reader.Item("days_60_90")
            dbl90 = reader.Item("days_90_plus")
        Else
            dblCurrent = 0
            dbl30 = 0
            dbl60 = 0
            dbl90 = 0
        End If
        reader.Close()

        'Get the Customer Total Invoices for the aged period
        sSQL = "SELECT SUM(amount) AS total_amount"
        sSQL = sSQL & " FROM customer_transaction_details"
        sSQL = sSQL & " WHERE customer_id = " & CustomerNumber
        sSQL = sSQL & " AND (transaction_type = 'Invoice' OR transaction_type = 'Debit Memo')"
        sSQL = sSQL & " AND period = " & intAgedPeriod
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        ' SUM over no matching rows still returns one row with a NULL total, which the IsDBNull
        ' check turns into 0.
        If reader.HasRows Then
            reader.Read()
            If IsDBNull(reader.Item("total_amount")) Then
                dblTotalInvoices = 0
            Else
                dblTotalInvoices = reader.Item("total_amount")
            End If
        End If
        reader.Close()

        'Get the Customer Total Payments for the aged period
        sSQL = "SELECT SUM(amount) AS total_amount"
        sSQL = sSQL & " FROM customer_transaction_details"
        sSQL = sSQL & " WHERE customer_id = " & CustomerNumber
        sSQL = sSQL & " AND (transaction_type = 'Payment' OR transaction_type = 'Credit Memo')"
        sSQL = sSQL & " AND period = " & intAgedPeriod
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        If reader.HasRows Then
            reader.Read()
            If IsDBNull(reader.Item("total_amount")) Then
                dblTotalPayments = 0
            Else
                dblTotalPayments = reader.Item("total_amount")
            End If
        End If
        reader.Close()

        connPart.Close()
        connPart.Open()

        ' Both sums are added as stored, e.g. a carried current of 100 with invoices 50 and
        ' payments -30 gives 120; with 20, 10 and 5 in the older buckets the total is 155.
        dblCurrent = dblCurrent + dblTotalInvoices + dblTotalPayments
        dblTotal = dblCurrent + dbl30 + dbl60 + dbl90

        'add one record to the customer_aged_report table that has all current balances in one field.

        If intShowCustomer = 1 Then
            ' The Double values are concatenated in their default string form, and the name is
            ' passed through BlessSQL inside single quotes.
            sSQL = "INSERT INTO customer_aged_report (customer_id, customer_name, current_amount,"
            sSQL = sSQL & " days_30, days_60, days_90, customer_total) VALUES ( "
            sSQL = sSQL & CustomerNumber & ", "
            sSQL = sSQL & "'" & BlessSQL(strCustomerName) & "',"
            sSQL = sSQL & dblCurrent & ", "
            sSQL = sSQL & dbl30 & ", "
            sSQL = sSQL & dbl60 & ", "
            sSQL = sSQL & dbl90 & ", "
            sSQL = sSQL & dblTotal & ")"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
        End If

        connPart.Close()

    End Sub

End Class
