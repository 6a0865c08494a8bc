' Sales by inventory line (sales_analysis), shown by frmSalesbyLine.
Public Class crSalesbyLine
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
