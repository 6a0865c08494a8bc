' Placeholder so that frmMain builds: this form is not yet done (issue 10 writes it).
Public Class frmGeneratePO
    Inherits System.Windows.Forms.Form
End Class
