''' <summary>
''' Lists the parts whose product code contains SearchPartNumber and hands the chosen line code
''' and part number back to the form named by CallingWindow ("Stock Lookup", "Inventory" or
''' "Sales"). Both values must be set before the form is shown.
''' </summary>
Public Class frmSearchList
    Public CallingWindow As String
    Public SearchPartNumber As String

    Private Sub frmSearchList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        connPart.Open()
        sSQL = "SELECT line_code, part_number, description FROM inventory WHERE part_number LIKE @part_number"
        sSQL = sSQL & " ORDER BY part_number, line_code"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@part_number", "%" & SearchPartNumber & "%")
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        Do While reader.Read
            gridParts.Rows.Add(reader("line_code"), reader("part_number"), reader("description"))
        Loop
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, gridParts.CellDoubleClick
        Dim sLineCode As String
        Dim sPartNumber As String

        If gridParts.CurrentRow Is Nothing Then
            Exit Sub
        End If

        sLineCode = gridParts.CurrentRow.Cells("line_code").Value
        sPartNumber = gridParts.CurrentRow.Cells("part_number").Value

        Select Case CallingWindow
            Case "Stock Lookup"
                frmStockLookup.PartNumber = sPartNumber
                frmStockLookup.LineCode = sLineCode
                frmStockLookup.FillDetails()
            Case "Inventory"
                frmInventory.PartNumber = sPartNumber
                frmInventory.LineCode = sLineCode
                frmInventory.FillDetails()
            Case "Sales"
                ' The line code lists its parts first, then the part is chosen from them.
                frmSales.cmbLineCode.SelectedValue = sLineCode
                frmSales.cmbPartNumber.SelectedIndex = frmSales.cmbPartNumber.FindStringExact(sPartNumber)
        End Select

        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
