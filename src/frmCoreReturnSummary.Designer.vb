<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoreReturnSummary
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
    Friend WithEvents crvReturnSummary As CrystalDecisions.Windows.Forms.CrystalReportViewer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.crvReturnSummary = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crCoreReturnReport = New BRALENO.crCoreReturnReport
        Me.SuspendLayout()
        '
        'crvReturnSummary
        '
        Me.crvReturnSummary.ActiveViewIndex = 0
        Me.crvReturnSummary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvReturnSummary.DisplayGroupTree = False
        Me.crvReturnSummary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvReturnSummary.Location = New System.Drawing.Point(0, 0)
        Me.crvReturnSummary.Name = "crvReturnSummary"
        Me.crvReturnSummary.ReportSource = Me.crCoreReturnReport
        Me.crvReturnSummary.Size = New System.Drawing.Size(592, 446)
        Me.crvReturnSummary.TabIndex = 0
        '
        'frmCoreReturnSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 446)
        Me.Controls.Add(Me.crvReturnSummary)
        Me.Name = "frmCoreReturnSummary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Core Return Summary"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCoreReturnReport As BRALENO.crCoreReturnReport
End Class
