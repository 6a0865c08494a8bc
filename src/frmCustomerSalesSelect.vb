' Placeholder so that frmMain builds: this form is not yet done (issue 11 writes it).
Public Class frmCustomerSalesSelect
    Inherits System.Windows.Forms.Form
End Class
