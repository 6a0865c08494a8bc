<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventoryMaster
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
        Me.crvInventoryMaster = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crInventoryMaster = New BRALENO.crInventoryMaster()
        Me.SuspendLayout()
        '
        'crvInventoryMaster
        '
        Me.crvInventoryMaster.ActiveViewIndex = 0
        Me.crvInventoryMaster.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvInventoryMaster.DisplayGroupTree = False
        Me.crvInventoryMaster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvInventoryMaster.Location = New System.Drawing.Point(0, 0)
        Me.crvInventoryMaster.Name = "crvInventoryMaster"
        Me.crvInventoryMaster.ReportSource = Me.crInventoryMaster
        Me.crvInventoryMaster.Size = New System.Drawing.Size(690, 464)
        Me.crvInventoryMaster.TabIndex = 0
        '
        'frmInventoryMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 464)
        Me.Controls.Add(Me.crvInventoryMaster)
        Me.Name = "frmInventoryMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Master Listing"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvInventoryMaster As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crInventoryMaster As BRALENO.crInventoryMaster
End Class
