Imports System.Data.OleDb

Public Class frmPrintStatements

    ''' <summary>
    ''' Loads every period, open or closed, with the latest end first.
    ''' </summary>
    Private Sub frmPrintStatements_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter

        'List the period ends, the latest first
        sSQL = "SELECT ID, period_end, closed FROM periods ORDER BY period_end DESC"

        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        oleAdapter.Fill(DsLists.periods)

        oleConnect.Close()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' SelectedValue is Nothing when no period is chosen, as when the list is empty.
        If cmbPeriod.SelectedValue Is Nothing Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Choose a Period!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' The period's headers are rebuilt from current balances before the print reads
        ' statement_print.
        CreateStatements(CInt(cmbPeriod.SelectedValue))
        PrintStatements(CInt(cmbPeriod.SelectedValue))

    End Sub

    ''' <summary>
    ''' Makes the period's customer_transaction_headers again: one row per customer with an
    ''' opening or closing balance or a transaction in the period.
    ''' </summary>
    Friend Sub CreateStatements(ByVal Period As Integer)

        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        ' The customers are read in full through a separate connection first, so the loop can use
        ' connPart and cmd for each customer's reader and insert.
        Dim dtCustomers As New DataTable
        Dim drCustomer As DataRow

        'Get the customer numbers and balances
        sSQL = "SELECT customer_id, current_balance FROM customers ORDER BY customer_id"
        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn
        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        oleAdapter.Fill(dtCustomers)
        oleConnect.Close()

        connPart.Open()

        ' Deleting the period's headers first lets month end and every print rerun this for the
        ' same period without doubling rows.
        sSQL = "DELETE FROM customer_transaction_headers WHERE period = @period"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@period", Period)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        For Each drCustomer In dtCustomers.Rows
            CreateStatement(drCustomer("customer_id"), CDbl(drCustomer("current_balance")), Period)
        Next

        cmd.Parameters.Clear()
        connPart.Close()

    End Sub

    ''' <summary>
    ''' The closing balance is today's balance less the transactions of later periods, and the
    ''' opening balance is the closing balance less the period's transactions (payments and credits
    ''' are negative). Charges age by the periods since they were made (this period 0-30 days, the
    ''' one before 30-60, then 60-90, older 90 plus, as is any balance older than the transactions);
    ''' payments and credits pay the oldest charges first and what is left of them is a credit in
    ''' the 0-30 column. connPart must be open.
    ''' </summary>
    Private Sub CreateStatement(ByVal CustomerNumber As Integer, ByVal Balance As Double, ByVal Period As Integer)

        Dim dblLater As Double
        Dim dblPeriod As Double
        Dim dblCredits As Double
        Dim dblAged(3) As Double
        Dim dblOpening As Double
        Dim dblClosing As Double
        Dim dblUntracked As Double
        Dim dblApplied As Double
        Dim intAge As Integer
        Dim blnActivity As Boolean

        sSQL = "SELECT period, amount FROM customer_transaction_details WHERE customer_id = @customer_id"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@customer_id", CustomerNumber)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        ' Age counts periods, not days: it is Period less the transaction's period, capped at 3.
        ' With Period 10, a charge from period 8 lands in 60-90 and one from period 5 in 90 plus;
        ' credits of any age are pooled, and later periods only count toward dblLater.
        Do While reader.Read
            If reader("period") > Period Then
                dblLater = dblLater + reader("amount")
            Else
                If reader("period") = Period Then
                    dblPeriod = dblPeriod + reader("amount")
                    blnActivity = True
                End If
                If reader("amount") < 0 Then
                    dblCredits = dblCredits + reader("amount")
                Else
                    intAge = Math.Min(Period - reader("period"), 3)
                    dblAged(intAge) = dblAged(intAge) + reader("amount")
                End If
            End If
        Loop
        ' The reader must be closed before the insert below reuses cmd on the same connection.
        reader.Close()

        ' E.g. a balance of 500 with 120 posted in later periods gives a closing balance of 380;
        ' with 80 posted in this period the opening balance is 300.
        dblClosing = Math.Round(Balance - dblLater, 2)
        dblOpening = Math.Round(dblClosing - dblPeriod, 2)

        ' Rounding above lets tiny floating remainders count as 0 here; such customers get no
        ' header row.
        If dblOpening = 0 And dblClosing = 0 And Not blnActivity Then
            Exit Sub
        End If

        ' The part of the closing balance the detail rows do not explain: e.g. closing 380 against
        ' charges of 300 and credits of -50 leaves 130, which goes to 90 plus; a negative rest
        ' adds to the credits.
        dblUntracked = dblClosing - (dblAged(0) + dblAged(1) + dblAged(2) + dblAged(3) + dblCredits)
        If dblUntracked > 0 Then
            dblAged(3) = dblAged(3) + dblUntracked
        Else
            dblCredits = dblCredits + dblUntracked
        End If

        ' Credits pay from 90 plus down to 30-60, and Min caps each payment at the credit left.
        ' E.g. charges 100, 50, 0, 80 (0-30 to 90 plus) with credits -200: 80 clears 90 plus, 0
        ' comes from 60-90, 50 clears 30-60, and the -70 left goes to 0-30, giving 30.
        For intAge = 3 To 1 Step -1
            dblApplied = Math.Min(dblAged(intAge), -dblCredits)
            dblAged(intAge) = dblAged(intAge) - dblApplied
            dblCredits = dblCredits + dblApplied
        Next
        ' Leftover credit can take 0-30 below zero, showing the account in credit.
        dblAged(0) = dblAged(0) + dblCredits

        sSQL = "INSERT INTO customer_transaction_headers (customer_id, period, opening_balance, closing_balance,"
        sSQL = sSQL & " days_0_30, days_30_60, days_60_90, days_90_plus)"
        sSQL = sSQL & " VALUES (@customer_id, @period, @opening_balance, @closing_balance, @days_0_30, @days_30_60, @days_60_90, @days_90_plus)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@customer_id", CustomerNumber)
        cmd.Parameters.AddWithValue("@period", Period)
        cmd.Parameters.AddWithValue("@opening_balance", dblOpening)
        cmd.Parameters.AddWithValue("@closing_balance", dblClosing)
        ' Buckets are rounded only here; the opening and closing balances were rounded earlier.
        cmd.Parameters.AddWithValue("@days_0_30", Math.Round(dblAged(0), 2))
        cmd.Parameters.AddWithValue("@days_30_60", Math.Round(dblAged(1), 2))
        cmd.Parameters.AddWithValue("@days_60_90", Math.Round(dblAged(2), 2))
        cmd.Parameters.AddWithValue("@days_90_plus", Math.Round(dblAged(3), 2))
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()

    End Sub

    Private Sub PrintStatements(ByVal Period As Integer)

        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        Dim dsReport As New dsReport

        ' The ? placeholder is bound by position to the @period value added below.
        sSQL = "SELECT * FROM statement_print WHERE period = ? ORDER BY customer, transaction_date, transaction_number"

        'Create an ADO.net connection for reading the report data
        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        oleAdapter.SelectCommand.Parameters.AddWithValue("@period", Period)
        ' Off so the rows fill the typed table even where they break its constraints.
        dsReport.EnforceConstraints = False
        oleAdapter.Fill(dsReport, "statement_print")

        crStatement.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

        crStatement.SetDataSource(dsReport)

        oleConnect.Close()

    End Sub
End Class
