Imports System.Data.OleDb
''' <summary>
''' Shows purchase orders for VendorName, which must be set before Show.
''' </summary>
Public Class frmVendorHistory
    Public VendorName As String

    Private Sub frmVendorHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daOrderList As OleDbDataAdapter
        Dim dsOrderList As New dsOrders
        Dim conn As OleDbConnection

        connPart.Open()

        sSQL = "SELECT * FROM purchase_orders where vendor = ? ORDER BY line_code, part_number"

        conn = New OleDbConnection()
        conn.ConnectionString = strConn

        daOrderList = New OleDbDataAdapter(sSQL, conn)
        ' OLE DB binds parameters by position, not by the "?" name. A Nothing VendorName is sent
        ' as an empty string.
        daOrderList.SelectCommand.Parameters.AddWithValue("?", If(VendorName, ""))
        dsOrderList.EnforceConstraints = False
        daOrderList.Fill(dsOrderList, "vendor_purchase_history")

        'Write the company name into the report
        crPurchaseHistory.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        'Put the data into the report viewer
        crPurchaseHistory.SetDataSource(dsOrderList)

        connPart.Close()
        conn.Close()
    End Sub
End Class
