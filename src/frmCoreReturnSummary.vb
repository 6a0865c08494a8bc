' On load, reads one vendor's name and address by iVendor and loads every product_returns row,
' sorted by line code then part number, into a typed dataset. It then hands both to the report:
' the dataset as its data source and the vendor details as string formula fields. The shared
' connPart, cmd and reader serve the vendor lookup, so iVendor must be set before the form loads.
Imports System.Data.OleDb

Public Class frmCoreReturnSummary
    ''' <summary>
    ''' Vendor ID for the lookup; an ID with no matching row leaves every vendor field blank.
    ''' </summary>
    Public iVendor As Integer

    Private Sub frmCoreReturnSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As OleDbConnection
        Dim da As OleDbDataAdapter
        Dim ds As New dsOrders
        Dim sVendorName As String = ""
        Dim sVendorAddress As String = ""
        Dim sVendorCity As String = ""
        Dim sVendorPostalCode As String = ""
        Dim sVendorProvince As String = ""

        connPart.Open()
        sSQL = "SELECT * FROM vendors WHERE ID = " & iVendor
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart

        reader = cmd.ExecuteReader()
        ' Only the first matching row is read; with no match the empty defaults stay.
        If reader.HasRows Then
            reader.Read()
            sVendorName = reader.Item("name").ToString()
            sVendorAddress = reader.Item("address1").ToString()
            sVendorCity = reader.Item("city").ToString()
            sVendorProvince = reader.Item("province").ToString()
            sVendorPostalCode = reader.Item("postal_code").ToString()
        End If
        reader.Close()
        connPart.Close()

        sSQL = "SELECT * FROM product_returns ORDER BY line_code, part_number"
        conn = New OleDbConnection
        conn.ConnectionString = strConn
        da = New OleDbDataAdapter(sSQL, conn)
        ' Turned off so rows that break the typed dataset's constraints don't fail the fill.
        ds.EnforceConstraints = False
        ' The adapter opens and closes the closed conn itself around the fill.
        da.Fill(ds, "product_returns")

        ' Single quotes make each value a string literal in the report formula.
        Me.crCoreReturnReport.DataDefinition.FormulaFields("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        Me.crCoreReturnReport.DataDefinition.FormulaFields("VendorName").Text = "'" & BlessSQL(sVendorName) & "'"
        Me.crCoreReturnReport.DataDefinition.FormulaFields("VendorAddress").Text = "'" & BlessSQL(sVendorAddress) & "'"
        Me.crCoreReturnReport.DataDefinition.FormulaFields("VendorCity").Text = "'" & BlessSQL(sVendorCity) & "'"
        Me.crCoreReturnReport.DataDefinition.FormulaFields("VendorProvince").Text = "'" & BlessSQL(sVendorProvince) & "'"
        Me.crCoreReturnReport.DataDefinition.FormulaFields("VendorPostalCode").Text = "'" & BlessSQL(sVendorPostalCode) & "'"
        Me.crCoreReturnReport.SetDataSource(ds)

        connPart.Close()
        conn.Close()

    End Sub
End Class
