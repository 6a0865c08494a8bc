' Minimums and multiples (minimum_quantities), shown by frmMinimumReport.
Public Class crMinimumReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
