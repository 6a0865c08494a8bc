Imports System.Data.OleDb

Public Class frmCustomerSalesHistory

    ' Name of the Customer
    Public CustomerName As String
    ' The range of sale dates, whole days From through To
    Public FromDate As Date
    Public ToDate As Date

    Private Sub frmCustomerSalesHistory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter
        Dim dsOrders As New dsOrders

        'Open the local database connection
        connPart.Open()
        Try

            'Get the sales history for the customer
            sSQL = "SELECT * FROM sales_analysis where customer_name = ? AND sale_date >= ? AND sale_date < ? ORDER BY line_code, part_number"

            'Create an ADO.net connection for reading the report data
            oleConnect = New OleDbConnection
            oleConnect.ConnectionString = strConn

            'Create the adapter that will go and get all of the parts based on the query clause passed into the adapter.
            'Then, open and fill the dataset with the sales history information
            oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
            ' OleDb binds the ? placeholder by position, not by name; a name that was never set is
            ' sent as an empty string rather than Nothing.
            oleAdapter.SelectCommand.Parameters.AddWithValue("@customer_name", If(CustomerName, ""))
            oleAdapter.SelectCommand.Parameters.AddWithValue("@from_date", FromDate.Date)
            oleAdapter.SelectCommand.Parameters.AddWithValue("@to_date", ToDate.Date.AddDays(1))
            dsOrders.EnforceConstraints = False
            ' Rows from sales_analysis are stored under the dataset table name customer_sales_history,
            ' not under their source table name.
            oleAdapter.Fill(dsOrders, "customer_sales_history")

            crSalesHistory.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"

            crSalesHistory.SetDataSource(dsOrders)

            oleConnect.Close()
        Finally
            connPart.Close()
        End Try
    End Sub

End Class
