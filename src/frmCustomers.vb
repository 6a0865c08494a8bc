Public Class frmCustomers

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()

    End Sub

    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click

        Try
            ' Commit the pending text box edit into the current row first, or Update misses it
            ' (ValidateChildren: Mono's Validate does nothing).
            Me.ValidateChildren()
            Me.CustomersBindingSource.EndEdit()
            Me.CustomersTableAdapter.Update(Me.DsLists.customers)
        Catch ex As Exception
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Update Failed!"
            dgMessage.ShowDialog()
        End Try

    End Sub

    Private Sub frmCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the parts connection before Fill, or the adapters use their built-in connection.
        Me.Price_categoriesTableAdapter.Connection.ConnectionString = strPartsConn
        Me.Price_categoriesTableAdapter.Fill(Me.DsLists.price_categories)
        Me.CustomersTableAdapter.Connection.ConnectionString = strPartsConn
        Me.CustomersTableAdapter.Fill(Me.DsLists.customers)
    End Sub

    Private Sub CustomersBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CustomersBindingSource.ListChanged
        ' Add New must show the new blank row; Mono's BindingSource stays on the old one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(CustomersBindingSource(e.NewIndex), DataRowView).IsNew Then
            NewCustomer(CType(CustomersBindingSource(e.NewIndex), DataRowView))
            CustomersBindingSource.Position = e.NewIndex
            CustomersBindingSource.ResetBindings(False)
        End If
    End Sub

    Private Sub NewCustomer(ByVal Customer As DataRowView)
        ' The other screens read every column of a customer, so a new one starts with empty text,
        ' zero amounts, the first price category, discount level A and the next customer number.
        For Each col As DataColumn In DsLists.customers.Columns
            If col.ColumnName <> "ID" Then
                If col.DataType Is GetType(String) Then
                    Customer(col.ColumnName) = ""
                Else
                    Customer(col.ColumnName) = 0
                End If
            End If
        Next
        If DsLists.price_categories.Count > 0 Then
            Customer("price_category") = DsLists.price_categories(0).ID
        End If
        Customer("discount_basis") = "A"

        ' The new row is not in the table yet: an empty table's maximum counts as 0, so the first
        ' customer gets number 1.
        Dim maxID As Object = DsLists.customers.Compute("MAX(customer_id)", "")
        Customer("customer_id") = IIf(IsDBNull(maxID), 0, maxID) + 1
    End Sub
End Class
