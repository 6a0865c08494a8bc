''' <summary>
''' Passes a nonblank part number to the default frmSearchList instance for an inventory search,
''' then closes.
''' </summary>
Public Class frmInventoryLookup

    Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click
        If txtPartNumber.Text <> "" Then
            My.Forms.frmSearchList.CallingWindow = "Inventory"
            My.Forms.frmSearchList.SearchPartNumber = txtPartNumber.Text
            My.Forms.frmSearchList.Show()
        End If

        ' Closes even on a blank entry, opening no search.
        Close()
    End Sub
End Class
