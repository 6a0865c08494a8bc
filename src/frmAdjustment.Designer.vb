<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdjustment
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
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Qty_on_handLabel As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbLineCode = New System.Windows.Forms.ComboBox()
        Me.Line_codesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.txtPartNumber = New System.Windows.Forms.TextBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtOnHand = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbCount = New System.Windows.Forms.RadioButton()
        Me.rbChange = New System.Windows.Forms.RadioButton()
        Me.txtQuantity = New System.Windows.Forms.TextBox()
        Me.btnAdjust = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Line_codesTableAdapter = New BRALENO.dsListsTableAdapters.line_codesTableAdapter()
        Line_codeLabel = New System.Windows.Forms.Label()
        Part_numberLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        Qty_on_handLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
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
        Part_numberLabel.Size = New System.Drawing.Size(72, 13)
        Part_numberLabel.TabIndex = 2
        Part_numberLabel.Text = "Product Code"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(14, 76)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(60, 13)
        DescriptionLabel.TabIndex = 5
        DescriptionLabel.Text = "Description"
        '
        'Qty_on_handLabel
        '
        Qty_on_handLabel.AutoSize = True
        Qty_on_handLabel.Location = New System.Drawing.Point(14, 103)
        Qty_on_handLabel.Name = "Qty_on_handLabel"
        Qty_on_handLabel.Size = New System.Drawing.Size(51, 13)
        Qty_on_handLabel.TabIndex = 7
        Qty_on_handLabel.Text = "On Hand"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Line_codeLabel)
        Me.GroupBox1.Controls.Add(Me.cmbLineCode)
        Me.GroupBox1.Controls.Add(Part_numberLabel)
        Me.GroupBox1.Controls.Add(Me.txtPartNumber)
        Me.GroupBox1.Controls.Add(Me.btnFind)
        Me.GroupBox1.Controls.Add(DescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.txtDescription)
        Me.GroupBox1.Controls.Add(Qty_on_handLabel)
        Me.GroupBox1.Controls.Add(Me.txtOnHand)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 132)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Part"
        '
        'cmbLineCode
        '
        Me.cmbLineCode.DataSource = Me.Line_codesBindingSource
        Me.cmbLineCode.DisplayMember = "line_code"
        Me.cmbLineCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineCode.FormattingEnabled = True
        Me.cmbLineCode.Location = New System.Drawing.Point(110, 19)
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
        Me.txtPartNumber.Location = New System.Drawing.Point(110, 46)
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.Size = New System.Drawing.Size(180, 20)
        Me.txtPartNumber.TabIndex = 3
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(305, 44)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.TabIndex = 4
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(110, 73)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(270, 20)
        Me.txtDescription.TabIndex = 6
        Me.txtDescription.TabStop = False
        '
        'txtOnHand
        '
        Me.txtOnHand.Location = New System.Drawing.Point(110, 100)
        Me.txtOnHand.Name = "txtOnHand"
        Me.txtOnHand.ReadOnly = True
        Me.txtOnHand.Size = New System.Drawing.Size(80, 20)
        Me.txtOnHand.TabIndex = 8
        Me.txtOnHand.TabStop = False
        Me.txtOnHand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbCount)
        Me.GroupBox2.Controls.Add(Me.rbChange)
        Me.GroupBox2.Controls.Add(Me.txtQuantity)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 76)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Adjustment"
        '
        'rbCount
        '
        Me.rbCount.AutoSize = True
        Me.rbCount.Checked = True
        Me.rbCount.Location = New System.Drawing.Point(17, 20)
        Me.rbCount.Name = "rbCount"
        Me.rbCount.Size = New System.Drawing.Size(108, 17)
        Me.rbCount.TabIndex = 0
        Me.rbCount.TabStop = True
        Me.rbCount.Text = "Counted Quantity"
        Me.rbCount.UseVisualStyleBackColor = True
        '
        'rbChange
        '
        Me.rbChange.AutoSize = True
        Me.rbChange.Location = New System.Drawing.Point(17, 43)
        Me.rbChange.Name = "rbChange"
        Me.rbChange.Size = New System.Drawing.Size(138, 17)
        Me.rbChange.TabIndex = 1
        Me.rbChange.Text = "Add or Subtract (+ / -)"
        Me.rbChange.UseVisualStyleBackColor = True
        '
        'txtQuantity
        '
        Me.txtQuantity.Location = New System.Drawing.Point(200, 30)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(80, 20)
        Me.txtQuantity.TabIndex = 2
        Me.txtQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAdjust
        '
        Me.btnAdjust.Location = New System.Drawing.Point(337, 235)
        Me.btnAdjust.Name = "btnAdjust"
        Me.btnAdjust.Size = New System.Drawing.Size(75, 23)
        Me.btnAdjust.TabIndex = 2
        Me.btnAdjust.Text = "Adjust"
        Me.btnAdjust.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(256, 235)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Line_codesTableAdapter
        '
        Me.Line_codesTableAdapter.ClearBeforeFill = True
        '
        'frmAdjustment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(424, 270)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAdjust)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmAdjustment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Adjustment"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLineCode As System.Windows.Forms.ComboBox
    Friend WithEvents Line_codesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents txtPartNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtOnHand As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbCount As System.Windows.Forms.RadioButton
    Friend WithEvents rbChange As System.Windows.Forms.RadioButton
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents btnAdjust As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Line_codesTableAdapter As BRALENO.dsListsTableAdapters.line_codesTableAdapter
End Class
