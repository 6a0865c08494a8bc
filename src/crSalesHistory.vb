' Customer sales history (customer_sales_history), shown by frmCustomerSalesHistory.
Public Class crSalesHistory
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
