Public Class frmCustomerSalesSelect

    '<Summary> Setup the form to show the customers and the date range </Summary>
    Private Sub frmCustomerSalesSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set Customers Connection String
        CustomersTableAdapter.Connection.ConnectionString = strPartsConn

        Me.CustomersTableAdapter.Fill(Me.DsLists.customers)

        'Set default date picker values
        dtFrom.Value = Now()
        dtTo.Value = Now()

    End Sub

    '<Summary> Toggles all print checkboxes on/off according to their current state </Summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click

        Dim x As Integer

        For x = 0 To gridCustomers.Rows.Count - 1
            If CBool(gridCustomers.Rows(x).Cells(2).Value) Then
                gridCustomers.Rows(x).Cells(2).Value = 0
            Else
                gridCustomers.Rows(x).Cells(2).Value = 1
            End If
        Next

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim blnNoneSelected As Boolean = True

        ' Commit the cell being edited so a checkbox just clicked is counted.
        gridCustomers.EndEdit()

        Dim x As Integer
        For x = 0 To gridCustomers.Rows.Count - 1
            If CBool(gridCustomers.Rows(x).Cells(2).Value) = True Then
                blnNoneSelected = False
            End If
        Next

        If blnNoneSelected = True Then
            dgMessage.MessageText = "Please Select at Least One Customer!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        'Initialize dates
        Dim fromDate As Date = dtFrom.Value.Date
        Dim toDate As Date = dtTo.Value.Date

        sSQL = "SELECT * FROM sales_analysis"

        'Sales from the start of the From day up to the end of the To day
        sSQL &= " WHERE (sale_date >= #" & Format(fromDate, "yyyy-MM-dd") & "# AND sale_date < #" & Format(toDate.AddDays(1), "yyyy-MM-dd") & "#)"

        'Add the name of each chosen customer
        sSQL &= " AND (customer_name IN("
        For x = 0 To gridCustomers.Rows.Count - 1
            If CBool(gridCustomers.Rows(x).Cells(2).Value) Then
                sSQL &= "'" & BlessSQL(gridCustomers.Rows(x).Cells(1).Value & "") & "', "
            End If
        Next
        sSQL = sSQL.Substring(0, sSQL.Length - 2)
        sSQL &= "))"
        sSQL &= " ORDER BY customer_name, sale_date, invoice_number"

        frmSalesbyCustomer.DateRange = fromDate.Date & " to " & toDate.Date
        frmSalesbyCustomer.strSQL = sSQL

        frmSalesbyCustomer.Show()
        Me.Close()

    End Sub

End Class
