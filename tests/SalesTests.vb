''' <summary>
''' Sales and Returns (frmSales) and the part search list (frmSearchList).
''' </summary>
Public Class SalesTests

    ' Customer 7, line code AB with parts P1 ($10.00) and P2 ($20.00), 10 of each on hand, an open
    ' period for this month, invoice numbers from 5001, taxes 5% and 7% on the sub-total.
    Private Sub SetUpShop(Optional ByVal periodClosed As Integer = 0)
        NewDatabase()
        ' The period ends on the last day of the current month, so today's sales date falls in it.
        ' Its closed flag comes from the parameter.
        Dim periodEnd As Date = New Date(Today.Year, Today.Month, Date.DaysInMonth(Today.Year, Today.Month))
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, ?)", periodEnd.ToString("yyyy-MM-dd 00:00:00"), periodClosed)
        Exec("INSERT INTO system_numbers (next_invoice, next_payment, next_po) VALUES (5001, 1, 1)")
        Exec("INSERT INTO customers (customer_id, name, city) VALUES (7, 'Ace Garage', 'Regina')")
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AB', 'Abc Parts')")
        Exec("INSERT INTO inventory (line_code, part_number, description, retail_price, unit_cost, taxable) VALUES ('AB', 'P1', 'Filter', 10, 6, 1)")
        Exec("INSERT INTO inventory (line_code, part_number, description, retail_price, unit_cost, taxable) VALUES ('AB', 'P2', 'Belt', 20, 12, 1)")
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES ('AB', 'P1', 10)")
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES ('AB', 'P2', 10)")
        Tax1Rate = 0.05
        Tax2Rate = 0.07
        PiggyBackTax = 0
    End Sub

    Private Function OpenSales() As frmSales
        Dim f As New frmSales
        f.Show() : Application.DoEvents()
        ' With zero copies to print, processing opens no invoice report unless a test raises the
        ' count.
        f.numPrint.Value = 0
        f.cmbCustomer.SelectedValue = 7
        f.cmbLineCode.SelectedValue = "AB" : Application.DoEvents()
        Return f
    End Function

    Private Sub AddLine(ByVal f As frmSales, ByVal part As String, ByVal qty As String, ByVal transType As String)
        f.cmbPartNumber.SelectedIndex = f.cmbPartNumber.FindStringExact(part)
        f.txtQty.Text = qty
        f.cmbTransType.Text = transType
        f.btnAddtoOrder.PerformClick() : Application.DoEvents()
    End Sub

    <Fact>
    Public Sub SaleOfTwoPartsMakesOneInvoice()
        SetUpShop()
        Dim f = OpenSales()
        Assert.Equal("Regina", f.txtCustomerCity.Text)
        ' The sub-total is 2 × 10 + 1 × 20 = 40. Tax1 is 5% of 40, 2.00, and tax2 is 7%, 2.80,
        ' giving a total of 44.80.
        AddLine(f, "P1", "2", "Sale")
        AddLine(f, "P2", "1", "Sale")
        Assert.Equal(2, f.gridOrder.Rows.Count)
        f.numPrint.Value = 2
        ' Tax1Print becomes the Tax1Name formula on the printed invoice, shown as 'GST'.
        Tax1Print = "GST"
        f.btnProcess.PerformClick() : Application.DoEvents()

        Assert.Equal(1L, Scalar("SELECT count(*) FROM invoice_headers"))
        Assert.Equal("5001|7|40.00|2.00|2.80|44.80", Scalar("SELECT printf('%d|%d|%.2f|%.2f|%.2f|%.2f', invoice_number, customer_id, sub_total, tax1, tax2, invoice_total) FROM invoice_headers"))
        Assert.Equal(2L, Scalar("SELECT count(*) FROM invoice_details WHERE invoice_number = 5001"))
        ' Stock falls by the quantities sold: 10 − 2 = 8 for P1 and 10 − 1 = 9 for P2.
        Assert.Equal("8|9", Scalar("SELECT group_concat(qty_on_hand, '|') FROM (SELECT qty_on_hand FROM qtys ORDER BY part_number)"))
        Assert.Equal(5002L, Scalar("SELECT next_invoice FROM system_numbers"))
        ' Charged to the customer's account (the first payment line defaults to Charge).
        Assert.Equal(44.8, CDbl(Scalar("SELECT current_balance FROM customers WHERE customer_id = 7")), 6)
        ' After processing, the order grid is emptied for the next sale.
        Assert.Equal(0, f.gridOrder.Rows.Count)

        ' Two printed copies of invoice 5001 that stay so after the next sale fills the invoice.
        Dim copies = (From w In Application.OpenForms.OfType(Of Form)() From v In w.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)() Select w, report = DirectCast(v.ReportSource, crInvoice)).ToList()
        f.numPrint.Value = 0
        AddLine(f, "P1", "1", "Sale")
        f.btnProcess.PerformClick() : Application.DoEvents()
        Assert.Equal(2, copies.Count)
        For Each copy In copies
            Dim lines As DataTable = copy.report.Data.Tables("invoice_print")
            ' The first two print lines of each copy are the two detail lines of invoice 5001, not
            ' those of the sale that followed.
            Assert.Equal("5001|5001|'GST'", lines.Rows(0)("invoice_number") & "|" & lines.Rows(1)("invoice_number") & "|" & copy.report.DataDefinition.FormulaFields("Tax1Name").Text)
            copy.w.Close()
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ReturnsComeBackOnHandAndDefectivesGoAside()
        SetUpShop()
        Dim f = OpenSales()
        ' A plain Return of 3 puts P1 back on hand (10 + 3 = 13). The Defective Return of P2
        ' leaves its stock at 10 and adds 1 to defective_parts.
        AddLine(f, "P1", "3", "Return")
        AddLine(f, "P2", "1", "Defective Return")
        f.btnProcess.PerformClick() : Application.DoEvents()

        Assert.Equal(13L, Scalar("SELECT qty_on_hand FROM qtys WHERE part_number = 'P1'"))
        Assert.Equal(10L, Scalar("SELECT qty_on_hand FROM qtys WHERE part_number = 'P2'"))
        Assert.Equal(1L, Scalar("SELECT quantity FROM defective_parts WHERE part_number = 'P2'"))
        ' Returns are negative: −(3 × 10 + 20) = −50, and with 12% tax the total is −56.
        Assert.Equal(-56.0, CDbl(Scalar("SELECT invoice_total FROM invoice_headers")), 6)
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomerPriceIsTheSpecialPriceElseTheLineCodeDiscount()
        SetUpShop()
        ' With basis B and price category 2, P1 has no special price and gets 10 less the 10%
        ' level B discount, which is 9. P2 gets its price_list price of 15.
        Exec("UPDATE customers SET discount_basis = 'B', price_category = 2")
        Exec("UPDATE line_codes SET level_b_discount = 0.1")
        Exec("INSERT INTO price_list (line_code, part_number, price_category, price) VALUES ('AB', 'P2', 2, 15)")
        Dim f = OpenSales()
        f.cmbPartNumber.SelectedIndex = f.cmbPartNumber.FindStringExact("P1")
        Assert.Equal((9.0).ToString("C"), f.txtSellPrice.Text)
        f.cmbPartNumber.SelectedIndex = f.cmbPartNumber.FindStringExact("P2")
        Assert.Equal((15.0).ToString("C"), f.txtSellPrice.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddToOrderNeedsAPartAndAQuantity()
        SetUpShop()
        Dim f = OpenSales()
        ' The first click has a quantity but no part, and the second has a part but no quantity.
        ' Each adds one message and no line.
        f.txtQty.Text = "1"
        f.btnAddtoOrder.PerformClick() : Application.DoEvents()
        AddLine(f, "P1", "", "Sale")
        Assert.Equal(0, f.gridOrder.Rows.Count)
        Assert.Equal({"Please Select a Part Number First!", "Please Enter a Quantity!"}, Messages.ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub ProcessRefusesWithoutAnOpenPeriod()
        ' With the only period closed, Process writes no invoice, uses no invoice number and
        ' leaves stock untouched.
        SetUpShop(periodClosed:=1)
        Dim f = OpenSales()
        AddLine(f, "P1", "1", "Sale")
        f.btnProcess.PerformClick() : Application.DoEvents()
        Assert.Equal(0L, Scalar("SELECT count(*) FROM invoice_headers"))
        Assert.Equal(5001L, Scalar("SELECT next_invoice FROM system_numbers"))
        Assert.Equal(10L, Scalar("SELECT qty_on_hand FROM qtys WHERE part_number = 'P1'"))
        Assert.Contains("There is no open period for the order date!", Messages)
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchListHandsThePartToStockLookup()
        SetUpShop()
        Dim lookup = BRALENO.My.MyProject.Forms.frmStockLookup
        lookup.Show() : Application.DoEvents()
        Dim search = BRALENO.My.MyProject.Forms.frmSearchList
        ' CallingWindow chooses the form that Select hands the part back to. The search "2"
        ' matches only P2.
        search.CallingWindow = "Stock Lookup"
        search.SearchPartNumber = "2"
        search.Show() : Application.DoEvents()
        Assert.Equal(1, search.gridParts.Rows.Count)
        search.btnSelect.PerformClick() : Application.DoEvents()
        Assert.Equal("P2", lookup.txtPartNumber.Text)
        Assert.Equal("Belt", lookup.txtDescription.Text)
        ' The stock lookup shows P2's on-hand quantity from qtys, 10.
        Assert.Equal("10", lookup.txtOnHand.Text)
        lookup.Close()
    End Sub
End Class
