''' <summary>
''' Inventory jobs: Maintain Inventory, Change Product Code, Inventory Adjustment, Set Retail Price
''' by Line Code, the Adjust Minimums report and Stock Lookup.
''' </summary>
Public Class InventoryTests

    ''' <summary>
    ''' AddPart writes an inventory row with the fixed description 'Filter' and retail price 20,
    ''' plus a qtys row. It adds no line_codes row, so each caller inserts the line codes its form
    ''' needs.
    ''' </summary>
    Private Shared Sub AddPart(ByVal line As String, ByVal part As String, ByVal cost As Double, ByVal onHand As Integer)
        Exec("INSERT INTO inventory (line_code, part_number, description, unit_cost, retail_price) VALUES (?, ?, 'Filter', ?, 20)", line, part, cost)
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES (?, ?, ?)", line, part, onHand)
    End Sub

    <Fact>
    Public Sub InventoryPartAddedSavedRefusedAndDeleted()
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AB', 'Abc')")
        ' This price category gets ID 1 and fills the first row of gridPrices, and that is the row
        ' the price is typed into.
        Exec("INSERT INTO price_categories (description) VALUES ('Fleet')")
        Dim f As New frmInventory
        f.Show() : Application.DoEvents()

        f.btnAdd.PerformClick()
        ' Save with no line code gives the first expected message. Saving again with a line code
        ' but no product code gives the second, in the order checked below.
        f.btnSave.PerformClick()
        f.cmbLineCode.SelectedIndex = 0
        f.btnSave.PerformClick()
        f.txtPartNumber.Text = "P1"
        f.txtDescription.Text = "Oil Filter"
        f.txtUnitCost.Text = "10.00"
        ' The leading dollar sign is accepted, and 15 is stored.
        f.txtRetailPrice.Text = "$15.00"
        f.txtOnHand.Text = "4"
        f.gridPrices.Rows(0).Cells(2).Value = "12.50"
        f.btnSave.PerformClick() : Application.DoEvents()
        Assert.Equal("Oil Filter", Scalar("SELECT description FROM inventory WHERE line_code = 'AB' AND part_number = 'P1'"))
        Assert.Equal(15.0, CDbl(Scalar("SELECT retail_price FROM inventory")))
        Assert.Equal(4L, Scalar("SELECT qty_on_hand FROM qtys WHERE line_code = 'AB' AND part_number = 'P1'"))
        Assert.Equal(12.5, CDbl(Scalar("SELECT price FROM price_list WHERE price_category = 1 AND part_number = 'P1'")))
        ' Once saved, the product code box is locked, so the next Save updates this part; the
        ' single description read below proves no new row was added.
        Assert.False(f.txtPartNumber.Enabled)

        f.txtDescription.Text = "Oil Filter HD"
        f.btnSave.PerformClick()
        Assert.Equal("Oil Filter HD", Scalar("SELECT group_concat(description) FROM inventory"))

        ' A second Add with the same line and product code is refused with "Product Code in Use",
        ' and the inventory count stays at 1.
        f.btnAdd.PerformClick()
        f.cmbLineCode.SelectedIndex = 0
        f.txtPartNumber.Text = "P1"
        f.btnSave.PerformClick()
        Assert.Equal({"Please Select a Line Code!", "Please Enter a Product Code!", "Product Code in Use. Please Enter Another Value!"}, Messages.ToArray())
        Assert.Equal(1L, Scalar("SELECT count(*) FROM inventory"))

        ' The search list brings a part in through the default instance.
        f.Close()
        ' This is how the search list opens a part: PartNumber and LineCode are set on the default
        ' instance, and then FillDetails loads the part. The combo text shows the line code with
        ' its description.
        BRALENO.My.MyProject.Forms.frmInventory.PartNumber = "P1"
        BRALENO.My.MyProject.Forms.frmInventory.LineCode = "AB"
        BRALENO.My.MyProject.Forms.frmInventory.Show() : Application.DoEvents()
        f = BRALENO.My.MyProject.Forms.frmInventory
        f.FillDetails()
        Assert.Equal("AB - Abc", f.cmbLineCode.Text)
        Assert.Equal("Oil Filter HD", f.txtDescription.Text)
        Assert.Equal("4", f.txtOnHand.Text)
        Assert.Equal(15.0, TrimDollar(f.txtRetailPrice.Text))
        ' Prices are shown formatted as currency, so TrimDollar turns them back into numbers
        ' before comparing.
        Assert.Equal(12.5, TrimDollar(f.gridPrices.Rows(0).Cells(2).Value))

        f.btnDelete.PerformClick()
        ' Delete has to clear the part from inventory, qtys and price_list; the sum of the three
        ' counts is 0 only if all three are empty.
        Assert.Equal(0L, Scalar("SELECT (SELECT count(*) FROM inventory) + (SELECT count(*) FROM qtys) + (SELECT count(*) FROM price_list)"))
        f.Close()
    End Sub

    <Fact>
    Public Sub InventoryAddStopsAtTheDemoLimit()
        NewDatabase()
        ' There are 101 parts and no line_codes row. IsDemo is set only after Show, so the form
        ' loads normally and only the Add click meets the limit.
        For i = 1 To 101
            Exec("INSERT INTO inventory (line_code, part_number) VALUES ('AB', ?)", "P" & i)
        Next
        Dim f As New frmInventory
        f.Show() : Application.DoEvents()
        IsDemo = True
        ' Finally closes the default frmDemo instance even if an Assert fails, so it is not left
        ' open for later tests.
        Try
            f.btnAdd.PerformClick() : Application.DoEvents()
            Assert.True(BRALENO.My.MyProject.Forms.frmDemo.Visible)
            Assert.False(f.txtPartNumber.Enabled)
        Finally
            BRALENO.My.MyProject.Forms.frmDemo.Close()
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChangedProductCodeMovesEveryRowAndRefusesEmptyOrUsedCodes()
        NewDatabase()
        ' AB/P1 is the part to rename and AB/P3 is the code it collides with. CD/P1 has the same
        ' product code under another line and must not change.
        Exec("INSERT INTO line_codes (line_code) VALUES ('AB')")
        AddPart("AB", "P1", 10, 3)
        AddPart("AB", "P3", 10, 3)
        AddPart("CD", "P1", 10, 3)
        Exec("INSERT INTO price_list (line_code, part_number, price) VALUES ('AB', 'P1', 9)")
        Exec("INSERT INTO sales_history (line_code, part_number, sales) VALUES ('AB', 'P1', 5)")
        Exec("INSERT INTO invoice_details (line_code, part_number) VALUES ('AB', 'P1')")
        Dim f As New frmChangePartNumber
        f.Show() : Application.DoEvents()
        f.txtPartNumber.Text = "P1"
        ' The first click has no new code and the second asks for P3, which is in use. The check
        ' for P2 below shows that neither refused attempt wrote anything.
        f.btnChange.PerformClick()
        f.txtNewPartNumber.Text = "P3"
        f.btnChange.PerformClick()
        Assert.Equal({"Please Enter a New Product Code!", "Product Code in Use. Please Enter Another Value!"}, Messages.ToArray())
        Assert.Equal(0L, Scalar("SELECT count(*) FROM inventory WHERE part_number = 'P2'"))

        f.txtNewPartNumber.Text = "P2"
        f.btnChange.PerformClick()
        ' Each of the five tables must hold only P2 for AB once P3 is excluded. A P1 row left
        ' behind would add a second entry to the concatenation, and the Assert would fail.
        For Each table In {"inventory", "qtys", "price_list", "sales_history", "invoice_details"}
            Assert.Equal("P2", Scalar("SELECT group_concat(part_number) FROM " & table & " WHERE line_code = 'AB' AND part_number <> 'P3'"))
        Next
        ' CD/P1 keeps its code, so the rename touches only the AB line.
        Assert.Equal(1L, Scalar("SELECT count(*) FROM inventory WHERE line_code = 'CD' AND part_number = 'P1'"))
        f.Close()
    End Sub

    <Fact>
    Public Sub AdjustmentSetsOrChangesOnHand()
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code) VALUES ('AB')")
        AddPart("AB", "P1", 10, 5)
        Dim f As New frmAdjustment
        f.Show() : Application.DoEvents()
        f.txtPartNumber.Text = "P1"
        ' By default Adjust sets the on-hand quantity, taking it from 5 to 7. After rbChange is
        ' checked, it adds the quantity instead, so -2 brings 7 back to 5, and txtOnHand is
        ' refreshed.
        f.txtQuantity.Text = "7"
        f.btnAdjust.PerformClick()
        Assert.Equal(7L, Scalar("SELECT qty_on_hand FROM qtys"))
        f.rbChange.Checked = True
        f.txtQuantity.Text = "-2"
        f.btnAdjust.PerformClick()
        Assert.Equal(5L, Scalar("SELECT qty_on_hand FROM qtys"))
        Assert.Equal("5", f.txtOnHand.Text)

        ' An unknown part gives exactly one message and changes nothing.
        f.txtPartNumber.Text = "NOPE"
        f.btnAdjust.PerformClick()
        Assert.Equal({"Part Not Found!"}, Messages.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub LineCodeRetailPricesFollowTheChosenLevel()
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code) VALUES ('AB')")
        Exec("INSERT INTO line_codes (line_code) VALUES ('CD')")
        ' Costs are 10 and 3 on line AB, and 10 on line CD; all three retail prices start at 20.
        AddPart("AB", "P1", 10, 0)
        AddPart("AB", "P2", 3, 0)
        AddPart("CD", "P1", 10, 0)
        Dim f As New frmSetPricebyLineCode
        f.Show() : Application.DoEvents()

        ' Edit Levels opens frmPercentPriceLevels; level 1 is set to a 20% discount there.
        Dim edit As New Timer With {.Interval = 100}
        ' The Tick handler stops the timer first so it runs only once. The Assert that follows
        ' expects "20 %", so the tick must fire while the btnLevels click is still running and
        ' fill in frmPercentPriceLevels from inside that call.
        AddHandler edit.Tick, Sub()
                                  edit.Stop()
                                  Dim levels = BRALENO.My.MyProject.Forms.frmPercentPriceLevels
                                  levels.Level_1TextBox.Text = "20%"
                                  levels.btnUpdate.PerformClick()
                              End Sub
        edit.Start()
        f.cmbLineCode.SelectedIndex = 0
        f.cmbLevel.SelectedIndex = 0
        f.btnLevels.PerformClick()
        Assert.Equal("20 %", f.cmbLevel.Text)
        f.btnSetPrices.PerformClick()
        ' Retail is cost divided by one minus the level: 10 / 0.8 = 12.5 and 3 / 0.8 = 3.75. The
        ' CD part stays at 20 because only the chosen line code is repriced.
        Assert.Equal("12.5|3.75|20", Scalar("SELECT group_concat(retail_price, '|') FROM (SELECT retail_price FROM inventory ORDER BY ID)"))

        ' A level of 1 means 100 %, which would divide by zero. It is refused, and the check on ID
        ' 1 shows the earlier price was kept.
        Exec("UPDATE percent_price_levels SET level_2 = 1")
        f.cmbLevel.SelectedIndex = 1
        f.btnSetPrices.PerformClick()
        Assert.Equal("Please Choose a Level Below 100 %!", Messages.Last())
        Assert.Equal(12.5, CDbl(Scalar("SELECT retail_price FROM inventory WHERE ID = 1")))
        f.Close()
    End Sub

    <Fact>
    Public Sub AdjustMinsFillsTheReportThatPrintAutoAdjustShows()
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AB', 'Abc')")
        For Each d In {"2026-01-31", "2026-02-28", "2026-03-31"}
            Exec("INSERT INTO periods (period_end, closed) VALUES (?, 1)", d)
        Next
        ' P1 has minimum 1, absolute minimum 2 and multiple 4, with sales of 10, 0 and 5 in three
        ' closed periods. P2 has no sales and no minimums.
        Exec("INSERT INTO inventory (line_code, part_number, description, minimum_quantity, absolute_minimum, product_multiple) VALUES ('AB', 'P1', 'Belt', 1, 2, 4)")
        Exec("INSERT INTO inventory (line_code, part_number, description) VALUES ('AB', 'P2', 'Hose')")
        Exec("INSERT INTO sales_history (period, line_code, part_number, sales) VALUES (1, 'AB', 'P1', 10), (2, 'AB', 'P1', 0), (3, 'AB', 'P1', 5)")
        Dim f As New frmAdjustMins
        f.Show() : Application.DoEvents()
        ' With no period ticked Adjust only tells so, and leaves the connections to the next Adjust.
        f.btnAdjust.PerformClick() : Application.DoEvents()
        Assert.Equal({"Please Select at Least One Period!"}, Messages)
        ' Column 2 of each grid is the check box; every period and the only line code are ticked.
        For Each row As DataGridViewRow In f.gridPeriods.Rows
            row.Cells(2).Value = True
        Next
        f.gridLineCodes.Rows(0).Cells(2).Value = True
        f.btnAdjust.PerformClick() : Application.DoEvents()

        ' Sales 15 over 3 periods average 5, rounded up to the multiple 4 gives 8.
        Assert.Equal("AB|P1|Belt|4|2|1|8", Scalar("SELECT line_code || '|' || part_number || '|' || description || '|' || multiple || '|' || absolute_minimum || '|' || exisitng_minimum || '|' || new_minimum FROM minimum_adjust_report"))
        ' Adjust opens the default frmPrintAutoAdjust, whose report data carries the
        ' minimum_adjust_report table.
        Dim report = BRALENO.My.MyProject.Forms.frmPrintAutoAdjust
        Assert.True(report.Visible)
        Dim rows As DataTable = report.crAutoAdjust.Data.Tables("minimum_adjust_report")
        ' Only P1 is reported; P2, with no sales, does not appear.
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("P1", rows.Rows(0)("part_number"))
        report.Close()
    End Sub

    <Fact>
    Public Sub StockLookupShowsSpecialPriceOverTheDiscountLevel()
        NewDatabase()
        ' The level A discount is 0.1 and retail is 20. Customer 7 is in price category 2, which
        ' has a special price of 15 for P1. Customer 8 is in category 3, which has none.
        Exec("INSERT INTO line_codes (line_code, description, level_a_discount) VALUES ('AB', 'Abc', 0.1)")
        AddPart("AB", "P1", 10, 6)
        Exec("INSERT INTO customers (customer_id, name, price_category, discount_basis) VALUES (7, 'Fleet Co', 2, 'A')")
        Exec("INSERT INTO customers (customer_id, name, price_category, discount_basis) VALUES (8, 'Walk In', 3, 'A')")
        Exec("INSERT INTO price_list (line_code, part_number, price_category, price) VALUES ('AB', 'P1', 2, 15)")
        Dim f = BRALENO.My.MyProject.Forms.frmStockLookup
        f.Show() : Application.DoEvents()
        ' As frmSearchList hands the chosen part back.
        f.txtPartNumberLookup.Text = "P1"
        f.PartNumber = "P1"
        f.LineCode = "AB"
        f.FillDetails()
        Assert.Equal("Filter", f.txtDescription.Text)
        Assert.Equal("6", f.txtOnHand.Text)

        ' With no customer chosen there is no customer price.
        f.cmbCustomer.SelectedIndex = -1
        f.btnCustomer.PerformClick()
        Assert.Equal({"Customer Not Found!"}, Messages)
        Assert.Equal("", f.txtSellPrice.Text)
        f.cmbCustomer.SelectedValue = 7
        f.btnCustomer.PerformClick()
        Assert.Equal(15.0, TrimDollar(f.txtSellPrice.Text))
        ' With no special price for category 3, discount basis 'A' gives 20 × (1 − 0.1) = 18.
        f.cmbCustomer.SelectedValue = 8
        f.btnCustomer.PerformClick()
        Assert.Equal(18.0, TrimDollar(f.txtSellPrice.Text))
        f.Close()
    End Sub

End Class
