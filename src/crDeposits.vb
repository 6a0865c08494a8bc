' Deposit report (deposits), shown by frmDepositSelect.
Public Class crDeposits
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
