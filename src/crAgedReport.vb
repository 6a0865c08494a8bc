' Customer aged report (customer_aged_report), shown by frmCustomerAging.
Public Class crAgedReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
