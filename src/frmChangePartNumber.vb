''' <summary>
''' Gives a part a new product code within its line code, in every table that holds the part.
''' </summary>
Public Class frmChangePartNumber

    Private Sub frmChangePartNumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        Line_codesTableAdapter.Fill(DsLists.line_codes)
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        Dim sTable As String

        ' The checks run in order: the old code must exist, a new code must be given, and the new
        ' code must be unused in the chosen line code.
        If CheckPartNumber(txtPartNumber.Text) = False Then
            dgMessage.MessageText = "Part Not Found!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        If txtNewPartNumber.Text = "" Then
            dgMessage.MessageText = "Please Enter a New Product Code!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' An empty new code is rejected above, so this lookup always runs with a non-blank value.
        ' The same code under another line code does not count as in use.
        If CheckPartNumber(txtNewPartNumber.Text) = True Then
            dgMessage.MessageText = "Product Code in Use. Please Enter Another Value!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' One connection stays open across all of the table updates.
        connPart.Open()
        ' Every table keyed by line code and part number follows the part.
        For Each sTable In New String() {"inventory", "qtys", "price_list", "sales_history", "lost_sales", _
                "core_inventory", "defective_parts", "invoice_details", "order_details", "purchase_orders", _
                "minimum_adjust_report", "re_order_report", "product_returns"}
            ' A table with no row for the part simply updates zero rows; the loop does not check
            ' row counts.
            sSQL = "UPDATE " & sTable & " SET part_number = @NewPartNumber"
            sSQL = sSQL & " WHERE line_code = @LineCode AND part_number = @PartNumber"
            ' Parameters are rebuilt on each pass in SET-then-WHERE order, matching the positional
            ' binding OleDb uses.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@NewPartNumber", txtNewPartNumber.Text)
            cmd.Parameters.AddWithValue("@LineCode", cmbLineCode.Text)
            cmd.Parameters.AddWithValue("@PartNumber", txtPartNumber.Text)
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
        Next
        cmd.Parameters.Clear()
        connPart.Close()

        dgMessage.MessageText = "Product Code Changed Successfully!"
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()
        ' Both fields are cleared after the change, so a second press fails the first check rather
        ' than renaming again.
        txtPartNumber.Text = ""
        txtNewPartNumber.Text = ""

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' True when the chosen line code holds PartNumber in inventory.
    ''' </summary>
    Private Function CheckPartNumber(ByVal PartNumber As String) As Boolean

        ' Both lookups in btnChange_Click come through here, each scoped to cmbLineCode.Text. The
        ' connection is opened and closed within the call.
        connPart.Open()
        sSQL = "SELECT ID FROM inventory WHERE line_code = @LineCode AND part_number = @PartNumber"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@LineCode", cmbLineCode.Text)
        cmd.Parameters.AddWithValue("@PartNumber", PartNumber)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        ' Only whether a row exists matters; the ID value itself is never read.
        CheckPartNumber = reader.HasRows
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

    End Function

End Class
