<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdjustMins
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gridLineCodes = New System.Windows.Forms.DataGridView()
        Me.LinecodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.print = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LinecodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.gridPeriods = New System.Windows.Forms.DataGridView()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.period_end = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.include = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PeriodendDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PeriodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnAdjust = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkIgnore = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Line_codesTableAdapter = New BRALENO.dsListsTableAdapters.line_codesTableAdapter()
        Me.PeriodsTableAdapter = New BRALENO.dsListsTableAdapters.periodsTableAdapter()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkPrintAll = New System.Windows.Forms.CheckBox()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.gridLineCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinecodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gridPeriods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSelectAll)
        Me.GroupBox1.Controls.Add(Me.gridLineCodes)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(491, 235)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Line Codes to Adjust"
        '
        'gridLineCodes
        '
        Me.gridLineCodes.AllowUserToAddRows = False
        Me.gridLineCodes.AllowUserToDeleteRows = False
        Me.gridLineCodes.AllowUserToResizeColumns = False
        Me.gridLineCodes.AllowUserToResizeRows = False
        Me.gridLineCodes.AutoGenerateColumns = False
        Me.gridLineCodes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.gridLineCodes.CausesValidation = False
        Me.gridLineCodes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridLineCodes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.gridLineCodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridLineCodes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LinecodeDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.print})
        Me.gridLineCodes.DataSource = Me.LinecodesBindingSource
        Me.gridLineCodes.EnableHeadersVisualStyles = False
        Me.gridLineCodes.Location = New System.Drawing.Point(6, 41)
        Me.gridLineCodes.Name = "gridLineCodes"
        Me.gridLineCodes.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridLineCodes.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.gridLineCodes.RowHeadersVisible = False
        Me.gridLineCodes.ShowEditingIcon = False
        Me.gridLineCodes.Size = New System.Drawing.Size(471, 188)
        Me.gridLineCodes.TabIndex = 6
        '
        'LinecodeDataGridViewTextBoxColumn
        '
        Me.LinecodeDataGridViewTextBoxColumn.DataPropertyName = "line_code"
        Me.LinecodeDataGridViewTextBoxColumn.HeaderText = "Line Code"
        Me.LinecodeDataGridViewTextBoxColumn.Name = "LinecodeDataGridViewTextBoxColumn"
        Me.LinecodeDataGridViewTextBoxColumn.Width = 150
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 200
        '
        'print
        '
        Me.print.HeaderText = "Select"
        Me.print.Name = "print"
        '
        'LinecodesBindingSource
        '
        Me.LinecodesBindingSource.DataMember = "line_codes"
        Me.LinecodesBindingSource.DataSource = Me.DsLists
        '
        'DsLists
        '
        Me.DsLists.DataSetName = "dsLists"
        Me.DsLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.gridPeriods)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 253)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 216)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select History Periods for Calculation"
        '
        'gridPeriods
        '
        Me.gridPeriods.AllowUserToAddRows = False
        Me.gridPeriods.AllowUserToDeleteRows = False
        Me.gridPeriods.AllowUserToResizeColumns = False
        Me.gridPeriods.AllowUserToResizeRows = False
        Me.gridPeriods.AutoGenerateColumns = False
        Me.gridPeriods.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.gridPeriods.CausesValidation = False
        Me.gridPeriods.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridPeriods.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.gridPeriods.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridPeriods.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.period_end, Me.include, Me.IDDataGridViewTextBoxColumn, Me.PeriodendDataGridViewTextBoxColumn})
        Me.gridPeriods.DataSource = Me.PeriodsBindingSource
        Me.gridPeriods.EnableHeadersVisualStyles = False
        Me.gridPeriods.Location = New System.Drawing.Point(11, 19)
        Me.gridPeriods.Name = "gridPeriods"
        Me.gridPeriods.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridPeriods.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.gridPeriods.RowHeadersVisible = False
        Me.gridPeriods.ShowEditingIcon = False
        Me.gridPeriods.Size = New System.Drawing.Size(222, 181)
        Me.gridPeriods.TabIndex = 7
        '
        'id
        '
        Me.id.DataPropertyName = "ID"
        Me.id.HeaderText = "ID"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Visible = False
        '
        'period_end
        '
        Me.period_end.DataPropertyName = "period_end"
        Me.period_end.HeaderText = "Period"
        Me.period_end.Name = "period_end"
        '
        'include
        '
        Me.include.HeaderText = "Include"
        Me.include.Name = "include"
        Me.include.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.include.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PeriodendDataGridViewTextBoxColumn
        '
        Me.PeriodendDataGridViewTextBoxColumn.DataPropertyName = "period_end"
        Me.PeriodendDataGridViewTextBoxColumn.HeaderText = "period_end"
        Me.PeriodendDataGridViewTextBoxColumn.Name = "PeriodendDataGridViewTextBoxColumn"
        '
        'PeriodsBindingSource
        '
        Me.PeriodsBindingSource.DataMember = "periods"
        Me.PeriodsBindingSource.DataSource = Me.DsLists
        '
        'btnAdjust
        '
        Me.btnAdjust.Location = New System.Drawing.Point(430, 446)
        Me.btnAdjust.Name = "btnAdjust"
        Me.btnAdjust.Size = New System.Drawing.Size(75, 23)
        Me.btnAdjust.TabIndex = 3
        Me.btnAdjust.Text = "Adjust"
        Me.btnAdjust.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(264, 446)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chkIgnore
        '
        Me.chkIgnore.AutoSize = True
        Me.chkIgnore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIgnore.Location = New System.Drawing.Point(50, 16)
        Me.chkIgnore.Name = "chkIgnore"
        Me.chkIgnore.Size = New System.Drawing.Size(119, 17)
        Me.chkIgnore.TabIndex = 5
        Me.chkIgnore.Text = "Ignore Zero Periods"
        Me.chkIgnore.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(272, 253)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 116)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "NOTE: System will use an average of all sales during selected periods to calculat" & _
            "e standard minimum levels. Absolute minimum levels will not be affected."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkIgnore)
        Me.GroupBox3.Location = New System.Drawing.Point(264, 358)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(239, 39)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        '
        'Line_codesTableAdapter
        '
        Me.Line_codesTableAdapter.ClearBeforeFill = True
        '
        'PeriodsTableAdapter
        '
        Me.PeriodsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkPrintAll)
        Me.GroupBox4.Location = New System.Drawing.Point(264, 403)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(239, 39)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        '
        'chkPrintAll
        '
        Me.chkPrintAll.AutoSize = True
        Me.chkPrintAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrintAll.Location = New System.Drawing.Point(50, 16)
        Me.chkPrintAll.Name = "chkPrintAll"
        Me.chkPrintAll.Size = New System.Drawing.Size(143, 17)
        Me.chkPrintAll.TabIndex = 5
        Me.chkPrintAll.Text = "Print Only Adjusted Items"
        Me.chkPrintAll.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(370, 12)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectAll.TabIndex = 8
        Me.btnSelectAll.Text = "Toggle All"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'frmAdjustMins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(517, 474)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAdjust)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmAdjustMins"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auto Adjust Inventory Minimum Levels"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gridLineCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinecodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.gridPeriods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gridLineCodes As System.Windows.Forms.DataGridView
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents LinecodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Line_codesTableAdapter As BRALENO.dsListsTableAdapters.line_codesTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents gridPeriods As System.Windows.Forms.DataGridView
    Friend WithEvents PeriodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodsTableAdapter As BRALENO.dsListsTableAdapters.periodsTableAdapter
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents period_end As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents include As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LinecodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents print As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents btnAdjust As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkIgnore As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PeriodendDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents chkPrintAll As CheckBox
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button

End Class
