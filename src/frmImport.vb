''' <summary>
''' Reads parts from a comma separated (.csv) file laid out as frmExport writes it (a row of
''' headings, then Line Code, Product Code, Description, Unit Cost, Core Charge, Retail Price,
''' Qty On Hand, Minimum Quantity, Absolute Minimum). A part already in the inventory is updated,
''' a new one is added with its qtys row. Rows that can't be imported are listed in
''' frmImportErrors.
''' </summary>
Public Class frmImport

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If dlgFile.ShowDialog() = DialogResult.OK Then
            txtFileName.Text = dlgFile.FileName
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim parser As FileIO.TextFieldParser
        Dim sHeadings() As String = {"Line Code", "Product Code", "Description", "Unit Cost", "Core Charge", "Retail Price", "Qty On Hand", "Minimum Quantity", "Absolute Minimum"}
        Dim sFields() As String
        Dim dValues(8) As Double
        Dim sError As String
        Dim iRow As Integer
        Dim iCol As Integer
        Dim iParts As Integer = 0
        Dim blnLimit As Boolean = False

        If txtFileName.Text = "" OrElse Not IO.File.Exists(txtFileName.Text) Then
            dgMessage.MessageText = "Please Select the File to Import!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' A file that is open in Excel can't be read, so the message names the file instead.
        Try
            parser = New FileIO.TextFieldParser(txtFileName.Text)
        Catch ex As Exception
            dgMessage.MessageText = "Unable to Read " & txtFileName.Text & "! " & ex.Message
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End Try
        parser.TextFieldType = FileIO.FieldType.Delimited
        parser.SetDelimiters(",")
        parser.HasFieldsEnclosedInQuotes = True

        frmImportErrors.lstImportErrors.Items.Clear()
        'the first row holds the headings
        If Not parser.EndOfData Then parser.ReadLine()

        connPart.Open()
        While Not parser.EndOfData
            ' LineNumber is the file's row about to be read, the row number Excel shows.
            iRow = parser.LineNumber
            Try
                sFields = parser.ReadFields()
            Catch ex As FileIO.MalformedLineException
                frmImportErrors.lstImportErrors.Items.Add("Row " & iRow & ": The Row Could Not be Read")
                Continue While
            End Try

            ' Missing cells at the end of a row count as blank, and a wholly blank row is skipped.
            ReDim Preserve sFields(8)
            For iCol = 0 To 8
                sFields(iCol) = Trim(sFields(iCol))
            Next
            If String.Join("", sFields) = "" Then Continue While

            sError = ""
            If sFields(1) = "" Then
                sError = "Missing Product Code"
            ElseIf Not LineCodeExists(sFields(0)) Then
                sError = "Unknown Line Code"
            Else
                For iCol = 3 To 8
                    If Not ReadNumber(sFields(iCol), dValues(iCol)) Then
                        sError = sHeadings(iCol) & " '" & sFields(iCol) & "' is Not a Number"
                        Exit For
                    End If
                Next
            End If
            If sError <> "" Then
                frmImportErrors.lstImportErrors.Items.Add("Row " & iRow & ": " & sFields(0) & " " & sFields(1) & " - " & sError)
                Continue While
            End If

            'update the part, or add it when it isn't in the inventory yet
            sSQL = "UPDATE inventory SET description = @description, unit_cost = @unit_cost, core_charge = @core_charge,"
            sSQL = sSQL & " retail_price = @retail_price, minimum_quantity = @minimum_quantity, absolute_minimum = @absolute_minimum"
            sSQL = sSQL & " WHERE line_code = @line_code AND part_number = @part_number"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@description", sFields(2))
            cmd.Parameters.AddWithValue("@unit_cost", dValues(3))
            cmd.Parameters.AddWithValue("@core_charge", dValues(4))
            cmd.Parameters.AddWithValue("@retail_price", dValues(5))
            cmd.Parameters.AddWithValue("@minimum_quantity", CInt(dValues(7)))
            cmd.Parameters.AddWithValue("@absolute_minimum", CInt(dValues(8)))
            cmd.Parameters.AddWithValue("@line_code", sFields(0))
            cmd.Parameters.AddWithValue("@part_number", sFields(1))
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            If cmd.ExecuteNonQuery() = 0 Then
                ' An unlicensed copy adds no part past the demo limit; CheckDemo opens connPart itself.
                If IsDemo Then
                    connPart.Close()
                    blnLimit = (CheckDemo() <> 0)
                    connPart.Open()
                End If
                If blnLimit Then
                    frmImportErrors.lstImportErrors.Items.Add("Row " & iRow & ": " & sFields(0) & " " & sFields(1) & " - Demo Limit Reached")
                    Continue While
                End If
                ' Same values in the same order as the UPDATE above.
                sSQL = "INSERT INTO inventory (description, unit_cost, core_charge, retail_price, minimum_quantity,"
                sSQL = sSQL & " absolute_minimum, line_code, part_number) VALUES (@description, @unit_cost, @core_charge,"
                sSQL = sSQL & " @retail_price, @minimum_quantity, @absolute_minimum, @line_code, @part_number)"
                cmd.CommandText = sSQL
                cmd.ExecuteNonQuery()
            End If

            sSQL = "UPDATE qtys SET qty_on_hand = @qty_on_hand WHERE line_code = @line_code AND part_number = @part_number"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@qty_on_hand", CInt(dValues(6)))
            cmd.Parameters.AddWithValue("@line_code", sFields(0))
            cmd.Parameters.AddWithValue("@part_number", sFields(1))
            cmd.CommandText = sSQL
            If cmd.ExecuteNonQuery() = 0 Then
                sSQL = "INSERT INTO qtys (qty_on_hand, line_code, part_number) VALUES (@qty_on_hand, @line_code, @part_number)"
                cmd.CommandText = sSQL
                cmd.ExecuteNonQuery()
            End If
            cmd.Parameters.Clear()
            iParts = iParts + 1
        End While
        connPart.Close()
        parser.Close()

        dgMessage.MessageText = iParts & " Parts Imported"
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()

        If blnLimit Then
            frmDemo.Show()
        End If

        If frmImportErrors.lstImportErrors.Items.Count > 0 Then
            frmImportErrors.Show()
        End If
    End Sub

    ''' <summary>
    ''' connPart must be open; the line code must be one of Maintain Line Codes.
    ''' </summary>
    Private Function LineCodeExists(ByVal LineCode As String) As Boolean
        sSQL = "SELECT line_code FROM line_codes WHERE line_code = @line_code"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@line_code", LineCode)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        LineCodeExists = reader.HasRows
        reader.Close()
        cmd.Parameters.Clear()
    End Function

    ''' <summary>
    ''' A blank cell is 0. Excel may write money with a $ sign and thousands separators; the number
    ''' itself is read with a decimal point, as frmExport writes it.
    ''' </summary>
    Private Function ReadNumber(ByVal Cell As String, ByRef Value As Double) As Boolean
        If Cell = "" Then
            Value = 0
            Return True
        End If
        Return Double.TryParse(Cell.Replace("$", ""), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, Value)
    End Function

End Class
