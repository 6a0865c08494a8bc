Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb

''' <summary>
''' The deposit report: the deposits of one period, or of a range of deposit dates, in the report
''' viewer below the choice.
''' </summary>
Public Class frmDepositSelect

    Private Sub frmDepositSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daPeriods As OleDbDataAdapter
        Dim conn As OleDbConnection

        ' Every period, open ones too, since deposits are made in the current period.
        sSQL = "SELECT ID, period_end, closed FROM periods ORDER BY period_end"
        conn = New OleDbConnection()
        conn.ConnectionString = strPartsConn
        daPeriods = New OleDbDataAdapter(sSQL, conn)
        ' Fill opens and closes the connection itself. The periods come through the parts
        ' connection, while btnPrint reads the deposits through strConn.
        daPeriods.Fill(DsLists.periods)
        conn.Close()

        ' The latest period is the one usually wanted.
        cmbPeriod.SelectedIndex = cmbPeriod.Items.Count - 1
        dtpFrom.Value = Today
        dtpTo.Value = Today
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim daDeposits As OleDbDataAdapter
        Dim dsDeposits As New dsUtility
        Dim conn As OleDbConnection
        Dim strRange As String
        Dim dblTotal As Double
        Dim rowDeposit As dsUtility.depositsRow

        conn = New OleDbConnection()
        conn.ConnectionString = strConn

        If rbPeriod.Checked Then
            sSQL = "SELECT * FROM deposits WHERE period = @Period ORDER BY deposit_date, deposit_type"
            daDeposits = New OleDbDataAdapter(sSQL, conn)
            daDeposits.SelectCommand.Parameters.AddWithValue("@Period", CInt(cmbPeriod.SelectedValue))
            ' The report shows the month and year of the period's end as its range.
            strRange = Format(CDate(cmbPeriod.SelectedItem("period_end")), "MMM - yyyy")
        Else
            ' BETWEEN includes both end dates. Both bounds are dates at midnight, which matches
            ' deposits that the deposit screen saves by date alone.
            sSQL = "SELECT * FROM deposits WHERE deposit_date BETWEEN @FromDate AND @ToDate"
            sSQL = sSQL & " ORDER BY deposit_date, deposit_type"
            daDeposits = New OleDbDataAdapter(sSQL, conn)
            ' OleDb binds parameters by position, so they are added in the order they appear in
            ' the SQL.
            daDeposits.SelectCommand.Parameters.AddWithValue("@FromDate", dtpFrom.Value.Date)
            daDeposits.SelectCommand.Parameters.AddWithValue("@ToDate", dtpTo.Value.Date)
            strRange = Format(dtpFrom.Value, "MMM d, yyyy") & " to " & Format(dtpTo.Value, "MMM d, yyyy")
        End If

        dsDeposits.EnforceConstraints = False
        daDeposits.Fill(dsDeposits, "deposits")
        conn.Close()

        ' The total is summed here and handed to the report as a formula string, already formatted
        ' with two decimals.
        dblTotal = 0
        For Each rowDeposit In dsDeposits.deposits
            dblTotal = dblTotal + rowDeposit.deposit_amount
        Next

        ' Each text is wrapped in single quotes so that the report formula reads it as a string.
        crDeposits.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        crDeposits.DataDefinition.FormulaFields("DateRange").Text = "'" & BlessSQL(strRange) & "'"
        crDeposits.DataDefinition.FormulaFields("TotalDeposits").Text = "'" & Format(dblTotal, "0.00") & "'"
        crDeposits.SetDataSource(dsDeposits)
    End Sub
End Class
