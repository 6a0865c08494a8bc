<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintAutoAdjust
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
        Me.crvAutoAdjust = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crAutoAdjust = New BRALENO.crAutoAdjust()
        Me.SuspendLayout()
        '
        'crvAutoAdjust
        '
        Me.crvAutoAdjust.ActiveViewIndex = 0
        Me.crvAutoAdjust.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvAutoAdjust.DisplayGroupTree = False
        Me.crvAutoAdjust.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvAutoAdjust.Location = New System.Drawing.Point(0, 0)
        Me.crvAutoAdjust.Name = "crvAutoAdjust"
        Me.crvAutoAdjust.ReportSource = Me.crAutoAdjust
        Me.crvAutoAdjust.Size = New System.Drawing.Size(690, 464)
        Me.crvAutoAdjust.TabIndex = 0
        '
        'frmPrintAutoAdjust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 464)
        Me.Controls.Add(Me.crvAutoAdjust)
        Me.Name = "frmPrintAutoAdjust"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Minimum Quantity Adjustment Report"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvAutoAdjust As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crAutoAdjust As BRALENO.crAutoAdjust
End Class
