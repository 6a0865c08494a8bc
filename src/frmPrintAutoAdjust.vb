Imports System.Data.OleDb
Public Class frmPrintAutoAdjust

    ''' <summary>
    ''' Shows the rows frmAdjustMins wrote to minimum_adjust_report, sorted by line code then part
    ''' number, with the company name.
    ''' </summary>
    Private Sub frmPrintAutoAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daAdjust As OleDbDataAdapter
        Dim dsAdjust As New dsPurchases
        Dim conn As OleDbConnection

        sSQL = "SELECT * FROM minimum_adjust_report ORDER BY line_code, part_number"

        conn = New OleDbConnection()
        conn.ConnectionString = strConn

        daAdjust = New OleDbDataAdapter(sSQL, conn)
        dsAdjust.EnforceConstraints = False
        daAdjust.Fill(dsAdjust, "minimum_adjust_report")

        'Write the company name into the report
        crAutoAdjust.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        'Put the data into the report viewer
        crAutoAdjust.SetDataSource(dsAdjust)

        conn.Close()

    End Sub
End Class
