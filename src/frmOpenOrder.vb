Imports System.Data.OleDb

''' <summary>
''' Lists the orders saved from frmSales (order_header_list); OrderNumber is the one chosen when
''' the dialog returns OK.
''' </summary>
Public Class frmOpenOrder
    ''' <summary>
    ''' Read by the caller after the dialog returns OK; it keeps its earlier value, 0 at first, when
    ''' the dialog is cancelled.
    ''' </summary>
    Public OrderNumber As Integer

    Private Sub frmOpenOrder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oleConnect As OleDbConnection
        Dim oleAdapter As OleDbDataAdapter

        oleConnect = New OleDbConnection
        oleConnect.ConnectionString = strConn

        sSQL = "SELECT * FROM order_header_list ORDER BY order_number"
        oleAdapter = New OleDbDataAdapter(sSQL, oleConnect)
        ' Off so the rows of the view fill the typed table even where they break its keys or
        ' constraints.
        DsOrders.EnforceConstraints = False
        oleAdapter.Fill(DsOrders, "order_header_list")
        oleConnect.Close()
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click, gridOrders.CellDoubleClick
        ' The handler also runs on a cell double-click; with no current row, as in an empty grid,
        ' nothing happens.
        If gridOrders.CurrentRow Is Nothing Then
            Exit Sub
        End If

        OrderNumber = gridOrders.CurrentRow.Cells("order_number").Value
        ' Setting DialogResult makes ShowDialog return OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
End Class
