Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Public Class frmCoreReport

    Private Sub frmCoreReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        Dim dsOrders As New dsOrders

        'Open the local database connection
        connPart.Open()
        Try

            'Get Part Information
            sSQL = "SELECT core_inventory.line_code, core_inventory.part_number,"
            sSQL = sSQL & " core_inventory.description, inventory.core_charge, core_inventory.quantity"
            sSQL = sSQL & " FROM core_inventory INNER JOIN inventory ON core_inventory.line_code = inventory.line_code"
            sSQL = sSQL & " AND core_inventory.part_number = inventory.part_number"
            sSQL = sSQL & " ORDER BY core_inventory.line_code, core_inventory.part_number"

            'Create an ADO.net connection for reading the report data
            oleConnect = New OleDbConnection
            oleConnect.ConnectionString = strConn

            'Create the adapter that will go and get all of the parts based on the query clause passed into the adapter.
            'Then, open and fill the dataset with the core inventory information
            oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
            dsOrders.EnforceConstraints = False
            ' Rows are stored in the dsOrders table named core_inventory; only parts with an inventory
            ' row matching on both line code and part number appear.
            oleAdapter.Fill(dsOrders, "core_inventory")

            ' The formula text is a Crystal string literal, so the company name is wrapped in single
            ' quotes.
            crCoreReport.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

            crCoreReport.SetDataSource(dsOrders)

            oleConnect.Close()
        Finally
            connPart.Close()
        End Try
    End Sub
End Class
