' Loads every row of re_order_report into a dsOrders dataset, sorted by line code then part
' number, and binds it to the crReOrder report with the company name in a formula. The fill runs
' on its own strConn connection, while connPart is opened and closed around the work.
Imports System.Data.OleDb
Public Class frmReOrderReport

    Private Sub frmReOrderReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daOrderList As OleDbDataAdapter
        Dim dsOrderList As New dsOrders
        Dim conn As OleDbConnection

        connPart.Open()
        Try

            sSQL = "SELECT * FROM re_order_report ORDER BY line_code, part_number"

            conn = New OleDbConnection()
            conn.ConnectionString = strConn

            daOrderList = New OleDbDataAdapter(sSQL, conn)
            ' With constraints off, rows from the view need not meet the typed dataset's keys or
            ' required columns.
            dsOrderList.EnforceConstraints = False
            daOrderList.Fill(dsOrderList, "re_order_report")

            'Write the company name into the report
            crReOrder.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
            'Put the data into the report viewer
            crReOrder.SetDataSource(dsOrderList)

        Finally
            connPart.Close()
            If conn IsNot Nothing Then conn.Close()
        End Try

    End Sub
End Class
