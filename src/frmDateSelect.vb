''' <summary>
''' Collects a date range plus a customer or vendor name and opens the matching history report form.
''' The caller must set ReportType before the form loads. Load fills both name lists from strConn,
''' hides both groups and shows only the one that type needs, with both dates starting at the
''' current moment. Print copies the combo text and both dates onto that report form, shows it, then
''' closes this dialog. Any other ReportType shows neither group, and Print only closes.
''' </summary>
Public Class frmDateSelect

    Public ReportType As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub frmDateSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VendorsTableAdapter.Connection.ConnectionString = strConn
        VendorsTableAdapter.Fill(DsLists.vendors)
        CustomersTableAdapter.Connection.ConnectionString = strConn
        CustomersTableAdapter.Fill(DsLists.customers)

        grpCustomer.Visible = False
        grpVendor.Visible = False

        Select Case ReportType
            Case "CustomerSalesHistory"
                grpCustomer.Visible = True
            Case "VendorPurchaseHistory"
                grpVendor.Visible = True
        End Select

        dtFrom.Value = Now
        dtTo.Value = Now

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Select Case ReportType
            Case "CustomerSalesHistory"
                frmCustomerSalesHistory.CustomerName = cmbCustomer.Text
                frmCustomerSalesHistory.FromDate = dtFrom.Value
                frmCustomerSalesHistory.ToDate = dtTo.Value
                frmCustomerSalesHistory.Show()
            Case "VendorPurchaseHistory"
                frmVendorHistory.VendorName = cmbVendor.Text
                frmVendorHistory.FromDate = dtFrom.Value
                frmVendorHistory.ToDate = dtTo.Value
                frmVendorHistory.Show()
        End Select

        Me.Close()

    End Sub
End Class
