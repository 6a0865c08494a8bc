''' <summary>
''' Records a deposit of money taken in the closed cash drawers: date, payment type and amount,
''' under the open period of the deposit date.
''' </summary>
Public Class frmDeposits

    Private Sub frmDeposits_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Today has no time part, and the save also uses .Date.
        dtpDepositDate.Value = Today
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim iPeriod As Integer
        Dim strAmount As String

        ' Empty text means no type was chosen or typed.
        If cmbDepositType.Text = "" Then
            dgMessage.MessageText = "Please Select a Deposit Type!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' Outer spaces and every "$" are removed before the check; " $120.50 ", for example,
        ' becomes "120.50", which passes.
        strAmount = Replace(Trim(txtAmount.Text), "$", "")
        If Not IsNumeric(strAmount) Then
            dgMessage.MessageText = "Please Enter the Deposit Amount!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' GetCurrentPeriod opens and closes connPart itself, so it runs before connPart is opened.
        iPeriod = GetCurrentPeriod(dtpDepositDate.Value)
        If iPeriod = 0 Then
            dgMessage.MessageText = "There is no Open Period for this Deposit Date!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        connPart.Open()
        sSQL = "INSERT INTO deposits (deposit_date, deposit_type, deposit_amount, period)"
        sSQL = sSQL & " VALUES (@DepositDate, @DepositType, @DepositAmount, @Period)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@DepositDate", dtpDepositDate.Value.Date)
        cmd.Parameters.AddWithValue("@DepositType", cmbDepositType.Text)
        ' TrimDollar receives the cleaned string that already passed IsNumeric.
        cmd.Parameters.AddWithValue("@DepositAmount", TrimDollar(strAmount))
        cmd.Parameters.AddWithValue("@Period", iPeriod)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()
        ' The parameters are cleared so the shared cmd carries none into its next use.
        cmd.Parameters.Clear()
        connPart.Close()

        dgMessage.MessageText = "Deposit Saved!"
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()
        ' Type and amount are cleared for the next deposit, but the date stays, so several
        ' deposits for one day can be entered in a row.
        cmbDepositType.SelectedIndex = -1
        txtAmount.Text = ""
    End Sub
End Class
