<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDefectivePartReport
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
        Me.crvDefectivePart = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crDefectivePart = New BRALENO.crDefectivePart()
        Me.SuspendLayout()
        '
        'crvDefectivePart
        '
        Me.crvDefectivePart.ActiveViewIndex = 0
        Me.crvDefectivePart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvDefectivePart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvDefectivePart.Location = New System.Drawing.Point(0, 0)
        Me.crvDefectivePart.Name = "crvDefectivePart"
        Me.crvDefectivePart.ReportSource = Me.crDefectivePart
        Me.crvDefectivePart.Size = New System.Drawing.Size(724, 435)
        Me.crvDefectivePart.TabIndex = 0
        '
        'frmDefectivePartReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 435)
        Me.Controls.Add(Me.crvDefectivePart)
        Me.Name = "frmDefectivePartReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Defective Part Report"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvDefectivePart As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crDefectivePart As BRALENO.crDefectivePart
End Class
