Public Class frmServerSetup
#Region " Event Handlers "

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim strFolder As String
        ' The dialog result is ignored; on Cancel, SelectedPath keeps its previous value, which
        ' still replaces the typed text.
        dlgFolder.ShowDialog()
        strFolder = dlgFolder.SelectedPath
        txtDataLocation.Text = strFolder
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        dgMessage.MessageText = "Are you sure you wish to cancel initial setup?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        If Response = 1 Then End
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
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
        strDestination = txtDataLocation.Text & "\braleno.srs"
        ' This is set before the copy, so if FileCopy throws, strConn and IsLAN keep their earlier
        ' values.
        strDataLocation = strDestination
        FileCopy(strSource, strDestination)
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
        strConn += strDestination
        IsLAN = True

        frmSetupCompany.Show()
        Me.Close()
    End Sub
#End Region

End Class
