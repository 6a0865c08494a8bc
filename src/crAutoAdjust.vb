' Minimum quantity adjustment report (minimum_adjust_report), shown by frmPrintAutoAdjust.
Public Class crAutoAdjust
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
