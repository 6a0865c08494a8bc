''' <summary>
''' Purchasing: create, edit and generate purchase orders, receive them, the re-order report and
''' the core and defective returns.
''' </summary>
Public Class PurchasingTests

    ' A part of the vendor with its quantities (description Alternator, cost 20, core 7.5).
    Private Sub AddPart(ByVal part As String, ByVal vendor As Integer, ByVal minimum As Integer, ByVal multiple As Integer,
                        ByVal onHand As Integer, ByVal onHold As Integer, ByVal onOrder As Integer, Optional ByVal line As String = "AC")
        Exec("INSERT INTO inventory (line_code, part_number, description, preferred_vendor, unit_cost, core_charge, minimum_quantity, product_multiple) VALUES (?, ?, 'Alternator', ?, 20, 7.5, ?, ?)",
             line, part, vendor, minimum, multiple)
        ' The qtys row shares the inventory row's line code and part number. The purchasing forms
        ' read on hand, on hold and on order from it.
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand, qty_on_hold, qty_on_order) VALUES (?, ?, ?, ?, ?)", line, part, onHand, onHold, onOrder)
    End Sub

    <Fact>
    Public Sub NewPOTakesTheNextNumberAndRaisesOnOrder()
        NewDatabase()
        ' next_po starts at 900, so the new order must take number 900 and leave the counter at
        ' 901.
        Exec("INSERT INTO system_numbers (next_invoice, next_payment, next_po) VALUES (1, 1, 900)")
        Exec("INSERT INTO vendors (name) VALUES ('Acme')")
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AC', 'Alternators')")
        ' P1 already has 1 on order, so saving a PO line for 6 must leave qty_on_order at 1 + 6 =
        ' 7.
        AddPart("P1", 1, 0, 1, 0, 0, 1)
        Dim f As New frmEditPO With {.bNewPO = True}
        f.Show() : Application.DoEvents()
        ' Choosing the part fills the description from inventory before the line is added.
        f.cmbPartNumber.SelectedIndex = 0
        Assert.Equal("Alternator", f.txtDescription.Text)
        f.txtQuantity.Text = "6"
        f.btnAdd.PerformClick()
        f.btnSave.PerformClick() : Application.DoEvents()
        ' The PO row stores the vendor's name as text rather than its id, and a new order starts
        ' with closed = 0.
        Assert.Equal("Acme|AC|P1|6|0", Scalar("SELECT vendor || '|' || line_code || '|' || part_number || '|' || qty_ordered || '|' || closed FROM purchase_orders WHERE po_number = 900"))
        Assert.Equal(901L, Scalar("SELECT next_po FROM system_numbers"))
        Assert.Equal(7L, Scalar("SELECT qty_on_order FROM qtys"))
    End Sub

    <Fact>
    Public Sub EditingAPOMovesOnOrderByTheChangeOnly()
        NewDatabase()
        Exec("INSERT INTO vendors (name) VALUES ('Acme')")
        ' The on-order figures 5 and 3 match the two lines of PO 42 inserted next, so the totals
        ' are consistent before the edit.
        AddPart("P1", 1, 0, 1, 0, 0, 5)
        AddPart("P2", 1, 0, 1, 0, 0, 3)
        For Each line In {New Object() {"P1", 5}, New Object() {"P2", 3}}
            Exec("INSERT INTO purchase_orders (po_number, order_date, vendor, line_code, part_number, description, qty_ordered) VALUES (42, '2026-01-05', 'Acme', 'AC', ?, 'Alternator', ?)", line(0), line(1))
        Next
        Dim f As New frmEditPO With {.bNewPO = False}
        f.Show() : Application.DoEvents()
        ' Saving before an order is opened writes nothing.
        f.btnSave.PerformClick()
        ' Messages collects the text the form reported; the last entry is the refusal to save with
        ' no order opened.
        Assert.Equal("Please Select a Purchase Order!", Messages.Last())
        f.btnOpen.PerformClick()
        Assert.Equal(2, f.gridPO.Rows.Count)
        ' Cells(5) is the ordered quantity. P1 goes from 5 to 8 and P2's line is removed, so on
        ' order becomes 5 + 3 = 8 for P1 and 3 − 3 = 0 for P2, while the order date is kept.
        f.gridPO.Rows(0).Cells(5).Value = "8"
        f.gridPO.CurrentCell = f.gridPO.Rows(1).Cells(0)
        f.btnRemove.PerformClick()
        f.btnSave.PerformClick() : Application.DoEvents()
        Assert.Equal("P1 8 2026-01-05", Scalar("SELECT group_concat(part_number || ' ' || qty_ordered || ' ' || substr(order_date, 1, 10)) FROM purchase_orders WHERE po_number = 42"))
        Assert.Equal("8|0", Scalar("SELECT group_concat(qty_on_order, '|') FROM qtys"))
    End Sub

    <Fact>
    Public Sub GenerateOrdersPartsBelowMinimumInTheirMultiple()
        NewDatabase()
        Exec("INSERT INTO system_numbers (next_invoice, next_payment, next_po) VALUES (1, 1, 500)")
        Exec("INSERT INTO vendors (name) VALUES ('Acme')")
        Exec("INSERT INTO vendors (name) VALUES ('Bolt')")
        AddPart("P1", 1, 10, 4, 5, 2, 0)   ' available 3: 7 short, ordered 8
        AddPart("P2", 1, 5, 1, 6, 0, 0)    ' above its minimum
        AddPart("P3", 2, 4, 0, 0, 0, 1)    ' Bolt's part: 3 short, multiple 0 orders units
        Dim f As New frmGeneratePO
        f.Show() : Application.DoEvents()
        ' With All unchecked only Acme's parts are considered, so Bolt's P3 waits for the second
        ' run. P2 is skipped, and P1 goes on PO 500.
        f.btnGenerate.PerformClick() : Application.DoEvents()
        Assert.Equal("500 Acme P1 8", Scalar("SELECT group_concat(po_number || ' ' || vendor || ' ' || part_number || ' ' || qty_ordered) FROM purchase_orders"))
        Assert.Equal(8L, Scalar("SELECT qty_on_order FROM qtys WHERE part_number = 'P1'"))

        ' All vendors: P1 is now covered by what is on order, so only Bolt gets an order.
        f = New frmGeneratePO
        f.Show() : Application.DoEvents()
        f.chkAll.Checked = True
        f.btnGenerate.PerformClick() : Application.DoEvents()
        ' P1 now has 3 available plus 8 on order, 11 against a minimum of 10, so it is not
        ' reordered. P3 is 4 − 0 − 1 = 3 short and goes on PO 501.
        Assert.Equal("501 Bolt P3 3", Scalar("SELECT group_concat(po_number || ' ' || vendor || ' ' || part_number || ' ' || qty_ordered) FROM purchase_orders WHERE po_number > 500"))
        ' Each of the two generate runs used one PO number, 500 then 501.
        Assert.Equal(502L, Scalar("SELECT next_po FROM system_numbers"))
    End Sub

    <Fact>
    Public Sub ReceivingAPORaisesOnHandAndShowsTheReceivingReport()
        NewDatabase()
        AddPart("P1", 1, 0, 1, 5, 0, 8)
        ' PO 700 holds one line of 8. PO 701 is a second open order for the same part that
        ' receiving 700 must leave open.
        Exec("INSERT INTO purchase_orders (po_number, order_date, vendor, line_code, part_number, description, unit_cost, core_charge, qty_ordered) VALUES (700, '2026-01-05', 'Acme', 'AC', 'P1', 'Alternator', 20, 7.5, 8)")
        Exec("INSERT INTO purchase_orders (po_number, vendor, line_code, part_number, qty_ordered) VALUES (701, 'Acme', 'AC', 'P1', 1)")
        Dim f As New frmReceivePO
        f.Show() : Application.DoEvents()
        f.btnOpen.PerformClick()
        ' A typing slip in Received stops the receive and leaves the order as it was.
        f.gridPO.Rows(0).Cells(7).Value = "8x"
        ' Cells(7) is the Received column. A value that is not a number makes the receive throw,
        ' and the next assertion shows nothing was written before that.
        Assert.ThrowsAny(Of Exception)(Sub() f.btnReceive.PerformClick())
        Assert.Equal("700 8 0|701 1 0", Scalar("SELECT group_concat(po_number || ' ' || qty_ordered || ' ' || closed, '|') FROM (SELECT * FROM purchase_orders ORDER BY po_number)"))
        f.gridPO.Rows(0).Cells(7).Value = "8"
        f.btnReceive.PerformClick() : Application.DoEvents()
        ' On hand rises by the quantity received: 5 + 8 = 13.
        Assert.Equal(13L, Scalar("SELECT qty_on_hand FROM qtys"))
        ' Only the received order is closed; PO 701 stays open.
        Assert.Equal("700 1|701 0", Scalar("SELECT group_concat(po_number || ' ' || closed, '|') FROM (SELECT * FROM purchase_orders ORDER BY po_number)"))
        Dim report = BRALENO.My.MyProject.Forms.frmReceivingReport
        Assert.True(report.Visible)
        ' Formula fields hold report-language text, so the PO number appears as a quoted string
        ' literal.
        Assert.Equal("'700'", report.crReceivingReport.DataDefinition.FormulaFields("PONumber").Text)
        Assert.Equal(8, report.crReceivingReport.Data.Tables("purchase_orders").Rows(0)("qty_received"))
        report.Close()
    End Sub

    <Fact>
    Public Sub ReOrderReportListsOnlyPartsBelowMinimum()
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AC', 'Alternators')")
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('BB', 'Belts')")
        AddPart("P1", 1, 10, 6, 4, 1, 2)   ' available 3, on order 2: 5 short, suggested 6
        AddPart("P2", 1, 2, 1, 4, 0, 0)
        AddPart("P9", 1, 10, 1, 0, 0, 0, "BB")
        Dim f As New frmPrintReOrder
        f.Show() : Application.DoEvents()
        ' Cells(2) is the tick column of the line-code grid, and only AC is ticked. P9 is below
        ' its minimum but is left out because it is under BB. P2's 4 available meets its minimum
        ' of 2.
        f.gridLineCodes.Rows(0).Cells(2).Value = True
        f.btnPrint.PerformClick() : Application.DoEvents()
        ' The report table is filled with on hand 4, on hold 1, available 3, on order 2, minimum
        ' 10 and suggested 6, in that column order.
        Assert.Equal("AC P1 4 1 3 2 10 6", Scalar("SELECT group_concat(line_code || ' ' || part_number || ' ' || on_hand || ' ' || on_hold || ' ' || available || ' ' || on_order || ' ' || minimum || ' ' || suggested_order) FROM re_order_report"))
        Dim report = BRALENO.My.MyProject.Forms.frmReOrderReport
        ' The report shows exactly the one row written to re_order_report.
        Assert.Equal(1, report.crReOrder.Data.Tables("re_order_report").Rows.Count)
        report.Close()
    End Sub

    <Fact>
    Public Sub CoreAndDefectiveReturnsReachTheirSummaries()
        NewDatabase()
        ' Maintain Vendors stores the boxes left empty as nulls.
        Exec("INSERT INTO vendors (name, address1, city) VALUES ('Acme', NULL, 'Regina')")
        Exec("INSERT INTO vendors (name, city) VALUES ('Bolt', 'Estevan')")
        AddPart("P1", 1, 0, 1, 0, 0, 0)
        AddPart("P2", 1, 0, 1, 0, 0, 0)
        Exec("INSERT INTO core_inventory (line_code, part_number, description, quantity) VALUES ('AC', 'P1', 'Alt - Core Return', 3)")
        Exec("INSERT INTO core_inventory (line_code, part_number, description, quantity) VALUES ('AC', 'P2', 'Alt - Core Return', 4)")
        Exec("INSERT INTO defective_parts (line_code, part_number, description, quantity) VALUES ('AC', 'P1', 'Alternator', 2)")
        Exec("INSERT INTO defective_parts (line_code, part_number, description, quantity) VALUES ('AC', 'P2', 'Alternator', 1)")

        Dim core As New frmCoreReturn
        core.Show() : Application.DoEvents()
        ' Cells(6) is the Returned quantity. Returning 2 of P1's 3 cores writes one
        ' product_returns row priced at the core charge, 2 × 7.5 = 15, and leaves 1 in P1's core
        ' stock.
        core.gridReturn.Rows(0).Cells(6).Value = "2"
        ' A Returned cell the user cleared holds a database null; its row is skipped.
        core.gridReturn.Rows(1).Cells(6).Value = DBNull.Value
        core.btnProcess.PerformClick() : Application.DoEvents()
        Assert.Equal("Alt 2 7.5 15", Scalar("SELECT description || ' ' || quantity || ' ' || cost || ' ' || extended FROM product_returns"))
        Assert.Equal(1L, Scalar("SELECT quantity FROM core_inventory"))
        Dim coreSummary = BRALENO.My.MyProject.Forms.frmCoreReturnSummary
        ' The summary takes the vendor's city from the parts' preferred vendor and passes it as a
        ' quoted formula value.
        Assert.Equal("'Regina'", coreSummary.crCoreReturnReport.DataDefinition.FormulaFields("VendorCity").Text)
        Assert.Equal(1, coreSummary.crCoreReturnReport.Data.Tables("product_returns").Rows.Count)
        coreSummary.Close()

        Dim defective As New frmDefectiveReturn
        defective.Show() : Application.DoEvents()
        ' Row 0 is left as the form filled it, and it returns P1's full 2 defectives. The cost is
        ' the unit cost, 2 × 20 = 40, and P1's row is removed from defective_parts once it is
        ' fully returned.
        defective.gridReturn.Rows(1).Cells(6).Value = DBNull.Value
        defective.btnProcess.PerformClick() : Application.DoEvents()
        Assert.Equal("Alternator 2 20 40", Scalar("SELECT description || ' ' || quantity || ' ' || cost || ' ' || extended FROM product_returns"))
        Assert.Equal("P2", Scalar("SELECT group_concat(part_number) FROM defective_parts"))
        Dim defectiveSummary = BRALENO.My.MyProject.Forms.frmDefectiveReturnSummary
        ' The defective summary names the vendor, Acme, through its VendorName formula.
        Assert.Equal("'Acme'", defectiveSummary.crDefectiveReturnReport.DataDefinition.FormulaFields("VendorName").Text)
        Assert.Equal(1, defectiveSummary.crDefectiveReturnReport.Data.Tables("product_returns").Rows.Count)
        defectiveSummary.Close()
    End Sub
End Class
