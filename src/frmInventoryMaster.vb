Imports System.Data.OleDb

Public Class frmInventoryMaster

    Private Sub frmInventoryMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        Dim dsReport As New dsInventoryReports

        'Get every part with its category, vendor, costs, prices and quantities
        sSQL = "SELECT * FROM master_inventory ORDER BY line_code, part_number"

        'Create an ADO.net connection for reading the report data
        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        'Fill the dataset with the master inventory listing
        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        dsReport.EnforceConstraints = False
        oleAdapter.Fill(dsReport, "master_inventory")

        crInventoryMaster.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

        crInventoryMaster.SetDataSource(dsReport)

        oleConnect.Close()
    End Sub
End Class
