' Edits the line_codes table, where each code has a description, five level discounts and two
' charges. On load, a typed adapter fills the bound data set and a toolstrip combo is filled by
' direct SQL reads. Picking a combo entry loads that row into the text boxes, with fractions shown
' as percentages. Saving inserts a row when Add New has set bAdd, and otherwise updates the row
' that matches the code. Each database helper opens and closes connPart itself and reuses the
' shared cmd, reader and sSQL, so a helper must be called only while the connection is closed.
Option Strict Off
Option Explicit On

Public Class frmLineCodes

    ''' <summary>
    ''' True from the moment Add New is clicked until a save completes, so it decides between insert
    ''' and update and whether the code box is editable.
    ''' </summary>
    Dim bAdd As Boolean

    Private Sub Line_codesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Line_codesBindingNavigatorSaveItem.Click
        ' Moving focus off the edited box first lets its binding commit and parse the pending text
        ' before the values are read.
        btnDone.Focus()
        Dim Row_count As Integer
        Dim sLineCode As String
        ' An Exit Sub inside the Try still runs the Finally, which closes the connection, but it
        ' skips the refresh steps after End Try.
        Try
            If bAdd = True Then
                connPart.Open()

                ' The demo flag is worked out again on every insert, so a license change applies
                ' without reopening the form.
                If CheckLicense(strLicense) = True Then
                    'Customer has a customer ID
                    IsDemo = False
                Else
                    'Demo license
                    IsDemo = True
                End If

                'If Demo then check counter
                sSQL = "SELECT count(ID) FROM line_codes"
                cmd.CommandText = sSQL
                cmd.CommandType = Data.CommandType.Text
                cmd.Connection = connPart
                reader = cmd.ExecuteReader
                If reader.HasRows = True Then
                    reader.Read()
                    ' Option Strict Off lets the count convert to Integer without a cast. If there
                    ' are no rows, Row_count stays 0.
                    Row_count = reader.Item(0)
                End If
                ' The demo limit starts at 10 existing rows: with 9 rows the 10th can still be
                ' added, but with 10 the demo form opens and nothing is inserted.
                If Row_count > 9 Then
                    If IsDemo = True Then
                        frmDemo.Show()
                        connPart.Close()
                        Exit Sub
                    End If
                End If

                ' CheckLineCode opens connPart itself, so the connection must be closed before it
                ' is called.
                connPart.Close()

                sLineCode = Line_codeTextBox.Text
                ' A code that is already used is rejected before the blank checks run.
                If CheckLineCode(sLineCode) = True Then
                    dgMessage.MessageText = "Line Code Identifier in Use. Please Enter Another Value!"
                    dgMessage.MessageType = "OK"
                    dgMessage.ShowDialog()
                    Exit Sub
                End If

                If Line_codeTextBox.Text = "" Then
                    dgMessage.MessageText = "Please Enter a Line Code Identifier!"
                    dgMessage.MessageType = "OK"
                    dgMessage.ShowDialog()
                    Exit Sub
                End If

                If DescriptionTextBox.Text = "" Then
                    dgMessage.MessageText = "Please Enter a Line Code Description!"
                    dgMessage.MessageType = "OK"
                    dgMessage.ShowDialog()
                    Exit Sub
                End If

                connPart.Open()
                sSQL = "INSERT INTO line_codes (line_code, description, level_a_discount, level_b_discount,"
                sSQL = sSQL & " level_c_discount, level_d_discount, level_e_discount, charge_1, charge_2"
                sSQL = sSQL & ") VALUES ("
                sSQL = sSQL & "@LineCode, @Description, @LevelA, @LevelB, @LevelC, @LevelD, @LevelE, @Charge1, @Charge2)"
                ' Parameters are added in the same order as their placeholders appear in the SQL,
                ' which keeps providers that bind by position correct.
                cmd.Parameters.Clear()
                AddParameter("@LineCode", Line_codeTextBox.Text)
                AddParameter("@Description", DescriptionTextBox.Text)
                ' Discount and charge texts are shown as percent strings, so they pass through
                ' TrimPercent before being stored.
                AddParameter("@LevelA", TrimPercent(Level_a_discountTextBox.Text))
                AddParameter("@LevelB", TrimPercent(Level_b_discountTextBox.Text))
                AddParameter("@LevelC", TrimPercent(Level_c_discountTextBox.Text))
                AddParameter("@LevelD", TrimPercent(Level_d_discountTextBox.Text))
                AddParameter("@LevelE", TrimPercent(Level_e_discountTextBox.Text))
                AddParameter("@Charge1", TrimPercent(Charge_1TextBox.Text))
                AddParameter("@Charge2", TrimPercent(Charge_2TextBox.Text))
            Else
                ' In edit mode the code box is disabled, so the code typed here names the existing
                ' row to update and the code itself is never changed.
                connPart.Open()
                sSQL = "UPDATE line_codes"
                sSQL = sSQL & " SET description = @Description,"
                sSQL = sSQL & " level_a_discount = @LevelA,"
                sSQL = sSQL & " level_b_discount = @LevelB,"
                sSQL = sSQL & " level_c_discount = @LevelC,"
                sSQL = sSQL & " level_d_discount = @LevelD,"
                sSQL = sSQL & " level_e_discount = @LevelE,"
                sSQL = sSQL & " charge_1 = @Charge1,"
                sSQL = sSQL & " charge_2 = @Charge2"
                sSQL = sSQL & " WHERE line_code = @LineCode"
                cmd.Parameters.Clear()
                AddParameter("@Description", DescriptionTextBox.Text)
                AddParameter("@LevelA", TrimPercent(Level_a_discountTextBox.Text))
                AddParameter("@LevelB", TrimPercent(Level_b_discountTextBox.Text))
                AddParameter("@LevelC", TrimPercent(Level_c_discountTextBox.Text))
                AddParameter("@LevelD", TrimPercent(Level_d_discountTextBox.Text))
                AddParameter("@LevelE", TrimPercent(Level_e_discountTextBox.Text))
                AddParameter("@Charge1", TrimPercent(Charge_1TextBox.Text))
                AddParameter("@Charge2", TrimPercent(Charge_2TextBox.Text))
                ' The WHERE parameter comes last to match its place in the UPDATE statement.
                AddParameter("@LineCode", If(Line_codeTextBox.Text, ""))
                sLineCode = Line_codeTextBox.Text
            End If

            cmd.CommandText = sSQL
            cmd.CommandType = Data.CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            ' Clearing here keeps these parameters from leaking into the next command that uses
            ' the shared cmd.
            cmd.Parameters.Clear()
        Finally
            connPart.Close()
        End Try
        Line_codesBindingNavigator.Refresh()
        FillLineCodes()
        ' Leaving add mode and locking the code box means the next save updates the row that was
        ' just written.
        bAdd = False
        Line_codeTextBox.Enabled = False
        ' Reloading from the database shows the stored values in their formatted form, for example
        ' 0.125 as 12.50 % under a culture such as en-US.
        GetLineCodeDetails(sLineCode)

    End Sub

    ''' <summary>
    ''' Wraps a value in a provider-neutral parameter on the shared command. A Nothing value is sent
    ''' as DBNull.
    ''' </summary>
    Private Sub AddParameter(ByVal Name As String, ByVal Value As Object)

        Dim prm As Data.IDbDataParameter = cmd.CreateParameter()
        prm.ParameterName = Name
        prm.Value = If(Value, DBNull.Value)
        cmd.Parameters.Add(prm)

    End Sub

    Private Sub SetLineCodeParameter(ByVal LineCode As String)

        Dim prmLineCode As Data.IDbDataParameter = cmd.CreateParameter()
        prmLineCode.ParameterName = "@LineCode"
        prmLineCode.Value = If(LineCode, "")
        cmd.Parameters.Clear()
        cmd.Parameters.Add(prmLineCode)

    End Sub

    ''' <summary>
    ''' Returns True if any row has this exact code. It manages its own open and close, so connPart
    ''' must be closed when it is called.
    ''' </summary>
    Private Function CheckLineCode(ByVal LineCode As String) As Boolean

        connPart.Open()
        sSQL = "SELECT * FROM line_codes WHERE line_code = @LineCode"
        SetLineCodeParameter(LineCode)
        cmd.CommandText = sSQL
        cmd.CommandType = Data.CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows = True Then
            CheckLineCode = True
        Else
            CheckLineCode = False
        End If
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

    End Function

    ''' <summary>
    ''' Rebuilds the combo as "code - description" entries in code order. A table with no rows
    ''' leaves the combo empty.
    ''' </summary>
    Private Sub FillLineCodes()

        Dim strLine As String
        connPart.Open()
        sSQL = "SELECT * FROM line_codes ORDER BY line_code"
        cmd.CommandText = sSQL
        cmd.CommandType = Data.CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        tscmbLineCodes.Items.Clear()
        If reader.HasRows = True Then
            Do While reader.Read
                strLine = reader.Item("line_code") & " - " & reader.Item("description")
                tscmbLineCodes.Items.Add(strLine)
            Loop
        End If
        reader.Close()
        connPart.Close()

    End Sub

    Private Sub frmLineCodes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection string must be set before Fill, or the bound data set loads
        ' from the wrong source.
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        Me.Line_codesTableAdapter.Fill(Me.DsLists.line_codes)

        bAdd = False
        Line_codeTextBox.Enabled = False
        ' The charge labels take their captions from shared text values instead of fixed designer
        ' text.
        lblCharge1.Text = Charge1Text
        lblCharge2.Text = Charge2Text
        ' The boxes show their fractions as "p" text ("10.00 %"), which the bindings read back
        ' through TrimPercent; otherwise validation fails and the form won't close.
        For Each box As TextBox In New TextBox() {Level_a_discountTextBox, Level_b_discountTextBox, Level_c_discountTextBox, Level_d_discountTextBox, Level_e_discountTextBox}
            AddHandler box.DataBindings("Text").Parse, AddressOf Percent_Parse
        Next
        FillLineCodes()

    End Sub

    ''' <summary>
    ''' Runs when a binding writes text back to its data column, turning the shown percent text into
    ''' a storable value.
    ''' </summary>
    Private Sub Percent_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)

        e.Value = TrimPercent(e.Value)

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

        Me.Close()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        ' Only new rows may have their code typed in. The Save handler performs the insert with
        ' SQL, not the table adapter.
        Line_codeTextBox.Enabled = True
        bAdd = True
        Line_codeTextBox.Focus()

    End Sub

    Private Sub tscmbLineCodes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscmbLineCodes.SelectedIndexChanged
        ' The combo text is built by FillLineCodes as code, " - ", description, and GetLineCode
        ' turns it into the key that is looked up.
        GetLineCodeDetails(GetLineCode(tscmbLineCodes.Text))

    End Sub

    ''' <summary>
    ''' Fills the boxes from the row that matches the code. If no row matches, the boxes keep their
    ''' current text.
    ''' </summary>
    Private Sub GetLineCodeDetails(ByVal LineCode As String)

        connPart.Open()
        sSQL = "SELECT * FROM line_codes WHERE line_code = @LineCode"
        SetLineCodeParameter(LineCode)
        cmd.CommandText = sSQL
        cmd.CommandType = Data.CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows = True Then
            reader.Read()
            Line_codeTextBox.Text = reader.Item("line_code")
            DescriptionTextBox.Text = reader.Item("description")
            Dim dblDisc As Double

            dblDisc = CDbl(reader.Item("level_a_discount"))
            ' The "p" format multiplies by 100 and adds a percent sign, so a stored 0.05 shows as
            ' about 5.00 %.
            Level_a_discountTextBox.Text = dblDisc.ToString("p")
            dblDisc = CDbl(reader.Item("level_b_discount"))
            Level_b_discountTextBox.Text = dblDisc.ToString("p")
            dblDisc = CDbl(reader.Item("level_c_discount"))
            Level_c_discountTextBox.Text = dblDisc.ToString("p")
            dblDisc = CDbl(reader.Item("level_d_discount"))
            Level_d_discountTextBox.Text = dblDisc.ToString("p")
            dblDisc = CDbl(reader.Item("level_e_discount"))
            Level_e_discountTextBox.Text = dblDisc.ToString("p")

            'Add charge_1 and charge_2 below
            dblDisc = CDbl(reader.Item("charge_1"))
            ' The charges are shown in the same percent format as the discounts.
            Charge_1TextBox.Text = dblDisc.ToString("p")
            dblDisc = CDbl(reader.Item("charge_2"))
            Charge_2TextBox.Text = dblDisc.ToString("p")
        End If
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

    End Sub

    ''' <summary>
    ''' Only an added row that is still new moves the position. Edits and deletions leave the
    ''' current row as it is.
    ''' </summary>
    Private Sub Line_codesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Line_codesBindingSource.ListChanged
        ' Add New must show the new blank row; Mono's BindingSource stays on the old one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Line_codesBindingSource(e.NewIndex), DataRowView).IsNew Then Line_codesBindingSource.Position = e.NewIndex
    End Sub

End Class
