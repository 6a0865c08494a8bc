' Placeholder so that frmMain builds: this form is not yet done (issue 10 writes it).
Public Class frmPrintReOrder
    Inherits System.Windows.Forms.Form
End Class
