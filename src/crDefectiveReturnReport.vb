' Defective product return summary for a vendor (product_returns), shown by frmDefectiveReturnSummary.
Public Class crDefectiveReturnReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
