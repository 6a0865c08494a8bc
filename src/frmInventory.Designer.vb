<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventory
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
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim VendorLabel As System.Windows.Forms.Label
        Dim Vendor_numberLabel As System.Windows.Forms.Label
        Dim Unit_costLabel As System.Windows.Forms.Label
        Dim Retail_priceLabel As System.Windows.Forms.Label
        Dim Core_chargeLabel As System.Windows.Forms.Label
        Dim Minimum_quantityLabel As System.Windows.Forms.Label
        Dim Absolute_minimumLabel As System.Windows.Forms.Label
        Dim Product_multipleLabel As System.Windows.Forms.Label
        Dim Reorder_qtyLabel As System.Windows.Forms.Label
        Dim Qty_on_handLabel As System.Windows.Forms.Label
        Dim Qty_on_holdLabel As System.Windows.Forms.Label
        Dim Qty_on_orderLabel As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbLineCode = New System.Windows.Forms.ComboBox()
        Me.txtPartNumber = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.Product_categoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbVendor = New System.Windows.Forms.ComboBox()
        Me.VendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtVendorNumber = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtUnitCost = New System.Windows.Forms.TextBox()
        Me.txtRetailPrice = New System.Windows.Forms.TextBox()
        Me.txtCoreCharge = New System.Windows.Forms.TextBox()
        Me.chkTaxable = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtMinimum = New System.Windows.Forms.TextBox()
        Me.txtAbsoluteMinimum = New System.Windows.Forms.TextBox()
        Me.txtMultiple = New System.Windows.Forms.TextBox()
        Me.txtReorderQty = New System.Windows.Forms.TextBox()
        Me.chkServicePart = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtOnHand = New System.Windows.Forms.TextBox()
        Me.txtOnHold = New System.Windows.Forms.TextBox()
        Me.txtOnOrder = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.gridPrices = New System.Windows.Forms.DataGridView()
        Me.colCategoryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnLookup = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.Product_categoriesTableAdapter = New BRALENO.dsListsTableAdapters.product_categoriesTableAdapter()
        Me.VendorsTableAdapter = New BRALENO.dsListsTableAdapters.vendorsTableAdapter()
        Line_codeLabel = New System.Windows.Forms.Label()
        Part_numberLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        CategoryLabel = New System.Windows.Forms.Label()
        VendorLabel = New System.Windows.Forms.Label()
        Vendor_numberLabel = New System.Windows.Forms.Label()
        Unit_costLabel = New System.Windows.Forms.Label()
        Retail_priceLabel = New System.Windows.Forms.Label()
        Core_chargeLabel = New System.Windows.Forms.Label()
        Minimum_quantityLabel = New System.Windows.Forms.Label()
        Absolute_minimumLabel = New System.Windows.Forms.Label()
        Product_multipleLabel = New System.Windows.Forms.Label()
        Reorder_qtyLabel = New System.Windows.Forms.Label()
        Qty_on_handLabel = New System.Windows.Forms.Label()
        Qty_on_holdLabel = New System.Windows.Forms.Label()
        Qty_on_orderLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Product_categoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.gridPrices, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DescriptionLabel.TabIndex = 4
        DescriptionLabel.Text = "Description"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(14, 103)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(49, 13)
        CategoryLabel.TabIndex = 6
        CategoryLabel.Text = "Category"
        '
        'VendorLabel
        '
        VendorLabel.AutoSize = True
        VendorLabel.Location = New System.Drawing.Point(14, 22)
        VendorLabel.Name = "VendorLabel"
        VendorLabel.Size = New System.Drawing.Size(87, 13)
        VendorLabel.TabIndex = 0
        VendorLabel.Text = "Preferred Vendor"
        '
        'Vendor_numberLabel
        '
        Vendor_numberLabel.AutoSize = True
        Vendor_numberLabel.Location = New System.Drawing.Point(320, 22)
        Vendor_numberLabel.Name = "Vendor_numberLabel"
        Vendor_numberLabel.Size = New System.Drawing.Size(79, 13)
        Vendor_numberLabel.TabIndex = 2
        Vendor_numberLabel.Text = "Vendor Part No"
        '
        'Unit_costLabel
        '
        Unit_costLabel.AutoSize = True
        Unit_costLabel.Location = New System.Drawing.Point(14, 22)
        Unit_costLabel.Name = "Unit_costLabel"
        Unit_costLabel.Size = New System.Drawing.Size(50, 13)
        Unit_costLabel.TabIndex = 0
        Unit_costLabel.Text = "Unit Cost"
        '
        'Retail_priceLabel
        '
        Retail_priceLabel.AutoSize = True
        Retail_priceLabel.Location = New System.Drawing.Point(14, 49)
        Retail_priceLabel.Name = "Retail_priceLabel"
        Retail_priceLabel.Size = New System.Drawing.Size(61, 13)
        Retail_priceLabel.TabIndex = 2
        Retail_priceLabel.Text = "Retail Price"
        '
        'Core_chargeLabel
        '
        Core_chargeLabel.AutoSize = True
        Core_chargeLabel.Location = New System.Drawing.Point(14, 76)
        Core_chargeLabel.Name = "Core_chargeLabel"
        Core_chargeLabel.Size = New System.Drawing.Size(66, 13)
        Core_chargeLabel.TabIndex = 4
        Core_chargeLabel.Text = "Core Charge"
        '
        'Minimum_quantityLabel
        '
        Minimum_quantityLabel.AutoSize = True
        Minimum_quantityLabel.Location = New System.Drawing.Point(14, 22)
        Minimum_quantityLabel.Name = "Minimum_quantityLabel"
        Minimum_quantityLabel.Size = New System.Drawing.Size(48, 13)
        Minimum_quantityLabel.TabIndex = 0
        Minimum_quantityLabel.Text = "Minimum"
        '
        'Absolute_minimumLabel
        '
        Absolute_minimumLabel.AutoSize = True
        Absolute_minimumLabel.Location = New System.Drawing.Point(14, 49)
        Absolute_minimumLabel.Name = "Absolute_minimumLabel"
        Absolute_minimumLabel.Size = New System.Drawing.Size(92, 13)
        Absolute_minimumLabel.TabIndex = 2
        Absolute_minimumLabel.Text = "Absolute Minimum"
        '
        'Product_multipleLabel
        '
        Product_multipleLabel.AutoSize = True
        Product_multipleLabel.Location = New System.Drawing.Point(14, 76)
        Product_multipleLabel.Name = "Product_multipleLabel"
        Product_multipleLabel.Size = New System.Drawing.Size(46, 13)
        Product_multipleLabel.TabIndex = 4
        Product_multipleLabel.Text = "Multiple"
        '
        'Reorder_qtyLabel
        '
        Reorder_qtyLabel.AutoSize = True
        Reorder_qtyLabel.Location = New System.Drawing.Point(14, 103)
        Reorder_qtyLabel.Name = "Reorder_qtyLabel"
        Reorder_qtyLabel.Size = New System.Drawing.Size(92, 13)
        Reorder_qtyLabel.TabIndex = 6
        Reorder_qtyLabel.Text = "Re-Order Quantity"
        '
        'Qty_on_handLabel
        '
        Qty_on_handLabel.AutoSize = True
        Qty_on_handLabel.Location = New System.Drawing.Point(14, 22)
        Qty_on_handLabel.Name = "Qty_on_handLabel"
        Qty_on_handLabel.Size = New System.Drawing.Size(51, 13)
        Qty_on_handLabel.TabIndex = 0
        Qty_on_handLabel.Text = "On Hand"
        '
        'Qty_on_holdLabel
        '
        Qty_on_holdLabel.AutoSize = True
        Qty_on_holdLabel.Location = New System.Drawing.Point(14, 49)
        Qty_on_holdLabel.Name = "Qty_on_holdLabel"
        Qty_on_holdLabel.Size = New System.Drawing.Size(48, 13)
        Qty_on_holdLabel.TabIndex = 2
        Qty_on_holdLabel.Text = "On Hold"
        '
        'Qty_on_orderLabel
        '
        Qty_on_orderLabel.AutoSize = True
        Qty_on_orderLabel.Location = New System.Drawing.Point(14, 76)
        Qty_on_orderLabel.Name = "Qty_on_orderLabel"
        Qty_on_orderLabel.Size = New System.Drawing.Size(50, 13)
        Qty_on_orderLabel.TabIndex = 4
        Qty_on_orderLabel.Text = "On Order"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Line_codeLabel)
        Me.GroupBox1.Controls.Add(Me.cmbLineCode)
        Me.GroupBox1.Controls.Add(Part_numberLabel)
        Me.GroupBox1.Controls.Add(Me.txtPartNumber)
        Me.GroupBox1.Controls.Add(DescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.txtDescription)
        Me.GroupBox1.Controls.Add(CategoryLabel)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 132)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Part"
        '
        'cmbLineCode
        '
        Me.cmbLineCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineCode.Enabled = False
        Me.cmbLineCode.FormattingEnabled = True
        Me.cmbLineCode.Location = New System.Drawing.Point(120, 19)
        Me.cmbLineCode.Name = "cmbLineCode"
        Me.cmbLineCode.Size = New System.Drawing.Size(250, 21)
        Me.cmbLineCode.TabIndex = 1
        '
        'txtPartNumber
        '
        Me.txtPartNumber.Enabled = False
        Me.txtPartNumber.Location = New System.Drawing.Point(120, 46)
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.Size = New System.Drawing.Size(180, 20)
        Me.txtPartNumber.TabIndex = 3
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(120, 73)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(420, 20)
        Me.txtDescription.TabIndex = 5
        '
        'cmbCategory
        '
        Me.cmbCategory.DataSource = Me.Product_categoriesBindingSource
        Me.cmbCategory.DisplayMember = "description"
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(120, 100)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(250, 21)
        Me.cmbCategory.TabIndex = 7
        Me.cmbCategory.ValueMember = "ID"
        '
        'Product_categoriesBindingSource
        '
        Me.Product_categoriesBindingSource.DataMember = "product_categories"
        Me.Product_categoriesBindingSource.DataSource = Me.DsLists
        '
        'DsLists
        '
        Me.DsLists.DataSetName = "dsLists"
        Me.DsLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(VendorLabel)
        Me.GroupBox2.Controls.Add(Me.cmbVendor)
        Me.GroupBox2.Controls.Add(Vendor_numberLabel)
        Me.GroupBox2.Controls.Add(Me.txtVendorNumber)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 52)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vendor"
        '
        'cmbVendor
        '
        Me.cmbVendor.DataSource = Me.VendorsBindingSource
        Me.cmbVendor.DisplayMember = "name"
        Me.cmbVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVendor.FormattingEnabled = True
        Me.cmbVendor.Location = New System.Drawing.Point(120, 19)
        Me.cmbVendor.Name = "cmbVendor"
        Me.cmbVendor.Size = New System.Drawing.Size(190, 21)
        Me.cmbVendor.TabIndex = 1
        Me.cmbVendor.ValueMember = "ID"
        '
        'VendorsBindingSource
        '
        Me.VendorsBindingSource.DataMember = "vendors"
        Me.VendorsBindingSource.DataSource = Me.DsLists
        '
        'txtVendorNumber
        '
        Me.txtVendorNumber.Location = New System.Drawing.Point(410, 19)
        Me.txtVendorNumber.Name = "txtVendorNumber"
        Me.txtVendorNumber.Size = New System.Drawing.Size(130, 20)
        Me.txtVendorNumber.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Unit_costLabel)
        Me.GroupBox3.Controls.Add(Me.txtUnitCost)
        Me.GroupBox3.Controls.Add(Retail_priceLabel)
        Me.GroupBox3.Controls.Add(Me.txtRetailPrice)
        Me.GroupBox3.Controls.Add(Core_chargeLabel)
        Me.GroupBox3.Controls.Add(Me.txtCoreCharge)
        Me.GroupBox3.Controls.Add(Me.chkTaxable)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 208)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(275, 132)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pricing"
        '
        'txtUnitCost
        '
        Me.txtUnitCost.Location = New System.Drawing.Point(120, 19)
        Me.txtUnitCost.Name = "txtUnitCost"
        Me.txtUnitCost.Size = New System.Drawing.Size(100, 20)
        Me.txtUnitCost.TabIndex = 1
        Me.txtUnitCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRetailPrice
        '
        Me.txtRetailPrice.Location = New System.Drawing.Point(120, 46)
        Me.txtRetailPrice.Name = "txtRetailPrice"
        Me.txtRetailPrice.Size = New System.Drawing.Size(100, 20)
        Me.txtRetailPrice.TabIndex = 3
        Me.txtRetailPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoreCharge
        '
        Me.txtCoreCharge.Location = New System.Drawing.Point(120, 73)
        Me.txtCoreCharge.Name = "txtCoreCharge"
        Me.txtCoreCharge.Size = New System.Drawing.Size(100, 20)
        Me.txtCoreCharge.TabIndex = 5
        Me.txtCoreCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkTaxable
        '
        Me.chkTaxable.AutoSize = True
        Me.chkTaxable.Location = New System.Drawing.Point(120, 100)
        Me.chkTaxable.Name = "chkTaxable"
        Me.chkTaxable.Size = New System.Drawing.Size(64, 17)
        Me.chkTaxable.TabIndex = 6
        Me.chkTaxable.Text = "Taxable"
        Me.chkTaxable.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Minimum_quantityLabel)
        Me.GroupBox4.Controls.Add(Me.txtMinimum)
        Me.GroupBox4.Controls.Add(Absolute_minimumLabel)
        Me.GroupBox4.Controls.Add(Me.txtAbsoluteMinimum)
        Me.GroupBox4.Controls.Add(Product_multipleLabel)
        Me.GroupBox4.Controls.Add(Me.txtMultiple)
        Me.GroupBox4.Controls.Add(Reorder_qtyLabel)
        Me.GroupBox4.Controls.Add(Me.txtReorderQty)
        Me.GroupBox4.Controls.Add(Me.chkServicePart)
        Me.GroupBox4.Location = New System.Drawing.Point(297, 208)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(275, 154)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Stocking"
        '
        'txtMinimum
        '
        Me.txtMinimum.Location = New System.Drawing.Point(130, 19)
        Me.txtMinimum.Name = "txtMinimum"
        Me.txtMinimum.Size = New System.Drawing.Size(80, 20)
        Me.txtMinimum.TabIndex = 1
        Me.txtMinimum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbsoluteMinimum
        '
        Me.txtAbsoluteMinimum.Location = New System.Drawing.Point(130, 46)
        Me.txtAbsoluteMinimum.Name = "txtAbsoluteMinimum"
        Me.txtAbsoluteMinimum.Size = New System.Drawing.Size(80, 20)
        Me.txtAbsoluteMinimum.TabIndex = 3
        Me.txtAbsoluteMinimum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMultiple
        '
        Me.txtMultiple.Location = New System.Drawing.Point(130, 73)
        Me.txtMultiple.Name = "txtMultiple"
        Me.txtMultiple.Size = New System.Drawing.Size(80, 20)
        Me.txtMultiple.TabIndex = 5
        Me.txtMultiple.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtReorderQty
        '
        Me.txtReorderQty.Location = New System.Drawing.Point(130, 100)
        Me.txtReorderQty.Name = "txtReorderQty"
        Me.txtReorderQty.Size = New System.Drawing.Size(80, 20)
        Me.txtReorderQty.TabIndex = 7
        Me.txtReorderQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkServicePart
        '
        Me.chkServicePart.AutoSize = True
        Me.chkServicePart.Location = New System.Drawing.Point(130, 127)
        Me.chkServicePart.Name = "chkServicePart"
        Me.chkServicePart.Size = New System.Drawing.Size(83, 17)
        Me.chkServicePart.TabIndex = 8
        Me.chkServicePart.Text = "Service Part"
        Me.chkServicePart.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Qty_on_handLabel)
        Me.GroupBox5.Controls.Add(Me.txtOnHand)
        Me.GroupBox5.Controls.Add(Qty_on_holdLabel)
        Me.GroupBox5.Controls.Add(Me.txtOnHold)
        Me.GroupBox5.Controls.Add(Qty_on_orderLabel)
        Me.GroupBox5.Controls.Add(Me.txtOnOrder)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 346)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(275, 108)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Quantities"
        '
        'txtOnHand
        '
        Me.txtOnHand.Enabled = False
        Me.txtOnHand.Location = New System.Drawing.Point(120, 19)
        Me.txtOnHand.Name = "txtOnHand"
        Me.txtOnHand.Size = New System.Drawing.Size(80, 20)
        Me.txtOnHand.TabIndex = 1
        Me.txtOnHand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOnHold
        '
        Me.txtOnHold.Location = New System.Drawing.Point(120, 46)
        Me.txtOnHold.Name = "txtOnHold"
        Me.txtOnHold.ReadOnly = True
        Me.txtOnHold.Size = New System.Drawing.Size(80, 20)
        Me.txtOnHold.TabIndex = 3
        Me.txtOnHold.TabStop = False
        Me.txtOnHold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOnOrder
        '
        Me.txtOnOrder.Location = New System.Drawing.Point(120, 73)
        Me.txtOnOrder.Name = "txtOnOrder"
        Me.txtOnOrder.ReadOnly = True
        Me.txtOnOrder.Size = New System.Drawing.Size(80, 20)
        Me.txtOnOrder.TabIndex = 5
        Me.txtOnOrder.TabStop = False
        Me.txtOnOrder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.gridPrices)
        Me.GroupBox6.Location = New System.Drawing.Point(297, 368)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(275, 120)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Special Prices by Price Level"
        '
        'gridPrices
        '
        Me.gridPrices.AllowUserToAddRows = False
        Me.gridPrices.AllowUserToDeleteRows = False
        Me.gridPrices.BackgroundColor = System.Drawing.Color.White
        Me.gridPrices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridPrices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCategoryID, Me.colCategory, Me.colPrice})
        Me.gridPrices.Location = New System.Drawing.Point(6, 19)
        Me.gridPrices.Name = "gridPrices"
        Me.gridPrices.RowHeadersVisible = False
        Me.gridPrices.Size = New System.Drawing.Size(263, 95)
        Me.gridPrices.TabIndex = 0
        '
        'colCategoryID
        '
        Me.colCategoryID.HeaderText = "ID"
        Me.colCategoryID.Name = "colCategoryID"
        Me.colCategoryID.Visible = False
        '
        'colCategory
        '
        Me.colCategory.HeaderText = "Price Level"
        Me.colCategory.Name = "colCategory"
        Me.colCategory.ReadOnly = True
        Me.colCategory.Width = 150
        '
        'colPrice
        '
        Me.colPrice.HeaderText = "Price"
        Me.colPrice.Name = "colPrice"
        Me.colPrice.Width = 90
        '
        'btnLookup
        '
        Me.btnLookup.Location = New System.Drawing.Point(12, 500)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(75, 23)
        Me.btnLookup.TabIndex = 6
        Me.btnLookup.Text = "Find"
        Me.btnLookup.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(93, 500)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "Add New"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(174, 500)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(255, 500)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 9
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(497, 500)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 23)
        Me.btnDone.TabIndex = 10
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'Product_categoriesTableAdapter
        '
        Me.Product_categoriesTableAdapter.ClearBeforeFill = True
        '
        'VendorsTableAdapter
        '
        Me.VendorsTableAdapter.ClearBeforeFill = True
        '
        'frmInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(584, 535)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnLookup)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maintain Inventory"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Product_categoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.gridPrices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLineCode As System.Windows.Forms.ComboBox
    Friend WithEvents txtPartNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Product_categoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbVendor As System.Windows.Forms.ComboBox
    Friend WithEvents VendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtVendorNumber As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtUnitCost As System.Windows.Forms.TextBox
    Friend WithEvents txtRetailPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtCoreCharge As System.Windows.Forms.TextBox
    Friend WithEvents chkTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMinimum As System.Windows.Forms.TextBox
    Friend WithEvents txtAbsoluteMinimum As System.Windows.Forms.TextBox
    Friend WithEvents txtMultiple As System.Windows.Forms.TextBox
    Friend WithEvents txtReorderQty As System.Windows.Forms.TextBox
    Friend WithEvents chkServicePart As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtOnHand As System.Windows.Forms.TextBox
    Friend WithEvents txtOnHold As System.Windows.Forms.TextBox
    Friend WithEvents txtOnOrder As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents gridPrices As System.Windows.Forms.DataGridView
    Friend WithEvents colCategoryID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCategory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnLookup As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents Product_categoriesTableAdapter As BRALENO.dsListsTableAdapters.product_categoriesTableAdapter
    Friend WithEvents VendorsTableAdapter As BRALENO.dsListsTableAdapters.vendorsTableAdapter
End Class
