''' <summary>
''' Sets a part's quantity on hand in qtys, either to a counted quantity or by adding or
''' subtracting an amount.
''' </summary>
Public Class frmAdjustment

    Private Sub frmAdjustment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is replaced before Fill, so the line-code list loads from
        ' strPartsConn rather than the adapter's default.
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        Line_codesTableAdapter.Fill(DsLists.line_codes)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        FindPart()
    End Sub

    ''' <summary>
    ''' Shows the part's description and quantity on hand; False, with a message, when the line
    ''' code does not hold the product code.
    ''' </summary>
    Private Function FindPart() As Boolean

        txtDescription.Text = ""
        txtOnHand.Text = ""
        connPart.Open()
        ' The LEFT JOIN still returns the description when the part has no qtys row; qty_on_hand
        ' is then null.
        sSQL = "SELECT inventory.description, qtys.qty_on_hand FROM inventory LEFT JOIN qtys"
        sSQL = sSQL & " ON inventory.line_code = qtys.line_code AND inventory.part_number = qtys.part_number"
        sSQL = sSQL & " WHERE inventory.line_code = @LineCode AND inventory.part_number = @PartNumber"
        ' The OleDb provider binds parameters by position, so the order added here, line code then
        ' part number, must match the WHERE clause.
        SetKeyParameters()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        FindPart = reader.HasRows
        If reader.HasRows Then
            reader.Read()
            txtDescription.Text = reader("description").ToString
            ' A part without a qtys row has nothing on hand.
            txtOnHand.Text = CheckBlankInteger(reader("qty_on_hand").ToString)
        End If
        reader.Close()
        ' cmd is reused by every query on the form, so its parameters are cleared once the reader
        ' is closed.
        cmd.Parameters.Clear()
        connPart.Close()

        If FindPart = False Then
            dgMessage.MessageText = "Part Not Found!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
        End If

    End Function

    Private Sub btnAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjust.Click
        Dim iOnHand As Integer

        ' Re-reading the part refreshes txtOnHand from the database before the sum below. If the
        ' part is not found, FindPart shows its message and nothing is written.
        If FindPart() = False Then Exit Sub

        ' Count sets the total directly: entering 12 gives 12. The other mode adds, so 10 on hand
        ' with -3 entered gives 7.
        If rbCount.Checked Then
            iOnHand = CheckBlankInteger(txtQuantity.Text)
        Else
            iOnHand = CInt(txtOnHand.Text) + CheckBlankInteger(txtQuantity.Text)
        End If

        connPart.Open()
        sSQL = "UPDATE qtys SET qty_on_hand = @OnHand WHERE line_code = @LineCode AND part_number = @PartNumber"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@OnHand", iOnHand)
        cmd.Parameters.AddWithValue("@LineCode", cmbLineCode.Text)
        cmd.Parameters.AddWithValue("@PartNumber", txtPartNumber.Text)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        ' No row updated means the part has no qtys row yet. The INSERT reuses the same three
        ' positional parameters, so its column list follows the same order.
        If cmd.ExecuteNonQuery() = 0 Then
            sSQL = "INSERT INTO qtys (qty_on_hand, line_code, part_number) VALUES (@OnHand, @LineCode, @PartNumber)"
            cmd.CommandText = sSQL
            cmd.ExecuteNonQuery()
        End If
        cmd.Parameters.Clear()
        connPart.Close()

        ' Shows the value just written and clears the entry, so pressing Adjust again does not
        ' re-apply the amount by accident.
        txtOnHand.Text = iOnHand
        txtQuantity.Text = ""

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub SetKeyParameters()
        cmd.Parameters.Clear()
        ' Added in WHERE-clause order, because OleDb matches parameters by position, not by name.
        cmd.Parameters.AddWithValue("@LineCode", cmbLineCode.Text)
        cmd.Parameters.AddWithValue("@PartNumber", txtPartNumber.Text)
    End Sub

End Class
