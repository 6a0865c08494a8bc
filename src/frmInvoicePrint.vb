''' <summary>
''' Viewer of a printed invoice; frmSales sets the viewer's ReportSource to its crInvoice.
''' </summary>
Public Class frmInvoicePrint

End Class
