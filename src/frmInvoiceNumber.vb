''' <summary>
''' Collects the starting invoice, payment and PO numbers during initial setup and saves them as the
''' single row of system_numbers before moving to the completion form. btnNext_Click checks each box
''' in turn, replaces the table contents through connPart and the shared cmd, then shows
''' frmSetupComplete only if that succeeds. Cancel and the validation errors both report through the
''' shared dgMessage dialog.
''' </summary>
Public Class frmInvoiceNumber
#Region "Event Handlers"

    ''' <summary>
    ''' Processes the clicking of the cancel button. Exits the program.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        dgMessage.MessageText = "Are you sure you wish to cancel initial setup?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        ' End stops the whole application, not just this form, and only runs when the shared
        ' Response is 1 after the dialog closes.
        If Response = 1 Then End
    End Sub

    ''' <summary>
    ''' Processes the clicking of the next button. Opens the next setup form.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            Dim intInvoice As Integer
            Dim intPayment As Integer
            Dim intPO As Integer
            ' CInt throws on empty or non-numeric text, which reaches the outer Catch; "12.6"
            ' becomes 13.
            intInvoice = CInt(txtInvoice.Text)
            ' Only zero is rejected here, so negative numbers pass.
            If intInvoice = 0 Then
                dgMessage.MessageText = "Please Enter a Valid Invoice Number!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
                Exit Sub
            End If
            intPayment = CInt(txtPayment.Text)
            If intPayment = 0 Then
                dgMessage.MessageText = "Please Enter a Valid Payment Number!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
                Exit Sub
            End If
            intPO = CInt(txtPO.Text)
            If intPO = 0 Then
                dgMessage.MessageText = "Please Enter a Valid PO Number!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
                Exit Sub
            End If
            connPart.Open()
            Dim trans As IDbTransaction = connPart.BeginTransaction()
            Try
                ' Clearing the table first leaves exactly one row of next numbers.
                sSQL = "DELETE FROM system_numbers"
                cmd.CommandText = sSQL
                cmd.CommandType = CommandType.Text
                cmd.Connection = connPart
                cmd.Transaction = trans
                cmd.ExecuteNonQuery()
                sSQL = "INSERT INTO system_numbers (next_invoice, next_payment, next_po) VALUES (" & intInvoice & "," & intPayment & "," & intPO & ")"
                cmd.CommandText = sSQL
                cmd.CommandType = CommandType.Text
                cmd.Connection = connPart
                cmd.ExecuteNonQuery()
                trans.Commit()
            Catch
                trans.Rollback()
                ' Rethrowing sends the failure to the outer Catch, which closes the connection.
                Throw
            Finally
                ' Detaches the shared cmd from the finished transaction before it is reused.
                cmd.Transaction = Nothing
            End Try
            connPart.Close()
        Catch ex As Exception
            ' The DELETE and INSERT run in one transaction; this form stays open so the
            ' user can retry.
            If connPart.State = ConnectionState.Open Then connPart.Close()
            dgMessage.MessageText = "Please Enter a Valid Number!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End Try
        frmSetupComplete.Show()
        Me.Close()
    End Sub
#End Region
End Class
