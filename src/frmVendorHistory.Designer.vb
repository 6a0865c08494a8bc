<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendorHistory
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
        Me.crvVendorHistory = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crPurchaseHistory = New BRALENO.crPurchaseHistory
        Me.SuspendLayout()
        '
        'crvVendorHistory
        '
        Me.crvVendorHistory.ActiveViewIndex = 0
        Me.crvVendorHistory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvVendorHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvVendorHistory.Location = New System.Drawing.Point(0, 0)
        Me.crvVendorHistory.Name = "crvVendorHistory"
        Me.crvVendorHistory.ReportSource = Me.crPurchaseHistory
        Me.crvVendorHistory.Size = New System.Drawing.Size(783, 502)
        Me.crvVendorHistory.TabIndex = 0
        '
        'frmVendorHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(783, 502)
        Me.Controls.Add(Me.crvVendorHistory)
        Me.Name = "frmVendorHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor Purchase History"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvVendorHistory As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crPurchaseHistory As BRALENO.crPurchaseHistory
End Class
