<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDepositSelect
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
        Me.components = New System.ComponentModel.Container()
        Me.pnlSelect = New System.Windows.Forms.Panel()
        Me.rbPeriod = New System.Windows.Forms.RadioButton()
        Me.cmbPeriod = New System.Windows.Forms.ComboBox()
        Me.PeriodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.rbDates = New System.Windows.Forms.RadioButton()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.crvDeposits = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.crDeposits = New BRALENO.crDeposits()
        Me.pnlSelect.SuspendLayout()
        CType(Me.PeriodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlSelect
        '
        Me.pnlSelect.Controls.Add(Me.btnDone)
        Me.pnlSelect.Controls.Add(Me.btnPrint)
        Me.pnlSelect.Controls.Add(Me.dtpTo)
        Me.pnlSelect.Controls.Add(Me.lblTo)
        Me.pnlSelect.Controls.Add(Me.dtpFrom)
        Me.pnlSelect.Controls.Add(Me.rbDates)
        Me.pnlSelect.Controls.Add(Me.cmbPeriod)
        Me.pnlSelect.Controls.Add(Me.rbPeriod)
        Me.pnlSelect.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSelect.Location = New System.Drawing.Point(0, 0)
        Me.pnlSelect.Name = "pnlSelect"
        Me.pnlSelect.Size = New System.Drawing.Size(690, 72)
        Me.pnlSelect.TabIndex = 0
        '
        'rbPeriod
        '
        Me.rbPeriod.AutoSize = True
        Me.rbPeriod.Checked = True
        Me.rbPeriod.Location = New System.Drawing.Point(12, 12)
        Me.rbPeriod.Name = "rbPeriod"
        Me.rbPeriod.Size = New System.Drawing.Size(55, 17)
        Me.rbPeriod.TabIndex = 0
        Me.rbPeriod.TabStop = True
        Me.rbPeriod.Text = "Period"
        Me.rbPeriod.UseVisualStyleBackColor = True
        '
        'cmbPeriod
        '
        Me.cmbPeriod.DataSource = Me.PeriodsBindingSource
        Me.cmbPeriod.DisplayMember = "period_end"
        Me.cmbPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPeriod.FormatString = "MMM-yyyy"
        Me.cmbPeriod.FormattingEnabled = True
        Me.cmbPeriod.Location = New System.Drawing.Point(80, 10)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Size = New System.Drawing.Size(124, 21)
        Me.cmbPeriod.TabIndex = 1
        Me.cmbPeriod.ValueMember = "ID"
        '
        'PeriodsBindingSource
        '
        Me.PeriodsBindingSource.DataMember = "periods"
        Me.PeriodsBindingSource.DataSource = Me.DsLists
        '
        'DsLists
        '
        Me.DsLists.DataSetName = "dsLists"
        Me.DsLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rbDates
        '
        Me.rbDates.AutoSize = True
        Me.rbDates.Location = New System.Drawing.Point(12, 42)
        Me.rbDates.Name = "rbDates"
        Me.rbDates.Size = New System.Drawing.Size(55, 17)
        Me.rbDates.TabIndex = 2
        Me.rbDates.Text = "Dates"
        Me.rbDates.UseVisualStyleBackColor = True
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(80, 40)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(100, 20)
        Me.dtpFrom.TabIndex = 3
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(188, 44)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(16, 13)
        Me.lblTo.TabIndex = 4
        Me.lblTo.Text = "to"
        '
        'dtpTo
        '
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(210, 40)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(100, 20)
        Me.dtpTo.TabIndex = 5
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(330, 10)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(330, 40)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 23)
        Me.btnDone.TabIndex = 7
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'crvDeposits
        '
        Me.crvDeposits.ActiveViewIndex = -1
        Me.crvDeposits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvDeposits.DisplayGroupTree = False
        Me.crvDeposits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvDeposits.Location = New System.Drawing.Point(0, 72)
        Me.crvDeposits.Name = "crvDeposits"
        Me.crvDeposits.ReportSource = Me.crDeposits
        Me.crvDeposits.Size = New System.Drawing.Size(690, 392)
        Me.crvDeposits.TabIndex = 1
        '
        'frmDepositSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(690, 464)
        Me.Controls.Add(Me.crvDeposits)
        Me.Controls.Add(Me.pnlSelect)
        Me.Name = "frmDepositSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deposit Report"
        Me.pnlSelect.ResumeLayout(False)
        Me.pnlSelect.PerformLayout()
        CType(Me.PeriodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlSelect As System.Windows.Forms.Panel
    Friend WithEvents rbPeriod As System.Windows.Forms.RadioButton
    Friend WithEvents cmbPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents PeriodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents rbDates As System.Windows.Forms.RadioButton
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents crvDeposits As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crDeposits As BRALENO.crDeposits
End Class
