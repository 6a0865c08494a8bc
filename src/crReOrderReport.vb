' Re-order report (re_order_report), shown by frmReOrderReport.
Public Class crReOrderReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
