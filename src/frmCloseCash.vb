Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb

''' <summary>
''' Closes the cash drawer. The money taken since the last close (daily_summary) is totalled by
''' payment type, the user enters what was counted in the drawer and the cash paid out of it, and
''' the close is stored in drawer_process (counted, system, differences, payouts) and cash_drawer
''' (the system totals and the cash counted). The lines closed are then taken out of daily_summary.
''' </summary>
Public Class frmCloseCash
    Private dsSummary As dsUtility
    Private LastSummaryID As Integer
    Private SystemCash As Double
    Private SystemCheque As Double
    Private SystemCredit As Double
    Private SystemDebit As Double

    Private Sub frmCloseCash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpCloseDate.Value = Today
        Call LoadSummary()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the lines not yet closed into the report and totals them by the payment types of the
    ''' sales screen. Charge and Other lines are listed but are not money in the drawer.
    ''' </summary>
    Private Sub LoadSummary()
        Dim daSummary As OleDbDataAdapter
        Dim conn As OleDbConnection
        Dim rowSummary As dsUtility.daily_summary_detailRow

        sSQL = "SELECT * FROM daily_summary_detail ORDER BY ID"
        conn = New OleDbConnection()
        conn.ConnectionString = strConn
        dsSummary = New dsUtility
        dsSummary.EnforceConstraints = False
        daSummary = New OleDbDataAdapter(sSQL, conn)
        daSummary.Fill(dsSummary, "daily_summary_detail")
        conn.Close()

        SystemCash = 0
        SystemCheque = 0
        SystemCredit = 0
        SystemDebit = 0
        LastSummaryID = 0
        For Each rowSummary In dsSummary.daily_summary_detail
            Select Case rowSummary.payment_type
                Case "Cash"
                    SystemCash = SystemCash + rowSummary.amount
                Case "Cheque"
                    SystemCheque = SystemCheque + rowSummary.amount
                Case "Credit Card"
                    SystemCredit = SystemCredit + rowSummary.amount
                Case "Debit Card"
                    SystemDebit = SystemDebit + rowSummary.amount
            End Select
            ' Only the lines read here are closed, so a sale made meanwhile waits for the next close.
            If rowSummary.ID > LastSummaryID Then
                LastSummaryID = rowSummary.ID
            End If
        Next

        txtSystemCash.Text = Format(SystemCash, "0.00")
        txtSystemCheque.Text = Format(SystemCheque, "0.00")
        txtSystemCredit.Text = Format(SystemCredit, "0.00")
        txtSystemDebit.Text = Format(SystemDebit, "0.00")
        Call CalcDifferences()

        crDailySummary.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        crDailySummary.DataDefinition.FormulaFields("CloseDate").Text = "'" & Format(dtpCloseDate.Value, "MMM d, yyyy") & "'"
        crDailySummary.SetDataSource(dsSummary)
    End Sub

    ''' <summary>
    ''' A blank box counts as 0; "$" in front of the number is allowed.
    ''' </summary>
    Private Function IsAmount(ByVal Box As TextBox) As Boolean
        Return Trim(Box.Text) = "" OrElse IsNumeric(Replace(Trim(Box.Text), "$", ""))
    End Function

    Private Function Amount(ByVal Box As TextBox) As Double
        Return TrimDollar(Replace(Trim(Box.Text), "$", ""))
    End Function

    ''' <summary>
    ''' The payouts were taken out of the cash, so the cash counted plus the payouts should equal
    ''' the cash taken. A negative difference is money short.
    ''' </summary>
    Private Sub CalcDifferences()
        If Not (IsAmount(txtDrawerCash) And IsAmount(txtDrawerCheque) And IsAmount(txtDrawerCredit) _
                And IsAmount(txtDrawerDebit) And IsAmount(txtPayouts)) Then
            Exit Sub
        End If
        txtDiffCash.Text = Format(Amount(txtDrawerCash) + Amount(txtPayouts) - SystemCash, "0.00")
        txtDiffCheque.Text = Format(Amount(txtDrawerCheque) - SystemCheque, "0.00")
        txtDiffCredit.Text = Format(Amount(txtDrawerCredit) - SystemCredit, "0.00")
        txtDiffDebit.Text = Format(Amount(txtDrawerDebit) - SystemDebit, "0.00")
    End Sub

    Private Sub txtDrawer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDrawerCash.TextChanged, txtDrawerCheque.TextChanged, txtDrawerCredit.TextChanged, txtDrawerDebit.TextChanged, txtPayouts.TextChanged
        Call CalcDifferences()
    End Sub

    Private Sub btnCloseDrawer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseDrawer.Click
        Dim daProcess As OleDbDataAdapter
        Dim conn As OleDbConnection

        If Not (IsAmount(txtDrawerCash) And IsAmount(txtDrawerCheque) And IsAmount(txtDrawerCredit) _
                And IsAmount(txtDrawerDebit) And IsAmount(txtPayouts)) Then
            dgMessage.MessageText = "Please Enter the Counted Amounts and Payouts as Numbers!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        dgMessage.MessageText = "Close the Cash Drawer for " & Format(dtpCloseDate.Value, "MMM d, yyyy") & "?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        If Response <> 1 Then
            Exit Sub
        End If

        Call CalcDifferences()

        connPart.Open()
        sSQL = "INSERT INTO drawer_process (close_date, drawer_cash, drawer_cheque, drawer_credit, drawer_debit,"
        sSQL = sSQL & " system_cash, system_cheque, system_credit, system_debit,"
        sSQL = sSQL & " diff_cash, diff_cheque, diff_credit, diff_debit, payouts) VALUES ("
        sSQL = sSQL & "@CloseDate, @DrawerCash, @DrawerCheque, @DrawerCredit, @DrawerDebit,"
        sSQL = sSQL & " @SystemCash, @SystemCheque, @SystemCredit, @SystemDebit,"
        sSQL = sSQL & " @DiffCash, @DiffCheque, @DiffCredit, @DiffDebit, @Payouts)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@CloseDate", dtpCloseDate.Value.Date)
        cmd.Parameters.AddWithValue("@DrawerCash", Amount(txtDrawerCash))
        cmd.Parameters.AddWithValue("@DrawerCheque", Amount(txtDrawerCheque))
        cmd.Parameters.AddWithValue("@DrawerCredit", Amount(txtDrawerCredit))
        cmd.Parameters.AddWithValue("@DrawerDebit", Amount(txtDrawerDebit))
        cmd.Parameters.AddWithValue("@SystemCash", SystemCash)
        cmd.Parameters.AddWithValue("@SystemCheque", SystemCheque)
        cmd.Parameters.AddWithValue("@SystemCredit", SystemCredit)
        cmd.Parameters.AddWithValue("@SystemDebit", SystemDebit)
        cmd.Parameters.AddWithValue("@DiffCash", CDbl(txtDiffCash.Text))
        cmd.Parameters.AddWithValue("@DiffCheque", CDbl(txtDiffCheque.Text))
        cmd.Parameters.AddWithValue("@DiffCredit", CDbl(txtDiffCredit.Text))
        cmd.Parameters.AddWithValue("@DiffDebit", CDbl(txtDiffDebit.Text))
        cmd.Parameters.AddWithValue("@Payouts", Amount(txtPayouts))
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        ' The day's totals by type, with the cash counted at the close.
        sSQL = "INSERT INTO cash_drawer (close_date, cash_total, cheque_total, credit_card_total, debit_card_total,"
        sSQL = sSQL & " closing_cash) VALUES (@CloseDate, @CashTotal, @ChequeTotal, @CreditTotal, @DebitTotal, @ClosingCash)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@CloseDate", dtpCloseDate.Value.Date)
        cmd.Parameters.AddWithValue("@CashTotal", SystemCash)
        cmd.Parameters.AddWithValue("@ChequeTotal", SystemCheque)
        cmd.Parameters.AddWithValue("@CreditTotal", SystemCredit)
        cmd.Parameters.AddWithValue("@DebitTotal", SystemDebit)
        cmd.Parameters.AddWithValue("@ClosingCash", Amount(txtDrawerCash))
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()

        sSQL = "DELETE FROM daily_summary WHERE ID <= @LastID"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@LastID", LastSummaryID)
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        connPart.Close()

        ' The report keeps the lines just closed and adds the drawer count.
        sSQL = "SELECT * FROM drawer_process WHERE ID = (SELECT MAX(ID) FROM drawer_process)"
        conn = New OleDbConnection()
        conn.ConnectionString = strConn
        daProcess = New OleDbDataAdapter(sSQL, conn)
        daProcess.Fill(dsSummary, "drawer_process")
        conn.Close()
        crDailySummary.DataDefinition.FormulaFields("CloseDate").Text = "'" & Format(dtpCloseDate.Value, "MMM d, yyyy") & "'"
        crDailySummary.SetDataSource(dsSummary)

        btnCloseDrawer.Enabled = False
        dgMessage.MessageText = "Cash Drawer Closed!"
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()
    End Sub
End Class
