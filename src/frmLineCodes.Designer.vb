<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLineCodes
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
        Dim Line_codeLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Level_a_discountLabel As System.Windows.Forms.Label
        Dim Level_b_discountLabel As System.Windows.Forms.Label
        Dim Level_c_discountLabel As System.Windows.Forms.Label
        Dim Level_d_discountLabel As System.Windows.Forms.Label
        Dim Level_e_discountLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLineCodes))
        Me.Line_codesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.Line_codesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists
        Me.tscmbLineCodes = New System.Windows.Forms.ToolStripComboBox
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Line_codesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Line_codeTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.btnDone = New System.Windows.Forms.Button
        Me.Level_a_discountTextBox = New System.Windows.Forms.TextBox
        Me.Level_b_discountTextBox = New System.Windows.Forms.TextBox
        Me.Level_c_discountTextBox = New System.Windows.Forms.TextBox
        Me.Level_d_discountTextBox = New System.Windows.Forms.TextBox
        Me.Level_e_discountTextBox = New System.Windows.Forms.TextBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.lblCharge1 = New System.Windows.Forms.Label
        Me.lblCharge2 = New System.Windows.Forms.Label
        Me.Charge_1TextBox = New System.Windows.Forms.TextBox
        Me.Charge_2TextBox = New System.Windows.Forms.TextBox
        Me.Line_codesTableAdapter = New BRALENO.dsListsTableAdapters.line_codesTableAdapter
        Line_codeLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Level_a_discountLabel = New System.Windows.Forms.Label
        Level_b_discountLabel = New System.Windows.Forms.Label
        Level_c_discountLabel = New System.Windows.Forms.Label
        Level_d_discountLabel = New System.Windows.Forms.Label
        Level_e_discountLabel = New System.Windows.Forms.Label
        CType(Me.Line_codesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Line_codesBindingNavigator.SuspendLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Line_codeLabel
        '
        Line_codeLabel.AutoSize = True
        Line_codeLabel.Location = New System.Drawing.Point(12, 38)
        Line_codeLabel.Name = "Line_codeLabel"
        Line_codeLabel.Size = New System.Drawing.Size(55, 13)
        Line_codeLabel.TabIndex = 1
        Line_codeLabel.Text = "Line Code"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(12, 64)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(60, 13)
        DescriptionLabel.TabIndex = 3
        DescriptionLabel.Text = "Description"
        '
        'Level_a_discountLabel
        '
        Level_a_discountLabel.AutoSize = True
        Level_a_discountLabel.Location = New System.Drawing.Point(12, 90)
        Level_a_discountLabel.Name = "Level_a_discountLabel"
        Level_a_discountLabel.Size = New System.Drawing.Size(88, 13)
        Level_a_discountLabel.TabIndex = 28
        Level_a_discountLabel.Text = "Level A Discount"
        '
        'Level_b_discountLabel
        '
        Level_b_discountLabel.AutoSize = True
        Level_b_discountLabel.Location = New System.Drawing.Point(12, 116)
        Level_b_discountLabel.Name = "Level_b_discountLabel"
        Level_b_discountLabel.Size = New System.Drawing.Size(88, 13)
        Level_b_discountLabel.TabIndex = 29
        Level_b_discountLabel.Text = "Level B Discount"
        '
        'Level_c_discountLabel
        '
        Level_c_discountLabel.AutoSize = True
        Level_c_discountLabel.Location = New System.Drawing.Point(12, 142)
        Level_c_discountLabel.Name = "Level_c_discountLabel"
        Level_c_discountLabel.Size = New System.Drawing.Size(88, 13)
        Level_c_discountLabel.TabIndex = 30
        Level_c_discountLabel.Text = "Level C Discount"
        '
        'Level_d_discountLabel
        '
        Level_d_discountLabel.AutoSize = True
        Level_d_discountLabel.Location = New System.Drawing.Point(12, 168)
        Level_d_discountLabel.Name = "Level_d_discountLabel"
        Level_d_discountLabel.Size = New System.Drawing.Size(89, 13)
        Level_d_discountLabel.TabIndex = 31
        Level_d_discountLabel.Text = "Level D Discount"
        '
        'Level_e_discountLabel
        '
        Level_e_discountLabel.AutoSize = True
        Level_e_discountLabel.Location = New System.Drawing.Point(13, 194)
        Level_e_discountLabel.Name = "Level_e_discountLabel"
        Level_e_discountLabel.Size = New System.Drawing.Size(88, 13)
        Level_e_discountLabel.TabIndex = 32
        Level_e_discountLabel.Text = "Level E Discount"
        '
        'Line_codesBindingNavigator
        '
        Me.Line_codesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Line_codesBindingNavigator.BindingSource = Me.Line_codesBindingSource
        Me.Line_codesBindingNavigator.CountItem = Nothing
        Me.Line_codesBindingNavigator.DeleteItem = Nothing
        Me.Line_codesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tscmbLineCodes, Me.BindingNavigatorSeparator, Me.BindingNavigatorAddNewItem, Me.Line_codesBindingNavigatorSaveItem})
        Me.Line_codesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Line_codesBindingNavigator.MoveFirstItem = Nothing
        Me.Line_codesBindingNavigator.MoveLastItem = Nothing
        Me.Line_codesBindingNavigator.MoveNextItem = Nothing
        Me.Line_codesBindingNavigator.MovePreviousItem = Nothing
        Me.Line_codesBindingNavigator.Name = "Line_codesBindingNavigator"
        Me.Line_codesBindingNavigator.PositionItem = Nothing
        Me.Line_codesBindingNavigator.Size = New System.Drawing.Size(440, 25)
        Me.Line_codesBindingNavigator.TabIndex = 0
        Me.Line_codesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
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
        'tscmbLineCodes
        '
        Me.tscmbLineCodes.Name = "tscmbLineCodes"
        Me.tscmbLineCodes.Size = New System.Drawing.Size(240, 25)
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Line_codesBindingNavigatorSaveItem
        '
        Me.Line_codesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Line_codesBindingNavigatorSaveItem.Image = CType(resources.GetObject("Line_codesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Line_codesBindingNavigatorSaveItem.Name = "Line_codesBindingNavigatorSaveItem"
        Me.Line_codesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Line_codesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Line_codeTextBox
        '
        Me.Line_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "line_code", True))
        Me.Line_codeTextBox.Location = New System.Drawing.Point(114, 35)
        Me.Line_codeTextBox.Name = "Line_codeTextBox"
        Me.Line_codeTextBox.Size = New System.Drawing.Size(158, 20)
        Me.Line_codeTextBox.TabIndex = 0
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(114, 61)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(291, 20)
        Me.DescriptionTextBox.TabIndex = 1
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(330, 189)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 23)
        Me.btnDone.TabIndex = 7
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'Level_a_discountTextBox
        '
        Me.Level_a_discountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "level_a_discount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "p"))
        Me.Level_a_discountTextBox.Location = New System.Drawing.Point(114, 87)
        Me.Level_a_discountTextBox.Name = "Level_a_discountTextBox"
        Me.Level_a_discountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Level_a_discountTextBox.TabIndex = 2
        '
        'Level_b_discountTextBox
        '
        Me.Level_b_discountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "level_b_discount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "p"))
        Me.Level_b_discountTextBox.Location = New System.Drawing.Point(114, 113)
        Me.Level_b_discountTextBox.Name = "Level_b_discountTextBox"
        Me.Level_b_discountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Level_b_discountTextBox.TabIndex = 3
        '
        'Level_c_discountTextBox
        '
        Me.Level_c_discountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "level_c_discount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "p"))
        Me.Level_c_discountTextBox.Location = New System.Drawing.Point(114, 139)
        Me.Level_c_discountTextBox.Name = "Level_c_discountTextBox"
        Me.Level_c_discountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Level_c_discountTextBox.TabIndex = 4
        '
        'Level_d_discountTextBox
        '
        Me.Level_d_discountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "level_d_discount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "p"))
        Me.Level_d_discountTextBox.Location = New System.Drawing.Point(114, 165)
        Me.Level_d_discountTextBox.Name = "Level_d_discountTextBox"
        Me.Level_d_discountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Level_d_discountTextBox.TabIndex = 5
        '
        'Level_e_discountTextBox
        '
        Me.Level_e_discountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "level_e_discount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "p"))
        Me.Level_e_discountTextBox.Location = New System.Drawing.Point(114, 191)
        Me.Level_e_discountTextBox.Name = "Level_e_discountTextBox"
        Me.Level_e_discountTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Level_e_discountTextBox.TabIndex = 6
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(304, 35)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(45, 20)
        Me.IDTextBox.TabIndex = 34
        Me.IDTextBox.Visible = False
        '
        'lblCharge1
        '
        Me.lblCharge1.AutoSize = True
        Me.lblCharge1.Location = New System.Drawing.Point(210, 90)
        Me.lblCharge1.Name = "lblCharge1"
        Me.lblCharge1.Size = New System.Drawing.Size(0, 13)
        Me.lblCharge1.TabIndex = 39
        '
        'lblCharge2
        '
        Me.lblCharge2.AutoSize = True
        Me.lblCharge2.Location = New System.Drawing.Point(210, 116)
        Me.lblCharge2.Name = "lblCharge2"
        Me.lblCharge2.Size = New System.Drawing.Size(0, 13)
        Me.lblCharge2.TabIndex = 40
        '
        'Charge_1TextBox
        '
        Me.Charge_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "charge_1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "p"))
        Me.Charge_1TextBox.Location = New System.Drawing.Point(305, 87)
        Me.Charge_1TextBox.Name = "Charge_1TextBox"
        Me.Charge_1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Charge_1TextBox.TabIndex = 41
        Me.Charge_1TextBox.Visible = False
        '
        'Charge_2TextBox
        '
        Me.Charge_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Line_codesBindingSource, "charge_2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "p"))
        Me.Charge_2TextBox.Location = New System.Drawing.Point(305, 113)
        Me.Charge_2TextBox.Name = "Charge_2TextBox"
        Me.Charge_2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Charge_2TextBox.TabIndex = 42
        Me.Charge_2TextBox.Visible = False
        '
        'Line_codesTableAdapter
        '
        Me.Line_codesTableAdapter.ClearBeforeFill = True
        '
        'frmLineCodes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 232)
        Me.Controls.Add(Me.Charge_2TextBox)
        Me.Controls.Add(Me.Charge_1TextBox)
        Me.Controls.Add(Me.lblCharge2)
        Me.Controls.Add(Me.lblCharge1)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Level_e_discountLabel)
        Me.Controls.Add(Me.Level_e_discountTextBox)
        Me.Controls.Add(Level_d_discountLabel)
        Me.Controls.Add(Me.Level_d_discountTextBox)
        Me.Controls.Add(Level_c_discountLabel)
        Me.Controls.Add(Me.Level_c_discountTextBox)
        Me.Controls.Add(Level_b_discountLabel)
        Me.Controls.Add(Me.Level_b_discountTextBox)
        Me.Controls.Add(Level_a_discountLabel)
        Me.Controls.Add(Me.Level_a_discountTextBox)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Line_codeLabel)
        Me.Controls.Add(Me.Line_codeTextBox)
        Me.Controls.Add(Me.Line_codesBindingNavigator)
        Me.Name = "frmLineCodes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maintain Line Codes"
        CType(Me.Line_codesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Line_codesBindingNavigator.ResumeLayout(False)
        Me.Line_codesBindingNavigator.PerformLayout()
        CType(Me.Line_codesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents Line_codesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Line_codesTableAdapter As BRALENO.dsListsTableAdapters.line_codesTableAdapter
    Friend WithEvents Line_codesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Line_codesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Line_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents Level_a_discountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_b_discountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_c_discountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_d_discountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_e_discountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblCharge1 As System.Windows.Forms.Label
    Friend WithEvents lblCharge2 As System.Windows.Forms.Label
    Friend WithEvents Charge_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Charge_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tscmbLineCodes As System.Windows.Forms.ToolStripComboBox

End Class
