''' <summary>
''' Writes the inventory to a comma separated (.csv) file that Excel opens: a row of headings, then
''' one row per part with its quantity on hand. frmImport reads the same columns back.
''' </summary>
Public Class frmExport

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If dlgFile.ShowDialog() = DialogResult.OK Then
            txtFileName.Text = dlgFile.FileName
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim fileExport As IO.StreamWriter
        Dim sLine As String
        Dim iParts As Integer = 0

        If txtFileName.Text = "" Then
            dgMessage.MessageText = "Please Enter the Name of the File to Export to!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' A file that is open in Excel can't be written, so the message names the file instead.
        Try
            fileExport = New IO.StreamWriter(txtFileName.Text, False, System.Text.Encoding.UTF8)
        Catch ex As Exception
            dgMessage.MessageText = "Unable to Write " & txtFileName.Text & "! " & ex.Message
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End Try

        fileExport.WriteLine("Line Code,Product Code,Description,Unit Cost,Core Charge,Retail Price,Qty On Hand,Minimum Quantity,Absolute Minimum")

        connPart.Open()
        sSQL = "SELECT inventory.line_code, inventory.part_number, inventory.description, inventory.unit_cost,"
        sSQL = sSQL & " inventory.core_charge, inventory.retail_price, qtys.qty_on_hand, inventory.minimum_quantity,"
        sSQL = sSQL & " inventory.absolute_minimum"
        sSQL = sSQL & " FROM inventory LEFT JOIN qtys ON (inventory.line_code = qtys.line_code)"
        sSQL = sSQL & " AND (inventory.part_number = qtys.part_number)"
        sSQL = sSQL & " ORDER BY inventory.line_code, inventory.part_number"
        cmd.Parameters.Clear()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader

        While reader.Read
            sLine = CsvText(reader("line_code")) & "," & CsvText(reader("part_number")) & "," & CsvText(reader("description"))
            sLine = sLine & "," & CsvNumber(reader("unit_cost")) & "," & CsvNumber(reader("core_charge"))
            sLine = sLine & "," & CsvNumber(reader("retail_price")) & "," & CsvNumber(reader("qty_on_hand"))
            sLine = sLine & "," & CsvNumber(reader("minimum_quantity")) & "," & CsvNumber(reader("absolute_minimum"))
            fileExport.WriteLine(sLine)
            iParts = iParts + 1
        End While

        reader.Close()
        connPart.Close()
        fileExport.Close()

        dgMessage.MessageText = iParts & " Parts Exported to " & txtFileName.Text
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()
    End Sub

    ''' <summary>
    ''' Text goes between double quotes, with any quote in it doubled, so commas stay in the cell.
    ''' </summary>
    Private Function CsvText(ByVal Value As Object) As String
        If IsDBNull(Value) Then Return """"""
        Return """" & Replace(Value, """", """""") & """"
    End Function

    ''' <summary>
    ''' Numbers are written with a decimal point whatever the culture; a part without a qtys row has
    ''' 0 on hand.
    ''' </summary>
    Private Function CsvNumber(ByVal Value As Object) As String
        If IsDBNull(Value) Then Return "0"
        Return Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
