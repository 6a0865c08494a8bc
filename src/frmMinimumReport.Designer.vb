<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMinimumReport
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
        Me.crvMinimumReport = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crMinimumReport = New BRALENO.crMinimumReport()
        Me.SuspendLayout()
        '
        'crvMinimumReport
        '
        Me.crvMinimumReport.ActiveViewIndex = 0
        Me.crvMinimumReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvMinimumReport.DisplayGroupTree = False
        Me.crvMinimumReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvMinimumReport.Location = New System.Drawing.Point(0, 0)
        Me.crvMinimumReport.Name = "crvMinimumReport"
        Me.crvMinimumReport.ReportSource = Me.crMinimumReport
        Me.crvMinimumReport.Size = New System.Drawing.Size(690, 464)
        Me.crvMinimumReport.TabIndex = 0
        '
        'frmMinimumReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 464)
        Me.Controls.Add(Me.crvMinimumReport)
        Me.Name = "frmMinimumReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Minimums and Multiples"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvMinimumReport As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crMinimumReport As BRALENO.crMinimumReport
End Class
