Imports System.Data.OleDb
''' <summary>
''' Shows purchase orders for VendorName ordered from FromDate through ToDate (whole days), which
''' must be set before Show.
''' </summary>
Public Class frmVendorHistory
    Public VendorName As String
    Public FromDate As Date
    Public ToDate As Date

    Private Sub frmVendorHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daOrderList As OleDbDataAdapter
        Dim dsOrderList As New dsOrders
        Dim conn As OleDbConnection

        connPart.Open()
        Try

            sSQL = "SELECT * FROM purchase_orders where vendor = ? AND order_date >= ? AND order_date < ? ORDER BY line_code, part_number"

            conn = New OleDbConnection()
            conn.ConnectionString = strConn

            daOrderList = New OleDbDataAdapter(sSQL, conn)
            ' OLE DB binds parameters by position, not by the "?" name. A Nothing VendorName is sent
            ' as an empty string.
            daOrderList.SelectCommand.Parameters.AddWithValue("?", If(VendorName, ""))
            daOrderList.SelectCommand.Parameters.AddWithValue("?", FromDate.Date)
            daOrderList.SelectCommand.Parameters.AddWithValue("?", ToDate.Date.AddDays(1))
            dsOrderList.EnforceConstraints = False
            daOrderList.Fill(dsOrderList, "vendor_purchase_history")

            'Write the company name into the report
            crPurchaseHistory.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
            'Put the data into the report viewer
            crPurchaseHistory.SetDataSource(dsOrderList)

        Finally
            connPart.Close()
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub
End Class
