' Loads every defective part with its inventory unit cost into a dsOrders dataset and binds it,
' with the company name, to the crDefectivePart report when the form opens. The inner join on both
' line_code and part_number drops any defective part that has no matching inventory row.
Imports System.Data.OleDb
Public Class frmDefectivePartReport

    Private Sub frmDefectivePartReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsDtl As New dsOrders

        'open the parts connection
        connPart.Open()
        ' The Finally block closes connPart even if the query or the report binding throws.
        Try

            sSQL = "SELECT defective_parts.line_code, defective_parts.part_number,"
            sSQL += " defective_parts.description, defective_parts.quantity, defective_parts.ID,"
            sSQL += " inventory.unit_cost FROM defective_parts INNER JOIN"
            sSQL += " inventory ON defective_parts.line_code = inventory.line_code"
            sSQL += " AND defective_parts.part_number = inventory.part_number"
            sSQL += " ORDER BY defective_parts.line_code, defective_parts.part_number"

            'create our data objects
            Dim oleConnect As New OleDbConnection
            oleConnect.ConnectionString = strConn
            Dim oleAdapter As New OleDbDataAdapter(sSQL, oleConnect)

            ' Constraints are turned off so that rows from the joined query can load into the
            ' typed dataset without its constraint checks rejecting them.
            dsDtl.EnforceConstraints = False

            'fill the data table
            oleAdapter.Fill(dsDtl, "defective_parts")

            'Set the CompanyName
            crDefectivePart.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

            'set the datasource
            crDefectivePart.SetDataSource(dsDtl)

            oleConnect.Close()
        Finally
            'close the connection
            connPart.Close()
        End Try

    End Sub
End Class
