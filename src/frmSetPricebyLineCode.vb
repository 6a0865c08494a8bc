' Placeholder so that frmMain builds: this form is not yet done (issue 8 writes it).
Public Class frmSetPricebyLineCode
    Inherits System.Windows.Forms.Form
End Class
