' Placeholder so that frmMain builds: this form is not yet done (issue 10 writes it).
Public Class frmEditPO
    Inherits System.Windows.Forms.Form
    Public bNewPO As Boolean
End Class
