Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

''' <summary>
''' The report screens of the Reports menu, read through the report each viewer shows: the rows of
''' its tables and its formula fields.
''' </summary>
Public Class ReportTests

    Private Function Rows(ByVal viewer As CrystalReportViewer, ByVal table As String) As DataTable
        ' Each viewer's ReportSource must be a ReportDocument, or DirectCast throws. The table
        ' returned is the data the report was given.
        Return DirectCast(viewer.ReportSource, ReportDocument).Data.Tables(table)
    End Function

    Private Function Formula(ByVal viewer As CrystalReportViewer, ByVal name As String) As String
        ' Formula text is report-language source, so string values come back wrapped in single
        ' quotes.
        Return DirectCast(viewer.ReportSource, ReportDocument).DataDefinition.FormulaFields(name).Text
    End Function

    Private Function Column(ByVal t As DataTable, ByVal name As String) As String
        ' Values are joined in table row order with "|", so "1|2" means two rows, in that order.
        Return String.Join("|", t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(name))))
    End Function

    Private Sub Invoice(ByVal number As Integer, ByVal customer As String, ByVal saleDate As String, ByVal lineCode As String)
        ' Each invoice gets one detail line for P1, quantity 1 and extended 10, under the given
        ' line code, so it adds exactly one row to the sales reports.
        Exec("INSERT INTO invoice_headers (invoice_number, name, order_date) VALUES (?, ?, ?)", number, customer, saleDate)
        Exec("INSERT INTO invoice_details (invoice_number, line_code, part_number, qty, extended) VALUES (?, ?, 'P1', 1, 10)", number, lineCode)
    End Sub

    <Fact>
    Public Sub CoreAndDefectiveListingsJoinInventoryAndShowTheCompany()
        NewDatabase()
        ' The apostrophe in the company name shows up doubled inside the quoted formula value.
        CompName = "Bob's Parts"
        Exec("INSERT INTO inventory (line_code, part_number, core_charge, unit_cost) VALUES ('AB', '100', 12.5, 4), ('AB', '200', 3, 7.25)")
        ' The ZZ rows have no matching inventory part, and the listings leave them out, so only
        ' the AB rows appear.
        Exec("INSERT INTO core_inventory (line_code, part_number, description, quantity) VALUES ('AB', '100', 'Starter', 2), ('ZZ', '9', 'No part', 1)")
        Exec("INSERT INTO defective_parts (line_code, part_number, description, quantity) VALUES ('AB', '200', 'Pump', 3), ('ZZ', '9', 'No part', 1)")

        Dim f As New frmCoreReport
        f.Show() : Application.DoEvents()
        Dim t = Rows(f.crvCoreReturn, "core_inventory")
        Assert.Equal("100", Column(t, "part_number"))
        ' core_charge comes from the joined inventory row, not from core_inventory.
        Assert.Equal(12.5, CDbl(t.Rows(0)("core_charge")))
        Assert.Equal(2, CInt(t.Rows(0)("quantity")))
        Assert.Equal("'Bob''s Parts'", Formula(f.crvCoreReturn, "CompanyName"))
        f.Close()

        Dim d As New frmDefectivePartReport
        d.Show() : Application.DoEvents()
        t = Rows(d.crvDefectivePart, "defective_parts")
        Assert.Equal("200", Column(t, "part_number"))
        ' The defective listing takes unit_cost from inventory, 7.25 for part 200.
        Assert.Equal(7.25, CDbl(t.Rows(0)("unit_cost")))
        d.Close()
    End Sub

    <Fact>
    Public Sub SalesByLinePicksTheChosenLinesInTheRange()
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code) VALUES ('AB'), ('CD'), ('EF')")
        ' The five invoices cover each case. Invoice 1 (AB, 09:00) and invoice 2 (CD) fall in
        ' March on chosen lines. Invoice 3 is in March but on the unticked EF. Invoices 4 and 5
        ' are outside the range.
        Invoice(1, "Ann", "2026-03-10 09:00:00", "AB")
        Invoice(2, "Ann", "2026-03-15 00:00:00", "CD")
        Invoice(3, "Ann", "2026-03-12 00:00:00", "EF")
        Invoice(4, "Ann", "2026-04-02 00:00:00", "AB")
        Invoice(5, "Ann", "2026-02-28 00:00:00", "CD")
        Dim f As New frmInventorySalesReportOptions
        f.Show() : Application.DoEvents()
        f.dtFrom.Value = #3/1/2026#
        f.dtTo.Value = #3/31/2026#
        ' Ticking grid rows 0 and 1 chooses AB and CD, so EF's March invoice must not appear.
        f.gridLineCodes.Rows(0).Cells(2).Value = True
        f.gridLineCodes.Rows(1).Cells(2).Value = True
        f.btnPrint.PerformClick() : Application.DoEvents()

        Dim r = BRALENO.My.MyProject.Forms.frmSalesbyLine
        Assert.Equal("1|2", Column(Rows(r.crvSalesbyLine, "sales_analysis"), "invoice_number"))
        ' The range is shown as the two dates converted to text in the current culture, joined by
        ' " to ".
        Assert.Equal("'" & #3/1/2026# & " to " & #3/31/2026# & "'", Formula(r.crvSalesbyLine, "DateRange"))
        r.Close()
    End Sub

    <Fact>
    Public Sub MasterListingAndMinimumsShowEveryPart()
        NewDatabase()
        Exec("INSERT INTO product_categories (description) VALUES ('Filters')")
        Exec("INSERT INTO vendors (name) VALUES ('Acme')")
        ' Part 7 has category 0, vendor 0 and no qtys row. The master listing and minimums report
        ' still list it alongside part 100.
        Exec("INSERT INTO inventory (line_code, part_number, category, preferred_vendor, retail_price, minimum_quantity, product_multiple) VALUES ('AB', '100', 1, 1, 9.99, 4, 6), ('CD', '7', 0, 0, 1, 2, 1)")
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES ('AB', '100', 7)")

        Dim f As New frmInventoryMaster
        f.Show() : Application.DoEvents()
        Dim t = Rows(f.crvInventoryMaster, "master_inventory")
        Assert.Equal("100|7", Column(t, "part_number"))
        Assert.Equal("Filters", t.Rows(0)("prod_cat"))
        Assert.Equal("Acme", t.Rows(0)("vendor_name"))
        Assert.Equal(7, CInt(t.Rows(0)("qty_on_hand")))
        Assert.Equal(9.99, CDbl(t.Rows(0)("retail_price")), 6)
        ' The company name reaches the formula after BlessSQL, inside single quotes.
        Assert.Equal("'" & BlessSQL(CompName) & "'", Formula(f.crvInventoryMaster, "CompanyName"))
        f.Close()

        Dim m As New frmMinimumReport
        m.Show() : Application.DoEvents()
        t = Rows(m.crvMinimumReport, "minimum_quantities")
        Assert.Equal("100|7", Column(t, "part_number"))
        ' Minimum and multiple are taken straight from inventory, row for row with the part
        ' numbers.
        Assert.Equal("4|2", Column(t, "minimum_quantity"))
        Assert.Equal("6|1", Column(t, "product_multiple"))
        m.Close()
    End Sub

    <Fact>
    Public Sub SalesByCustomerShowsOnlyTheChosenCustomerInTheRange()
        NewDatabase()
        Exec("INSERT INTO customers (customer_id, name) VALUES (1, 'Ann'), (2, 'Ben')")
        ' Invoice 2, at 14:00 on 31 March, is included, so the To date covers that whole day.
        ' April's invoice and Ben's are excluded.
        Invoice(1, "Ann", "2026-03-02 08:00:00", "AB")
        Invoice(2, "Ann", "2026-03-31 14:00:00", "AB")
        Invoice(3, "Ann", "2026-04-01 00:00:00", "AB")
        Invoice(4, "Ben", "2026-03-10 00:00:00", "AB")
        Dim f As New frmCustomerSalesSelect
        f.Show() : Application.DoEvents()
        f.dtFrom.Value = #3/1/2026#
        f.dtTo.Value = #3/31/2026#
        f.btnPrint.PerformClick() : Application.DoEvents()
        ' With no customer ticked, Print only reports the message and opens no sales report.
        Assert.Equal({"Please Select at Least One Customer!"}, Messages)
        Assert.False(Application.OpenForms.OfType(Of frmSalesbyCustomer)().Any())

        f.gridCustomers.Rows(0).Cells(2).Value = True
        f.btnPrint.PerformClick() : Application.DoEvents()
        Dim r = BRALENO.My.MyProject.Forms.frmSalesbyCustomer
        Assert.Equal("1|2", Column(Rows(r.crvSales, "sales_analysis"), "invoice_number"))
        Assert.Equal("'" & #3/1/2026# & " to " & #3/31/2026# & "'", Formula(r.crvSales, "DateRange"))
        r.Close()
    End Sub

    <Fact>
    Public Sub AgedReportPutsAnOldInvoiceInItsColumn()
        NewDatabase()
        Dim thisMonth As New Date(Now.Year, Now.Month, 1)
        ' Period 1 ends on the last day of last month and period 2 on the last day of this month,
        ' so today falls in period 2.
        Exec("INSERT INTO periods (ID, period_end) VALUES (1, ?), (2, ?)",
             thisMonth.AddDays(-1).ToString("yyyy-MM-dd 00:00:00"), thisMonth.AddMonths(1).AddDays(-1).ToString("yyyy-MM-dd 00:00:00"))
        Exec("INSERT INTO customers (customer_id, name, current_balance) VALUES (7, 'Ann', 145), (8, 'Ben', 0)")
        ' At the last close Ann owed 10 from last month, 80 from an invoice a month older and 25 older still.
        Exec("INSERT INTO customer_transaction_headers (customer_id, period, days_0_30, days_30_60, days_90_plus) VALUES (7, 1, 10, 80, 25)")
        ' Current is this period's 50 − 20 plus the 10 carried in days_0_30, giving 40. The 999
        ' invoice in period 1 adds nothing, and the total of 40 + 80 + 0 + 25 = 145 matches Ann's
        ' balance. Ben, with a balance of 0, is not listed.
        Exec("INSERT INTO customer_transaction_details (customer_id, period, transaction_type, amount) VALUES (7, 2, 'Invoice', 50), (7, 2, 'Payment', -20), (7, 1, 'Invoice', 999)")

        Dim f As New frmCustomerAging
        f.Show() : Application.DoEvents()
        Dim t = Rows(f.crvAged, "customer_aged_report")
        Assert.Equal("Ann", Column(t, "customer_name"))
        Assert.Equal({40.0, 80, 0, 25, 145}, {"current_amount", "days_30", "days_60", "days_90", "customer_total"}.Select(Function(c) CDbl(t.Rows(0)(c))))
        f.Close()
        ' A culture that puts the day before the month finds the same period.
        InCulture("en-GB", Sub()
                                 Dim g As New frmCustomerAging
                                 g.Show() : Application.DoEvents()
                                 Assert.Equal("145", Column(Rows(g.crvAged, "customer_aged_report"), "customer_total"))
                                 g.Close()
                             End Sub)
    End Sub

    ' frmDateSelect as the Reports menu opens it, with the range 1 Jan 2027 through 31 Jan 2027.
    Private Function DateSelect(ByVal reportType As String) As frmDateSelect
        ' ReportType is set before Show and chooses which report Print opens.
        Dim f As New frmDateSelect With {.ReportType = reportType}
        f.Show() : Application.DoEvents()
        f.dtFrom.Value = #1/1/2027#
        f.dtTo.Value = #1/31/2027#
        Return f
    End Function

    <Fact>
    Public Sub CustomerSalesHistoryShowsTheCustomersSalesInTheRange()
        NewDatabase()
        Exec("INSERT INTO customers (customer_id, name) VALUES (1, 'Ann'), (2, 'Ben')")
        ' Ben's December invoice is before the range, and invoice 2 at 15:00 on 31 January is
        ' inside it. Ann's invoice is in range but belongs to another customer.
        Invoice(1, "Ben", "2026-12-20 00:00:00", "AB")
        Invoice(2, "Ben", "2027-01-31 15:00:00", "AB")
        Invoice(3, "Ann", "2027-01-10 00:00:00", "AB")
        Dim f = DateSelect("CustomerSalesHistory")
        ' The customer is chosen by typing its name into the combo box.
        f.cmbCustomer.Text = "Ben"
        f.btnPrint.PerformClick() : Application.DoEvents()
        Dim c = BRALENO.My.MyProject.Forms.frmCustomerSalesHistory
        Assert.Equal("2", Column(Rows(c.crvSaleHistory, "customer_sales_history"), "invoice_number"))
        c.Close()
    End Sub

    <Fact>
    Public Sub VendorPurchaseHistoryShowsTheVendorsOrdersInTheRange()
        NewDatabase()
        Exec("INSERT INTO vendors (name) VALUES ('Acme'), ('Bolt')")
        ' PO 11 is before the range, and PO 13 belongs to Bolt, so only PO 12 should be listed.
        Exec("INSERT INTO purchase_orders (po_number, vendor, part_number, order_date) VALUES (11, 'Acme', 'X', '2026-12-20 00:00:00'), (12, 'Acme', 'X', '2027-01-05 00:00:00'), (13, 'Bolt', 'Y', '2027-01-06 00:00:00')")
        Dim f = DateSelect("VendorPurchaseHistory")
        f.cmbVendor.Text = "Acme"
        f.btnPrint.PerformClick() : Application.DoEvents()
        Dim v = BRALENO.My.MyProject.Forms.frmVendorHistory
        Assert.Equal("12", Column(Rows(v.crvVendorHistory, "vendor_purchase_history"), "po_number"))
        v.Close()
    End Sub

    <Fact>
    Public Sub LostSalesShowTheChosenClosedPeriods()
        NewDatabase()
        ' The three closed periods take IDs 1 to 3 in insertion order, matching the period numbers
        ' given to the lost sales rows.
        Exec("INSERT INTO periods (period_end, closed) VALUES ('2026-01-31 00:00:00', 1), ('2026-02-28 00:00:00', 1), ('2026-03-31 00:00:00', 1)")
        Exec("INSERT INTO lost_sales (line_code, part_number, qty, period) VALUES ('AB', '1', 1, 1), ('AB', '2', 2, 2), ('AB', '3', 3, 3)")
        Dim f As New frmPrintPeriodSelect With {.ReportName = "Lost Sales"}
        f.Show() : Application.DoEvents()
        f.cmbFromPeriod.SelectedValue = 1
        f.cmbToPeriod.SelectedValue = 2
        f.btnPrint.PerformClick() : Application.DoEvents()
        Dim r = BRALENO.My.MyProject.Forms.frmReportViewbyDate
        Assert.Equal("1|2", Column(Rows(r.crvLostSales, "lost_sales"), "part_number"))
        ' The range label is built from the periods' end dates, formatted as "MMM - yyyy".
        Assert.Equal("'" & Format(#1/31/2026#, "MMM - yyyy") & " to " & Format(#2/28/2026#, "MMM - yyyy") & "'", Formula(r.crvLostSales, "DateRange"))
        r.Close()
        ' To chosen first keeps its pick when From changes.
        f = New frmPrintPeriodSelect With {.ReportName = "Lost Sales"}
        f.Show() : Application.DoEvents()
        ' To is set to 3 before From is set to 2, and the result 2|3 shows that changing From left
        ' To alone.
        f.cmbToPeriod.SelectedValue = 3
        f.cmbFromPeriod.SelectedValue = 2
        f.btnPrint.PerformClick() : Application.DoEvents()
        r = BRALENO.My.MyProject.Forms.frmReportViewbyDate
        Assert.Equal("2|3", Column(Rows(r.crvLostSales, "lost_sales"), "part_number"))
        r.Close()
    End Sub
End Class
