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
        cmd.ExecuteNonQuery()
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
        cmd.ExecuteNonQuery()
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
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        connPart.Close()

    End Function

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

End Module
