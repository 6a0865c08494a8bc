' Placeholder so that the forms that open it build: this form is not yet done (issue 8 writes it).
Public Class frmPrintAutoAdjust
    Inherits System.Windows.Forms.Form
End Class
