<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoicePrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.crvInvoice = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crvInvoice
        '
        Me.crvInvoice.ActiveViewIndex = -1
        Me.crvInvoice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvInvoice.DisplayGroupTree = False
        Me.crvInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvInvoice.Location = New System.Drawing.Point(0, 0)
        Me.crvInvoice.Name = "crvInvoice"
        Me.crvInvoice.Size = New System.Drawing.Size(760, 520)
        Me.crvInvoice.TabIndex = 0
        '
        'frmInvoicePrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.crvInvoice)
        Me.Name = "frmInvoicePrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvInvoice As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
