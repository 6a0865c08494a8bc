' Defective product inventory listing (defective_parts), shown by frmDefectivePartReport.
Public Class crDefectivePart
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
