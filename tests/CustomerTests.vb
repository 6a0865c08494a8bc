''' <summary>
''' Customer jobs: Maintain Customers, Receive Account Payment, Customer Adjustment, Reprint
''' Invoices and Print Account Statements.
''' </summary>
Public Class CustomerTests

    <Fact>
    Public Sub CustomerAddedEditedAndDeleted()
        NewDatabase()
        ' Retail becomes category 1 and Fleet category 2, the value picked for the new customer
        ' below.
        Exec("INSERT INTO price_categories (description) VALUES ('Retail')")
        Exec("INSERT INTO price_categories (description) VALUES ('Fleet')")
        Exec("INSERT INTO customers (customer_id, name, current_balance) VALUES (4, 'Ace Garage', 120)")
        Exec("INSERT INTO customers (customer_id, name) VALUES (9, 'Old Account')")
        Dim f As New frmCustomers
        f.Show() : Application.DoEvents()
        ' The form opens on the first customer, Ace Garage.
        Assert.Equal("Ace Garage", f.NameTextBox.Text)

        f.BindingNavigatorAddNewItem.PerformClick() : Application.DoEvents()
        ' The new ID is one past the highest existing one: 9 + 1 = 10.
        Assert.Equal("10", f.Customer_idTextBox.Text)
        f.NameTextBox.Text = "Bolt Trucking"
        f.CityTextBox.Text = "Regina"
        f.Price_categoryComboBox.SelectedValue = 2
        f.Discount_basisComboBox.Text = "C"
        f.Credit_limitTextBox.Text = "1500"
        f.CustomersBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        ' current_balance is 0 even though the form never sets it.
        Assert.Equal("Regina|2|C|1500|0", Scalar("SELECT city || '|' || price_category || '|' || discount_basis || '|' || credit_limit || '|' || current_balance FROM customers WHERE customer_id = 10"))

        ' An edit keeps the balance that other jobs keep; a delete removes the customer.
        Exec("UPDATE customers SET current_balance = 80 WHERE customer_id = 4")
        ' The balance was changed behind the form, so saving the phone edit must keep 80 rather
        ' than write back the 120 the form loaded.
        f.CustomersBindingSource.Position = 0 : Application.DoEvents()
        f.PhoneTextBox.Text = "555-1234"
        f.CustomersBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Assert.Equal("555-1234|80", Scalar("SELECT phone || '|' || current_balance FROM customers WHERE customer_id = 4"))
        ' Position 1 is Old Account; the delete only reaches the database on the save that
        ' follows.
        f.CustomersBindingSource.Position = 1 : Application.DoEvents()
        f.BindingNavigatorDeleteItem.PerformClick() : Application.DoEvents()
        f.CustomersBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Assert.Equal("Ace Garage|Bolt Trucking", Scalar("SELECT group_concat(name, '|') FROM customers"))
        ' None of the adds, edits or deletes raised a message.
        Assert.Empty(Messages)
        f.Close()
    End Sub

    <Fact>
    Public Sub FirstCustomersOfAnEmptyListAreNumberedFromOne()
        NewDatabase()
        Exec("INSERT INTO price_categories (description) VALUES ('Retail')")
        Dim f As New frmCustomers
        f.Show() : Application.DoEvents()
        For Each name In {"Ace Garage", "Bolt Trucking"}
            f.BindingNavigatorAddNewItem.PerformClick() : Application.DoEvents()
            ' With no customers, numbering starts at 1 and then 2, equal to the row count just
            ' after each add.
            Assert.Equal(f.CustomersBindingSource.Count.ToString(), f.Customer_idTextBox.Text)
            f.NameTextBox.Text = name
            f.CityTextBox.Text = "Regina"
            f.CustomersBindingNavigatorSaveItem.PerformClick() : Application.DoEvents()
        Next
        ' Fields left unchosen get defaults: price category 1 and discount basis A.
        Assert.Equal("1|Ace Garage|Regina|1|A;2|Bolt Trucking|Regina|1|A", Scalar("SELECT group_concat(customer_id || '|' || name || '|' || city || '|' || price_category || '|' || discount_basis, ';') FROM customers"))
        Assert.Empty(Messages)
        f.Close()
    End Sub

    ''' <summary>Makes the open period of this month (the one GetCurrentPeriod finds) and returns its ID.</summary>
    Private Function OpenThisPeriod() As Integer
        Return AddPeriod(0, 0)
    End Function

    ''' <summary>
    ''' Inserts the month end of the month that lies monthsBack months before today, with the given
    ''' closed flag (1 closed, 0 open). It returns the largest ID in periods as the new row's ID. On
    ''' 2026-03-15, monthsBack 2 gives 2026-01-31.
    ''' </summary>
    Private Function AddPeriod(ByVal monthsBack As Integer, ByVal closed As Integer) As Integer
        Dim day As Date = Today.AddMonths(-monthsBack)
        Dim monthEnd As Date = New Date(day.Year, day.Month, Date.DaysInMonth(day.Year, day.Month))
        ' AddMonths keeps a valid date, so March 31 back one month becomes February 28 or 29. The
        ' month end computed from it is still that of the intended month.
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, ?)", monthEnd.ToString("yyyy-MM-dd 00:00:00"), closed)
        Return CInt(Scalar("SELECT max(ID) FROM periods"))
    End Function

    <Fact>
    Public Sub PaymentLowersTheBalanceUnderTheNextPaymentNumber()
        NewDatabase()
        Dim period As Integer = OpenThisPeriod()
        ' The payment takes number 500, and the counter then moves to 501.
        Exec("INSERT INTO system_numbers (next_invoice, next_payment, next_po) VALUES (1, 500, 1)")
        Exec("INSERT INTO customers (customer_id, name, current_balance) VALUES (4, 'Ace Garage', 300)")
        Dim f As New frmReceivedOnAccount
        f.Show() : Application.DoEvents()
        ' CompName is read when the receipt is printed, after this line, and appears as its
        ' CompanyName formula.
        CompName = "Parts Plus"

        ' An empty or non-numeric amount is refused with a message and stores nothing.
        f.cmbCustomer.SelectedValue = 4
        ' First refusal: a customer is chosen but the amount is empty.
        f.btnProcess.PerformClick() : Application.DoEvents()
        f.txtAmount.Text = "ten"
        f.btnProcess.PerformClick() : Application.DoEvents()
        ' Both refusals give the same text, and nothing reaches payments.
        Assert.Equal({"Please Enter the Amount of the Payment!", "Please Enter the Amount of the Payment!"}, Messages)
        Assert.Equal(0L, Scalar("SELECT count(*) FROM payments"))

        f.cmbPaymentType.SelectedItem = "Cheque"
        ' The dollar sign is stripped, and 300 - 120.50 leaves a balance of 179.5.
        f.txtAmount.Text = "$120.50"
        f.btnProcess.PerformClick() : Application.DoEvents()
        Assert.Equal(179.5, CDbl(Scalar("SELECT current_balance FROM customers WHERE customer_id = 4")))
        Assert.Equal("500|" & period & "|120.5", Scalar("SELECT payment_number || '|' || period || '|' || amount_received FROM payments WHERE customer_id = 4"))
        Assert.Equal(501L, Scalar("SELECT next_payment FROM system_numbers"))
        ' The account history records the payment as a negative amount under its payment number,
        ' and daily_summary takes it under the chosen Cheque type.
        Assert.Equal("Payment|500|-120.5", Scalar("SELECT transaction_type || '|' || transaction_number || '|' || amount FROM customer_transaction_details"))
        Assert.Equal("Cheque|120.5", Scalar("SELECT payment_type || '|' || amount FROM daily_summary"))

        ' The receipt in the viewer is the payment, with the customer's name.
        Dim receipt As DataTable = f.crReceipt.Data.Tables("payment_print")
        Assert.Equal(1, receipt.Rows.Count)
        Assert.Equal("500|Ace Garage", receipt.Rows(0)("payment_number") & "|" & receipt.Rows(0)("name"))
        Assert.Equal("'Parts Plus'", f.crReceipt.DataDefinition.FormulaFields("CompanyName").Text)
        ' Still two messages: the accepted payment adds none.
        Assert.Equal(2, Messages.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub AdjustmentChangesTheBalanceByItsSign()
        NewDatabase()
        Dim period As Integer = OpenThisPeriod()
        Exec("INSERT INTO salespeople (Name) VALUES ('Dana')")
        Exec("INSERT INTO customers (customer_id, name, city, current_balance) VALUES (4, 'Ace Garage', 'Regina', 100)")
        Dim f As New frmCustomerAdjustment
        f.Show() : Application.DoEvents()
        ' With no adjustments yet, the first number is 1.
        Assert.Equal("1", f.txtAdjustmentNumber.Text)

        f.cmbCustomer.SelectedValue = 4
        f.cmbSalesperson.Text = "Dana"
        f.txtAmount.Text = "25"
        f.txtNote.Text = "Interest"
        ' cmbType is untouched, and the 25 is added as a debit: 100 + 25 = 125.
        f.btnSave.PerformClick() : Application.DoEvents()
        Assert.Equal(125.0, CDbl(Scalar("SELECT current_balance FROM customers WHERE customer_id = 4")))

        f.cmbType.SelectedItem = "Credit"
        f.txtAmount.Text = "40"
        f.btnSave.PerformClick() : Application.DoEvents()
        ' A credit subtracts: 125 - 40 = 85. The next number shown is 3 after two saves.
        Assert.Equal(85.0, CDbl(Scalar("SELECT current_balance FROM customers WHERE customer_id = 4")))
        Assert.Equal("3", f.txtAdjustmentNumber.Text)

        ' The second row's note is empty though txtNote was not cleared here, so the note does not
        ' carry over. The salesperson stays Dana, and the city is copied from the customer.
        Assert.Equal("1|Debit|25|Dana|Interest|Regina;2|Credit|40|Dana||Regina", Scalar("SELECT group_concat(adjustment_number || '|' || type || '|' || amount || '|' || salesperson || '|' || adjustment_note || '|' || city, ';') FROM customer_adjustments"))
        ' Debits go to the history as positive Debit Memo amounts and credits as negative Credit
        ' Memo amounts, both in the open period.
        Assert.Equal("Debit Memo|1|25.0;Credit Memo|2|-40.0", Scalar("SELECT group_concat(transaction_type || '|' || transaction_number || '|' || amount, ';') FROM customer_transaction_details WHERE period = ?", period))
        Assert.Empty(Messages)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReprintShowsTheChosenInvoicesLines()
        NewDatabase()
        Exec("INSERT INTO salespeople (Name) VALUES ('Dana')")
        ' Invoice 1001 has salesperson 1, Dana; invoice 1002 has none.
        Exec("INSERT INTO invoice_headers (invoice_number, customer_id, salesperson_id, name, order_date, invoice_total) VALUES (1001, 4, 1, 'Ace Garage', '2024-03-05 00:00:00', 33.6)")
        Exec("INSERT INTO invoice_headers (invoice_number, customer_id, name, order_date, invoice_total) VALUES (1002, 5, 'Bolt Trucking', '2024-03-06 00:00:00', 11.2)")
        Exec("INSERT INTO invoice_details (invoice_number, line_code, part_number, qty, extended) VALUES (1001, 'AB', 'F-1', 2, 20)")
        Exec("INSERT INTO invoice_details (invoice_number, line_code, part_number, qty, extended) VALUES (1001, 'AB', 'F-2', 1, 10)")
        Exec("INSERT INTO invoice_details (invoice_number, line_code, part_number, qty, extended) VALUES (1002, 'CD', 'B-9', 1, 10)")
        ' These values are expected back as the InvoiceMessage, Tax1Name and Tax2Name formulas of
        ' the printed invoice.
        InvoiceMessage = "Thank you"
        Tax1Print = "GST  # 123"
        Tax2Print = "PST"
        Dim f As New frmReprintInvoice
        f.Show() : Application.DoEvents()
        ' There is one grid row per invoice header.
        Assert.Equal(2, f.gridInvoices.Rows.Count)

        ' The latest invoice is listed first; the earlier one is chosen and printed again.
        f.gridInvoices.CurrentCell = f.gridInvoices.Rows(1).Cells(0) : Application.DoEvents()
        ' Row 1 holds 1001 because the latest invoice is listed first; only its two lines print,
        ' not 1002's B-9.
        f.btnPrint.PerformClick() : Application.DoEvents()
        Dim lines As DataTable = f.crInvoice.Data.Tables("invoice_print")
        Assert.Equal("F-1|F-2", String.Join("|", lines.Rows.Cast(Of DataRow).Select(Function(r) r("part_number").ToString())))
        Assert.Equal("1001|Ace Garage|Dana", lines.Rows(0)("invoice_number") & "|" & lines.Rows(0)("name") & "|" & lines.Rows(0)("salesperson"))
        ' Each formula holds its value as a quoted literal.
        Assert.Equal("'Thank you'|'GST  # 123'|'PST'", String.Join("|", From name In {"InvoiceMessage", "Tax1Name", "Tax2Name"} Select f.crInvoice.DataDefinition.FormulaFields(name).Text))
        f.Close()
    End Sub

    <Fact>
    Public Sub StatementClosingIsOpeningPlusInvoicesLessPaymentsPlusAdjustments()
        NewDatabase()
        ' Two months back and last month are closed periods; this month is open.
        Dim p1 As Integer = AddPeriod(2, 1)
        Dim p2 As Integer = AddPeriod(1, 1)
        Dim p3 As Integer = OpenThisPeriod()
        ' Customer 5 has neither a balance nor transactions; customer 6 has a balance but no
        ' transactions.
        Exec("INSERT INTO customers (customer_id, name, current_balance) VALUES (4, 'Ace Garage', 290)")
        Exec("INSERT INTO customers (customer_id, name, current_balance) VALUES (5, 'No Account', 0)")
        Exec("INSERT INTO customers (customer_id, name, current_balance) VALUES (6, 'Old Balance', 75)")
        Dim sql As String = "INSERT INTO customer_transaction_details (customer_id, period, transaction_type, transaction_number, transaction_date, amount) VALUES (4, ?, ?, ?, ?, ?)"
        ' Customer 4's history is 100 + 250 - 60 = 290, which matches the balance set above and is
        ' this period's opening balance.
        Exec(sql, p1, "Invoice", 1001, Today.AddMonths(-2).ToString("yyyy-MM-dd 00:00:00"), 100)
        Exec(sql, p2, "Invoice", 1002, Today.AddMonths(-1).ToString("yyyy-MM-dd 00:00:00"), 250)
        Exec(sql, p2, "Payment", 7, Today.AddMonths(-1).ToString("yyyy-MM-dd 00:00:00"), -60)
        ' This period: an invoice charged to the account, a payment and a debit adjustment.
        Exec(sql, p3, "Invoice", 1003, Today.ToString("yyyy-MM-dd 00:00:00"), 150)
        ' The insert alone does not move the balance, so it is raised by hand: 290 + 150 = 440.
        Exec("UPDATE customers SET current_balance = current_balance + 150 WHERE customer_id = 4")
        Dim pay As New frmReceivedOnAccount
        pay.Show() : Application.DoEvents()
        pay.cmbCustomer.SelectedValue = 4
        pay.txtAmount.Text = "80"
        ' The 80 payment brings the balance to 360.
        pay.btnProcess.PerformClick() : Application.DoEvents()
        pay.Close()
        Dim adj As New frmCustomerAdjustment
        adj.Show() : Application.DoEvents()
        adj.cmbCustomer.SelectedValue = 4
        adj.txtAmount.Text = "30"
        ' The adjustment type is left at its default, a debit of 30, bringing the balance to 390.
        adj.btnSave.PerformClick() : Application.DoEvents()
        adj.Close()
        Assert.Equal(390.0, CDbl(Scalar("SELECT current_balance FROM customers WHERE customer_id = 4")))

        Dim f As New frmPrintStatements
        f.Show() : Application.DoEvents()
        ' All three periods are offered, closed ones included.
        Assert.Equal(3, f.cmbPeriod.Items.Count)
        f.cmbPeriod.SelectedValue = p3 : Application.DoEvents()
        f.btnPrint.PerformClick() : Application.DoEvents()
        ' Only customer 4's lines are kept: this period's invoice, payment and debit memo.
        Dim rows = f.crStatement.Data.Tables("statement_print").Rows.Cast(Of DataRow).Where(Function(r) CInt(r("customer")) = 4).ToList()
        Dim sum As Func(Of String, Double) = Function(t) rows.Where(Function(r) r("transaction_type").ToString() = t).Sum(Function(r) CDbl(r("amount")))
        Assert.Equal(3, rows.Count)
        Assert.Equal(290.0, CDbl(rows(0)("opening_balance")))
        Dim payments As Double = -sum("Payment")
        ' 290 + 150 - 80 + 30 = 390, compared to 6 decimal places.
        Assert.Equal(CDbl(rows(0)("opening_balance")) + sum("Invoice") - payments + sum("Debit Memo"), CDbl(rows(0)("closing_balance")), 6)
        ' Of the 390 left, last month's remaining 210 falls in 30 to 60 days. This month's 150
        ' invoice plus the 30 debit make the 180 in 0 to 30.
        Assert.Equal(390.0, CDbl(rows(0)("closing_balance")))
        ' Payments pay the oldest charges first: 60 + 80 take the 100 of two months ago and 40 of last month's 250.
        Assert.Equal("180|210|0|0", rows(0)("days_0_30") & "|" & rows(0)("days_30_60") & "|" & rows(0)("days_60_90") & "|" & rows(0)("days_90_plus"))
        ' A balance with no transactions is the oldest; a customer with nothing to state gets no statement.
        Assert.Equal("6|75.0|75.0|75.0", Scalar("SELECT group_concat(customer_id || '|' || opening_balance || '|' || closing_balance || '|' || days_90_plus) FROM customer_transaction_headers WHERE customer_id <> 4"))

        ' Last month's statement ends where this month's begins.
        f.cmbPeriod.SelectedValue = p2 : Application.DoEvents()
        f.btnPrint.PerformClick() : Application.DoEvents()
        ' Last month opens at period 1's 100 and closes at 100 + 250 - 60 = 290, in a single
        ' header row for customer 4.
        Assert.Equal("100.0|290.0|1", Scalar("SELECT opening_balance || '|' || closing_balance || '|' || count(*) FROM customer_transaction_headers WHERE customer_id = 4 AND period = ?", p2))
        ' The payment and adjustment made above raised no message either.
        Assert.Empty(Messages)
        f.Close()
    End Sub
End Class
