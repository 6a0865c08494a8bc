<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDefectiveReturnSummary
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
        Me.crvReturn = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crDefectiveReturnReport = New BRALENO.crDefectiveReturnReport()
        Me.SuspendLayout()
        '
        'crvReturn
        '
        Me.crvReturn.ActiveViewIndex = 0
        Me.crvReturn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvReturn.DisplayGroupTree = False
        Me.crvReturn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvReturn.Location = New System.Drawing.Point(0, 0)
        Me.crvReturn.Name = "crvReturn"
        Me.crvReturn.ReportSource = Me.crDefectiveReturnReport
        Me.crvReturn.Size = New System.Drawing.Size(704, 461)
        Me.crvReturn.TabIndex = 0
        '
        'frmDefectiveReturnSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 461)
        Me.Controls.Add(Me.crvReturn)
        Me.Name = "frmDefectiveReturnSummary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Defective Part Return Summary"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvReturn As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crDefectiveReturnReport As BRALENO.crDefectiveReturnReport
End Class
