Imports System.Data.OleDb

Public Class frmMinimumReport

    Private Sub frmMinimumReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        Dim dsReport As New dsInventoryReports

        'Get every part with its minimums, multiple and re-order quantity
        sSQL = "SELECT * FROM minimum_quantities ORDER BY line_code, part_number"

        'Create an ADO.net connection for reading the report data
        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        'Fill the dataset with the minimums and multiples
        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        dsReport.EnforceConstraints = False
        oleAdapter.Fill(dsReport, "minimum_quantities")

        crMinimumReport.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

        crMinimumReport.SetDataSource(dsReport)

        oleConnect.Close()
    End Sub
End Class
