''' <summary>
''' Edits five percentage price levels stored in the percent_price_levels table and keeps a display
''' name for each level in master_percent_levels. On load, the stored fractions fill five text
''' boxes; Update writes the edited values back, then rebuilds each level's name from the same text.
''' Both handlers share the connPart, cmd, reader and sSQL objects, and each opens the connection
''' and closes it before returning.
''' </summary>
Public Class frmPercentPriceLevels

    Private Sub frmPercentPriceLevels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Points the designer table adapter at the same parts database that the handwritten
        ' queries use.
        Me.Percent_price_levelsTableAdapter.Connection.ConnectionString = strPartsConn

        connPart.Open()
        sSQL = "SELECT * FROM percent_price_levels"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()

        ' Only the first row is read, and column 0 is skipped, so columns 1 to 5 must hold levels
        ' 1 to 5 in that order. With no rows, the text boxes keep their designer values.
        If reader.HasRows Then
            reader.Read()

            Dim myPercent As Double

            myPercent = CDbl(reader.Item(1))
            ' The "p" format multiplies by 100, so a stored 0.15 shows as about "15.00 %",
            ' depending on culture.
            Level_1TextBox.Text = myPercent.ToString("p")

            myPercent = CDbl(reader.Item(2))
            Level_2TextBox.Text = myPercent.ToString("p")

            myPercent = CDbl(reader.Item(3))
            Level_3TextBox.Text = myPercent.ToString("p")

            myPercent = CDbl(reader.Item(4))
            Level_4TextBox.Text = myPercent.ToString("p")

            myPercent = CDbl(reader.Item(5))
            Level_5TextBox.Text = myPercent.ToString("p")

        End If
        reader.Close()
        connPart.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing anything.
        Me.Close()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        connPart.Open()
        Try
            ' With no WHERE clause, this sets the five levels on every row of the table.
            sSQL = "UPDATE percent_price_levels"
            sSQL = sSQL & " SET level_1 = " & PercentLiteral(Level_1TextBox.Text) & ", "
            sSQL = sSQL & " level_2 = " & PercentLiteral(Level_2TextBox.Text) & ", "
            sSQL = sSQL & " level_3 = " & PercentLiteral(Level_3TextBox.Text) & ", "
            sSQL = sSQL & " level_4 = " & PercentLiteral(Level_4TextBox.Text) & ", "
            sSQL = sSQL & " level_5 = " & PercentLiteral(Level_5TextBox.Text)

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            'Update Master Level name for percent levels
            sSQL = "UPDATE master_percent_levels"
            ' The TrimPercent value is scaled by 100 and formatted in the current culture, so a
            ' return of 0.15 gives the name '15 %'.
            sSQL = sSQL & " SET level_name = '" & TrimPercent(Level_1TextBox.Text) * 100.0 & " %'"
            sSQL = sSQL & " WHERE level_code = 1"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            'Update Master Level name for percent levels
            sSQL = "UPDATE master_percent_levels"
            sSQL = sSQL & " SET level_name = '" & TrimPercent(Level_2TextBox.Text) * 100.0 & " %'"
            sSQL = sSQL & " WHERE level_code = 2"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            'Update Master Level name for percent levels
            sSQL = "UPDATE master_percent_levels"
            sSQL = sSQL & " SET level_name = '" & TrimPercent(Level_3TextBox.Text) * 100.0 & " %'"
            sSQL = sSQL & " WHERE level_code = 3"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            'Update Master Level name for percent levels
            sSQL = "UPDATE master_percent_levels"
            sSQL = sSQL & " SET level_name = '" & TrimPercent(Level_4TextBox.Text) * 100.0 & " %'"
            sSQL = sSQL & " WHERE level_code = 4"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            'Update Master Level name for percent levels
            sSQL = "UPDATE master_percent_levels"
            sSQL = sSQL & " SET level_name = '" & TrimPercent(Level_5TextBox.Text) * 100.0 & " %'"
            sSQL = sSQL & " WHERE level_code = 5"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()


            ' This appears only after all six statements succeed, and no transaction wraps them,
            ' so an error partway leaves the earlier updates applied.
            dgMessage.MessageText = "Levels Updated Successfully!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
        Finally
            ' Runs even when a statement throws; the exception then propagates and the form stays
            ' open.
            connPart.Close()
        End Try
        Me.Close()


    End Sub

    Private Function PercentLiteral(ByVal text As String) As String
        ' The round-trip format with invariant culture writes a period decimal separator and full
        ' precision, so the SQL literal reads the same on any locale.
        Return TrimPercent(text).ToString("R", System.Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
