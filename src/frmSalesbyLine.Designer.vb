<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesbyLine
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
        Me.crvSalesbyLine = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crSalesbyLine = New BRALENO.crSalesbyLine
        Me.SuspendLayout()
        '
        'crvSalesbyLine
        '
        Me.crvSalesbyLine.ActiveViewIndex = 0
        Me.crvSalesbyLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvSalesbyLine.DisplayGroupTree = False
        Me.crvSalesbyLine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvSalesbyLine.Location = New System.Drawing.Point(0, 0)
        Me.crvSalesbyLine.Name = "crvSalesbyLine"
        Me.crvSalesbyLine.ReportSource = Me.crSalesbyLine
        Me.crvSalesbyLine.Size = New System.Drawing.Size(742, 531)
        Me.crvSalesbyLine.TabIndex = 0
        '
        'frmSalesbyLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 531)
        Me.Controls.Add(Me.crvSalesbyLine)
        Me.Name = "frmSalesbyLine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Sales Analysis"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvSalesbyLine As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crSalesbyLine As BRALENO.crSalesbyLine
End Class
