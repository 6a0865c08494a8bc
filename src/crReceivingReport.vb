' Receiving report of a purchase order (purchase_orders), shown by frmReceivingReport.
Public Class crReceivingReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
