''' <summary>
''' Month end: closes the oldest open period, so GetCurrentPeriod refuses sales dated in it, opens
''' the period of the following month and starts the parts' month-to-date sales again at 0.
''' </summary>
Public Class frmMonthEnd
    ''' <summary>
    ''' Set by ShowPeriod from the oldest open period; PeriodID is 0 when there is none, and the
    ''' close button is then disabled, so the click handler never runs with it.
    ''' </summary>
    Private PeriodID As Integer
    Private PeriodEnd As Date
    Private NextPeriodEnd As Date

    Private Sub frmMonthEnd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ShowPeriod()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub ShowPeriod()
        connPart.Open()
        ' Only the first row is read, so with several open periods the one ending earliest is
        ' shown and closed first.
        sSQL = "SELECT * FROM periods WHERE closed = 0 ORDER BY period_end"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            PeriodID = reader("ID")
            PeriodEnd = reader("period_end")
            ' The last day of the following month, e.g. 28 February gives 31 March.
            NextPeriodEnd = PeriodEnd.AddDays(1).AddMonths(1).AddDays(-1)
            txtPeriodEnd.Text = Format(PeriodEnd, "MMM - yyyy")
            txtNextPeriodEnd.Text = Format(NextPeriodEnd, "MMM - yyyy")
            btnClosePeriod.Enabled = True
        Else
            PeriodID = 0
            txtPeriodEnd.Text = ""
            txtNextPeriodEnd.Text = ""
            btnClosePeriod.Enabled = False
        End If
        reader.Close()
        connPart.Close()
    End Sub

    Private Sub btnClosePeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClosePeriod.Click
        Dim blnNextExists As Boolean

        dgMessage.MessageText = "Close the Period " & txtPeriodEnd.Text & "? No Sales can be Entered in it Afterwards."
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        If Response <> 1 Then
            Exit Sub
        End If

        connPart.Open()
        sSQL = "UPDATE periods SET closed = 1 WHERE ID = @PeriodID"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@PeriodID", PeriodID)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        ' The next period is looked up by its end date first, so closing twice in a row, or a
        ' period already there, does not insert a duplicate; the @PeriodEnd parameter stays on cmd
        ' for the INSERT below, which is why the parameters are cleared only after it.
        sSQL = "SELECT * FROM periods WHERE period_end = @PeriodEnd"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@PeriodEnd", NextPeriodEnd)
        cmd.CommandText = sSQL
        reader = cmd.ExecuteReader
        blnNextExists = reader.HasRows
        reader.Close()

        If Not blnNextExists Then
            sSQL = "INSERT INTO periods (period_end, closed) VALUES (@PeriodEnd, 0)"
            cmd.CommandText = sSQL
            cmd.ExecuteNonQuery()
        End If
        cmd.Parameters.Clear()

        ' No WHERE clause: every inventory row's month-to-date sales go back to 0.
        sSQL = "UPDATE inventory SET mtd_sales = 0"
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        ' connPart has to be closed here, because CreateStatements opens it again and opening an
        ' already open connection throws.
        connPart.Close()

        ' The aged report starts the next period from the balances aged at this close.
        frmPrintStatements.CreateStatements(PeriodID)

        dgMessage.MessageText = "Period Closed!"
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()
        ' Reloads the form, so the period just opened, if it is now the oldest open one, is
        ' offered next.
        Call ShowPeriod()
    End Sub
End Class
