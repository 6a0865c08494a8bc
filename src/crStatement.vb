' Customer account statements for a period (statement_print), shown by frmPrintStatements.
Public Class crStatement
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
