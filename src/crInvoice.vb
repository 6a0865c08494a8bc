' Customer invoice, printed from frmSales.
Public Class crInvoice
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
