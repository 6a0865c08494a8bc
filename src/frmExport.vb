' Placeholder so that frmMain builds: this form is not yet done (issue 13 writes it).
Public Class frmExport
    Inherits System.Windows.Forms.Form
End Class
