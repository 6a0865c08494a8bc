<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportViewbyDate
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
        Me.crvLostSales = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crLostSales = New BRALENO.crLostSales
        Me.SuspendLayout()
        '
        'crvLostSales
        '
        Me.crvLostSales.ActiveViewIndex = 0
        Me.crvLostSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvLostSales.DisplayGroupTree = False
        Me.crvLostSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvLostSales.Location = New System.Drawing.Point(0, 0)
        Me.crvLostSales.Name = "crvLostSales"
        Me.crvLostSales.ReportSource = Me.crLostSales
        Me.crvLostSales.Size = New System.Drawing.Size(761, 449)
        Me.crvLostSales.TabIndex = 0
        '
        'frmReportViewbyDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 449)
        Me.Controls.Add(Me.crvLostSales)
        Me.Name = "frmReportViewbyDate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PartsPro Report Viewer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvLostSales As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crLostSales As BRALENO.crLostSales
End Class
