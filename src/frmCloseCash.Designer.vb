<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCloseCash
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
        Me.pnlDrawer = New System.Windows.Forms.Panel()
        Me.lblCloseDate = New System.Windows.Forms.Label()
        Me.dtpCloseDate = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblSystem = New System.Windows.Forms.Label()
        Me.lblCounted = New System.Windows.Forms.Label()
        Me.lblDifference = New System.Windows.Forms.Label()
        Me.lblCash = New System.Windows.Forms.Label()
        Me.txtSystemCash = New System.Windows.Forms.TextBox()
        Me.txtDrawerCash = New System.Windows.Forms.TextBox()
        Me.txtDiffCash = New System.Windows.Forms.TextBox()
        Me.lblCheque = New System.Windows.Forms.Label()
        Me.txtSystemCheque = New System.Windows.Forms.TextBox()
        Me.txtDrawerCheque = New System.Windows.Forms.TextBox()
        Me.txtDiffCheque = New System.Windows.Forms.TextBox()
        Me.lblCredit = New System.Windows.Forms.Label()
        Me.txtSystemCredit = New System.Windows.Forms.TextBox()
        Me.txtDrawerCredit = New System.Windows.Forms.TextBox()
        Me.txtDiffCredit = New System.Windows.Forms.TextBox()
        Me.lblDebit = New System.Windows.Forms.Label()
        Me.txtSystemDebit = New System.Windows.Forms.TextBox()
        Me.txtDrawerDebit = New System.Windows.Forms.TextBox()
        Me.txtDiffDebit = New System.Windows.Forms.TextBox()
        Me.lblPayouts = New System.Windows.Forms.Label()
        Me.txtPayouts = New System.Windows.Forms.TextBox()
        Me.btnCloseDrawer = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.crvDailySummary = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crDailySummary = New BRALENO.crDailySummary()
        Me.pnlDrawer.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlDrawer
        '
        Me.pnlDrawer.Controls.Add(Me.btnDone)
        Me.pnlDrawer.Controls.Add(Me.btnCloseDrawer)
        Me.pnlDrawer.Controls.Add(Me.GroupBox1)
        Me.pnlDrawer.Controls.Add(Me.dtpCloseDate)
        Me.pnlDrawer.Controls.Add(Me.lblCloseDate)
        Me.pnlDrawer.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlDrawer.Location = New System.Drawing.Point(0, 0)
        Me.pnlDrawer.Name = "pnlDrawer"
        Me.pnlDrawer.Size = New System.Drawing.Size(340, 480)
        Me.pnlDrawer.TabIndex = 0
        '
        'lblCloseDate
        '
        Me.lblCloseDate.AutoSize = True
        Me.lblCloseDate.Location = New System.Drawing.Point(12, 17)
        Me.lblCloseDate.Name = "lblCloseDate"
        Me.lblCloseDate.Size = New System.Drawing.Size(58, 13)
        Me.lblCloseDate.TabIndex = 0
        Me.lblCloseDate.Text = "Close Date"
        '
        'dtpCloseDate
        '
        Me.dtpCloseDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCloseDate.Location = New System.Drawing.Point(104, 13)
        Me.dtpCloseDate.Name = "dtpCloseDate"
        Me.dtpCloseDate.Size = New System.Drawing.Size(100, 20)
        Me.dtpCloseDate.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPayouts)
        Me.GroupBox1.Controls.Add(Me.lblPayouts)
        Me.GroupBox1.Controls.Add(Me.txtDiffDebit)
        Me.GroupBox1.Controls.Add(Me.txtDrawerDebit)
        Me.GroupBox1.Controls.Add(Me.txtSystemDebit)
        Me.GroupBox1.Controls.Add(Me.lblDebit)
        Me.GroupBox1.Controls.Add(Me.txtDiffCredit)
        Me.GroupBox1.Controls.Add(Me.txtDrawerCredit)
        Me.GroupBox1.Controls.Add(Me.txtSystemCredit)
        Me.GroupBox1.Controls.Add(Me.lblCredit)
        Me.GroupBox1.Controls.Add(Me.txtDiffCheque)
        Me.GroupBox1.Controls.Add(Me.txtDrawerCheque)
        Me.GroupBox1.Controls.Add(Me.txtSystemCheque)
        Me.GroupBox1.Controls.Add(Me.lblCheque)
        Me.GroupBox1.Controls.Add(Me.txtDiffCash)
        Me.GroupBox1.Controls.Add(Me.txtDrawerCash)
        Me.GroupBox1.Controls.Add(Me.txtSystemCash)
        Me.GroupBox1.Controls.Add(Me.lblCash)
        Me.GroupBox1.Controls.Add(Me.lblDifference)
        Me.GroupBox1.Controls.Add(Me.lblCounted)
        Me.GroupBox1.Controls.Add(Me.lblSystem)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 190)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cash Drawer"
        '
        'lblSystem
        '
        Me.lblSystem.AutoSize = True
        Me.lblSystem.Location = New System.Drawing.Point(96, 20)
        Me.lblSystem.Name = "lblSystem"
        Me.lblSystem.Size = New System.Drawing.Size(41, 13)
        Me.lblSystem.TabIndex = 0
        Me.lblSystem.Text = "System"
        '
        'lblCounted
        '
        Me.lblCounted.AutoSize = True
        Me.lblCounted.Location = New System.Drawing.Point(166, 20)
        Me.lblCounted.Name = "lblCounted"
        Me.lblCounted.Size = New System.Drawing.Size(44, 13)
        Me.lblCounted.TabIndex = 0
        Me.lblCounted.Text = "Counted"
        '
        'lblDifference
        '
        Me.lblDifference.AutoSize = True
        Me.lblDifference.Location = New System.Drawing.Point(236, 20)
        Me.lblDifference.Name = "lblDifference"
        Me.lblDifference.Size = New System.Drawing.Size(56, 13)
        Me.lblDifference.TabIndex = 0
        Me.lblDifference.Text = "Difference"
        '
        'lblCash
        '
        Me.lblCash.AutoSize = True
        Me.lblCash.Location = New System.Drawing.Point(8, 43)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(60, 13)
        Me.lblCash.TabIndex = 0
        Me.lblCash.Text = "Cash"
        '
        'txtSystemCash
        '
        Me.txtSystemCash.BackColor = System.Drawing.SystemColors.Control
        Me.txtSystemCash.Location = New System.Drawing.Point(96, 40)
        Me.txtSystemCash.Name = "txtSystemCash"
        Me.txtSystemCash.ReadOnly = True
        Me.txtSystemCash.Size = New System.Drawing.Size(66, 20)
        Me.txtSystemCash.TabIndex = 0
        Me.txtSystemCash.TabStop = False
        Me.txtSystemCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrawerCash
        '
        Me.txtDrawerCash.Location = New System.Drawing.Point(166, 40)
        Me.txtDrawerCash.Name = "txtDrawerCash"
        Me.txtDrawerCash.Size = New System.Drawing.Size(66, 20)
        Me.txtDrawerCash.TabIndex = 1
        Me.txtDrawerCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiffCash
        '
        Me.txtDiffCash.BackColor = System.Drawing.SystemColors.Control
        Me.txtDiffCash.Location = New System.Drawing.Point(236, 40)
        Me.txtDiffCash.Name = "txtDiffCash"
        Me.txtDiffCash.ReadOnly = True
        Me.txtDiffCash.Size = New System.Drawing.Size(66, 20)
        Me.txtDiffCash.TabIndex = 0
        Me.txtDiffCash.TabStop = False
        Me.txtDiffCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCheque
        '
        Me.lblCheque.AutoSize = True
        Me.lblCheque.Location = New System.Drawing.Point(8, 69)
        Me.lblCheque.Name = "lblCheque"
        Me.lblCheque.Size = New System.Drawing.Size(60, 13)
        Me.lblCheque.TabIndex = 0
        Me.lblCheque.Text = "Cheque"
        '
        'txtSystemCheque
        '
        Me.txtSystemCheque.BackColor = System.Drawing.SystemColors.Control
        Me.txtSystemCheque.Location = New System.Drawing.Point(96, 66)
        Me.txtSystemCheque.Name = "txtSystemCheque"
        Me.txtSystemCheque.ReadOnly = True
        Me.txtSystemCheque.Size = New System.Drawing.Size(66, 20)
        Me.txtSystemCheque.TabIndex = 0
        Me.txtSystemCheque.TabStop = False
        Me.txtSystemCheque.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrawerCheque
        '
        Me.txtDrawerCheque.Location = New System.Drawing.Point(166, 66)
        Me.txtDrawerCheque.Name = "txtDrawerCheque"
        Me.txtDrawerCheque.Size = New System.Drawing.Size(66, 20)
        Me.txtDrawerCheque.TabIndex = 2
        Me.txtDrawerCheque.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiffCheque
        '
        Me.txtDiffCheque.BackColor = System.Drawing.SystemColors.Control
        Me.txtDiffCheque.Location = New System.Drawing.Point(236, 66)
        Me.txtDiffCheque.Name = "txtDiffCheque"
        Me.txtDiffCheque.ReadOnly = True
        Me.txtDiffCheque.Size = New System.Drawing.Size(66, 20)
        Me.txtDiffCheque.TabIndex = 0
        Me.txtDiffCheque.TabStop = False
        Me.txtDiffCheque.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCredit
        '
        Me.lblCredit.AutoSize = True
        Me.lblCredit.Location = New System.Drawing.Point(8, 95)
        Me.lblCredit.Name = "lblCredit"
        Me.lblCredit.Size = New System.Drawing.Size(60, 13)
        Me.lblCredit.TabIndex = 0
        Me.lblCredit.Text = "Credit Card"
        '
        'txtSystemCredit
        '
        Me.txtSystemCredit.BackColor = System.Drawing.SystemColors.Control
        Me.txtSystemCredit.Location = New System.Drawing.Point(96, 92)
        Me.txtSystemCredit.Name = "txtSystemCredit"
        Me.txtSystemCredit.ReadOnly = True
        Me.txtSystemCredit.Size = New System.Drawing.Size(66, 20)
        Me.txtSystemCredit.TabIndex = 0
        Me.txtSystemCredit.TabStop = False
        Me.txtSystemCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrawerCredit
        '
        Me.txtDrawerCredit.Location = New System.Drawing.Point(166, 92)
        Me.txtDrawerCredit.Name = "txtDrawerCredit"
        Me.txtDrawerCredit.Size = New System.Drawing.Size(66, 20)
        Me.txtDrawerCredit.TabIndex = 3
        Me.txtDrawerCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiffCredit
        '
        Me.txtDiffCredit.BackColor = System.Drawing.SystemColors.Control
        Me.txtDiffCredit.Location = New System.Drawing.Point(236, 92)
        Me.txtDiffCredit.Name = "txtDiffCredit"
        Me.txtDiffCredit.ReadOnly = True
        Me.txtDiffCredit.Size = New System.Drawing.Size(66, 20)
        Me.txtDiffCredit.TabIndex = 0
        Me.txtDiffCredit.TabStop = False
        Me.txtDiffCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDebit
        '
        Me.lblDebit.AutoSize = True
        Me.lblDebit.Location = New System.Drawing.Point(8, 121)
        Me.lblDebit.Name = "lblDebit"
        Me.lblDebit.Size = New System.Drawing.Size(60, 13)
        Me.lblDebit.TabIndex = 0
        Me.lblDebit.Text = "Debit Card"
        '
        'txtSystemDebit
        '
        Me.txtSystemDebit.BackColor = System.Drawing.SystemColors.Control
        Me.txtSystemDebit.Location = New System.Drawing.Point(96, 118)
        Me.txtSystemDebit.Name = "txtSystemDebit"
        Me.txtSystemDebit.ReadOnly = True
        Me.txtSystemDebit.Size = New System.Drawing.Size(66, 20)
        Me.txtSystemDebit.TabIndex = 0
        Me.txtSystemDebit.TabStop = False
        Me.txtSystemDebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrawerDebit
        '
        Me.txtDrawerDebit.Location = New System.Drawing.Point(166, 118)
        Me.txtDrawerDebit.Name = "txtDrawerDebit"
        Me.txtDrawerDebit.Size = New System.Drawing.Size(66, 20)
        Me.txtDrawerDebit.TabIndex = 4
        Me.txtDrawerDebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiffDebit
        '
        Me.txtDiffDebit.BackColor = System.Drawing.SystemColors.Control
        Me.txtDiffDebit.Location = New System.Drawing.Point(236, 118)
        Me.txtDiffDebit.Name = "txtDiffDebit"
        Me.txtDiffDebit.ReadOnly = True
        Me.txtDiffDebit.Size = New System.Drawing.Size(66, 20)
        Me.txtDiffDebit.TabIndex = 0
        Me.txtDiffDebit.TabStop = False
        Me.txtDiffDebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPayouts
        '
        Me.lblPayouts.AutoSize = True
        Me.lblPayouts.Location = New System.Drawing.Point(8, 153)
        Me.lblPayouts.Name = "lblPayouts"
        Me.lblPayouts.Size = New System.Drawing.Size(45, 13)
        Me.lblPayouts.TabIndex = 0
        Me.lblPayouts.Text = "Payouts"
        '
        'txtPayouts
        '
        Me.txtPayouts.Location = New System.Drawing.Point(166, 150)
        Me.txtPayouts.Name = "txtPayouts"
        Me.txtPayouts.Size = New System.Drawing.Size(66, 20)
        Me.txtPayouts.TabIndex = 5
        Me.txtPayouts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnCloseDrawer
        '
        Me.btnCloseDrawer.Location = New System.Drawing.Point(12, 245)
        Me.btnCloseDrawer.Name = "btnCloseDrawer"
        Me.btnCloseDrawer.Size = New System.Drawing.Size(100, 23)
        Me.btnCloseDrawer.TabIndex = 3
        Me.btnCloseDrawer.Text = "Close Drawer"
        Me.btnCloseDrawer.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(228, 245)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(100, 23)
        Me.btnDone.TabIndex = 4
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'crvDailySummary
        '
        Me.crvDailySummary.ActiveViewIndex = -1
        Me.crvDailySummary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvDailySummary.DisplayGroupTree = False
        Me.crvDailySummary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvDailySummary.Location = New System.Drawing.Point(340, 0)
        Me.crvDailySummary.Name = "crvDailySummary"
        Me.crvDailySummary.ReportSource = Me.crDailySummary
        Me.crvDailySummary.Size = New System.Drawing.Size(560, 480)
        Me.crvDailySummary.TabIndex = 1
        '
        'frmCloseCash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(900, 480)
        Me.Controls.Add(Me.crvDailySummary)
        Me.Controls.Add(Me.pnlDrawer)
        Me.Name = "frmCloseCash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Close Cash Drawer"
        Me.pnlDrawer.ResumeLayout(False)
        Me.pnlDrawer.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlDrawer As System.Windows.Forms.Panel
    Friend WithEvents lblCloseDate As System.Windows.Forms.Label
    Friend WithEvents dtpCloseDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSystem As System.Windows.Forms.Label
    Friend WithEvents lblCounted As System.Windows.Forms.Label
    Friend WithEvents lblDifference As System.Windows.Forms.Label
    Friend WithEvents lblCash As System.Windows.Forms.Label
    Friend WithEvents txtSystemCash As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawerCash As System.Windows.Forms.TextBox
    Friend WithEvents txtDiffCash As System.Windows.Forms.TextBox
    Friend WithEvents lblCheque As System.Windows.Forms.Label
    Friend WithEvents txtSystemCheque As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawerCheque As System.Windows.Forms.TextBox
    Friend WithEvents txtDiffCheque As System.Windows.Forms.TextBox
    Friend WithEvents lblCredit As System.Windows.Forms.Label
    Friend WithEvents txtSystemCredit As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawerCredit As System.Windows.Forms.TextBox
    Friend WithEvents txtDiffCredit As System.Windows.Forms.TextBox
    Friend WithEvents lblDebit As System.Windows.Forms.Label
    Friend WithEvents txtSystemDebit As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawerDebit As System.Windows.Forms.TextBox
    Friend WithEvents txtDiffDebit As System.Windows.Forms.TextBox
    Friend WithEvents lblPayouts As System.Windows.Forms.Label
    Friend WithEvents txtPayouts As System.Windows.Forms.TextBox
    Friend WithEvents btnCloseDrawer As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents crvDailySummary As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crDailySummary As BRALENO.crDailySummary
End Class
