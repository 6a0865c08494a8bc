' Reads one vendor's contact fields by iVendor, then fills a dsOrders dataset with every
' product_returns row sorted by line code and part number. Those fields and CompName go into the
' report's formula fields, and the dataset becomes its data source, so iVendor must be set before
' the form loads.
Imports System.Data.OleDb

Public Class frmDefectiveReturnSummary
    ''' <summary>
    ''' Matched against vendors.ID; if the caller never sets it, it stays 0.
    ''' </summary>
    Public iVendor As Integer

    Private Sub frmDefectiveReturnSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myDataAdapter As OleDbDataAdapter
        Dim myConnection As OleDbConnection
        Dim myData As New dsOrders

        Dim sVendor As String = ""
        Dim sAddress As String = ""
        Dim sCity As String = ""
        Dim sProvince As String = ""
        Dim sPostal As String = ""

        ' Pull in the vendor's contact information
        connPart.Open()
        Try
            sSQL = "SELECT * FROM vendors WHERE ID = " & iVendor
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader
            With reader
                ' If no vendor matches, the five strings stay empty and the report shows blank
                ' vendor fields.
                If .HasRows = True Then
                    .Read()
                    sVendor = reader("name").ToString()
                    sAddress = reader("address1").ToString()
                    sCity = reader("city").ToString()
                    sProvince = reader("province").ToString()
                    sPostal = reader("postal_code").ToString()
                End If
            End With

        Finally
            ' Runs even if the query throws, so the shared reader and connPart are not left open.
            If reader IsNot Nothing Then reader.Close()
            connPart.Close()
        End Try

        sSQL = "SELECT * FROM product_returns ORDER BY line_code, part_number"

        myConnection = New OleDb.OleDbConnection
        myConnection.ConnectionString = strConn
        myDataAdapter = New OleDbDataAdapter(sSQL, myConnection)
        ' Off so rows that break the typed dataset's constraints don't make Fill throw.
        myData.EnforceConstraints = False
        ' Fill opens and closes myConnection itself, so no explicit Open is needed.
        myDataAdapter.Fill(myData, "product_returns")

        ' Each value is wrapped in single quotes so the report formula reads it as a string
        ' literal.
        crDefectiveReturnReport.DataDefinition.FormulaFields.Item("CompanyName").Text = "'" & BlessSQL(CompName) & "'"
        crDefectiveReturnReport.DataDefinition.FormulaFields.Item("VendorName").Text = "'" & BlessSQL(sVendor) & "'"
        crDefectiveReturnReport.DataDefinition.FormulaFields.Item("VendorAddress").Text = "'" & BlessSQL(sAddress) & "'"
        crDefectiveReturnReport.DataDefinition.FormulaFields.Item("VendorCity").Text = "'" & BlessSQL(sCity) & "'"
        crDefectiveReturnReport.DataDefinition.FormulaFields.Item("VendorProvince").Text = "'" & BlessSQL(sProvince) & "'"
        crDefectiveReturnReport.DataDefinition.FormulaFields.Item("VendorPostalCode").Text = "'" & BlessSQL(sPostal) & "'"

        crDefectiveReturnReport.SetDataSource(myData)

        connPart.Close()
        myConnection.Close()
    End Sub
End Class
