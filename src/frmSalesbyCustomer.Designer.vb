<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesbyCustomer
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
        Me.crvSales = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crSalesbyCustomer = New BRALENO.crSalesbyCustomer
        Me.SuspendLayout()
        '
        'crvSales
        '
        Me.crvSales.ActiveViewIndex = 0
        Me.crvSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvSales.DisplayGroupTree = False
        Me.crvSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvSales.Location = New System.Drawing.Point(0, 0)
        Me.crvSales.Name = "crvSales"
        Me.crvSales.ReportSource = Me.crSalesbyCustomer
        Me.crvSales.Size = New System.Drawing.Size(757, 477)
        Me.crvSales.TabIndex = 0
        '
        'frmSalesbyCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 477)
        Me.Controls.Add(Me.crvSales)
        Me.Name = "frmSalesbyCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales by Customer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvSales As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crSalesbyCustomer As BRALENO.crSalesbyCustomer
End Class
