Imports Microsoft.Win32

''' <summary>
''' File > Activate Software: checks the key typed with CheckLicense and stores a valid one as
''' licensekey.
''' </summary>
Public Class frmRegistration

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim blnValid As Boolean
        Dim regkey As RegistryKey

        ' CheckLicense throws on a key that is too short or not numeric, which counts as invalid.
        Try
            blnValid = CheckLicense(Trim(txtLicenseKey.Text))
        Catch ex As Exception
            blnValid = False
        End Try

        If Not blnValid Then
            dgMessage.MessageText = "The licence key is not valid for " & CompName & "!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        regkey = Registry.LocalMachine.CreateSubKey("Software\BRALENO")
        regkey.SetValue("licensekey", Trim(txtLicenseKey.Text))
        strLicense = Trim(txtLicenseKey.Text)
        IsDemo = False
        frmMain.Text = "BRALENO"

        dgMessage.MessageText = "Thank you! BRALENO is now activated."
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
