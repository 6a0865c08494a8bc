Public Class frmPriceCategories

    Private Sub frmPriceCategories_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must precede Fill, which opens this connection.
        Me.Price_categoriesTableAdapter.Connection.ConnectionString = strPartsConn
        Me.Price_categoriesTableAdapter.Fill(Me.DsLists.price_categories)

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()

    End Sub

    Private Sub Price_categoriesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Price_categoriesBindingNavigatorSaveItem.Click
        ' Commits the pending text box edit to the row first, or Update would skip it
        ' (ValidateChildren: Mono's Validate does nothing).
        Me.ValidateChildren()
        Me.Price_categoriesBindingSource.EndEdit()
        Me.Price_categoriesTableAdapter.Update(Me.DsLists.price_categories)

    End Sub

    Private Sub Price_categoriesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Price_categoriesBindingSource.ListChanged
        ' Add New must show the new blank row; Mono's BindingSource stays on the old one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Price_categoriesBindingSource(e.NewIndex), DataRowView).IsNew Then Price_categoriesBindingSource.Position = e.NewIndex
    End Sub
End Class
