Imports System.Data.OleDb

Public Class frmReprintInvoice

    Private Sub frmReprintInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oleConnect As OleDbConnection
        Dim oleCommand As OleDbDataAdapter

        'List the invoices, the latest first
        sSQL = "SELECT * FROM invoice_header_reprint ORDER BY invoice_number DESC"

        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        oleCommand = New OleDbDataAdapter(sSQL, oleConnect)
        DsOrders.EnforceConstraints = False
        oleCommand.Fill(DsOrders, "invoice_header_reprint")

        oleConnect.Close()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If Invoice_header_reprintBindingSource.Current Is Nothing Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Choose an Invoice!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        PrintInvoice(CType(Invoice_header_reprintBindingSource.Current, DataRowView)("invoice_number"))

    End Sub

    Private Sub PrintInvoice(ByVal InvoiceNumber As Integer)

        Dim oleConnect As OleDbConnection
        Dim oleCommand As OleDbDataAdapter
        Dim dsOrders As New dsOrders

        sSQL = "SELECT * FROM invoice_print WHERE invoice_number = ? ORDER BY ID"

        'Create an ADO.net connection for reading the report data
        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        oleCommand = New OleDbDataAdapter(sSQL, oleConnect)
        oleCommand.SelectCommand.Parameters.AddWithValue("@invoice_number", InvoiceNumber)
        dsOrders.EnforceConstraints = False
        oleCommand.Fill(dsOrders, "invoice_print")

        crInvoice.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        crInvoice.DataDefinition.FormulaFields("InvoiceMessage").Text = "'" & BlessSQL(InvoiceMessage) & "'"

        crInvoice.SetDataSource(dsOrders)

        oleConnect.Close()

    End Sub
End Class
