Imports System.Data.OleDb

Public Class frmReprintInvoice

    Private Sub frmReprintInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter

        'List the invoices, the latest first
        sSQL = "SELECT * FROM invoice_header_reprint ORDER BY invoice_number DESC"

        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        ' Constraints are off so rows of the view load into the typed DsOrders without its keys or
        ' required columns being checked.
        DsOrders.EnforceConstraints = False
        ' Fill opens the closed connection itself and closes it again when it is done.
        oleAdapter.Fill(DsOrders, "invoice_header_reprint")

        oleConnect.Close()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Current is Nothing when the list holds no invoices, so there would be no row to read
        ' below.
        If Invoice_header_reprintBindingSource.Current Is Nothing Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Choose an Invoice!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' Current is the selected row as a DataRowView, so the cast holds while the binding source
        ' lists a DataTable.
        FillInvoice(crInvoice, CType(Invoice_header_reprintBindingSource.Current, DataRowView)("invoice_number"))

    End Sub
End Class
