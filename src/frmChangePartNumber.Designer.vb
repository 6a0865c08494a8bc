<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangePartNumber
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
        Dim Part_numberLabel As System.Windows.Forms.Label
        Dim New_part_numberLabel As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbLineCode = New System.Windows.Forms.ComboBox()
        Me.Line_codesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.txtPartNumber = New System.Windows.Forms.TextBox()
        Me.txtNewPartNumber = New System.Windows.Forms.TextBox()
        Me.btnChange = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Line_codesTableAdapter = New BRALENO.dsListsTableAdapters.line_codesTableAdapter()
        Line_codeLabel = New System.Windows.Forms.Label()
        Part_numberLabel = New System.Windows.Forms.Label()
        New_part_numberLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Part_numberLabel
        '
        Part_numberLabel.AutoSize = True
        Part_numberLabel.Location = New System.Drawing.Point(14, 49)
        Part_numberLabel.Name = "Part_numberLabel"
        Part_numberLabel.Size = New System.Drawing.Size(100, 13)
        Part_numberLabel.TabIndex = 2
        Part_numberLabel.Text = "Current Product Code"
        '
        'New_part_numberLabel
        '
        New_part_numberLabel.AutoSize = True
        New_part_numberLabel.Location = New System.Drawing.Point(14, 76)
        New_part_numberLabel.Name = "New_part_numberLabel"
        New_part_numberLabel.Size = New System.Drawing.Size(94, 13)
        New_part_numberLabel.TabIndex = 4
        New_part_numberLabel.Text = "New Product Code"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Line_codeLabel)
        Me.GroupBox1.Controls.Add(Me.cmbLineCode)
        Me.GroupBox1.Controls.Add(Part_numberLabel)
        Me.GroupBox1.Controls.Add(Me.txtPartNumber)
        Me.GroupBox1.Controls.Add(New_part_numberLabel)
        Me.GroupBox1.Controls.Add(Me.txtNewPartNumber)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 106)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change Product Code"
        '
        'cmbLineCode
        '
        Me.cmbLineCode.DataSource = Me.Line_codesBindingSource
        Me.cmbLineCode.DisplayMember = "line_code"
        Me.cmbLineCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineCode.FormattingEnabled = True
        Me.cmbLineCode.Location = New System.Drawing.Point(130, 19)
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
        'txtPartNumber
        '
        Me.txtPartNumber.Location = New System.Drawing.Point(130, 46)
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.Size = New System.Drawing.Size(190, 20)
        Me.txtPartNumber.TabIndex = 3
        '
        'txtNewPartNumber
        '
        Me.txtNewPartNumber.Location = New System.Drawing.Point(130, 73)
        Me.txtNewPartNumber.Name = "txtNewPartNumber"
        Me.txtNewPartNumber.Size = New System.Drawing.Size(190, 20)
        Me.txtNewPartNumber.TabIndex = 5
        '
        'btnChange
        '
        Me.btnChange.Location = New System.Drawing.Point(277, 127)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(75, 23)
        Me.btnChange.TabIndex = 1
        Me.btnChange.Text = "Change"
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(196, 127)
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
        'frmChangePartNumber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(364, 162)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmChangePartNumber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change Product Code"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLineCode As System.Windows.Forms.ComboBox
    Friend WithEvents Line_codesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents txtPartNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPartNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Line_codesTableAdapter As BRALENO.dsListsTableAdapters.line_codesTableAdapter
End Class
