<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerAging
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
        Me.crvAged = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crAgedReport = New BRALENO.crAgedReport()
        Me.SuspendLayout()
        '
        'crvAged
        '
        Me.crvAged.ActiveViewIndex = 0
        Me.crvAged.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvAged.DisplayGroupTree = False
        Me.crvAged.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvAged.Location = New System.Drawing.Point(0, 0)
        Me.crvAged.Name = "crvAged"
        Me.crvAged.ReportSource = Me.crAgedReport
        Me.crvAged.Size = New System.Drawing.Size(825, 452)
        Me.crvAged.TabIndex = 0
        '
        'frmCustomerAging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 452)
        Me.Controls.Add(Me.crvAged)
        Me.Name = "frmCustomerAging"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Aged Report"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvAged As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crAgedReport As BRALENO.crAgedReport
End Class
