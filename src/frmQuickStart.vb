''' <summary>
''' Shows Help\QuickStart.txt, which ships beside the program.
''' </summary>
Public Class frmQuickStart

    Private Sub frmQuickStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Built from the program's own folder, so it does not depend on the current directory.
        txtText.Text = IO.File.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "Help", "QuickStart.txt"))
        ' Caret at the start, nothing selected.
        txtText.Select(0, 0)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
