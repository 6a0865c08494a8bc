<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPercentPriceLevels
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
        Dim Level_1Label As System.Windows.Forms.Label
        Dim Level_2Label As System.Windows.Forms.Label
        Dim Level_3Label As System.Windows.Forms.Label
        Dim Level_4Label As System.Windows.Forms.Label
        Dim Level_5Label As System.Windows.Forms.Label
        Me.Level_1TextBox = New System.Windows.Forms.TextBox
        Me.Level_2TextBox = New System.Windows.Forms.TextBox
        Me.Level_3TextBox = New System.Windows.Forms.TextBox
        Me.Level_4TextBox = New System.Windows.Forms.TextBox
        Me.Level_5TextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Percent_price_levelsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists
        Me.Percent_price_levelsTableAdapter = New BRALENO.dsListsTableAdapters.percent_price_levelsTableAdapter
        Level_1Label = New System.Windows.Forms.Label
        Level_2Label = New System.Windows.Forms.Label
        Level_3Label = New System.Windows.Forms.Label
        Level_4Label = New System.Windows.Forms.Label
        Level_5Label = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.Percent_price_levelsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Level_1Label
        '
        Level_1Label.AutoSize = True
        Level_1Label.Location = New System.Drawing.Point(15, 26)
        Level_1Label.Name = "Level_1Label"
        Level_1Label.Size = New System.Drawing.Size(87, 13)
        Level_1Label.TabIndex = 1
        Level_1Label.Text = "Level 1 Discount"
        '
        'Level_2Label
        '
        Level_2Label.AutoSize = True
        Level_2Label.Location = New System.Drawing.Point(15, 52)
        Level_2Label.Name = "Level_2Label"
        Level_2Label.Size = New System.Drawing.Size(87, 13)
        Level_2Label.TabIndex = 3
        Level_2Label.Text = "Level 2 Discount"
        '
        'Level_3Label
        '
        Level_3Label.AutoSize = True
        Level_3Label.Location = New System.Drawing.Point(15, 78)
        Level_3Label.Name = "Level_3Label"
        Level_3Label.Size = New System.Drawing.Size(87, 13)
        Level_3Label.TabIndex = 5
        Level_3Label.Text = "Level 3 Discount"
        '
        'Level_4Label
        '
        Level_4Label.AutoSize = True
        Level_4Label.Location = New System.Drawing.Point(249, 26)
        Level_4Label.Name = "Level_4Label"
        Level_4Label.Size = New System.Drawing.Size(87, 13)
        Level_4Label.TabIndex = 7
        Level_4Label.Text = "Level 4 Discount"
        '
        'Level_5Label
        '
        Level_5Label.AutoSize = True
        Level_5Label.Location = New System.Drawing.Point(249, 52)
        Level_5Label.Name = "Level_5Label"
        Level_5Label.Size = New System.Drawing.Size(87, 13)
        Level_5Label.TabIndex = 9
        Level_5Label.Text = "Level 5 Discount"
        '
        'Level_1TextBox
        '
        Me.Level_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Percent_price_levelsBindingSource, "level_1", True))
        Me.Level_1TextBox.Location = New System.Drawing.Point(108, 23)
        Me.Level_1TextBox.Name = "Level_1TextBox"
        Me.Level_1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Level_1TextBox.TabIndex = 2
        '
        'Level_2TextBox
        '
        Me.Level_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Percent_price_levelsBindingSource, "level_2", True))
        Me.Level_2TextBox.Location = New System.Drawing.Point(108, 49)
        Me.Level_2TextBox.Name = "Level_2TextBox"
        Me.Level_2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Level_2TextBox.TabIndex = 4
        '
        'Level_3TextBox
        '
        Me.Level_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Percent_price_levelsBindingSource, "level_3", True))
        Me.Level_3TextBox.Location = New System.Drawing.Point(108, 75)
        Me.Level_3TextBox.Name = "Level_3TextBox"
        Me.Level_3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Level_3TextBox.TabIndex = 6
        '
        'Level_4TextBox
        '
        Me.Level_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Percent_price_levelsBindingSource, "level_4", True))
        Me.Level_4TextBox.Location = New System.Drawing.Point(342, 23)
        Me.Level_4TextBox.Name = "Level_4TextBox"
        Me.Level_4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Level_4TextBox.TabIndex = 8
        '
        'Level_5TextBox
        '
        Me.Level_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Percent_price_levelsBindingSource, "level_5", True))
        Me.Level_5TextBox.Location = New System.Drawing.Point(342, 49)
        Me.Level_5TextBox.Name = "Level_5TextBox"
        Me.Level_5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Level_5TextBox.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Level_2TextBox)
        Me.GroupBox1.Controls.Add(Level_5Label)
        Me.GroupBox1.Controls.Add(Me.Level_1TextBox)
        Me.GroupBox1.Controls.Add(Me.Level_5TextBox)
        Me.GroupBox1.Controls.Add(Level_1Label)
        Me.GroupBox1.Controls.Add(Level_4Label)
        Me.GroupBox1.Controls.Add(Level_2Label)
        Me.GroupBox1.Controls.Add(Me.Level_4TextBox)
        Me.GroupBox1.Controls.Add(Me.Level_3TextBox)
        Me.GroupBox1.Controls.Add(Level_3Label)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(478, 108)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set Discount Percentages for Fixed Level Pricing"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(415, 126)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 12
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(334, 126)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Percent_price_levelsBindingSource
        '
        Me.Percent_price_levelsBindingSource.DataMember = "percent_price_levels"
        Me.Percent_price_levelsBindingSource.DataSource = Me.DsLists
        '
        'DsLists
        '
        Me.DsLists.DataSetName = "dsLists"
        Me.DsLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Percent_price_levelsTableAdapter
        '
        Me.Percent_price_levelsTableAdapter.ClearBeforeFill = True
        '
        'frmPercentPriceLevels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(505, 156)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmPercentPriceLevels"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maintain Fixed Percentage Price Levels"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Percent_price_levelsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents Percent_price_levelsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Percent_price_levelsTableAdapter As BRALENO.dsListsTableAdapters.percent_price_levelsTableAdapter
    Friend WithEvents Level_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Level_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
