<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMonthEnd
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPeriodEnd = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNextPeriodEnd = New System.Windows.Forms.TextBox()
        Me.btnClosePeriod = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Period to Close"
        '
        'txtPeriodEnd
        '
        Me.txtPeriodEnd.BackColor = System.Drawing.SystemColors.Control
        Me.txtPeriodEnd.Location = New System.Drawing.Point(130, 12)
        Me.txtPeriodEnd.Name = "txtPeriodEnd"
        Me.txtPeriodEnd.ReadOnly = True
        Me.txtPeriodEnd.Size = New System.Drawing.Size(100, 20)
        Me.txtPeriodEnd.TabIndex = 1
        Me.txtPeriodEnd.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Next Period"
        '
        'txtNextPeriodEnd
        '
        Me.txtNextPeriodEnd.BackColor = System.Drawing.SystemColors.Control
        Me.txtNextPeriodEnd.Location = New System.Drawing.Point(130, 41)
        Me.txtNextPeriodEnd.Name = "txtNextPeriodEnd"
        Me.txtNextPeriodEnd.ReadOnly = True
        Me.txtNextPeriodEnd.Size = New System.Drawing.Size(100, 20)
        Me.txtNextPeriodEnd.TabIndex = 3
        Me.txtNextPeriodEnd.TabStop = False
        '
        'btnClosePeriod
        '
        Me.btnClosePeriod.Location = New System.Drawing.Point(12, 76)
        Me.btnClosePeriod.Name = "btnClosePeriod"
        Me.btnClosePeriod.Size = New System.Drawing.Size(90, 23)
        Me.btnClosePeriod.TabIndex = 4
        Me.btnClosePeriod.Text = "Close Period"
        Me.btnClosePeriod.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(140, 76)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(90, 23)
        Me.btnDone.TabIndex = 5
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'frmMonthEnd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(244, 111)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnClosePeriod)
        Me.Controls.Add(Me.txtNextPeriodEnd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPeriodEnd)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMonthEnd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Close Period"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPeriodEnd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNextPeriodEnd As System.Windows.Forms.TextBox
    Friend WithEvents btnClosePeriod As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
End Class
