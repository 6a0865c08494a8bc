''' <summary>
''' Shows Help\Manual.txt, which ships beside the program.
''' </summary>
Public Class frmManual

    Private Sub frmManual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read from the program's own folder, not the current directory.
        txtText.Text = IO.File.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "Help", "Manual.txt"))
        ' Leaves the caret at the start with nothing selected.
        txtText.Select(0, 0)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
