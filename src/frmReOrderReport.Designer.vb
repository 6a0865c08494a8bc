<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReOrderReport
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
        Me.crReorderReport = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crReOrder = New BRALENO.crReOrderReport
        Me.SuspendLayout()
        '
        'crReorderReport
        '
        Me.crReorderReport.ActiveViewIndex = 0
        Me.crReorderReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crReorderReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crReorderReport.Location = New System.Drawing.Point(0, 0)
        Me.crReorderReport.Name = "crReorderReport"
        Me.crReorderReport.ReportSource = Me.crReOrder
        Me.crReorderReport.Size = New System.Drawing.Size(581, 420)
        Me.crReorderReport.TabIndex = 0
        '
        'frmReOrderReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 420)
        Me.Controls.Add(Me.crReorderReport)
        Me.Name = "frmReOrderReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Re-Order Report"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crReorderReport As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crReOrder As BRALENO.crReOrderReport
End Class
