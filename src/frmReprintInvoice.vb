' Placeholder so that frmMain builds: this form is not yet done (issue 9 writes it).
Public Class frmReprintInvoice
    Inherits System.Windows.Forms.Form
End Class
