' Daily summary of the money taken (daily_summary_detail) and the drawer count (drawer_process),
' shown by frmCloseCash.
Public Class crDailySummary
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
