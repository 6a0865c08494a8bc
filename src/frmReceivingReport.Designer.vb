<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceivingReport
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
        Me.crvReceiving = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crReceivingReport = New BRALENO.crReceivingReport()
        Me.SuspendLayout()
        '
        'crvReceiving
        '
        Me.crvReceiving.ActiveViewIndex = 0
        Me.crvReceiving.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvReceiving.DisplayGroupTree = False
        Me.crvReceiving.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvReceiving.Location = New System.Drawing.Point(0, 0)
        Me.crvReceiving.Name = "crvReceiving"
        Me.crvReceiving.ReportSource = Me.crReceivingReport
        Me.crvReceiving.Size = New System.Drawing.Size(690, 464)
        Me.crvReceiving.TabIndex = 0
        '
        'frmReceivingReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 464)
        Me.Controls.Add(Me.crvReceiving)
        Me.Name = "frmReceivingReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Receiving Report"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvReceiving As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crReceivingReport As BRALENO.crReceivingReport
End Class
