Public NotInheritable Class splashStart

    Private Sub splashStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = My.Application.Info.Copyright
        Dim i As Integer
        ' The empty loop runs 100000 passes to add a short delay before Close.
        For i = 1 To 100000
        Next
        Me.Close()
    End Sub

End Class
