Public Class frmVendors

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()

    End Sub

    Private Sub VendorsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsBindingNavigatorSaveItem.Click

        Try
            ' Commit the pending text box edit into the current row first, or Update misses it
            ' (ValidateChildren: Mono's Validate does nothing).
            Me.ValidateChildren()
            Me.VendorsBindingSource.EndEdit()
            Me.VendorsTableAdapter.Update(Me.DsLists.vendors)
        Catch ex As Exception
            MsgBox("Update Failed!")
        End Try

    End Sub

    Private Sub frmVendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the parts connection before Fill, or the adapter uses its built-in connection.
        Me.VendorsTableAdapter.Connection.ConnectionString = modCommon.strPartsConn
        Me.VendorsTableAdapter.Fill(Me.DsLists.vendors)
    End Sub

    Private Sub VendorsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VendorsBindingSource.ListChanged
        ' Add New must show the new blank row; Mono's BindingSource stays on the old one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(VendorsBindingSource(e.NewIndex), DataRowView).IsNew Then VendorsBindingSource.Position = e.NewIndex
    End Sub
End Class
