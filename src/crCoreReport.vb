' Returned core inventory report (core_inventory), shown by frmCoreReport.
Public Class crCoreReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
