' Placeholder so that the forms that open it build: this form is not yet done (issue 7 writes it).
Public Class frmSearchList
    Inherits System.Windows.Forms.Form
    Public CallingWindow As String
    Public SearchPartNumber As String
End Class
