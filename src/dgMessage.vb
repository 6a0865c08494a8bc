''' <summary>
''' The shared modal message box. Callers set MessageType ("OK", "YesNo" or "Startup") and
''' MessageText, call ShowDialog, then read the global Response: 1 for Yes or OK, 0 for No.
''' </summary>
Public Class dgMessage

    Public MessageType As String
    Public MessageText As String

    ''' <summary>
    ''' The default instance is reused, so the text and buttons are set each time it is shown.
    ''' </summary>
    Private Sub dgMessage_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        lblMessage.Text = MessageText
        Response = 0
        btnOK.Visible = (MessageType <> "YesNo")
        btnYes.Visible = (MessageType = "YesNo")
        btnNo.Visible = (MessageType = "YesNo")
        ' A start-up message must stay above the splash screen.
        Me.TopMost = (MessageType = "Startup")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnYes.Click
        Response = 1
        Me.Close()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Response = 0
        Me.Close()
    End Sub
End Class
