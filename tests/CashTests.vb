''' <summary>
''' Cash and month end: Close Cash Drawer, Create Deposits, the deposit report and Close Period.
''' </summary>
Public Class CashTests

    ''' <summary>
    ''' Builds the last day of d's month in the text form the periods table is given here. For
    ''' 2026-02-10 it yields "2026-02-28 00:00:00", and in a leap year February gives the 29th.
    ''' </summary>
    Private Function MonthEnd(ByVal d As Date) As String
        Return New Date(d.Year, d.Month, Date.DaysInMonth(d.Year, d.Month)).ToString("yyyy-MM-dd 00:00:00")
    End Function

    <Fact>
    Public Sub CloseDrawerStoresTheDaysTotalsAndTheDifferences()
        NewDatabase()
        Exec("INSERT INTO customers (customer_id, name) VALUES (7, 'Walk In')")
        ' A cash sale, a card sale and a charge, as the sales screen records them.
        Exec("INSERT INTO invoice_headers (invoice_number, customer_id, order_date, sub_total, invoice_total, period) VALUES (10001, 7, date('now'), 50, 52.5, 1)")
        Exec("INSERT INTO invoice_headers (invoice_number, customer_id, order_date, sub_total, invoice_total, period) VALUES (10002, 7, date('now'), 30, 31.5, 1)")
        ' Only the Cash row should reach the system cash total, and only the Credit Card row
        ' should reach the credit total. The asserts below show the 99 Charge row is in neither
        ' total, yet it stays in the report even though invoice 10003 has no header row.
        Exec("INSERT INTO daily_summary (transaction_number, customer_id, transaction_type, payment_type, amount) VALUES (10001, 7, 'Invoice', 'Cash', 52.5)")
        Exec("INSERT INTO daily_summary (transaction_number, customer_id, transaction_type, payment_type, amount) VALUES (10002, 7, 'Invoice', 'Credit Card', 31.5)")
        Exec("INSERT INTO daily_summary (transaction_number, customer_id, transaction_type, payment_type, amount) VALUES (10003, 7, 'Invoice', 'Charge', 99)")

        Dim f As New frmCloseCash
        ' DoEvents lets the messages queued by Show be handled, so the loaded totals are in the
        ' text boxes before they are read.
        f.Show() : Application.DoEvents()
        Assert.Equal(52.5, CDbl(f.txtSystemCash.Text))
        Assert.Equal(31.5, CDbl(f.txtSystemCredit.Text))
        Assert.Equal(0.0, CDbl(f.txtSystemCheque.Text))

        ' A count that is not a number is refused and nothing is stored.
        f.txtDrawerCash.Text = "fifty"
        ' The word "fifty" cannot be read as an amount, so the close must stop before writing
        ' cash_drawer and leave a message mentioning Numbers.
        f.btnCloseDrawer.PerformClick() : Application.DoEvents()
        Assert.Equal(0L, Scalar("SELECT count(*) FROM cash_drawer"))
        Assert.Contains("Numbers", Messages.Last())

        ' 2.00 was paid out of the cash and 50.00 counted: 0.50 short.
        f.txtDrawerCash.Text = "$50.00"
        ' The cash difference is counted plus paid out less system: 50.00 + 2.00 - 52.50 = -0.50.
        ' It is shown as soon as the texts change, before any click, and the leading dollar sign
        ' is accepted.
        f.txtPayouts.Text = "2"
        f.txtDrawerCredit.Text = "31.50"
        Assert.Equal(-0.5, CDbl(f.txtDiffCash.Text))
        f.btnCloseDrawer.PerformClick() : Application.DoEvents()

        ' printf with two decimals compares the stored amounts as text, so 52.5 stored as a float
        ' still matches "52.50". closing_cash holds the counted cash, not the system figure.
        Assert.Equal("52.50|0.00|31.50|0.00|50.00", Scalar("SELECT printf('%.2f|%.2f|%.2f|%.2f|%.2f', cash_total, cheque_total, credit_card_total, debit_card_total, closing_cash) FROM cash_drawer"))
        ' diff_credit is 0.00 because the 31.50 counted equals the 31.50 the system found.
        Assert.Equal("50.00|52.50|-0.50|31.50|0.00|2.00", Scalar("SELECT printf('%.2f|%.2f|%.2f|%.2f|%.2f|%.2f', drawer_cash, system_cash, diff_cash, drawer_credit, diff_credit, payouts) FROM drawer_process"))
        Assert.Equal(Today, CDate(Scalar("SELECT close_date FROM drawer_process")))
        ' The closed lines leave daily_summary, and the report keeps them with the drawer count.
        Assert.Equal(0L, Scalar("SELECT count(*) FROM daily_summary"))
        ' The report data keeps all three closed lines, the Charge included, with the customer
        ' name looked up from customers, plus the single drawer_process row just written.
        Dim report = f.crDailySummary.Data
        Assert.Equal(3, report.Tables("daily_summary_detail").Rows.Count)
        Assert.Equal("Walk In", report.Tables("daily_summary_detail").Rows(0)("name"))
        Assert.Equal(1, report.Tables("drawer_process").Rows.Count)
        ' A disabled button means the same day cannot be closed twice from this form.
        Assert.False(f.btnCloseDrawer.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub DepositIsStoredForTheCurrentPeriod()
        NewDatabase()
        ' Last month is closed and this month is open; the save below is expected to record period
        ' 2, the open one.
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, 1)", MonthEnd(Today.AddMonths(-1)))
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, 0)", MonthEnd(Today))
        Dim f As New frmDeposits
        f.Show() : Application.DoEvents()

        ' No type, no amount, or a date in a closed period: refused.
        f.txtAmount.Text = "50"
        ' First refusal: no deposit type chosen.
        f.btnSave.PerformClick() : Application.DoEvents()
        f.cmbDepositType.Text = "Cash"
        f.txtAmount.Text = ""
        f.btnSave.PerformClick() : Application.DoEvents()
        f.txtAmount.Text = "50"
        ' Third refusal: a date last month falls in the closed period.
        f.dtpDepositDate.Value = Today.AddMonths(-1)
        f.btnSave.PerformClick() : Application.DoEvents()
        Assert.Equal(0L, Scalar("SELECT count(*) FROM deposits"))
        ' One message for each of the three refusals.
        Assert.Equal(3, Messages.Count)

        f.dtpDepositDate.Value = Today
        ' The dollar sign is stripped and the amount is stored as 125.40 in period 2.
        f.txtAmount.Text = "$125.40"
        f.btnSave.PerformClick() : Application.DoEvents()
        Assert.Equal("Cash|125.40|2", Scalar("SELECT printf('%s|%.2f|%d', deposit_type, deposit_amount, period) FROM deposits"))
        Assert.Equal(Today, CDate(Scalar("SELECT deposit_date FROM deposits")))
        f.Close()
    End Sub

    <Fact>
    Public Sub DepositReportShowsTheDepositsOfThePeriodOrDates()
        NewDatabase()
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, 1)", MonthEnd(Today.AddMonths(-1)))
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, 0)", MonthEnd(Today))
        ' Last month's 80 is in period 1; this month's 40.25 and 10 are in period 2.
        Exec("INSERT INTO deposits (deposit_date, deposit_type, deposit_amount, period) VALUES (?, 'Cash', 80, 1)", Today.AddMonths(-1).ToString("yyyy-MM-dd 00:00:00"))
        Exec("INSERT INTO deposits (deposit_date, deposit_type, deposit_amount, period) VALUES (?, 'Cheque', 40.25, 2)", Today.ToString("yyyy-MM-dd 00:00:00"))
        Exec("INSERT INTO deposits (deposit_date, deposit_type, deposit_amount, period) VALUES (?, 'Cash', 10, 2)", Today.ToString("yyyy-MM-dd 00:00:00"))

        Dim f As New frmDepositSelect
        f.Show() : Application.DoEvents()
        ' The current (latest) period is chosen at first.
        f.btnPrint.PerformClick() : Application.DoEvents()
        Dim deposits = f.crDeposits.Data.Tables("deposits")
        Assert.Equal(2, deposits.Rows.Count)
        ' The total is 40.25 + 10 = 50.25, only the latest period's deposits, written as a quoted
        ' literal.
        Assert.Equal("'50.25'", f.crDeposits.DataDefinition.FormulaFields("TotalDeposits").Text)

        f.rbDates.Checked = True
        ' From and To on the same day still take the deposit stamped at midnight of that day, so
        ' the range includes its end date.
        f.dtpFrom.Value = Today.AddMonths(-1)
        f.dtpTo.Value = Today.AddMonths(-1)
        f.btnPrint.PerformClick() : Application.DoEvents()
        deposits = f.crDeposits.Data.Tables("deposits")
        Assert.Equal(1, deposits.Rows.Count)
        ' The amount column comes back as Decimal, hence 80D.
        Assert.Equal(80D, deposits.Rows(0)("deposit_amount"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ClosingAPeriodRefusesItsDatesAndOpensTheNextMonth()
        NewDatabase()
        ' One open period ends January 31 2026, so a January date maps to period 1.
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, 0)", "2026-01-31 00:00:00")
        Exec("INSERT INTO inventory (line_code, part_number, mtd_sales, ytd_sales) VALUES ('AB', '100', 75, 300)")
        Exec("INSERT INTO customers (customer_id, name, current_balance) VALUES (7, 'Ace Garage', 40)")
        Exec("INSERT INTO customer_transaction_details (customer_id, period, transaction_type, amount) VALUES (7, 1, 'Invoice', 40)")
        Assert.Equal(1, GetCurrentPeriod(#1/15/2026#))

        Dim f As New frmMonthEnd
        f.Show() : Application.DoEvents()
        ' Before closing, the next period end shown is the month after the open one.
        Assert.Equal("Feb - 2026", f.txtNextPeriodEnd.Text)
        ' Answering No changes nothing.
        Answer = 0
        f.btnClosePeriod.PerformClick() : Application.DoEvents()
        Assert.Equal(1, GetCurrentPeriod(#1/15/2026#))

        Answer = 1
        f.btnClosePeriod.PerformClick() : Application.DoEvents()
        ' Once confirmed, January has no open period (0), and a February period with ID 2 is open.
        Assert.Equal(0, GetCurrentPeriod(#1/15/2026#))
        Assert.Equal(2, GetCurrentPeriod(#2/10/2026#))
        ' Month-to-date sales are cleared while year-to-date stays at 300.
        Assert.Equal("0.00|300.00", Scalar("SELECT printf('%.2f|%.2f', mtd_sales, ytd_sales) FROM inventory"))
        Assert.Equal("Feb - 2026", f.txtPeriodEnd.Text)
        ' The closed period's aged balances, where the aged report starts the next period from.
        Assert.Equal("40.0|40.0", Scalar("SELECT closing_balance || '|' || days_0_30 FROM customer_transaction_headers WHERE period = 1"))

        ' The next close opens March once, even if its period is already there.
        Exec("INSERT INTO periods (period_end, closed) VALUES (?, 0)", "2026-03-31 00:00:00")
        ' Answer is still 1, so this close goes ahead. The hand-inserted March row, ID 3, must
        ' serve as the next period rather than a second March row being added.
        f.btnClosePeriod.PerformClick() : Application.DoEvents()
        Assert.Equal(1L, Scalar("SELECT count(*) FROM periods WHERE period_end LIKE '2026-03-31%'"))
        Assert.Equal(3, GetCurrentPeriod(#3/1/2026#))
        f.Close()
    End Sub
End Class
