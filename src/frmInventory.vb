' Placeholder so that frmMain builds: this form is not yet done (issue 8 writes it).
Public Class frmInventory
    Inherits System.Windows.Forms.Form
    Public PartNumber As String
    Public LineCode As String
    Public Sub FillDetails()
    End Sub
End Class
