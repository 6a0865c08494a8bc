<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerSalesHistory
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
        Me.crvSaleHistory = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crSalesHistory = New BRALENO.crSalesHistory()
        Me.SuspendLayout()
        '
        'crvSaleHistory
        '
        Me.crvSaleHistory.ActiveViewIndex = 0
        Me.crvSaleHistory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvSaleHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvSaleHistory.Location = New System.Drawing.Point(0, 0)
        Me.crvSaleHistory.Name = "crvSaleHistory"
        Me.crvSaleHistory.ReportSource = Me.crSalesHistory
        Me.crvSaleHistory.Size = New System.Drawing.Size(844, 555)
        Me.crvSaleHistory.TabIndex = 0
        '
        'frmCustomerSalesHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 555)
        Me.Controls.Add(Me.crvSaleHistory)
        Me.Name = "frmCustomerSalesHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Sales History"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvSaleHistory As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crSalesHistory As BRALENO.crSalesHistory
End Class
