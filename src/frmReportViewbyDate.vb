' Shows the lost sales report for FromPeriod through ToPeriod, which the caller must set before
' Show because Load builds the report at once. BuildPeriodRange first turns both period IDs into a
' "MMM - yyyy to MMM - yyyy" heading taken from each period's period_end. LostSales then fetches
' the matching lost_sales rows and passes them and the heading to crLostSales. The shared
' connPart, cmd, reader and sSQL are reused across both methods.
Imports System.Data.OleDb
Public Class frmReportViewbyDate
    Public FromPeriod As Integer
    Public ToPeriod As Integer
    Private strPeriodRange As String

    Private Sub BuildPeriodRange()
        connPart.Open()
        Try
            strPeriodRange = ""
            sSQL = "SELECT period_end FROM periods WHERE ID = " & FromPeriod
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart

            reader = cmd.ExecuteReader
            ' If a period ID has no row, its half of the heading stays empty, so an unknown
            ' FromPeriod gives only " to " plus the end month.
            If reader.HasRows Then
                reader.Read()
                strPeriodRange = Format(reader.Item("period_end"), "MMM - yyyy")
            End If
            reader.Close()

            sSQL = "SELECT period_end FROM periods WHERE ID = " & ToPeriod
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart

            reader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Read()
                strPeriodRange = strPeriodRange & " to " & Format(reader.Item("period_end"), "MMM - yyyy")
            End If
        Finally
            If reader IsNot Nothing Then reader.Close()
            connPart.Close()
        End Try
    End Sub

    Private Sub frmReportViewbyDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LostSales()
    End Sub
#Region "Static Reports"
    Private Sub LostSales()
        Dim daLostSales As OleDbDataAdapter
        Dim dsLostSales As New dsOrders
        Dim conn As OleDbConnection

        ' BuildPeriodRange opens and closes connPart itself, so it must finish before connPart is
        ' opened again here.
        Call BuildPeriodRange()
        connPart.Open()
        Try

            ' BETWEEN includes both end periods, so picking the same period twice returns that one
            ' period, and a from value above the to value returns no rows.
            sSQL = "SELECT * FROM lost_sales WHERE period BETWEEN " & FromPeriod & " AND " & ToPeriod
            sSQL = sSQL & " ORDER BY line_code, part_number"

            conn = New OleDbConnection()
            conn.ConnectionString = strConn

            daLostSales = New OleDbDataAdapter(sSQL, conn)
            dsLostSales.EnforceConstraints = False
            daLostSales.Fill(dsLostSales, "lost_sales")

            'Write the company name into the report
            crLostSales.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
            ' The heading is wrapped in single quotes so the report formula reads it as a text
            ' literal.
            crLostSales.DataDefinition.FormulaFields("DateRange").Text = "'" & BlessSQL(strPeriodRange) & "'"

            'Put the data into the report viewer
            crLostSales.SetDataSource(dsLostSales)

        Finally
            connPart.Close()
            conn.Close()
        End Try
    End Sub

#End Region
End Class
