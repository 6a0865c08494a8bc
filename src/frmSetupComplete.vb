' Rebuilds the Software\BRALENO key under HKEY_LOCAL_MACHINE from scratch when the completion form
' loads, then records the installation type in it. Finish closes the setup forms and opens quick
' start. Writing here needs write access to that hive.
Imports Microsoft.Win32

Public Class frmSetupComplete

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        frmInitialSetup.Close()
        frmQuickStart.Show()
        Me.Close()
    End Sub

    Private Sub frmSetupComplete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Delete the entry in the registry if it exists
        Dim regkey As RegistryKey
        regkey = Registry.LocalMachine.OpenSubKey("Software\BRALENO", False)
        If Not regkey Is Nothing Then
            regkey.Close()
            regkey = Registry.LocalMachine.OpenSubKey("Software", True)
            ' Deleting and then recreating the key clears any values left by an earlier setup.
            regkey.DeleteSubKey("BRALENO")
        Else
            regkey = Registry.LocalMachine.OpenSubKey("Software", True)
        End If
        ' The handle that CreateSubKey returns is closed at once, and the key is reopened writable
        ' below.
        regkey.CreateSubKey("BRALENO").Close()
        regkey.Close()

        regkey = Registry.LocalMachine.OpenSubKey("Software\BRALENO", True)
        If IsLAN Then
            ' This is a LAN installation
            regkey.SetValue("version", 1)
            regkey.SetValue("datalocation", strDataLocation)
        Else
            ' This is a single computer installation
            regkey.SetValue("version", 0)
        End If
        regkey.Close()

    End Sub
End Class
