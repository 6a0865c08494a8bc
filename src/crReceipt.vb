' Receipt for a payment on account (payment_print), shown by frmReceivedOnAccount.
Public Class crReceipt
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
