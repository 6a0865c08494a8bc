' Core return summary for a vendor (product_returns), shown by frmCoreReturnSummary.
Public Class crCoreReturnReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
