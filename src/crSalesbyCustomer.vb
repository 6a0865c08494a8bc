' Sales by customer (sales_analysis), shown by frmSalesbyCustomer.
Public Class crSalesbyCustomer
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
