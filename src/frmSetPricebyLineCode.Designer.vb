<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetPricebyLineCode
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
        Dim Line_codeLabel As System.Windows.Forms.Label
        Dim Level_nameLabel As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbLineCode = New System.Windows.Forms.ComboBox()
        Me.Line_codesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.cmbLevel = New System.Windows.Forms.ComboBox()
        Me.Master_percent_levelsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnLevels = New System.Windows.Forms.Button()
        Me.btnSetPrices = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Line_codesTableAdapter = New BRALENO.dsListsTableAdapters.line_codesTableAdapter()
        Line_codeLabel = New System.Windows.Forms.Label()
        Level_nameLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Master_percent_levelsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Line_codeLabel
        '
        Line_codeLabel.AutoSize = True
        Line_codeLabel.Location = New System.Drawing.Point(14, 22)
        Line_codeLabel.Name = "Line_codeLabel"
        Line_codeLabel.Size = New System.Drawing.Size(55, 13)
        Line_codeLabel.TabIndex = 0
        Line_codeLabel.Text = "Line Code"
        '
        'Level_nameLabel
        '
        Level_nameLabel.AutoSize = True
        Level_nameLabel.Location = New System.Drawing.Point(14, 49)
        Level_nameLabel.Name = "Level_nameLabel"
        Level_nameLabel.Size = New System.Drawing.Size(60, 13)
        Level_nameLabel.TabIndex = 2
        Level_nameLabel.Text = "Price Level"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Line_codeLabel)
        Me.GroupBox1.Controls.Add(Me.cmbLineCode)
        Me.GroupBox1.Controls.Add(Level_nameLabel)
        Me.GroupBox1.Controls.Add(Me.cmbLevel)
        Me.GroupBox1.Controls.Add(Me.btnLevels)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set Retail Price from Cost"
        '
        'cmbLineCode
        '
        Me.cmbLineCode.DataSource = Me.Line_codesBindingSource
        Me.cmbLineCode.DisplayMember = "line_code"
        Me.cmbLineCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineCode.FormattingEnabled = True
        Me.cmbLineCode.Location = New System.Drawing.Point(120, 19)
        Me.cmbLineCode.Name = "cmbLineCode"
        Me.cmbLineCode.Size = New System.Drawing.Size(120, 21)
        Me.cmbLineCode.TabIndex = 1
        Me.cmbLineCode.ValueMember = "line_code"
        '
        'Line_codesBindingSource
        '
        Me.Line_codesBindingSource.DataMember = "line_codes"
        Me.Line_codesBindingSource.DataSource = Me.DsLists
        '
        'DsLists
        '
        Me.DsLists.DataSetName = "dsLists"
        Me.DsLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbLevel
        '
        Me.cmbLevel.DataSource = Me.Master_percent_levelsBindingSource
        Me.cmbLevel.DisplayMember = "level_name"
        Me.cmbLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLevel.FormattingEnabled = True
        Me.cmbLevel.Location = New System.Drawing.Point(120, 46)
        Me.cmbLevel.Name = "cmbLevel"
        Me.cmbLevel.Size = New System.Drawing.Size(120, 21)
        Me.cmbLevel.TabIndex = 3
        Me.cmbLevel.ValueMember = "level_code"
        '
        'Master_percent_levelsBindingSource
        '
        Me.Master_percent_levelsBindingSource.DataMember = "master_percent_levels"
        Me.Master_percent_levelsBindingSource.DataSource = Me.DsLists
        '
        'btnLevels
        '
        Me.btnLevels.Location = New System.Drawing.Point(255, 44)
        Me.btnLevels.Name = "btnLevels"
        Me.btnLevels.Size = New System.Drawing.Size(90, 23)
        Me.btnLevels.TabIndex = 4
        Me.btnLevels.Text = "Edit Levels..."
        Me.btnLevels.UseVisualStyleBackColor = True
        '
        'btnSetPrices
        '
        Me.btnSetPrices.Location = New System.Drawing.Point(297, 101)
        Me.btnSetPrices.Name = "btnSetPrices"
        Me.btnSetPrices.Size = New System.Drawing.Size(75, 23)
        Me.btnSetPrices.TabIndex = 1
        Me.btnSetPrices.Text = "Set Prices"
        Me.btnSetPrices.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(216, 101)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Line_codesTableAdapter
        '
        Me.Line_codesTableAdapter.ClearBeforeFill = True
        '
        'frmSetPricebyLineCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(384, 136)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSetPrices)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmSetPricebyLineCode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Set Retail Price by Line Code"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Master_percent_levelsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLineCode As System.Windows.Forms.ComboBox
    Friend WithEvents Line_codesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents cmbLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Master_percent_levelsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnLevels As System.Windows.Forms.Button
    Friend WithEvents btnSetPrices As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Line_codesTableAdapter As BRALENO.dsListsTableAdapters.line_codesTableAdapter
End Class
