Public Class frmCategories
    Private Sub Product_categoriesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Product_categoriesBindingNavigatorSaveItem.Click
        ' ValidateChildren (Mono's Validate does nothing) and EndEdit push the text box's pending
        ' edit into the row first, or Update would not send it.
        Me.ValidateChildren()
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

    Private Sub Product_categoriesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Product_categoriesBindingSource.ListChanged
        ' Add New must show the new blank row; Mono's BindingSource stays on the old one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Product_categoriesBindingSource(e.NewIndex), DataRowView).IsNew Then Product_categoriesBindingSource.Position = e.NewIndex
    End Sub
End Class
