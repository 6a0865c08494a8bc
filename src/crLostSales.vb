' Lost sales report (lost_sales), shown by frmReportViewbyDate.
Public Class crLostSales
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
