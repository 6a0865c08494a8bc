''' <summary>
''' Closes this window whenever its btnDone button is clicked, with nothing else handled here.
''' </summary>
Public Class frmImportErrors

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Close()
    End Sub

End Class
