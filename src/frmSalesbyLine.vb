' Fills a Crystal sales report when the form loads by running the caller's query into a typed
' dataset, setting heading formulas and binding the data.
Imports System.Data.OleDb
Public Class frmSalesbyLine
    Public DateRange As String
    ''' <summary>
    ''' Set this before the form loads, because Load runs it unchanged.
    ''' </summary>
    Public strSQL As String

    Private Sub frmSalesbyLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daMain As OleDbDataAdapter
        Dim cnMain As OleDbConnection
        Dim dsReport As New dsOrders

        connPart.Open()
        Try
            sSQL = strSQL
            cnMain = New OleDbConnection()
            cnMain.ConnectionString = strConn
            daMain = New OleDbDataAdapter(sSQL, cnMain)
            ' Turned off so the query's rows load without the typed dataset's constraints
            ' rejecting them.
            dsReport.EnforceConstraints = False
            daMain.Fill(dsReport, "sales_analysis")

            ' The formula text is a quoted literal, so the value goes through BlessSQL before
            ' being wrapped in quotes.
            crSalesbyLine.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
            crSalesbyLine.DataDefinition.FormulaFields("DateRange").Text = "'" & BlessSQL(DateRange) & "'"

            crSalesbyLine.SetDataSource(dsReport)

            cnMain.Close()
        Finally
            connPart.Close()
        End Try

    End Sub
End Class
