Imports System.Data.OleDb
''' <summary>
''' Sets the retail price of every part of a line code from its unit cost by one of the percent
''' price levels (percent_price_levels, named in master_percent_levels). A level is the discount
''' off retail that leaves the cost, so retail = cost / (1 - level): at 40 % a cost of 6.00 gives
''' 10.00.
''' </summary>
Public Class frmSetPricebyLineCode

    Private Sub frmSetPricebyLineCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        Line_codesTableAdapter.Fill(DsLists.line_codes)
        FillLevels()
    End Sub

    ''' <summary>
    ''' Rows are matched on ID, so a refill renames the levels in place and keeps the choice.
    ''' </summary>
    Private Sub FillLevels()
        Dim daLevels As New OleDbDataAdapter("SELECT * FROM master_percent_levels ORDER BY level_code", strPartsConn)

        daLevels.Fill(DsLists.master_percent_levels)
    End Sub

    Private Sub btnLevels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLevels.Click
        ' The level names change with their values, so the list is read again afterwards.
        frmPercentPriceLevels.ShowDialog()
        FillLevels()
    End Sub

    Private Sub btnSetPrices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPrices.Click
        Dim dPercent As Double

        If cmbLineCode.Text = "" Or cmbLevel.SelectedIndex = -1 Then
            dgMessage.MessageText = "Please Select a Line Code and a Price Level!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        connPart.Open()
        ' level_code 1 to 5 names the column level_1 to level_5; the values are fractions.
        sSQL = "SELECT level_" & CInt(cmbLevel.SelectedValue) & " FROM percent_price_levels"
        cmd.Parameters.Clear()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            dPercent = CDbl(reader.Item(0))
        End If
        reader.Close()

        ' A discount of 100 % or more leaves no retail price to work back to.
        If dPercent >= 1 Then
            connPart.Close()
            dgMessage.MessageText = "Please Choose a Level Below 100 %!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        sSQL = "UPDATE inventory SET retail_price = Round(unit_cost / @Factor, 2) WHERE line_code = @LineCode"
        cmd.Parameters.AddWithValue("@Factor", 1 - dPercent)
        cmd.Parameters.AddWithValue("@LineCode", cmbLineCode.Text)
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        connPart.Close()

        dgMessage.MessageText = "Retail Prices Updated Successfully!"
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
