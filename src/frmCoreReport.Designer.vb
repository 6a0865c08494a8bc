<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoreReport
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
        Me.crvCoreReturn = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crCoreReport = New BRALENO.crCoreReport()
        Me.SuspendLayout()
        '
        'crvCoreReturn
        '
        Me.crvCoreReturn.ActiveViewIndex = 0
        Me.crvCoreReturn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvCoreReturn.DisplayGroupTree = False
        Me.crvCoreReturn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvCoreReturn.Location = New System.Drawing.Point(0, 0)
        Me.crvCoreReturn.Name = "crvCoreReturn"
        Me.crvCoreReturn.ReportSource = Me.crCoreReport
        Me.crvCoreReturn.Size = New System.Drawing.Size(690, 464)
        Me.crvCoreReturn.TabIndex = 0
        '
        'frmCoreReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 464)
        Me.Controls.Add(Me.crvCoreReturn)
        Me.Name = "frmCoreReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Returned Core Inventory Report"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvCoreReturn As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crCoreReport As BRALENO.crCoreReport
End Class
