''' <summary>
''' First-run step of a network workstation: points this computer at the server's database.
''' </summary>
Public Class frmWorkstationSetup

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If dlgFile.ShowDialog() = DialogResult.OK Then
            ' FileName is the full path of the chosen database file.
            txtDataLocation.Text = dlgFile.FileName
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        dgMessage.MessageText = "Are you sure you wish to cancel initial setup?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        ' End stops the whole program at once, without the usual closing of forms.
        If Response = 1 Then End
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Only an empty box is stopped; the path is not checked to exist.
        If txtDataLocation.Text = "" Then
            dgMessage.MessageText = "Please enter the location of the server's database"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        strDataLocation = txtDataLocation.Text
        ' The other forms open their connections with strConn, so a path of C:\Data\shop.mdb gives
        ' Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Data\shop.mdb.
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
        strConn += strDataLocation
        IsLAN = True

        frmSetupComplete.Show()
        Me.Close()
    End Sub

End Class
