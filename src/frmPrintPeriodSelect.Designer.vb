<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPeriodSelect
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
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbFromPeriod = New System.Windows.Forms.ComboBox
        Me.PeriodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists
        Me.PeriodsTableAdapter = New BRALENO.dsListsTableAdapters.periodsTableAdapter
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbToPeriod = New System.Windows.Forms.ComboBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Periods2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Periods2TableAdapter = New BRALENO.dsListsTableAdapters.periods2TableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.PeriodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Periods2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbFromPeriod)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(154, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "From Period"
        '
        'cmbFromPeriod
        '
        Me.cmbFromPeriod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PeriodsBindingSource, "ID", True))
        Me.cmbFromPeriod.DataSource = Me.PeriodsBindingSource
        Me.cmbFromPeriod.DisplayMember = "period_end"
        Me.cmbFromPeriod.FormatString = "MMM-yyyy"
        Me.cmbFromPeriod.FormattingEnabled = True
        Me.cmbFromPeriod.Location = New System.Drawing.Point(6, 19)
        Me.cmbFromPeriod.Name = "cmbFromPeriod"
        Me.cmbFromPeriod.Size = New System.Drawing.Size(124, 21)
        Me.cmbFromPeriod.TabIndex = 0
        Me.cmbFromPeriod.ValueMember = "ID"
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
        'PeriodsTableAdapter
        '
        Me.PeriodsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbToPeriod)
        Me.GroupBox2.Location = New System.Drawing.Point(172, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(154, 48)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "To Period"
        '
        'cmbToPeriod
        '
        Me.cmbToPeriod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Periods2BindingSource, "ID", True))
        Me.cmbToPeriod.DataSource = Me.Periods2BindingSource
        Me.cmbToPeriod.DisplayMember = "period_end"
        Me.cmbToPeriod.FormatString = "MMM-yyyy"
        Me.cmbToPeriod.FormattingEnabled = True
        Me.cmbToPeriod.Location = New System.Drawing.Point(6, 19)
        Me.cmbToPeriod.Name = "cmbToPeriod"
        Me.cmbToPeriod.Size = New System.Drawing.Size(124, 21)
        Me.cmbToPeriod.TabIndex = 0
        Me.cmbToPeriod.ValueMember = "ID"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(251, 66)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 66)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Periods2BindingSource
        '
        Me.Periods2BindingSource.DataMember = "periods2"
        Me.Periods2BindingSource.DataSource = Me.DsLists
        '
        'Periods2TableAdapter
        '
        Me.Periods2TableAdapter.ClearBeforeFill = True
        '
        'frmPrintPeriodSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(340, 95)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmPrintPeriodSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Date Range"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PeriodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Periods2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbFromPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents PeriodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodsTableAdapter As BRALENO.dsListsTableAdapters.periodsTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbToPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Periods2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Periods2TableAdapter As BRALENO.dsListsTableAdapters.periods2TableAdapter
End Class
