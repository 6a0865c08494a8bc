Imports Microsoft.Win32

''' <summary>
''' The database location of a LAN install: shows the stored datalocation, and stores the chosen
''' file in the registry and the connection strings.
''' </summary>
Public Class frmNetSetting

    Private Sub frmNetSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rkDefault As RegistryKey
        ' Opened read-only; when the key does not exist the box stays empty, and GetValue gives an
        ' empty string when the value is missing.
        rkDefault = Registry.LocalMachine.OpenSubKey("Software\BRALENO", False)
        If Not rkDefault Is Nothing Then
            txtDataLocation.Text = rkDefault.GetValue("datalocation", "")
        End If
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If dlgFile.ShowDialog() = DialogResult.OK Then
            txtDataLocation.Text = dlgFile.FileName
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim rkDefault As RegistryKey
        ' Only an empty box is refused; any other text is stored as it stands.
        If txtDataLocation.Text = "" Then
            dgMessage.MessageText = "Please enter the location of the server's database"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' CreateSubKey opens the key for writing, or creates it first if it is absent.
        rkDefault = Registry.LocalMachine.CreateSubKey("Software\BRALENO")
        rkDefault.SetValue("datalocation", txtDataLocation.Text)

        strDataLocation = txtDataLocation.Text
        ' The chosen file becomes the Jet 4.0 data source for the report string, the parts string
        ' and all four shared connections, so every later open uses it.
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDataLocation
        strPartsConn = strConn
        ' An open connection's ConnectionString cannot be changed, so connPart is closed first.
        If connPart.State = ConnectionState.Open Then connPart.Close()
        connPart.ConnectionString = strConn
        connInsert.ConnectionString = strConn
        connUpdate.ConnectionString = strConn
        connHistory.ConnectionString = strConn
        Me.Close()
    End Sub

End Class
