' Runs the query the caller places in strSQL into a dsOrders dataset and binds it to the customer
' sales report, with the company name and DateRange as quoted formula text.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmSalesbyCustomer

    Public DateRange As String
    Public strSQL As String

    Private Sub frmSalesbyCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim data As New dsOrders                        ' Instance out dataset            
        connPart.Open()
        Dim dataadapter As OleDb.OleDbDataAdapter
        sSQL = strSQL
        Dim cn As New OleDb.OleDbConnection
        Try

            cn.ConnectionString = strConn
            dataadapter = New OleDb.OleDbDataAdapter(sSQL, cn)
            ' With constraints off, rows that break the dataset's keys or relations still load.
            data.EnforceConstraints = False
            dataadapter.Fill(data, "sales_analysis")

            crSalesbyCustomer.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
            crSalesbyCustomer.DataDefinition.FormulaFields("DateRange").Text = "'" & BlessSQL(DateRange) & "'"
            crSalesbyCustomer.SetDataSource(data)
        Finally
            ' Both connections are closed even when the fill or report setup throws.
            connPart.Close()                              ' Close the connection
            cn.Close()
        End Try

    End Sub
End Class
