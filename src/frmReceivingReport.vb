Imports System.Data.OleDb

''' <summary>
''' Shows the lines of purchase order PONumber, which the caller sets before Show.
''' </summary>
Public Class frmReceivingReport
    Public PONumber As String

    Private Sub frmReceivingReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daReceived As OleDbDataAdapter
        Dim dsReceived As New dsPurchases
        Dim conn As OleDbConnection

        sSQL = "SELECT * FROM purchase_orders WHERE po_number = ? ORDER BY line_code, part_number"

        conn = New OleDbConnection()
        conn.ConnectionString = strConn

        daReceived = New OleDbDataAdapter(sSQL, conn)
        ' Jet binds parameters by position, so the name only labels the value for the one ?. Val
        ' turns the text into a number: "1042" gives 1042, "12A" gives 12, and empty or
        ' non-numeric text gives 0.
        daReceived.SelectCommand.Parameters.AddWithValue("@po_number", Val(PONumber))
        ' With constraints off, Fill does not throw when rows break the keys or required columns
        ' of the typed data set.
        dsReceived.EnforceConstraints = False
        ' Fill opens the closed connection itself and closes it again when done.
        daReceived.Fill(dsReceived, "purchase_orders")

        crReceivingReport.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        crReceivingReport.DataDefinition.FormulaFields("PONumber").Text = "'" & BlessSQL(PONumber) & "'"
        crReceivingReport.SetDataSource(dsReceived)

        conn.Close()
    End Sub
End Class
