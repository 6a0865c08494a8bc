' Lists each core inventory row with its inventory core charge in a grid, lets the user enter
' return quantities, and on Process rebuilds the product_returns table from those quantities. Load
' fills the vendor list and then calls LoadGrid; Process writes everything in one transaction and,
' only after it commits, passes the chosen vendor to the summary form. connPart, cmd, reader and
' sSQL are shared across methods, so each method opens and closes connPart itself.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports System.Data.SqlClient

Public Class frmCoreReturn
    Private Sub frmCoreReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before Fill, or the adapter queries its default
        ' connection.
        Me.VendorsTableAdapter.Connection.ConnectionString = strPartsConn
        Me.VendorsTableAdapter.Fill(Me.DsLists.vendors)
        ' Mono drops the combo's selection when two or more rows arrive after binding.
        cmbVendor.SelectedIndex = VendorsBindingSource.Position

        Call LoadGrid()
    End Sub

    Private Sub LoadGrid()
        ' Seven cells, indexes 0 to 6, matching the grid columns: ID, core charge, line code, part
        ' number, description, on-hand quantity and return quantity.
        Dim strData(6) As String

        connPart.Open()
        sSQL = "SELECT core_inventory.*, inventory.core_charge FROM core_inventory"
        sSQL = sSQL & " JOIN inventory ON core_inventory.line_code = inventory.line_code"
        sSQL = sSQL & " AND core_inventory.part_number = inventory.part_number"
        sSQL = sSQL & " ORDER BY core_inventory.line_code, core_inventory.part_number"
        With cmd
            .CommandText = sSQL
            .CommandType = CommandType.Text
            .Connection = connPart
        End With
        reader = cmd.ExecuteReader
        If reader.HasRows = True Then
            Do While reader.Read
                strData(0) = reader("ID")
                strData(1) = reader("core_charge")
                strData(2) = reader("line_code")
                strData(3) = reader("part_number")
                strData(4) = reader("description")
                strData(5) = reader("quantity")
                ' The return column starts equal to the on-hand quantity, so by default the whole
                ' core stock of each part is returned.
                strData(6) = reader("quantity")
                gridReturn.Rows.Add(strData)
            Loop
        End If
        ' The reader is closed before the connection so the shared connection can be opened again
        ' by Process.
        reader.Close()
        connPart.Close()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Dim iRow As Integer
        Dim dCost As Double
        Dim dExt As Double
        Dim iCoreQty As Integer
        Dim iReturnQty As Integer
        Dim sDesc As String

        connPart.Open()
        ' The delete, inserts and updates all run on this transaction, so a failure in any row
        ' leaves the tables as they were.
        Dim trans As IDbTransaction = connPart.BeginTransaction()
        Try
            ' product_returns is emptied first, so afterwards it holds only this batch.
            sSQL = "DELETE FROM product_returns"
            With cmd
                .CommandText = sSQL
                .CommandType = CommandType.Text
                .Connection = connPart
                ' cmd keeps this transaction for every later command in the loop, since only the
                ' text and connection are reset there.
                .Transaction = trans
            End With
            cmd.ExecuteNonQuery()
            gridReturn.Update()

            For iRow = 0 To gridReturn.Rows.Count - 1
                ' A blank return cell skips the row; zero or a negative number also skips it
                ' through the check below.
                If Convert.ToString(gridReturn.Rows(iRow).Cells(6).Value) <> "" Then
                    iCoreQty = gridReturn.Rows(iRow).Cells(5).Value
                    iReturnQty = gridReturn.Rows(iRow).Cells(6).Value
                    'insert return record
                    If iReturnQty > 0 Then
                        dCost = gridReturn.Rows(iRow).Cells(1).Value
                        ' With a core charge of 12.5 and 3 returned, the extended amount is 37.5.
                        dExt = Math.Round(dCost * iReturnQty, 2)
                        sSQL = "INSERT INTO product_returns (line_code, part_number, description, quantity, cost, extended) VALUES ("
                        sSQL = sSQL & "'" & BlessSQL(gridReturn.Rows(iRow).Cells(2).Value) & "', "
                        sSQL = sSQL & "'" & BlessSQL(gridReturn.Rows(iRow).Cells(3).Value) & "', "
                        sDesc = gridReturn.Rows(iRow).Cells(4).Value
                        sDesc = Trim(sDesc)
                        ' Drops the 14-character " - Core Return" mark that the sales screen adds. A
                        ' shorter description makes Substring throw, and the whole return rolls back.
                        sDesc = sDesc.Substring(0, sDesc.Length - 14)
                        sSQL = sSQL & "'" & BlessSQL(sDesc) & "', "
                        sSQL = sSQL & CStr(iReturnQty) & ", "
                        sSQL = sSQL & CStr(dCost) & ", "
                        sSQL = sSQL & CStr(dExt) & ")"
                        With cmd
                            .CommandText = sSQL
                            .CommandType = CommandType.Text
                            .Connection = connPart
                        End With
                        cmd.ExecuteNonQuery()
                        'update or delete core inventory
                        If iCoreQty > iReturnQty Then
                            sSQL = "UPDATE core_inventory SET quantity = quantity - " & CStr(iReturnQty)
                            sSQL = sSQL & " WHERE line_code = '" & BlessSQL(gridReturn.Rows(iRow).Cells(2).Value) & "'"
                            sSQL = sSQL & " AND part_number = '" & BlessSQL(gridReturn.Rows(iRow).Cells(3).Value) & "'"
                        Else
                            sSQL = "DELETE FROM core_inventory"
                            sSQL = sSQL & " WHERE line_code = '" & BlessSQL(gridReturn.Rows(iRow).Cells(2).Value) & "'"
                            sSQL = sSQL & " AND part_number = '" & BlessSQL(gridReturn.Rows(iRow).Cells(3).Value) & "'"
                        End If
                        With cmd
                            .CommandText = sSQL
                            .CommandType = CommandType.Text
                            .Connection = connPart
                        End With
                        cmd.ExecuteNonQuery()
                    End If
                End If
            Next
            trans.Commit()
        Catch
            ' On error the transaction is rolled back and the error rethrown, so the summary form
            ' is never shown.
            trans.Rollback()
            Throw
        Finally
            ' Clearing the transaction keeps the shared command from carrying a finished
            ' transaction into later use.
            cmd.Transaction = Nothing
            connPart.Close()
        End Try

        ' The summary form gets the vendor selected in the combo.
        frmCoreReturnSummary.iVendor = cmbVendor.SelectedValue
        frmCoreReturnSummary.Show()
        Me.Close()

    End Sub
End Class
