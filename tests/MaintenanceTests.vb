''' <summary>
''' The BindingNavigator maintenance screens and the TableAdapters under them.
''' </summary>
Public Class MaintenanceTests

    <Fact>
    Public Sub VendorsLoadAddAndEdit()
        NewDatabase()
        ' Acme comes first, so it is the record the text boxes bind to when the form loads.
        Exec("INSERT INTO vendors (name, city) VALUES ('Acme', 'Regina')")
        Exec("INSERT INTO vendors (name, city) VALUES ('Bolt', 'Moose Jaw')")
        Dim f As New frmVendors
        f.Show() : Application.DoEvents()
        Assert.Equal(2, f.DsLists.vendors.Count)
        Assert.Equal("Acme", f.NameTextBox.Text)

        ' Add New clears the bound boxes, and Save writes the new vendor through the TableAdapter.
        f.BindingNavigatorAddNewItem.PerformClick() : Application.DoEvents()
        Assert.Equal("", f.NameTextBox.Text)
        f.NameTextBox.Text = "Cog Co"
        f.CityTextBox.Text = "Estevan"
        f.VendorsBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Assert.Equal("Estevan", Scalar("SELECT city FROM vendors WHERE name = 'Cog Co'"))

        ' Moving back to position 0 binds Acme again, so the edit and save change the row with ID
        ' 1.
        f.VendorsBindingSource.Position = 0 : Application.DoEvents()
        f.NameTextBox.Text = "Acme Ltd"
        f.VendorsBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Assert.Equal("Acme Ltd", Scalar("SELECT name FROM vendors WHERE ID = 1"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ProductCategoryAdded()
        NewDatabase()
        Exec("INSERT INTO product_categories (description) VALUES ('Filters')")
        Dim f As New frmCategories
        f.Show() : Application.DoEvents()
        Assert.Equal(1, f.DsLists.product_categories.Count)
        f.BindingNavigatorAddNewItem.PerformClick() : Application.DoEvents()
        f.DescriptionTextBox.Text = "Belts"
        f.Product_categoriesBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Assert.Equal("Filters|Belts", Scalar("SELECT group_concat(description, '|') FROM product_categories"))
        f.Close()
    End Sub

    <Fact>
    Public Sub PriceCategoriesEditDeleteAndAdd()
        NewDatabase()
        Exec("INSERT INTO price_categories (description) VALUES ('Retail')")
        Exec("INSERT INTO price_categories (description) VALUES ('Jobber')")
        Dim f As New frmPriceCategories
        f.Show() : Application.DoEvents()
        ' Each step is saved on its own: the first record is renamed, Jobber at position 1 is
        ' deleted, and then Fleet is added.
        f.DescriptionTextBox.Text = "Retail 2"
        f.Price_categoriesBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        f.Price_categoriesBindingSource.Position = 1 : Application.DoEvents()
        f.BindingNavigatorDeleteItem.PerformClick() : Application.DoEvents()
        ' The delete only marks the row; this Save removes it from the table.
        f.Price_categoriesBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        f.BindingNavigatorAddNewItem.PerformClick() : Application.DoEvents()
        f.DescriptionTextBox.Text = "Fleet"
        f.Price_categoriesBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Assert.Equal("Retail 2|Fleet", Scalar("SELECT group_concat(description, '|') FROM price_categories"))
        f.Close()
    End Sub

    <Fact>
    Public Sub LineCodeAddedWithItsDiscount()
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code, description, level_a_discount) VALUES ('AB', 'Abc', 0.1)")
        Dim f As New frmLineCodes
        f.Show() : Application.DoEvents()
        Assert.Equal("AB", f.Line_codeTextBox.Text)
        f.BindingNavigatorAddNewItem.PerformClick() : Application.DoEvents()
        f.Line_codeTextBox.Text = "CD"
        f.DescriptionTextBox.Text = "Cde"
        ' "5%" is read as a percentage and stored as 0.05, and the six-place comparison absorbs
        ' floating-point error.
        f.Level_a_discountTextBox.Text = "5%"
        f.Line_codesBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Assert.Equal(0.05, CDbl(Scalar("SELECT level_a_discount FROM line_codes WHERE line_code = 'CD'")), 6)
        ' The saved code is the key of the next save, so it can't be edited any more.
        Assert.False(f.Line_codeTextBox.Enabled)
        ' Done closes after an add, and after a pick and an edit; the shown "10.00 %" stays 0.1.
        f.btnDone.PerformClick() : Application.DoEvents()
        Assert.True(f.IsDisposed)
        ' A new instance picks AB through the toolstrip combo and saves a new description. The
        ' discount must still be 0.1 in both the table and the dataset, so the percentage shown is
        ' not saved back scaled.
        f = New frmLineCodes
        f.Show() : Application.DoEvents()
        f.tscmbLineCodes.SelectedItem = "AB - Abc" : Application.DoEvents()
        f.DescriptionTextBox.Text = "Abcd"
        f.Line_codesBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        f.btnDone.PerformClick() : Application.DoEvents()
        Assert.True(f.IsDisposed)
        Assert.Equal("Abcd|0.1", Scalar("SELECT description || '|' || level_a_discount FROM line_codes WHERE line_code = 'AB'"))
        Assert.Equal(0.1, f.DsLists.line_codes(0).level_a_discount, 6)
    End Sub

End Class
