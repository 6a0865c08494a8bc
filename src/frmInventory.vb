Option Strict Off
Option Explicit On

''' <summary>
''' Maintains one part at a time: its inventory row, its qtys row and its special prices in
''' price_list. frmSearchList brings a part in by setting PartNumber and LineCode and calling
''' FillDetails.
''' </summary>
Public Class frmInventory
    ''' <summary>
    ''' With LineCode, the key of the part on screen. It is empty when no saved part is loaded, and
    ''' btnSave and btnDelete test for that to refuse work.
    ''' </summary>
    Public PartNumber As String
    Public LineCode As String
    ''' <summary>
    ''' True from btnAdd until FillDetails runs after a save. While it is set, Save inserts instead
    ''' of updating and Delete is refused.
    ''' </summary>
    Dim bAdd As Boolean

    Private Sub frmInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both adapters get the parts connection string before their Fill calls.
        Product_categoriesTableAdapter.Connection.ConnectionString = strPartsConn
        VendorsTableAdapter.Connection.ConnectionString = strPartsConn
        Product_categoriesTableAdapter.Fill(DsLists.product_categories)
        VendorsTableAdapter.Fill(DsLists.vendors)
        ' Line codes and price levels are loaded before any part is shown, because FillDetails
        ' selects from cmbLineCode and writes into the gridPrices rows.
        FillLineCodes()
        FillPriceLevels()
        ' A part chosen in the search list before the form was shown is brought in now.
        If PartNumber <> "" Then FillDetails() Else ClearDetails()
    End Sub

    Private Sub FillLineCodes()

        connPart.Open()
        ' Each combo item reads "code - description". FillDetails and btnSave pass the item text
        ' to GetLineCode instead of using it as the key.
        sSQL = "SELECT * FROM line_codes ORDER BY line_code"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        cmbLineCode.Items.Clear()
        Do While reader.Read
            cmbLineCode.Items.Add(reader.Item("line_code") & " - " & reader.Item("description"))
        Loop
        reader.Close()
        connPart.Close()

    End Sub

    ''' <summary>
    ''' One grid row per price category: hidden ID, name, and the part's special price (blank when
    ''' it has none).
    ''' </summary>
    Private Sub FillPriceLevels()

        connPart.Open()
        ' Ordered by ID so the grid rows keep a fixed order. Column 0 holds the ID that
        ' FillDetails matches against price_category and that btnSave writes back.
        sSQL = "SELECT ID, description FROM price_categories ORDER BY ID"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        ' Column 2 starts blank; a blank price means the part has no special price in that
        ' category.
        gridPrices.Rows.Clear()
        Do While reader.Read
            gridPrices.Rows.Add(reader.Item("ID"), reader.Item("description"), "")
        Loop
        reader.Close()
        connPart.Close()

    End Sub

    Private Sub ClearDetails()
        Dim iRow As Integer

        ' An index of -1 leaves the combo with nothing chosen rather than its first entry.
        cmbLineCode.SelectedIndex = -1
        txtPartNumber.Text = ""
        txtDescription.Text = ""
        cmbCategory.SelectedIndex = -1
        cmbVendor.SelectedIndex = -1
        txtVendorNumber.Text = ""
        txtUnitCost.Text = ""
        txtRetailPrice.Text = ""
        txtCoreCharge.Text = ""
        chkTaxable.Checked = False
        txtMinimum.Text = ""
        txtAbsoluteMinimum.Text = ""
        txtMultiple.Text = ""
        txtReorderQty.Text = ""
        chkServicePart.Checked = False
        txtOnHand.Text = ""
        txtOnHold.Text = ""
        txtOnOrder.Text = ""
        ' Only the price column is cleared; the category rows from FillPriceLevels stay in place.
        For iRow = 0 To gridPrices.Rows.Count - 1
            gridPrices.Rows(iRow).Cells(2).Value = ""
        Next

    End Sub

    ''' <summary>
    ''' Shows the part named by PartNumber and LineCode, ready to be edited.
    ''' </summary>
    Public Sub FillDetails()
        Dim iRow As Integer

        ' Clearing first means that a part missing an inventory, qtys or price row shows blanks
        ' there instead of the previous part's values.
        ClearDetails()
        ' Selects the combo item whose code equals LineCode; if none matches, the combo stays
        ' unselected.
        For iRow = 0 To cmbLineCode.Items.Count - 1
            If GetLineCode(cmbLineCode.Items(iRow)) = LineCode Then cmbLineCode.SelectedIndex = iRow
        Next

        connPart.Open()
        sSQL = "SELECT * FROM inventory WHERE line_code = @LineCode AND part_number = @PartNumber"
        ' The key parameters bound here serve all three queries below, which change only
        ' CommandText.
        SetKeyParameters()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        ' A key with no inventory row leaves these fields blank, as ClearDetails left them.
        If reader.HasRows Then
            reader.Read()
            txtPartNumber.Text = reader("part_number")
            txtDescription.Text = reader("description").ToString
            cmbCategory.SelectedValue = CInt(reader("category"))
            cmbVendor.SelectedValue = CInt(reader("preferred_vendor"))
            txtVendorNumber.Text = reader("vendor_number").ToString
            ' Money is shown in the current culture's currency format, and btnSave passes it
            ' through TrimDollar before saving.
            txtUnitCost.Text = CDbl(reader("unit_cost")).ToString("C")
            txtRetailPrice.Text = CDbl(reader("retail_price")).ToString("C")
            txtCoreCharge.Text = CDbl(reader("core_charge")).ToString("C")
            chkTaxable.Checked = CBool(reader("taxable"))
            txtMinimum.Text = reader("minimum_quantity")
            txtAbsoluteMinimum.Text = reader("absolute_minimum")
            txtMultiple.Text = reader("product_multiple")
            txtReorderQty.Text = reader("reorder_qty")
            chkServicePart.Checked = CBool(reader("service_part"))
        End If
        reader.Close()

        sSQL = "SELECT qty_on_hand, qty_on_hold, qty_on_order FROM qtys WHERE line_code = @LineCode AND part_number = @PartNumber"
        cmd.CommandText = sSQL
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            txtOnHand.Text = reader("qty_on_hand")
            txtOnHold.Text = reader("qty_on_hold")
            txtOnOrder.Text = reader("qty_on_order")
        End If
        reader.Close()

        sSQL = "SELECT price_category, price FROM price_list WHERE line_code = @LineCode AND part_number = @PartNumber"
        cmd.CommandText = sSQL
        reader = cmd.ExecuteReader
        ' Each price_list row is matched to the grid row with the same category ID; a category
        ' that is not in the grid finds no row and is not shown.
        Do While reader.Read
            For iRow = 0 To gridPrices.Rows.Count - 1
                If gridPrices.Rows(iRow).Cells(0).Value = reader("price_category") Then
                    gridPrices.Rows(iRow).Cells(2).Value = CDbl(reader("price")).ToString("C")
                End If
            Next
        Loop
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

        ' The line code and product code are the part's key, so they stay locked once saved;
        ' Change Product Code renames a part.
        bAdd = False
        cmbLineCode.Enabled = False
        txtPartNumber.Enabled = False
        ' On hand stays locked for a saved part because btnSave writes qtys only when a new part
        ' is added.
        txtOnHand.Enabled = False

    End Sub

    Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click
        frmInventoryLookup.Show()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' An unlicensed install stops at the demo limits of modDemo.
        If IsDemo = True Then
            ' A result above 0 shows frmDemo and leaves the form as it was, without starting an
            ' add.
            If CheckDemo() > 0 Then
                frmDemo.Show()
                Exit Sub
            End If
        End If

        ClearDetails()
        ' The key is cleared so that, at save time, it is taken from the line code combo and the
        ' product code box.
        PartNumber = ""
        LineCode = ""
        bAdd = True
        cmbLineCode.Enabled = True
        txtPartNumber.Enabled = True
        txtOnHand.Enabled = True
        cmbLineCode.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim iRow As Integer

        ' There is nothing to save when no part is loaded and no add is in progress.
        If bAdd = False And PartNumber = "" Then Exit Sub

        ' EndEdit commits a price still being typed in the grid, so the loop below sees it.
        gridPrices.EndEdit()
        If bAdd = True Then
            If cmbLineCode.SelectedIndex = -1 Then
                dgMessage.MessageText = "Please Select a Line Code!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
                Exit Sub
            End If

            If txtPartNumber.Text = "" Then
                dgMessage.MessageText = "Please Enter a Product Code!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
                Exit Sub
            End If

            ' The key comes from the controls only when adding; an update keeps the key that
            ' FillDetails loaded.
            LineCode = GetLineCode(cmbLineCode.Text)
            PartNumber = txtPartNumber.Text
            ' CheckPartNumber opens and closes connPart itself, so it has to run before this
            ' method opens the connection.
            If CheckPartNumber() = True Then
                ' Clearing PartNumber stops the form from holding the key of an existing part
                ' while it is still in add mode.
                PartNumber = ""
                dgMessage.MessageText = "Product Code in Use. Please Enter Another Value!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
                Exit Sub
            End If

            sSQL = "INSERT INTO inventory (category, description, vendor_number, preferred_vendor,"
            sSQL = sSQL & " unit_cost, retail_price, core_charge, taxable, minimum_quantity, absolute_minimum,"
            sSQL = sSQL & " product_multiple, reorder_qty, service_part, line_code, part_number) VALUES ("
            sSQL = sSQL & "@Category, @Description, @VendorNumber, @Vendor, @UnitCost, @Retail, @Core, @Taxable,"
            sSQL = sSQL & " @Minimum, @AbsMinimum, @Multiple, @Reorder, @Service, @LineCode, @PartNumber)"
        Else
            sSQL = "UPDATE inventory SET category = @Category, description = @Description,"
            sSQL = sSQL & " vendor_number = @VendorNumber, preferred_vendor = @Vendor, unit_cost = @UnitCost,"
            sSQL = sSQL & " retail_price = @Retail, core_charge = @Core, taxable = @Taxable,"
            sSQL = sSQL & " minimum_quantity = @Minimum, absolute_minimum = @AbsMinimum,"
            sSQL = sSQL & " product_multiple = @Multiple, reorder_qty = @Reorder, service_part = @Service"
            sSQL = sSQL & " WHERE line_code = @LineCode AND part_number = @PartNumber"
        End If

        ' Parameters bind by position, so they are added in the order of the statements above.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@Category", CInt(cmbCategory.SelectedValue))
        cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
        cmd.Parameters.AddWithValue("@VendorNumber", txtVendorNumber.Text)
        cmd.Parameters.AddWithValue("@Vendor", CInt(cmbVendor.SelectedValue))
        cmd.Parameters.AddWithValue("@UnitCost", TrimDollar(txtUnitCost.Text))
        cmd.Parameters.AddWithValue("@Retail", TrimDollar(txtRetailPrice.Text))
        cmd.Parameters.AddWithValue("@Core", TrimDollar(txtCoreCharge.Text))
        cmd.Parameters.AddWithValue("@Taxable", If(chkTaxable.Checked, 1, 0))
        cmd.Parameters.AddWithValue("@Minimum", CheckBlankInteger(txtMinimum.Text))
        cmd.Parameters.AddWithValue("@AbsMinimum", CheckBlankInteger(txtAbsoluteMinimum.Text))
        cmd.Parameters.AddWithValue("@Multiple", CheckBlankInteger(txtMultiple.Text))
        cmd.Parameters.AddWithValue("@Reorder", CheckBlankInteger(txtReorderQty.Text))
        cmd.Parameters.AddWithValue("@Service", If(chkServicePart.Checked, 1, 0))
        cmd.Parameters.AddWithValue("@LineCode", LineCode)
        cmd.Parameters.AddWithValue("@PartNumber", PartNumber)
        connPart.Open()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        ' This one call runs whichever of the INSERT or UPDATE was built above; both use the same
        ' parameter list.
        cmd.ExecuteNonQuery()

        ' A new part starts its stock row with the quantity counted in; later changes go through
        ' Inventory Adjustment, sales and receiving.
        If bAdd = True Then
            sSQL = "INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES (@LineCode, @PartNumber, @OnHand)"
            ' SetKeyParameters clears the parameters, dropping the 15 bound above, before the key
            ' and @OnHand are bound.
            SetKeyParameters()
            cmd.Parameters.AddWithValue("@OnHand", CheckBlankInteger(txtOnHand.Text))
            cmd.CommandText = sSQL
            cmd.ExecuteNonQuery()
        End If

        ' The special prices are written again from the grid; a blank price means none.
        sSQL = "DELETE FROM price_list WHERE line_code = @LineCode AND part_number = @PartNumber"
        ' Deleting first and then inserting only the non-blank prices means that a price blanked
        ' in the grid is removed.
        SetKeyParameters()
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        sSQL = "INSERT INTO price_list (line_code, part_number, price_category, price) VALUES (@LineCode, @PartNumber, @Category, @Price)"
        For iRow = 0 To gridPrices.Rows.Count - 1
            ' Appending "" turns a Nothing cell into an empty string so that Trim can test it;
            ' such rows get no price_list row.
            If Trim(gridPrices.Rows(iRow).Cells(2).Value & "") <> "" Then
                ' The key is bound again for each row so that the previous row's @Category and
                ' @Price are cleared first.
                SetKeyParameters()
                cmd.Parameters.AddWithValue("@Category", gridPrices.Rows(iRow).Cells(0).Value)
                cmd.Parameters.AddWithValue("@Price", TrimDollar(gridPrices.Rows(iRow).Cells(2).Value))
                cmd.CommandText = sSQL
                cmd.ExecuteNonQuery()
            End If
        Next
        cmd.Parameters.Clear()
        connPart.Close()

        ' Reloading from the database shows the saved values in their display format, clears bAdd
        ' and locks the key fields.
        FillDetails()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim sTable As String

        ' A part that is still being added has no rows yet, so there is nothing to delete.
        If bAdd = True Or PartNumber = "" Then Exit Sub

        dgMessage.MessageText = "Are you sure you wish to delete this part?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        ' Only a Response of 1 goes on to the delete; any other answer leaves the part untouched.
        If Response <> 1 Then Exit Sub

        connPart.Open()
        ' Removes the part's row from each of the three tables keyed by line code and part number;
        ' a table with no row for the part simply deletes nothing.
        For Each sTable In New String() {"inventory", "qtys", "price_list"}
            ' Table names can't be parameters, so they are joined into the text; only these three
            ' fixed names ever reach it.
            sSQL = "DELETE FROM " & sTable & " WHERE line_code = @LineCode AND part_number = @PartNumber"
            SetKeyParameters()
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
        Next
        cmd.Parameters.Clear()
        connPart.Close()

        ' With the key cleared no part is loaded, so Save and Delete do nothing until another part
        ' is chosen or added.
        PartNumber = ""
        LineCode = ""
        ClearDetails()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' True when the line code already holds PartNumber.
    ''' </summary>
    Private Function CheckPartNumber() As Boolean

        connPart.Open()
        ' Only whether a row exists matters, so just the ID is selected.
        sSQL = "SELECT ID FROM inventory WHERE line_code = @LineCode AND part_number = @PartNumber"
        SetKeyParameters()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        CheckPartNumber = reader.HasRows
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

    End Function

    ''' <summary>
    ''' Clears every parameter first, so each call drops whatever was bound before; callers add
    ''' their extra parameters after it.
    ''' </summary>
    Private Sub SetKeyParameters()
        cmd.Parameters.Clear()
        ' If binds an empty string instead of Nothing when the key fields were never set.
        cmd.Parameters.AddWithValue("@LineCode", If(LineCode, ""))
        cmd.Parameters.AddWithValue("@PartNumber", If(PartNumber, ""))
    End Sub

End Class
