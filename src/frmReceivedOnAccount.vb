Imports System.Data.OleDb

Public Class frmReceivedOnAccount

    Private Sub frmReceivedOnAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the parts connection before Fill, or the adapter uses its built-in connection.
        Me.CustomersTableAdapter.Connection.ConnectionString = strPartsConn
        Me.CustomersTableAdapter.Fill(Me.DsLists.customers)

        ' The date defaults to today and the payment type to the first entry; the balance is then
        ' shown for whatever customer the list starts on.
        dtPaymentDate.Value = Now
        cmbPaymentType.SelectedIndex = 0
        ShowBalance()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub cmbCustomer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomer.SelectedIndexChanged
        ShowBalance()
    End Sub

    Private Sub ShowBalance()
        ' CInt turns a missing selection, Nothing, into 0 before the lookup.
        txtBalance.Text = GetCustomerBalance(CInt(cmbCustomer.SelectedValue))
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click

        Dim intCustomer As Integer
        Dim intPeriod As Integer
        Dim intPayment As Integer
        Dim dblAmount As Double

        ' SelectedValue is Nothing when no customer is chosen, as when the customers table is
        ' empty.
        If cmbCustomer.SelectedValue Is Nothing Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Choose a Customer!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' TrimDollar takes a leading $ off, and would throw on text that is not a number.
        If Not IsNumeric(Trim(txtAmount.Text).TrimStart("$"c)) Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Enter the Amount of the Payment!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' The period comes from the chosen payment date, not today; 0 means no open period covers
        ' that date, e.g. a month already closed at month end.
        intPeriod = GetCurrentPeriod(dtPaymentDate.Value)
        If intPeriod = 0 Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "There is no Open Period for the Payment Date!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        intCustomer = CInt(cmbCustomer.SelectedValue)
        ' Converted only after the check above passes; e.g. $25.00 gives 25.
        dblAmount = TrimDollar(txtAmount.Text)
        ' The number is taken before connPart opens; the same number keys the payment row, the
        ' account posting, the daily summary row and the receipt.
        intPayment = GetNextPaymentNumber()

        connPart.Open()

        'Store the payment
        sSQL = "INSERT INTO payments (payment_number, period, payment_date, customer_id, amount_received)"
        sSQL = sSQL & " VALUES (@payment_number, @period, @payment_date, @customer_id, @amount_received)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@payment_number", intPayment)
        cmd.Parameters.AddWithValue("@period", intPeriod)
        ' .Date drops the time of day, so the stored payment date is midnight of the chosen day.
        cmd.Parameters.AddWithValue("@payment_date", dtPaymentDate.Value.Date)
        cmd.Parameters.AddWithValue("@customer_id", intCustomer)
        cmd.Parameters.AddWithValue("@amount_received", dblAmount)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        'Lower the customer's balance; payments are negative on the account
        PostToAccount(intCustomer, intPeriod, "Payment", intPayment, "", dtPaymentDate.Value.Date, -dblAmount)

        'Money taken for the cash drawer, by payment type
        sSQL = "INSERT INTO daily_summary (transaction_number, customer_id, transaction_type, payment_type, amount)"
        ' Unlike the account posting, the amount is stored positive; the payment type is the
        ' combo's text as shown.
        sSQL = sSQL & " VALUES (@transaction_number, @customer_id, 'Payment', @payment_type, @amount)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@transaction_number", intPayment)
        cmd.Parameters.AddWithValue("@customer_id", intCustomer)
        cmd.Parameters.AddWithValue("@payment_type", cmbPaymentType.Text)
        cmd.Parameters.AddWithValue("@amount", dblAmount)
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()

        ' The connection is closed before the receipt, which reads payment_print through its own
        ' connection.
        connPart.Close()

        PrintReceipt(intPayment)

        ' With the amount cleared, a second click fails the number check instead of entering the
        ' payment again; the balance reloads to show the payment.
        txtAmount.Text = ""
        ShowBalance()

    End Sub

    Private Sub PrintReceipt(ByVal PaymentNumber As Integer)

        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        Dim dsOrders As New dsOrders

        sSQL = "SELECT * FROM payment_print WHERE payment_number = ?"

        'Create an ADO.net connection for reading the report data
        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        ' The ? placeholder is bound by position to this value; EnforceConstraints off lets the
        ' view rows fill the typed table.
        oleAdapter.SelectCommand.Parameters.AddWithValue("@payment_number", PaymentNumber)
        dsOrders.EnforceConstraints = False
        oleAdapter.Fill(dsOrders, "payment_print")

        crReceipt.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

        crReceipt.SetDataSource(dsOrders)

        oleConnect.Close()

    End Sub
End Class
