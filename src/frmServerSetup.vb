Public Class frmServerSetup
#Region " Event Handlers "

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' On Cancel the typed text is kept.
        If dlgFolder.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        txtDataLocation.Text = dlgFolder.SelectedPath
    End Sub

    ''' <summary>
    ''' Asks for confirmation with a Yes/No message before abandoning setup.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        dgMessage.MessageText = "Are you sure you wish to cancel initial setup?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        ' Response is read after the modal dialog closes, and End stops the whole application at
        ' once, not just this form.
        If Response = 1 Then End
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Only an empty box is rejected here; a missing or unwritable folder is caught below when
        ' the copy fails.
        If txtDataLocation.Text = "" Then
            dgMessage.MessageText = "Please enter a valid location for data storage"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        Dim strSource As String
        Dim strDestination As String

        strSource = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData)
        ' On a typical install this gives C:\ProgramData\braleno\braleno.srs.
        strSource &= "\braleno\braleno.srs"
        ' For example, D:\Data becomes D:\Data\braleno.srs.
        strDestination = txtDataLocation.Text & "\braleno.srs"
        Try
            ' Any exception from the copy, including a missing source file, shows the same message
            ' and leaves the shared values unchanged.
            FileCopy(strSource, strDestination)
        Catch
            dgMessage.MessageText = "Please enter a valid location for data storage"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End Try
        ' This is set only after the copy succeeds.
        strDataLocation = strDestination
        ' Points the Jet OLE DB provider at the copied file, e.g. Data Source=D:\Data\braleno.srs.
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
        strConn += strDestination
        IsLAN = True

        ' The shared values are all assigned before the company setup form is shown, and only then
        ' does this form close.
        frmSetupCompany.Show()
        Me.Close()
    End Sub
#End Region

End Class
