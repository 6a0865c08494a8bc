Public Class frmCategories
    Private Sub Product_categoriesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Product_categoriesBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the text box's pending edit into the row first, or Update
        ' would not send it.
        Me.Validate()
        Me.Product_categoriesBindingSource.EndEdit()
        Me.Product_categoriesTableAdapter.Update(Me.DsLists.product_categories)

    End Sub

    Private Sub frmCategories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must be set before Fill, which connects using this string.
        Me.Product_categoriesTableAdapter.Connection.ConnectionString = strPartsConn
        Me.Product_categoriesTableAdapter.Fill(Me.DsLists.product_categories)

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub
End Class
