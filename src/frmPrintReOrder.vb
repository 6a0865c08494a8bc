''' <summary>
''' Builds the re-order report for the line codes the user ticks. Load fills the line code grid from
''' the parts database, and the select button flips each row's tick. Print collects the ticked codes
''' from column 0, empties re_order_report, then walks each code's inventory and quantity rows and
''' writes a report row for every part with a positive suggested order. Finally frmReOrderReport is
''' shown and this form closes. The work shares the module-wide cmd, cmdInsert, reader, connPart and
''' connInsert, so both connections must be closed when Print starts.
''' </summary>
Public Class frmPrintReOrder

    Private Sub frmPrintReOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before Fill so the list is read from the database chosen at run time rather than the
        ' adapter's own built-in connection.
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        Line_codesTableAdapter.Fill(DsLists.line_codes)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim iLine As Integer

        For iLine = 0 To gridLineCodes.Rows.Count - 1
            ' Cell 2 holds the tick; an untouched cell holds Nothing, which If treats as False, so
            ' it becomes 1 here. Each row is flipped, not set.
            If gridLineCodes.Rows(iLine).Cells(2).Value Then
                gridLineCodes.Rows(iLine).Cells(2).Value = 0
            Else
                gridLineCodes.Rows(iLine).Cells(2).Value = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Refills re_order_report with the parts of the checked line codes whose available quantity
    ''' (on hand less on hold) plus what is on order is below the minimum, then shows the report.
    ''' The suggested order makes up the minimum, rounded up to a whole product multiple.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim iLine As Integer
        Dim sLines As New List(Of String)
        Dim iAvailable As Integer
        Dim iOnOrder As Integer
        Dim iMinimum As Integer
        Dim iSuggested As Integer

        ' Commits a tick the user just clicked; while the cell is still being edited its new value
        ' is not in Value yet.
        gridLineCodes.EndEdit()
        For iLine = 0 To gridLineCodes.Rows.Count - 1
            If gridLineCodes.Rows(iLine).Cells(2).Value Then
                sLines.Add(gridLineCodes.Rows(iLine).Cells(0).Value)
            End If
        Next
        If sLines.Count = 0 Then
            dgMessage.MessageText = "Please Select at Least One Line Code!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' Rows are read through cmd on connPart while inserts run through cmdInsert on connInsert,
        ' so the reader stays open during the inserts.
        connPart.Open()
        connInsert.Open()

        ' Emptied first so the report holds only this run's parts.
        sSQL = "DELETE FROM re_order_report"
        cmdInsert.Parameters.Clear()
        cmdInsert.CommandText = sSQL
        cmdInsert.CommandType = CommandType.Text
        cmdInsert.Connection = connInsert
        cmdInsert.ExecuteNonQuery()

        For Each sLine As String In sLines
            sSQL = "SELECT inventory.line_code, inventory.part_number, inventory.description,"
            sSQL = sSQL & " inventory.minimum_quantity, inventory.product_multiple,"
            sSQL = sSQL & " qtys.qty_on_hand, qtys.qty_on_hold, qtys.qty_on_order"
            sSQL = sSQL & " FROM inventory INNER JOIN qtys ON inventory.line_code = qtys.line_code"
            sSQL = sSQL & " AND inventory.part_number = qtys.part_number"
            ' OleDb binds ? placeholders by position, so the @line_code name added below is not
            ' matched by name.
            sSQL = sSQL & " WHERE inventory.line_code = ?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@line_code", sLine)
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                ' E.g. 10 on hand and 3 on hold give 7 available; with 2 on order, 9 goes to
                ' OrderQuantity.
                iAvailable = reader("qty_on_hand") - reader("qty_on_hold")
                iOnOrder = reader("qty_on_order")
                iMinimum = reader("minimum_quantity")
                iSuggested = OrderQuantity(iAvailable + iOnOrder, iMinimum, reader("product_multiple"))
                If iSuggested > 0 Then

                    sSQL = "INSERT INTO re_order_report (line_code, part_number, description, on_hand,"
                    sSQL = sSQL & " on_hold, available, on_order, minimum, suggested_order)"
                    ' The nine values are bound in the order they are added, which must follow
                    ' this column list.
                    sSQL = sSQL & " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                    cmdInsert.Parameters.Clear()
                    cmdInsert.Parameters.AddWithValue("@line_code", reader("line_code"))
                    cmdInsert.Parameters.AddWithValue("@part_number", reader("part_number"))
                    cmdInsert.Parameters.AddWithValue("@description", reader("description"))
                    cmdInsert.Parameters.AddWithValue("@on_hand", reader("qty_on_hand"))
                    cmdInsert.Parameters.AddWithValue("@on_hold", reader("qty_on_hold"))
                    cmdInsert.Parameters.AddWithValue("@available", iAvailable)
                    cmdInsert.Parameters.AddWithValue("@on_order", iOnOrder)
                    cmdInsert.Parameters.AddWithValue("@minimum", iMinimum)
                    cmdInsert.Parameters.AddWithValue("@suggested_order", iSuggested)
                    cmdInsert.CommandText = sSQL
                    cmdInsert.ExecuteNonQuery()
                End If
            Loop
            reader.Close()
        Next

        ' Cleared so the next user of the shared commands does not inherit this run's parameters.
        cmd.Parameters.Clear()
        cmdInsert.Parameters.Clear()
        connPart.Close()
        connInsert.Close()

        frmReOrderReport.Show()

        Close()
    End Sub
End Class
