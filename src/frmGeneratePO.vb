''' <summary>
''' Creates purchase orders for parts that are short of stock, either for every vendor in the
''' vendors list or for the one vendor the combo shows. The Load handler fills the vendors table
''' that both paths read. btnGenerate_Click adds up the 0 or 1 that GenerateOrder returns for each
''' vendor, reports the total and closes the form. GenerateOrder reads the candidate parts over
''' connPart and closes that connection before it writes order lines and on-order updates over
''' connInsert, so the read finishes before any write begins.
''' </summary>
Public Class frmGeneratePO

    Private Sub frmGeneratePO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill so that the adapter reads from strPartsConn
        ' rather than from the connection it was built with.
        VendorsTableAdapter.Connection.ConnectionString = strPartsConn
        VendorsTableAdapter.Fill(DsLists.vendors)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        ' Each GenerateOrder call adds 0 or 1, so with chkAll checked this ends up as the number
        ' of vendors that got an order.
        Dim intOrders As Integer = 0
        Dim rowVendor As dsLists.vendorsRow

        If chkAll.Checked Then
            ' Walks every vendor row loaded at form load; a vendor with nothing to order adds 0.
            For Each rowVendor In DsLists.vendors
                intOrders = intOrders + GenerateOrder(rowVendor.ID, rowVendor.name)
            Next
        ElseIf VendorsBindingSource.Current IsNot Nothing Then
            ' The binding source holds the vendor the combo shows.
            rowVendor = CType(VendorsBindingSource.Current, DataRowView).Row
            intOrders = GenerateOrder(rowVendor.ID, rowVendor.name)
        Else
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Select a Vendor!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        dgMessage.MessageType = "OK"
        ' Zero covers an empty vendor list as well as vendors for which no part came back with a
        ' positive order quantity.
        If intOrders = 0 Then
            dgMessage.MessageText = "No Parts Are Below Their Minimum!"
        Else
            dgMessage.MessageText = intOrders & " Purchase Order(s) Generated!"
        End If
        dgMessage.ShowDialog()

        ' The form closes after any run, even one that ordered nothing; only the missing-vendor
        ' case above keeps it open.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes one new purchase order for the vendor's parts (preferred_vendor) whose available
    ''' quantity, on hand less on hold plus on order, is below the minimum, and returns 1, or 0
    ''' when no part needs ordering. Each part is ordered up to its minimum, rounded up to a whole
    ''' product multiple, and the quantity is added to qty_on_order.
    ''' </summary>
    Private Function GenerateOrder(ByVal VendorID As Integer, ByVal VendorName As String) As Integer
        ' Each entry holds line code, part number, description, unit cost, core charge and order
        ' quantity in that order, and the insert loop reads them back by index 0 to 5.
        Dim lstLines As New List(Of Object())
        Dim intAvailable As Integer
        Dim intQty As Integer
        Dim intPO As Integer

        connPart.Open()
        sSQL = "SELECT inventory.line_code, inventory.part_number, inventory.description,"
        sSQL = sSQL & " inventory.unit_cost, inventory.core_charge, inventory.minimum_quantity,"
        sSQL = sSQL & " inventory.product_multiple, qtys.qty_on_hand, qtys.qty_on_hold, qtys.qty_on_order"
        ' The INNER JOIN drops any part without a qtys row, so such a part is never considered for
        ' ordering.
        sSQL = sSQL & " FROM inventory INNER JOIN qtys ON inventory.line_code = qtys.line_code"
        sSQL = sSQL & " AND inventory.part_number = qtys.part_number"
        sSQL = sSQL & " WHERE inventory.preferred_vendor = ?"
        sSQL = sSQL & " ORDER BY inventory.line_code, inventory.part_number"
        cmd.Parameters.Clear()
        ' The ? placeholder binds by position, so the parameter name is only a label.
        cmd.Parameters.AddWithValue("@preferred_vendor", VendorID)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        Do While reader.Read()
            ' Stock already on order counts as available, so a part is not ordered a second time;
            ' for example, 5 on hand, 2 on hold and 3 on order gives 6.
            intAvailable = reader("qty_on_hand") - reader("qty_on_hold") + reader("qty_on_order")
            intQty = OrderQuantity(intAvailable, reader("minimum_quantity"), reader("product_multiple"))
            ' Parts whose computed quantity is zero or less are left out of the order.
            If intQty > 0 Then
                lstLines.Add(New Object() {reader("line_code"), reader("part_number"), reader("description"), reader("unit_cost"), reader("core_charge"), intQty})
            End If
        Loop
        ' Rows are held in lstLines so that the reader and connPart are closed before the writes
        ' on connInsert start.
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

        ' No PO number is taken when nothing needs ordering.
        If lstLines.Count = 0 Then
            Return 0
        End If

        ' Every line of this vendor's order shares this one number.
        intPO = GetNextPONumber()

        connInsert.Open()
        For Each objLine As Object() In lstLines
            sSQL = "INSERT INTO purchase_orders (po_number, order_date, vendor, line_code, part_number,"
            sSQL = sSQL & " description, unit_cost, core_charge, qty_ordered, qty_received, closed)"
            ' New lines start with nothing received and not closed.
            sSQL = sSQL & " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, 0, 0)"
            cmdInsert.Parameters.Clear()
            cmdInsert.Parameters.AddWithValue("@po_number", intPO)
            cmdInsert.Parameters.AddWithValue("@order_date", Today)
            cmdInsert.Parameters.AddWithValue("@vendor", VendorName)
            cmdInsert.Parameters.AddWithValue("@line_code", objLine(0))
            cmdInsert.Parameters.AddWithValue("@part_number", objLine(1))
            cmdInsert.Parameters.AddWithValue("@description", objLine(2))
            cmdInsert.Parameters.AddWithValue("@unit_cost", objLine(3))
            cmdInsert.Parameters.AddWithValue("@core_charge", objLine(4))
            cmdInsert.Parameters.AddWithValue("@qty_ordered", objLine(5))
            cmdInsert.CommandText = sSQL
            cmdInsert.CommandType = CommandType.Text
            cmdInsert.Connection = connInsert
            cmdInsert.ExecuteNonQuery()

            ' Raising qty_on_order straight away means the next run counts this order as available
            ' stock.
            sSQL = "UPDATE qtys SET qty_on_order = qty_on_order + ? WHERE line_code = ? AND part_number = ?"
            cmdInsert.Parameters.Clear()
            cmdInsert.Parameters.AddWithValue("@qty_ordered", objLine(5))
            cmdInsert.Parameters.AddWithValue("@line_code", objLine(0))
            cmdInsert.Parameters.AddWithValue("@part_number", objLine(1))
            cmdInsert.CommandText = sSQL
            cmdInsert.ExecuteNonQuery()
        Next
        cmdInsert.Parameters.Clear()
        connInsert.Close()

        Return 1
    End Function
End Class
