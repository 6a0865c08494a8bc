''' <summary>
''' Lists defective parts with their inventory unit cost in a grid and, on Process, turns the
''' quantities in the grid's return column into a fresh set of product return rows. On load, vendors
''' fill the combo box before the grid is filled. Processing runs in one transaction on the shared
''' connection and command: it clears product_returns, inserts one row per part being returned, and
''' lowers or removes the matching defective_parts rows. Only after commit does it open the summary
''' form for the chosen vendor and close itself.
''' </summary>
Public Class frmDefectiveReturn

    Private Sub frmDefectiveReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The adapter has to point at the parts database before Fill runs.
        VendorsTableAdapter.Connection.ConnectionString = strPartsConn
        VendorsTableAdapter.Fill(DsLists.vendors)
        ' Mono drops the combo's selection when two or more rows arrive after binding.
        cmbVendor.SelectedIndex = VendorsBindingSource.Position

        FillGrid()

    End Sub

    Private Sub FillGrid()

        ' Seven cells, indexes 0 to 6, one per grid column.
        Dim sRow(6) As String

        connPart.Open()

        ' The inner join leaves out any defective part that has no matching inventory row, so such
        ' parts never show in the grid.
        sSQL = "SELECT defective_parts.*, inventory.unit_cost FROM defective_parts"
        sSQL = sSQL & " JOIN inventory ON defective_parts.line_code = inventory.line_code"
        sSQL = sSQL & " AND defective_parts.part_number = inventory.part_number"
        sSQL = sSQL & " ORDER BY defective_parts.line_code, defective_parts.part_number"

        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart

        reader = cmd.ExecuteReader

        If reader.HasRows Then

            Do While reader.Read

                sRow(0) = reader("ID")
                sRow(1) = reader("unit_cost")
                sRow(2) = reader("line_code")
                sRow(3) = reader("part_number")
                sRow(4) = reader("description")
                sRow(5) = reader("quantity")
                ' The return column starts at the full defective quantity, so processing an
                ' unedited grid returns every unit.
                sRow(6) = reader("quantity")
                gridReturn.Rows.Add(sRow)

            Loop

        End If

        reader.Close()

        connPart.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click


        connPart.Open()
        Dim trans As IDbTransaction = connPart.BeginTransaction()
        Try

            ' Every run clears the whole table, so product_returns only ever holds the latest
            ' batch.
            sSQL = "DELETE FROM product_returns"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            ' Later statements reuse this same command object, so they all run inside this
            ' transaction.
            cmd.Transaction = trans

            cmd.ExecuteNonQuery()

            gridReturn.Update()
            For Counter As Integer = 0 To gridReturn.Rows.Count - 1
                ' A blank return cell is skipped; Convert.ToString turns a Nothing value into an
                ' empty string.
                If Convert.ToString(gridReturn.Rows(Counter).Cells(6).Value) <> "" Then
                    Dim iQty As Integer = gridReturn.Rows(Counter).Cells(5).Value
                    Dim iRet As Integer = gridReturn.Rows(Counter).Cells(6).Value
                    ' Zero or negative return quantities write nothing.
                    If iRet > 0 Then
                        Dim dUnit As Double = gridReturn.Rows(Counter).Cells(1).Value
                        ' The extended cost is rounded to cents, for example 4.333 × 3 = 12.999,
                        ' which becomes 13.00.
                        Dim dExt As Double = Math.Round((dUnit * iRet), 2)

                        sSQL = "INSERT INTO product_returns (line_code, part_number, description, quantity, cost, extended) VALUES ("
                        sSQL = sSQL & "'" & BlessSQL(gridReturn.Rows(Counter).Cells(2).Value) & "', "
                        sSQL = sSQL & "'" & BlessSQL(gridReturn.Rows(Counter).Cells(3).Value) & "', "
                        sSQL = sSQL & "'" & BlessSQL(gridReturn.Rows(Counter).Cells(4).Value) & "', "
                        sSQL = sSQL & iRet & ", "
                        sSQL = sSQL & dUnit & ", "
                        sSQL = sSQL & dExt & ")"


                        cmd.CommandText = sSQL
                        cmd.CommandType = CommandType.Text
                        cmd.Connection = connPart

                        cmd.ExecuteNonQuery()

                        ' With 5 on hand and 2 returned, quantity drops to 3; returning 5 or more
                        ' deletes the row.
                        If iQty > iRet Then
                            sSQL = "UPDATE defective_parts SET quantity = quantity - " & iRet
                            sSQL = sSQL & " WHERE line_code = '" & BlessSQL(gridReturn.Rows(Counter).Cells(2).Value) & "'"
                            sSQL = sSQL & " AND part_number = '" & BlessSQL(gridReturn.Rows(Counter).Cells(3).Value) & "'"
                        Else
                            sSQL = "DELETE FROM defective_parts"
                            sSQL = sSQL & " WHERE line_code = '" & BlessSQL(gridReturn.Rows(Counter).Cells(2).Value) & "'"
                            sSQL = sSQL & " AND part_number = '" & BlessSQL(gridReturn.Rows(Counter).Cells(3).Value) & "'"

                        End If

                        cmd.CommandText = sSQL
                        cmd.CommandType = CommandType.Text
                        cmd.Connection = connPart

                        cmd.ExecuteNonQuery()

                    End If

                End If

            Next

            trans.Commit()
        Catch
            ' Rethrowing after the rollback means the summary form does not open when any
            ' statement fails.
            trans.Rollback()
            Throw
        Finally
            ' Detaching the finished transaction stops later uses of the shared command from still
            ' pointing at it.
            cmd.Transaction = Nothing
            connPart.Close()
        End Try

        ' The summary form gets the vendor that was selected in the combo box.
        frmDefectiveReturnSummary.iVendor = cmbVendor.SelectedValue
        frmDefectiveReturnSummary.Show()

        Me.Close()

    End Sub
End Class
