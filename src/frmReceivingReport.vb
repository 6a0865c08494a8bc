' Placeholder so that the forms that open it build: this form is not yet done (issue 10 writes it).
Public Class frmReceivingReport
    Inherits System.Windows.Forms.Form
    Public PONumber As String
End Class
