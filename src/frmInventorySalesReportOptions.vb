''' <summary>
''' Collects a date range and a set of line codes, then builds a query over sales_analysis and hands
''' it to frmSalesbyLine. On load, the line-code grid is filled from the parts database and both
''' dates default to today. Column 2 of the grid holds each row's checkbox. The toggle button flips
''' those checkboxes, and the print handler reads them to build an IN list from column 0. Print sets
''' DateRange and strSQL on frmSalesbyLine before showing it, then closes this form.
''' </summary>
Public Class frmInventorySalesReportOptions

    '<Summary> Setup the form to show available options </Summary>
    Private Sub frmInventorySalesReportOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set Line Codes Connection String
        Line_codesTableAdapter.Connection.ConnectionString = strPartsConn

        Me.Line_codesTableAdapter.Fill(Me.DsLists.line_codes)

        'Set default date picker values
        dtFrom.Value = Now()
        dtTo.Value = Now()

    End Sub

    '<Summary> Toggles all print checkboxes on/off according to their current state </Summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click

        Dim x As Integer

        For x = 0 To gridLineCodes.Rows.Count - 1
            ' Each row is inverted on its own, so a mixed selection stays mixed rather than all
            ' turning on.
            If CBool(gridLineCodes.Rows(x).Cells(2).Value) Then
                gridLineCodes.Rows(x).Cells(2).Value = 0
            Else
                gridLineCodes.Rows(x).Cells(2).Value = 1
            End If
        Next


    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim blnNoneSelected As Boolean = True

        ' Commits a checkbox still being edited so the loops below read its new value.
        gridLineCodes.EndEdit()

        Dim x As Integer
        For x = 0 To gridLineCodes.Rows.Count - 1
            If CBool(gridLineCodes.Rows(x).Cells(2).Value) = True Then
                blnNoneSelected = False
            End If
        Next

        If blnNoneSelected = True Then
            dgMessage.MessageText = "Please Select at Least One Line Code!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        'Initialize dates
        Dim fromDate As Date = dtFrom.Value.Date
        Dim toDate As Date = dtTo.Value.Date

        sSQL = "SELECT * FROM sales_analysis"  'Query to obtain all data

        sSQL &= " WHERE (sale_date BETWEEN #" & Format(fromDate, "yyyy-MM-dd") & "# AND #" & Format(toDate, "yyyy-MM-dd") & "#)"

        'Add a value for each chosen line code
        sSQL &= " AND (line_code IN("
        For x = 0 To gridLineCodes.Rows.Count - 1
            If CBool(gridLineCodes.Rows(x).Cells(2).Value) Then
                ' The & "" turns a null cell into an empty string, and quotes are doubled, so O'B
                ' is added as 'O''B', with a trailing separator.
                sSQL &= "'" & Replace(gridLineCodes.Rows(x).Cells(0).Value & "", "'", "''") & "', "
            End If
        Next
        ' Strips the final ", " so that IN('A', 'B', becomes IN('A', 'B'. At least one code is
        ' checked by now, so the list is never empty.
        sSQL = sSQL.Substring(0, sSQL.Length - 2)
        sSQL &= "))"

        frmSalesbyLine.DateRange = fromDate.Date & " to " & toDate.Date
        frmSalesbyLine.strSQL = sSQL

        frmSalesbyLine.Show()
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
