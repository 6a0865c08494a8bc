''' <summary>
''' Lets the user pick a purchase order, view its lines in a grid, edit them and post the receipt to
''' stock. Loading fills the PO list for the combo. Opening reads that PO's purchase_orders rows
''' into gridPO. Receiving takes its data from the grid. In a single transaction it deletes the PO's
''' rows, re-inserts each grid row as closed, adds each row's received quantity to qtys and copies
''' its cost into inventory. Only after the commit does it show the receiving report. The SQL text,
''' commands and connections are shared with the rest of the program.
''' </summary>
Public Class frmReceivePO

    Private Sub frmReceivePO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before Fill, so the adapter queries the database
        ' named by strPartsConn.
        Purchase_order_listTableAdapter.Connection.ConnectionString = strPartsConn
        Purchase_order_listTableAdapter.Fill(DsPurchases.purchase_order_list)
        ' Mono drops the combo's selection when two or more rows arrive after binding.
        cmbPO.SelectedIndex = PurchaseorderlistBindingSource.Position

    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim PO(10) As String
        Dim intCount As Integer

        connPart.Open()
        Try

            ' Clear out the grid before adding new entries
            For intCount = 0 To gridPO.Rows.Count - 1
                ' Always removes row 0, so each later row shifts up. With three data rows plus the
                ' new-row placeholder, the loop runs four times: it removes the three data rows,
                ' then finds the placeholder at index 0 and keeps it.
                If Not gridPO.Rows(0).IsNewRow Then
                    gridPO.Rows.RemoveAt(0)
                End If
            Next intCount

            sSQL = "SELECT * FROM purchase_orders WHERE po_number = " & CDbl(cmbPO.SelectedValue)
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart

            reader = cmd.ExecuteReader()

            ' Return all the items on the PO into the grid
            If reader.HasRows = True Then
                Do While reader.Read()
                    ' Reader columns 1 to 6 fill grid columns 0 to 5 (column 0 is skipped). This
                    ' matches the order btnReceive uses for cells 0 to 5: po_number, order_date,
                    ' vendor, line_code, part_number, description.
                    For intCount = 0 To 5 Step 1
                        PO(intCount) = reader.Item(intCount + 1)
                    Next intCount
                    ' Grid columns 6 to 9 hold qty_ordered, qty_received, unit_cost and
                    ' core_charge. btnReceive reads them back by these positions.
                    PO(6) = reader.Item("qty_ordered")
                    PO(7) = reader.Item("qty_received")
                    PO(8) = reader.Item("unit_cost")
                    PO(9) = reader.Item("core_charge")
                    gridPO.Rows.Add(PO)
                Loop
            End If

        Finally
            ' The reader is closed before the connection so the next Open on connPart starts
            ' clean.
            If reader IsNot Nothing Then reader.Close()
            connPart.Close()
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceive.Click
        Dim intRows As Integer
        Dim intQty As Integer
        Dim NewUnitCost As Double
        Dim NewCoreCharge As Double
        Dim dteOrderDate As Date

        connInsert.Open()
        Dim trans As IDbTransaction = Nothing
        Try
            trans = connInsert.BeginTransaction()
            cmdInsert.Transaction = trans

            ' The PO is rebuilt from the grid rather than updated in place. Because this delete
            ' shares the transaction with the inserts, a failure in any later statement restores
            ' the original rows.
            sSQL = "DELETE FROM purchase_orders WHERE po_number = " & CDbl(cmbPO.SelectedValue)
            cmdInsert.CommandText = sSQL
            cmdInsert.CommandType = CommandType.Text
            cmdInsert.Connection = connInsert
            cmdInsert.ExecuteNonQuery()

            ' Commits any cell still being edited so its typed value is saved instead of the old
            ' one.
            Me.gridPO.EndEdit()

            For intRows = 0 To (gridPO.Rows.Count - 1) Step 1
                ' Static part of the SQL string setting up the columns
                sSQL = "INSERT INTO purchase_orders ("
                sSQL = sSQL & "po_number, "
                sSQL = sSQL & "order_date, "
                sSQL = sSQL & "vendor, "
                sSQL = sSQL & "line_code, "
                sSQL = sSQL & "part_number, "
                sSQL = sSQL & "description, "
                sSQL = sSQL & "unit_cost, "
                sSQL = sSQL & "core_charge, "
                sSQL = sSQL & "qty_ordered, "
                sSQL = sSQL & "qty_received, "
                sSQL = sSQL & "closed"
                sSQL = sSQL & ") VALUES ("

                ' Changeable part of the SQL string adding the actual information being saved
                sSQL = sSQL & CDbl(gridPO.Rows(intRows).Cells(0).Value) & ", "
                dteOrderDate = (gridPO.Rows(intRows).Cells(1).Value)
                sSQL = sSQL & "'" & Format(dteOrderDate, "yyyy-MM-dd") & "', "
                sSQL = sSQL & "'" & BlessSQL(gridPO.Rows(intRows).Cells(2).Value) & "', "
                sSQL = sSQL & "'" & BlessSQL(gridPO.Rows(intRows).Cells(3).Value) & "', "
                sSQL = sSQL & "'" & BlessSQL(gridPO.Rows(intRows).Cells(4).Value) & "', "
                sSQL = sSQL & "'" & BlessSQL(gridPO.Rows(intRows).Cells(5).Value) & "', "
                ' Grid order differs from column order: cells 8 and 9 go to unit_cost and
                ' core_charge, then cells 6 and 7 go to the two quantities. The trailing 1 marks
                ' the line closed.
                sSQL = sSQL & CDbl(gridPO.Rows(intRows).Cells(8).Value) & ", "
                sSQL = sSQL & CDbl(gridPO.Rows(intRows).Cells(9).Value) & ", "
                sSQL = sSQL & CDbl(gridPO.Rows(intRows).Cells(6).Value) & ", "
                sSQL = sSQL & CDbl(gridPO.Rows(intRows).Cells(7).Value) & ",1)"

                cmdInsert.CommandText = sSQL
                cmdInsert.CommandType = CommandType.Text
                cmdInsert.Connection = connInsert
                cmdInsert.ExecuteNonQuery()

                ' Stock rises by the received quantity (cell 7), not the ordered one. For example,
                ' 4 ordered and 3 received adds 3 to qty_on_hand.
                intQty = gridPO.Rows(intRows).Cells(7).Value
                NewUnitCost = gridPO.Rows(intRows).Cells(8).Value
                NewCoreCharge = gridPO.Rows(intRows).Cells(9).Value

                ' Now update qtys_onhand and qtys_onorder
                sSQL = "UPDATE qtys SET qty_on_hand = qty_on_hand + " & intQty & ", "
                ' qty_on_order is set to zero whatever quantity was received.
                sSQL = sSQL & " qty_on_order = 0"
                sSQL = sSQL & " WHERE line_code = '" & BlessSQL(gridPO.Rows(intRows).Cells(3).Value) & "'"
                sSQL = sSQL & " AND part_number = '" & BlessSQL(gridPO.Rows(intRows).Cells(4).Value) & "'"
                cmdInsert.CommandText = sSQL
                cmdInsert.CommandType = CommandType.Text
                cmdInsert.Connection = connInsert
                cmdInsert.ExecuteNonQuery()


                ' Now update the inventory cost
                sSQL = "UPDATE inventory SET unit_cost = " & NewUnitCost & ","
                sSQL = sSQL & " core_charge = " & NewCoreCharge
                sSQL = sSQL & " WHERE line_code = '" & BlessSQL(gridPO.Rows(intRows).Cells(3).Value) & "'"
                sSQL = sSQL & " AND part_number = '" & BlessSQL(gridPO.Rows(intRows).Cells(4).Value) & "'"
                cmdInsert.CommandText = sSQL
                cmdInsert.CommandType = CommandType.Text
                cmdInsert.Connection = connInsert
                cmdInsert.ExecuteNonQuery()

            Next intRows

            trans.Commit()
        Catch
            ' Rolls back the delete and every insert and update, then rethrows, so the report and
            ' Me.Close below never run.
            If trans IsNot Nothing Then trans.Rollback()
            Throw
        Finally
            ' Detaches the finished transaction so later uses of cmdInsert do not carry it.
            cmdInsert.Transaction = Nothing
            connInsert.Close()
        End Try

        ' This point is reached only after a successful commit.
        frmReceivingReport.PONumber = cmbPO.Text
        frmReceivingReport.Show()

        Me.Close()

    End Sub

End Class
