' Placeholder so that frmMain builds: this form is not yet done (issue 12 writes it).
Public Class frmDepositSelect
    Inherits System.Windows.Forms.Form
End Class
