''' <summary>
''' Runs a first-run setup step: the chosen installation type sets the shared IsLAN flag and opens
''' the matching setup form. Cancel asks for confirmation before ending the application.
''' </summary>
Public Class frmInitialSetup
    Public SetupType As String

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Matching uses the exact combo text, so the load-time placeholder or any typed text falls
        ' through to Case Else.
        Select Case cmbInstallType.Text
            Case "Stand-Alone Installation"
                IsLAN = False
                frmSetupCompany.Show()
            Case "Network Installation - Server"
                IsLAN = True
                frmServerSetup.Show()
            Case "Network Installation - Workstation"
                IsLAN = True
                frmWorkstationSetup.Show()
            Case Else
                dgMessage.MessageType = "OK"
                dgMessage.MessageText = "Please select a valid installation type!"
                dgMessage.ShowDialog()
        End Select
    End Sub

    Private Sub frmInitialSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Activate()
        ' This placeholder matches no case, so clicking Next without choosing a type shows the
        ' warning.
        cmbInstallType.Text = "Please Select an Installation Type"
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        dgMessage.MessageText = "Are you sure you wish to cancel initial setup?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        ' Response is read after the modal dialog closes, and a value of 1 ends the whole
        ' application.
        If Response = 1 Then
            End
        End If
    End Sub
End Class
