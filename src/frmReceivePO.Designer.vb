<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceivePO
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnOpen = New System.Windows.Forms.Button
        Me.cmbPO = New System.Windows.Forms.ComboBox
        Me.PurchaseorderlistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPurchases = New BRALENO.dsPurchases
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.gridPO = New System.Windows.Forms.DataGridView
        Me.Purchase_order_listTableAdapter = New BRALENO.dsPurchasesTableAdapters.purchase_order_listTableAdapter
        Me.btnReceive = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.po_number = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.order_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vendor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.line_code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.part_number = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qty_ordered = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qty_received = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.unit_cost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoreCharge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1.SuspendLayout()
        CType(Me.PurchaseorderlistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPurchases, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gridPO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnOpen)
        Me.GroupBox1.Controls.Add(Me.cmbPO)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 52)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Purchase Order"
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(185, 18)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(117, 23)
        Me.btnOpen.TabIndex = 1
        Me.btnOpen.Text = "Get Order Details"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'cmbPO
        '
        Me.cmbPO.DataSource = Me.PurchaseorderlistBindingSource
        Me.cmbPO.DisplayMember = "po_number"
        Me.cmbPO.FormattingEnabled = True
        Me.cmbPO.Location = New System.Drawing.Point(7, 20)
        Me.cmbPO.Name = "cmbPO"
        Me.cmbPO.Size = New System.Drawing.Size(161, 21)
        Me.cmbPO.TabIndex = 0
        Me.cmbPO.ValueMember = "po_number"
        '
        'PurchaseorderlistBindingSource
        '
        Me.PurchaseorderlistBindingSource.DataMember = "purchase_order_list"
        Me.PurchaseorderlistBindingSource.DataSource = Me.DsPurchases
        '
        'DsPurchases
        '
        Me.DsPurchases.DataSetName = "dsPurchases"
        Me.DsPurchases.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.gridPO)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(818, 325)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Purchase Order Details"
        '
        'gridPO
        '
        Me.gridPO.AllowUserToAddRows = False
        Me.gridPO.AllowUserToResizeColumns = False
        Me.gridPO.AllowUserToResizeRows = False
        Me.gridPO.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.gridPO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridPO.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridPO.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.gridPO.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridPO.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.po_number, Me.order_date, Me.vendor, Me.line_code, Me.part_number, Me.description, Me.qty_ordered, Me.qty_received, Me.unit_cost, Me.CoreCharge})
        Me.gridPO.EnableHeadersVisualStyles = False
        Me.gridPO.Location = New System.Drawing.Point(7, 19)
        Me.gridPO.Name = "gridPO"
        Me.gridPO.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridPO.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.gridPO.RowHeadersWidth = 16
        Me.gridPO.Size = New System.Drawing.Size(797, 300)
        Me.gridPO.TabIndex = 5
        '
        'Purchase_order_listTableAdapter
        '
        Me.Purchase_order_listTableAdapter.ClearBeforeFill = True
        '
        'btnReceive
        '
        Me.btnReceive.Location = New System.Drawing.Point(755, 401)
        Me.btnReceive.Name = "btnReceive"
        Me.btnReceive.Size = New System.Drawing.Size(75, 23)
        Me.btnReceive.TabIndex = 3
        Me.btnReceive.Text = "Receive PO"
        Me.btnReceive.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(674, 401)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'po_number
        '
        Me.po_number.HeaderText = "PO Number"
        Me.po_number.Name = "po_number"
        Me.po_number.Visible = False
        '
        'order_date
        '
        Me.order_date.HeaderText = "Order Date"
        Me.order_date.Name = "order_date"
        Me.order_date.Visible = False
        '
        'vendor
        '
        Me.vendor.HeaderText = "Vendor"
        Me.vendor.Name = "vendor"
        Me.vendor.Visible = False
        '
        'line_code
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.line_code.DefaultCellStyle = DataGridViewCellStyle2
        Me.line_code.HeaderText = "Line Code"
        Me.line_code.Name = "line_code"
        Me.line_code.ReadOnly = True
        '
        'part_number
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.part_number.DefaultCellStyle = DataGridViewCellStyle3
        Me.part_number.HeaderText = "Product Code"
        Me.part_number.Name = "part_number"
        Me.part_number.ReadOnly = True
        Me.part_number.Width = 120
        '
        'description
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.description.DefaultCellStyle = DataGridViewCellStyle4
        Me.description.HeaderText = "Description"
        Me.description.Name = "description"
        Me.description.ReadOnly = True
        Me.description.Width = 200
        '
        'qty_ordered
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.qty_ordered.DefaultCellStyle = DataGridViewCellStyle6
        Me.qty_ordered.HeaderText = "Ordered"
        Me.qty_ordered.Name = "qty_ordered"
        Me.qty_ordered.ReadOnly = True
        Me.qty_ordered.Width = 70
        '
        'qty_received
        '
        Me.qty_received.HeaderText = "Received"
        Me.qty_received.Name = "qty_received"
        Me.qty_received.Width = 70
        '
        'unit_cost
        '
        DataGridViewCellStyle7.Format = "c2"
        Me.unit_cost.DefaultCellStyle = DataGridViewCellStyle7
        Me.unit_cost.HeaderText = "Unit Cost"
        Me.unit_cost.Name = "unit_cost"
        '
        'CoreCharge
        '
        DataGridViewCellStyle8.Format = "c2"
        Me.CoreCharge.DefaultCellStyle = DataGridViewCellStyle8
        Me.CoreCharge.HeaderText = "Core Charge"
        Me.CoreCharge.Name = "CoreCharge"
        '
        'frmReceivePO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(841, 431)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReceive)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmReceivePO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Receive Purchase Orders"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PurchaseorderlistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPurchases, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.gridPO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents cmbPO As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents gridPO As System.Windows.Forms.DataGridView
    Friend WithEvents DsPurchases As BRALENO.dsPurchases
    Friend WithEvents PurchaseorderlistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_order_listTableAdapter As BRALENO.dsPurchasesTableAdapters.purchase_order_listTableAdapter
    Friend WithEvents btnReceive As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents po_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vendor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents line_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents part_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_ordered As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty_received As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoreCharge As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
