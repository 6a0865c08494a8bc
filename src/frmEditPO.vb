''' <summary>
''' Creates a purchase order (bNewPO = True) or changes an open one (bNewPO = False). The caller
''' sets bNewPO before Show.
''' </summary>
Public Class frmEditPO
    ''' <summary>
    ''' Load reads this to set up the screen, and Save reads it to decide whether to take a new
    ''' order number.
    ''' </summary>
    Public bNewPO As Boolean
    ' The order being edited; a new order gets its number when it is saved.
    Private iPONumber As Integer

    Private Sub frmEditPO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Connections are set before any Fill. The order list is filled only when an existing
        ' order is being edited.
        VendorsTableAdapter.Connection.ConnectionString = strPartsConn
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        Purchase_order_listTableAdapter.Connection.ConnectionString = strPartsConn
        VendorsTableAdapter.Fill(DsLists.vendors)
        Line_codesTableAdapter.Fill(DsLists.line_codes)

        ' Today is only the default; btnOpen replaces it with the stored order date.
        dtpOrderDate.Value = Today

        If bNewPO Then
            Me.Text = "Create Purchase Order"
            ' A new order has nothing to open, so GroupBox1 is hidden.
            GroupBox1.Visible = False
        Else
            Purchase_order_listTableAdapter.Fill(DsPurchases.purchase_order_list)
        End If
    End Sub

    Private Sub cmbLineCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLineCode.SelectedIndexChanged
        ' Lists the parts of the chosen line code.
        cmbPartNumber.Items.Clear()
        txtDescription.Text = ""
        txtUnitCost.Text = ""
        txtCoreCharge.Text = ""

        connPart.Open()
        sSQL = "SELECT part_number FROM inventory WHERE line_code = ? ORDER BY part_number"
        cmd.Parameters.Clear()
        ' OleDb ignores the parameter name and binds the value to the ? by position.
        cmd.Parameters.AddWithValue("@line_code", cmbLineCode.Text)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        Do While reader.Read()
            cmbPartNumber.Items.Add(reader("part_number"))
        Loop
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()
    End Sub

    Private Sub cmbPartNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPartNumber.SelectedIndexChanged
        connPart.Open()
        ' The parameters fill the two ? marks in order: line code, then part number.
        sSQL = "SELECT description, unit_cost, core_charge FROM inventory WHERE line_code = ? AND part_number = ?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@line_code", cmbLineCode.Text)
        cmd.Parameters.AddWithValue("@part_number", cmbPartNumber.Text)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
            reader.Read()
            txtDescription.Text = reader("description")
            ' Costs are shown in the current culture's currency format; btnAdd turns them back
            ' into numbers with TrimDollar.
            txtUnitCost.Text = CDbl(reader("unit_cost")).ToString("C")
            txtCoreCharge.Text = CDbl(reader("core_charge")).ToString("C")
        End If
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Val gives 0 for blank or non-numeric text, so those entries are rejected along with zero
        ' and negative quantities.
        If cmbPartNumber.Text = "" Or Val(txtQuantity.Text) <= 0 Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Select a Product and Enter a Quantity!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' btnSave reads these cells by index 0 to 5 in this order: line code, part, description,
        ' unit cost, core charge, quantity.
        gridPO.Rows.Add(cmbLineCode.Text, cmbPartNumber.Text, txtDescription.Text, TrimDollar(txtUnitCost.Text), TrimDollar(txtCoreCharge.Text), CInt(txtQuantity.Text))
        txtQuantity.Text = ""
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Only the grid changes here; the on-order quantities are adjusted when the order is
        ' saved.
        If gridPO.CurrentRow IsNot Nothing Then
            gridPO.Rows.Remove(gridPO.CurrentRow)
        End If
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' The binding source holds the order the combo shows.
        If PurchaseorderlistBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        ' iPONumber marks the order that Save will rewrite.
        iPONumber = CType(PurchaseorderlistBindingSource.Current, DataRowView)("po_number")
        gridPO.Rows.Clear()

        connPart.Open()
        ' Ordering by ID brings the lines back in the order they were written.
        sSQL = "SELECT * FROM purchase_orders WHERE po_number = ? ORDER BY iD"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@po_number", iPONumber)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        Do While reader.Read()
            ' Vendor and date are the same on every line of the order.
            VendorsBindingSource.Position = VendorsBindingSource.Find("name", reader("vendor"))
            ' Each line sets the vendor and date again, so the values of the last line read are
            ' the ones left.
            dtpOrderDate.Value = reader("order_date")
            ' qty_ordered goes into the quantity column (cell 5) that Save reads back.
            gridPO.Rows.Add(reader("line_code"), reader("part_number"), reader("description"), CDbl(reader("unit_cost")), CDbl(reader("core_charge")), reader("qty_ordered"))
        Loop
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rewrites the order's lines and moves qtys.qty_on_order by the change in each part's
    ''' ordered quantity (all of it for a new order).
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Each key is the line code, a tab and the part number, and each value is the net change
        ' in quantity on order. The key is split apart again when qtys is updated.
        Dim dicChange As New Dictionary(Of String, Integer)
        Dim sVendor As String
        Dim sKey As String
        Dim sPart() As String
        Dim intRow As Integer
        Dim intQty As Integer

        ' Commits a quantity cell that is still being edited so that its new value is read.
        gridPO.EndEdit()

        ' The binding source holds the vendor the combo shows.
        If VendorsBindingSource.Current Is Nothing Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Select a Vendor!"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        ' Editing requires an order opened with btnOpen, which changes iPONumber from 0.
        If Not bNewPO And iPONumber = 0 Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Select a Purchase Order!"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        If gridPO.Rows.Count = 0 Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Add at Least One Item!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        sVendor = CType(VendorsBindingSource.Current, DataRowView)("name")
        If bNewPO Then
            ' A new order takes its number only when it is saved.
            iPONumber = GetNextPONumber()
        End If

        connPart.Open()

        ' What the stored order already has on order is taken off first; a new order has none.
        sSQL = "SELECT line_code, part_number, qty_ordered FROM purchase_orders WHERE po_number = ?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@po_number", iPONumber)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        Do While reader.Read()
            sKey = reader("line_code") & vbTab & reader("part_number")
            If Not dicChange.ContainsKey(sKey) Then dicChange.Add(sKey, 0)
            ' For example, a stored line of 5 gives -5; if the grid now has 8 of that part, +8
            ' follows and qty_on_order rises by 3. A part taken off the order is left at -5.
            dicChange(sKey) = dicChange(sKey) - reader("qty_ordered")
        Loop
        reader.Close()
        cmd.Parameters.Clear()
        ' Reading ends on connPart; all the writes go through connInsert and cmdInsert.
        connPart.Close()

        connInsert.Open()
        ' The order's lines are deleted and written again from the grid, so removed lines
        ' disappear and changed lines take their new values.
        sSQL = "DELETE FROM purchase_orders WHERE po_number = ?"
        cmdInsert.Parameters.Clear()
        cmdInsert.Parameters.AddWithValue("@po_number", iPONumber)
        cmdInsert.CommandText = sSQL
        cmdInsert.CommandType = CommandType.Text
        cmdInsert.Connection = connInsert
        cmdInsert.ExecuteNonQuery()

        For intRow = 0 To gridPO.Rows.Count - 1
            ' Cell 5 is the quantity column filled by btnAdd and btnOpen.
            intQty = CInt(gridPO.Rows(intRow).Cells(5).Value)

            sSQL = "INSERT INTO purchase_orders (po_number, order_date, vendor, line_code, part_number,"
            sSQL = sSQL & " description, unit_cost, core_charge, qty_ordered, qty_received, closed)"
            ' Each line is written with qty_received and closed set to 0.
            sSQL = sSQL & " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, 0, 0)"
            cmdInsert.Parameters.Clear()
            cmdInsert.Parameters.AddWithValue("@po_number", iPONumber)
            cmdInsert.Parameters.AddWithValue("@order_date", dtpOrderDate.Value.Date)
            cmdInsert.Parameters.AddWithValue("@vendor", sVendor)
            cmdInsert.Parameters.AddWithValue("@line_code", gridPO.Rows(intRow).Cells(0).Value)
            cmdInsert.Parameters.AddWithValue("@part_number", gridPO.Rows(intRow).Cells(1).Value)
            cmdInsert.Parameters.AddWithValue("@description", gridPO.Rows(intRow).Cells(2).Value)
            ' btnAdd and btnOpen put numbers in these cells; CStr and TrimDollar turn them back
            ' into a Double.
            cmdInsert.Parameters.AddWithValue("@unit_cost", TrimDollar(CStr(gridPO.Rows(intRow).Cells(3).Value)))
            cmdInsert.Parameters.AddWithValue("@core_charge", TrimDollar(CStr(gridPO.Rows(intRow).Cells(4).Value)))
            cmdInsert.Parameters.AddWithValue("@qty_ordered", intQty)
            cmdInsert.CommandText = sSQL
            cmdInsert.ExecuteNonQuery()

            sKey = gridPO.Rows(intRow).Cells(0).Value & vbTab & gridPO.Rows(intRow).Cells(1).Value
            ' Lines for the same part add together, so two lines of 3 count as 6.
            If Not dicChange.ContainsKey(sKey) Then dicChange.Add(sKey, 0)
            dicChange(sKey) = dicChange(sKey) + intQty
        Next intRow

        For Each sKey In dicChange.Keys
            ' Parts whose net quantity did not change are left untouched in qtys.
            If dicChange(sKey) <> 0 Then
                sPart = sKey.Split(CChar(vbTab))
                sSQL = "UPDATE qtys SET qty_on_order = qty_on_order + ? WHERE line_code = ? AND part_number = ?"
                cmdInsert.Parameters.Clear()
                ' The parameters follow the order of the ? marks: change, line code, part number.
                cmdInsert.Parameters.AddWithValue("@change", dicChange(sKey))
                cmdInsert.Parameters.AddWithValue("@line_code", sPart(0))
                cmdInsert.Parameters.AddWithValue("@part_number", sPart(1))
                cmdInsert.CommandText = sSQL
                cmdInsert.ExecuteNonQuery()
            End If
        Next

        cmdInsert.Parameters.Clear()
        connInsert.Close()

        dgMessage.MessageType = "OK"
        dgMessage.MessageText = "Purchase Order " & iPONumber & " Saved!"
        dgMessage.ShowDialog()

        ' The form closes once the order is saved, so another order needs the form opened again.
        Me.Close()
    End Sub
End Class
