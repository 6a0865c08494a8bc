Partial Class frmSales
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grpSales = New System.Windows.Forms.GroupBox()
        Me.grpSelect = New System.Windows.Forms.GroupBox()
        Me.numPrint = New System.Windows.Forms.NumericUpDown()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtAmount2 = New System.Windows.Forms.TextBox()
        Me.cmbPaymentType2 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAmount1 = New System.Windows.Forms.TextBox()
        Me.cmbPaymentType1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTot = New System.Windows.Forms.TextBox()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSub = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtOrderNote = New System.Windows.Forms.TextBox()
        Me.txtLostSale = New System.Windows.Forms.Button()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.grpOrderGrid = New System.Windows.Forms.GroupBox()
        Me.gridOrder = New System.Windows.Forms.DataGridView()
        Me.grpOrderDetails = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbTransType = New System.Windows.Forms.ComboBox()
        Me.txtCore = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCost = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblSpecial = New System.Windows.Forms.Label()
        Me.btnLookup = New System.Windows.Forms.Button()
        Me.txtOnOrder = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtOnHold = New System.Windows.Forms.TextBox()
        Me.txtOnHand = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnAddtoOrder = New System.Windows.Forms.Button()
        Me.txtSellPrice = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRetailPrice = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbPartNumber = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbLineCode = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.dtOrderDate = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtPO = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtSalesperson = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtCustomerPostalCode = New System.Windows.Forms.TextBox()
        Me.txtCustomerPhone = New System.Windows.Forms.TextBox()
        Me.txtCustomerProvince = New System.Windows.Forms.TextBox()
        Me.txtCustomerCity = New System.Windows.Forms.TextBox()
        Me.txtCustomerAddress = New System.Windows.Forms.TextBox()
        Me.cmbCustomer = New System.Windows.Forms.ComboBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.SalespeopleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInventory = New BRALENO.dsInventory()
        Me.LinecodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New BRALENO.dsListsTableAdapters.customersTableAdapter()
        Me.SalespeopleTableAdapter = New BRALENO.dsListsTableAdapters.salespeopleTableAdapter()
        Me.Line_codesTableAdapter = New BRALENO.dsListsTableAdapters.line_codesTableAdapter()
        Me.InventoryTableAdapter = New BRALENO.dsInventoryTableAdapters.inventoryTableAdapter()
        Me.crInvoice = New crInvoice()
        Me.line_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.part_number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.retail_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selling_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.core = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.trans_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.taxable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpSales.SuspendLayout()
        Me.grpSelect.SuspendLayout()
        CType(Me.numPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpOrderGrid.SuspendLayout()
        CType(Me.gridOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOrderDetails.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalespeopleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinecodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSales
        '
        Me.grpSales.Controls.Add(Me.grpSelect)
        Me.grpSales.Controls.Add(Me.GroupBox6)
        Me.grpSales.Controls.Add(Me.Label15)
        Me.grpSales.Controls.Add(Me.Label14)
        Me.grpSales.Controls.Add(Me.txtTot)
        Me.grpSales.Controls.Add(Me.txtTax)
        Me.grpSales.Controls.Add(Me.Label12)
        Me.grpSales.Controls.Add(Me.txtSub)
        Me.grpSales.Controls.Add(Me.GroupBox1)
        Me.grpSales.Controls.Add(Me.txtLostSale)
        Me.grpSales.Controls.Add(Me.btnOpen)
        Me.grpSales.Controls.Add(Me.btnSave)
        Me.grpSales.Controls.Add(Me.btnProcess)
        Me.grpSales.Controls.Add(Me.grpOrderGrid)
        Me.grpSales.Controls.Add(Me.grpOrderDetails)
        Me.grpSales.Controls.Add(Me.GroupBox5)
        Me.grpSales.Controls.Add(Me.GroupBox4)
        Me.grpSales.Controls.Add(Me.GroupBox3)
        Me.grpSales.Controls.Add(Me.GroupBox2)
        Me.grpSales.Location = New System.Drawing.Point(12, -1)
        Me.grpSales.Name = "grpSales"
        Me.grpSales.Size = New System.Drawing.Size(823, 619)
        Me.grpSales.TabIndex = 1
        Me.grpSales.TabStop = False
        Me.grpSales.Text = "Sales"
        '
        'grpSelect
        '
        Me.grpSelect.Controls.Add(Me.numPrint)
        Me.grpSelect.Controls.Add(Me.lblPrint)
        Me.grpSelect.Location = New System.Drawing.Point(6, 500)
        Me.grpSelect.Name = "grpSelect"
        Me.grpSelect.Size = New System.Drawing.Size(209, 44)
        Me.grpSelect.TabIndex = 18
        Me.grpSelect.TabStop = False
        '
        'numPrint
        '
        Me.numPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.numPrint.Location = New System.Drawing.Point(147, 14)
        Me.numPrint.Name = "numPrint"
        Me.numPrint.Size = New System.Drawing.Size(44, 20)
        Me.numPrint.TabIndex = 1
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.Location = New System.Drawing.Point(6, 16)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(135, 13)
        Me.lblPrint.TabIndex = 0
        Me.lblPrint.Text = "Number of Invoices to Print"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtAmount2)
        Me.GroupBox6.Controls.Add(Me.cmbPaymentType2)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.txtAmount1)
        Me.GroupBox6.Controls.Add(Me.cmbPaymentType1)
        Me.GroupBox6.Location = New System.Drawing.Point(302, 500)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(314, 100)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Payment Details"
        '
        'txtAmount2
        '
        Me.txtAmount2.Location = New System.Drawing.Point(204, 64)
        Me.txtAmount2.Name = "txtAmount2"
        Me.txtAmount2.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount2.TabIndex = 4
        Me.txtAmount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbPaymentType2
        '
        Me.cmbPaymentType2.FormattingEnabled = True
        Me.cmbPaymentType2.Items.AddRange(New Object() {"Cash", "Credit Card", "Debit Card", "Cheque", "Other"})
        Me.cmbPaymentType2.Location = New System.Drawing.Point(11, 64)
        Me.cmbPaymentType2.Name = "cmbPaymentType2"
        Me.cmbPaymentType2.Size = New System.Drawing.Size(178, 21)
        Me.cmbPaymentType2.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(201, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Amount"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Payment Type"
        '
        'txtAmount1
        '
        Me.txtAmount1.Location = New System.Drawing.Point(204, 33)
        Me.txtAmount1.Name = "txtAmount1"
        Me.txtAmount1.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount1.TabIndex = 2
        Me.txtAmount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbPaymentType1
        '
        Me.cmbPaymentType1.FormattingEnabled = True
        Me.cmbPaymentType1.Items.AddRange(New Object() {"Charge", "Cash", "Credit Card", "Debit Card", "Cheque", "Other"})
        Me.cmbPaymentType1.Location = New System.Drawing.Point(11, 33)
        Me.cmbPaymentType1.Name = "cmbPaymentType1"
        Me.cmbPaymentType1.Size = New System.Drawing.Size(178, 21)
        Me.cmbPaymentType1.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(651, 559)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Total"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(651, 533)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Tax"
        '
        'txtTot
        '
        Me.txtTot.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtTot.Location = New System.Drawing.Point(710, 556)
        Me.txtTot.Name = "txtTot"
        Me.txtTot.ReadOnly = True
        Me.txtTot.Size = New System.Drawing.Size(100, 20)
        Me.txtTot.TabIndex = 14
        Me.txtTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTax
        '
        Me.txtTax.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtTax.Location = New System.Drawing.Point(710, 530)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(100, 20)
        Me.txtTax.TabIndex = 13
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(651, 507)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Sub-Total"
        '
        'txtSub
        '
        Me.txtSub.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtSub.Location = New System.Drawing.Point(710, 504)
        Me.txtSub.Name = "txtSub"
        Me.txtSub.ReadOnly = True
        Me.txtSub.Size = New System.Drawing.Size(100, 20)
        Me.txtSub.TabIndex = 11
        Me.txtSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtOrderNote)
        Me.GroupBox1.Location = New System.Drawing.Point(264, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(257, 168)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Order Note"
        '
        'txtOrderNote
        '
        Me.txtOrderNote.Location = New System.Drawing.Point(7, 15)
        Me.txtOrderNote.Multiline = True
        Me.txtOrderNote.Name = "txtOrderNote"
        Me.txtOrderNote.Size = New System.Drawing.Size(244, 145)
        Me.txtOrderNote.TabIndex = 0
        '
        'txtLostSale
        '
        Me.txtLostSale.Location = New System.Drawing.Point(674, 156)
        Me.txtLostSale.Name = "txtLostSale"
        Me.txtLostSale.Size = New System.Drawing.Size(136, 23)
        Me.txtLostSale.TabIndex = 9
        Me.txtLostSale.Text = "Enter Lost Sale"
        Me.txtLostSale.UseVisualStyleBackColor = True
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(108, 590)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnOpen.TabIndex = 2
        Me.btnOpen.Text = "Open Order"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(6, 590)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save Order"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnProcess
        '
        Me.btnProcess.Location = New System.Drawing.Point(714, 590)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(96, 23)
        Me.btnProcess.TabIndex = 0
        Me.btnProcess.Text = "Process Invoice"
        Me.btnProcess.UseVisualStyleBackColor = True
        '
        'grpOrderGrid
        '
        Me.grpOrderGrid.Controls.Add(Me.gridOrder)
        Me.grpOrderGrid.Location = New System.Drawing.Point(6, 300)
        Me.grpOrderGrid.Name = "grpOrderGrid"
        Me.grpOrderGrid.Size = New System.Drawing.Size(804, 194)
        Me.grpOrderGrid.TabIndex = 5
        Me.grpOrderGrid.TabStop = False
        Me.grpOrderGrid.Text = "Sales Order"
        '
        'gridOrder
        '
        Me.gridOrder.AllowUserToAddRows = False
        Me.gridOrder.AllowUserToResizeColumns = False
        Me.gridOrder.AllowUserToResizeRows = False
        Me.gridOrder.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.gridOrder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridOrder.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridOrder.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.gridOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridOrder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.line_code, Me.part_number, Me.description, Me.retail_price, Me.selling_price, Me.quantity, Me.core, Me.cost, Me.trans_type, Me.taxable})
        Me.gridOrder.EnableHeadersVisualStyles = False
        Me.gridOrder.Location = New System.Drawing.Point(9, 26)
        Me.gridOrder.Name = "gridOrder"
        Me.gridOrder.ReadOnly = True
        Me.gridOrder.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridOrder.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.gridOrder.RowHeadersWidth = 16
        Me.gridOrder.Size = New System.Drawing.Size(779, 141)
        Me.gridOrder.TabIndex = 4
        '
        'grpOrderDetails
        '
        Me.grpOrderDetails.Controls.Add(Me.Label13)
        Me.grpOrderDetails.Controls.Add(Me.cmbTransType)
        Me.grpOrderDetails.Controls.Add(Me.txtCore)
        Me.grpOrderDetails.Controls.Add(Me.Label11)
        Me.grpOrderDetails.Controls.Add(Me.txtCost)
        Me.grpOrderDetails.Controls.Add(Me.Label10)
        Me.grpOrderDetails.Controls.Add(Me.lblSpecial)
        Me.grpOrderDetails.Controls.Add(Me.btnLookup)
        Me.grpOrderDetails.Controls.Add(Me.txtOnOrder)
        Me.grpOrderDetails.Controls.Add(Me.Label9)
        Me.grpOrderDetails.Controls.Add(Me.txtDescription)
        Me.grpOrderDetails.Controls.Add(Me.Label8)
        Me.grpOrderDetails.Controls.Add(Me.txtOnHold)
        Me.grpOrderDetails.Controls.Add(Me.txtOnHand)
        Me.grpOrderDetails.Controls.Add(Me.Label7)
        Me.grpOrderDetails.Controls.Add(Me.Label6)
        Me.grpOrderDetails.Controls.Add(Me.btnAddtoOrder)
        Me.grpOrderDetails.Controls.Add(Me.txtSellPrice)
        Me.grpOrderDetails.Controls.Add(Me.Label5)
        Me.grpOrderDetails.Controls.Add(Me.txtRetailPrice)
        Me.grpOrderDetails.Controls.Add(Me.Label4)
        Me.grpOrderDetails.Controls.Add(Me.txtQty)
        Me.grpOrderDetails.Controls.Add(Me.Label3)
        Me.grpOrderDetails.Controls.Add(Me.cmbPartNumber)
        Me.grpOrderDetails.Controls.Add(Me.Label2)
        Me.grpOrderDetails.Controls.Add(Me.Label1)
        Me.grpOrderDetails.Controls.Add(Me.cmbLineCode)
        Me.grpOrderDetails.Location = New System.Drawing.Point(6, 181)
        Me.grpOrderDetails.Name = "grpOrderDetails"
        Me.grpOrderDetails.Size = New System.Drawing.Size(804, 115)
        Me.grpOrderDetails.TabIndex = 4
        Me.grpOrderDetails.TabStop = False
        Me.grpOrderDetails.Text = "Order Details"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(569, 61)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Transaction Type"
        '
        'cmbTransType
        '
        Me.cmbTransType.FormattingEnabled = True
        Me.cmbTransType.Items.AddRange(New Object() {"Sale", "Return", "Defective Return"})
        Me.cmbTransType.Location = New System.Drawing.Point(666, 58)
        Me.cmbTransType.Name = "cmbTransType"
        Me.cmbTransType.Size = New System.Drawing.Size(121, 21)
        Me.cmbTransType.TabIndex = 23
        '
        'txtCore
        '
        Me.txtCore.Location = New System.Drawing.Point(466, 58)
        Me.txtCore.Name = "txtCore"
        Me.txtCore.ReadOnly = True
        Me.txtCore.Size = New System.Drawing.Size(74, 20)
        Me.txtCore.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(394, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Core Charge"
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(436, 33)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.ReadOnly = True
        Me.txtCost.Size = New System.Drawing.Size(82, 20)
        Me.txtCost.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(433, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Unit Cost"
        '
        'lblSpecial
        '
        Me.lblSpecial.AutoSize = True
        Me.lblSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecial.Location = New System.Drawing.Point(351, 85)
        Me.lblSpecial.Name = "lblSpecial"
        Me.lblSpecial.Size = New System.Drawing.Size(217, 24)
        Me.lblSpecial.TabIndex = 18
        Me.lblSpecial.Text = "Special Order Product"
        '
        'btnLookup
        '
        Me.btnLookup.FlatAppearance.BorderSize = 0
        Me.btnLookup.Image = My.Resources.Resources.FolderExplorer
        Me.btnLookup.Location = New System.Drawing.Point(395, 29)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(27, 26)
        Me.btnLookup.TabIndex = 17
        Me.btnLookup.UseVisualStyleBackColor = True
        '
        'txtOnOrder
        '
        Me.txtOnOrder.BackColor = System.Drawing.SystemColors.Window
        Me.txtOnOrder.Location = New System.Drawing.Point(285, 85)
        Me.txtOnOrder.Name = "txtOnOrder"
        Me.txtOnOrder.ReadOnly = True
        Me.txtOnOrder.Size = New System.Drawing.Size(42, 20)
        Me.txtOnOrder.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(229, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "On Order"
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Window
        Me.txtDescription.Location = New System.Drawing.Point(72, 58)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(296, 20)
        Me.txtDescription.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Description"
        '
        'txtOnHold
        '
        Me.txtOnHold.BackColor = System.Drawing.SystemColors.Window
        Me.txtOnHold.Location = New System.Drawing.Point(169, 85)
        Me.txtOnHold.Name = "txtOnHold"
        Me.txtOnHold.ReadOnly = True
        Me.txtOnHold.Size = New System.Drawing.Size(42, 20)
        Me.txtOnHold.TabIndex = 12
        '
        'txtOnHand
        '
        Me.txtOnHand.BackColor = System.Drawing.SystemColors.Window
        Me.txtOnHand.Location = New System.Drawing.Point(62, 85)
        Me.txtOnHand.Name = "txtOnHand"
        Me.txtOnHand.ReadOnly = True
        Me.txtOnHand.Size = New System.Drawing.Size(42, 20)
        Me.txtOnHand.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(117, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "On Hold"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "On Hand"
        '
        'btnAddtoOrder
        '
        Me.btnAddtoOrder.Location = New System.Drawing.Point(708, 85)
        Me.btnAddtoOrder.Name = "btnAddtoOrder"
        Me.btnAddtoOrder.Size = New System.Drawing.Size(90, 23)
        Me.btnAddtoOrder.TabIndex = 5
        Me.btnAddtoOrder.Text = "Add to Order"
        Me.btnAddtoOrder.UseVisualStyleBackColor = True
        '
        'txtSellPrice
        '
        Me.txtSellPrice.Location = New System.Drawing.Point(600, 32)
        Me.txtSellPrice.Name = "txtSellPrice"
        Me.txtSellPrice.Size = New System.Drawing.Size(82, 20)
        Me.txtSellPrice.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(597, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Selling Price"
        '
        'txtRetailPrice
        '
        Me.txtRetailPrice.Location = New System.Drawing.Point(705, 32)
        Me.txtRetailPrice.Name = "txtRetailPrice"
        Me.txtRetailPrice.ReadOnly = True
        Me.txtRetailPrice.Size = New System.Drawing.Size(82, 20)
        Me.txtRetailPrice.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(702, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Retail Price"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(536, 33)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(49, 20)
        Me.txtQty.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(533, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Quantity"
        '
        'cmbPartNumber
        '
        Me.cmbPartNumber.FormattingEnabled = True
        Me.cmbPartNumber.Location = New System.Drawing.Point(201, 32)
        Me.cmbPartNumber.Name = "cmbPartNumber"
        Me.cmbPartNumber.Size = New System.Drawing.Size(191, 21)
        Me.cmbPartNumber.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(199, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Product Code"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Line Code"
        '
        'cmbLineCode
        '
        Me.cmbLineCode.FormattingEnabled = True
        Me.cmbLineCode.Location = New System.Drawing.Point(9, 32)
        Me.cmbLineCode.Name = "cmbLineCode"
        Me.cmbLineCode.Size = New System.Drawing.Size(186, 21)
        Me.cmbLineCode.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.dtOrderDate)
        Me.GroupBox5.Location = New System.Drawing.Point(536, 127)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(129, 52)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Order Date"
        '
        'dtOrderDate
        '
        Me.dtOrderDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtOrderDate.Location = New System.Drawing.Point(6, 19)
        Me.dtOrderDate.Name = "dtOrderDate"
        Me.dtOrderDate.Size = New System.Drawing.Size(107, 20)
        Me.dtOrderDate.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtPO)
        Me.GroupBox4.Location = New System.Drawing.Point(536, 11)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(185, 52)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "PO Number"
        '
        'txtPO
        '
        Me.txtPO.Location = New System.Drawing.Point(6, 19)
        Me.txtPO.Name = "txtPO"
        Me.txtPO.Size = New System.Drawing.Size(161, 20)
        Me.txtPO.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSalesperson)
        Me.GroupBox3.Location = New System.Drawing.Point(536, 69)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(208, 52)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Salesperson"
        '
        'txtSalesperson
        '
        Me.txtSalesperson.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtSalesperson.Location = New System.Drawing.Point(6, 19)
        Me.txtSalesperson.Name = "txtSalesperson"
        Me.txtSalesperson.Size = New System.Drawing.Size(196, 20)
        Me.txtSalesperson.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtCustomerPostalCode)
        Me.GroupBox2.Controls.Add(Me.txtCustomerPhone)
        Me.GroupBox2.Controls.Add(Me.txtCustomerProvince)
        Me.GroupBox2.Controls.Add(Me.txtCustomerCity)
        Me.GroupBox2.Controls.Add(Me.txtCustomerAddress)
        Me.GroupBox2.Controls.Add(Me.cmbCustomer)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(252, 168)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Customer"
        '
        'txtCustomerPostalCode
        '
        Me.txtCustomerPostalCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCustomerPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerPostalCode.Location = New System.Drawing.Point(164, 105)
        Me.txtCustomerPostalCode.Name = "txtCustomerPostalCode"
        Me.txtCustomerPostalCode.Size = New System.Drawing.Size(75, 20)
        Me.txtCustomerPostalCode.TabIndex = 5
        '
        'txtCustomerPhone
        '
        Me.txtCustomerPhone.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCustomerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerPhone.Location = New System.Drawing.Point(12, 131)
        Me.txtCustomerPhone.Name = "txtCustomerPhone"
        Me.txtCustomerPhone.Size = New System.Drawing.Size(177, 20)
        Me.txtCustomerPhone.TabIndex = 4
        '
        'txtCustomerProvince
        '
        Me.txtCustomerProvince.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCustomerProvince.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerProvince.Location = New System.Drawing.Point(12, 105)
        Me.txtCustomerProvince.Name = "txtCustomerProvince"
        Me.txtCustomerProvince.Size = New System.Drawing.Size(140, 20)
        Me.txtCustomerProvince.TabIndex = 3
        '
        'txtCustomerCity
        '
        Me.txtCustomerCity.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCustomerCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerCity.Location = New System.Drawing.Point(12, 79)
        Me.txtCustomerCity.Name = "txtCustomerCity"
        Me.txtCustomerCity.Size = New System.Drawing.Size(227, 20)
        Me.txtCustomerCity.TabIndex = 2
        '
        'txtCustomerAddress
        '
        Me.txtCustomerAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCustomerAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerAddress.Location = New System.Drawing.Point(12, 53)
        Me.txtCustomerAddress.Name = "txtCustomerAddress"
        Me.txtCustomerAddress.Size = New System.Drawing.Size(227, 20)
        Me.txtCustomerAddress.TabIndex = 1
        '
        'cmbCustomer
        '
        Me.cmbCustomer.DataSource = Me.CustomersBindingSource
        Me.cmbCustomer.DisplayMember = "name"
        Me.cmbCustomer.FormattingEnabled = True
        Me.cmbCustomer.Location = New System.Drawing.Point(12, 19)
        Me.cmbCustomer.Name = "cmbCustomer"
        Me.cmbCustomer.Size = New System.Drawing.Size(227, 21)
        Me.cmbCustomer.TabIndex = 0
        Me.cmbCustomer.ValueMember = "customer_id"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "customers"
        Me.CustomersBindingSource.DataSource = Me.DsLists
        '
        'DsLists
        '
        Me.DsLists.DataSetName = "dsLists"
        Me.DsLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalespeopleBindingSource
        '
        Me.SalespeopleBindingSource.DataMember = "salespeople"
        Me.SalespeopleBindingSource.DataSource = Me.DsLists
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "inventory"
        Me.InventoryBindingSource.DataSource = Me.DsInventory
        '
        'DsInventory
        '
        Me.DsInventory.DataSetName = "dsInventory"
        Me.DsInventory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinecodesBindingSource
        '
        Me.LinecodesBindingSource.DataMember = "line_codes"
        Me.LinecodesBindingSource.DataSource = Me.DsLists
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'SalespeopleTableAdapter
        '
        Me.SalespeopleTableAdapter.ClearBeforeFill = True
        '
        'Line_codesTableAdapter
        '
        Me.Line_codesTableAdapter.ClearBeforeFill = True
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'line_code
        '
        Me.line_code.HeaderText = "Line Code"
        Me.line_code.Name = "line_code"
        Me.line_code.ReadOnly = True
        '
        'part_number
        '
        Me.part_number.HeaderText = "Part Number"
        Me.part_number.Name = "part_number"
        Me.part_number.ReadOnly = True
        Me.part_number.Width = 120
        '
        'description
        '
        Me.description.HeaderText = "Description"
        Me.description.Name = "description"
        Me.description.ReadOnly = True
        Me.description.Width = 225
        '
        'retail_price
        '
        DataGridViewCellStyle1.Format = "c2"
        Me.retail_price.DefaultCellStyle = DataGridViewCellStyle1
        Me.retail_price.HeaderText = "Retail Price"
        Me.retail_price.Name = "retail_price"
        Me.retail_price.ReadOnly = True
        '
        'selling_price
        '
        DataGridViewCellStyle2.Format = "c2"
        Me.selling_price.DefaultCellStyle = DataGridViewCellStyle2
        Me.selling_price.HeaderText = "Selling Price"
        Me.selling_price.Name = "selling_price"
        Me.selling_price.ReadOnly = True
        '
        'quantity
        '
        Me.quantity.HeaderText = "Quantity"
        Me.quantity.Name = "quantity"
        Me.quantity.ReadOnly = True
        '
        'core
        '
        Me.core.HeaderText = "core"
        Me.core.Name = "core"
        Me.core.ReadOnly = True
        Me.core.Visible = False
        '
        'cost
        '
        Me.cost.HeaderText = "cost"
        Me.cost.Name = "cost"
        Me.cost.ReadOnly = True
        Me.cost.Visible = False
        '
        'trans_type
        '
        Me.trans_type.HeaderText = "Trans Type"
        Me.trans_type.Name = "trans_type"
        Me.trans_type.ReadOnly = True
        Me.trans_type.Visible = False
        '
        'taxable
        '
        Me.taxable.HeaderText = "taxable"
        Me.taxable.Name = "taxable"
        Me.taxable.ReadOnly = True
        Me.taxable.Visible = False
        '
        'frmSales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(846, 630)
        Me.Controls.Add(Me.grpSales)
        Me.Name = "frmSales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Process Customer Sales"
        Me.grpSales.ResumeLayout(False)
        Me.grpSales.PerformLayout()
        Me.grpSelect.ResumeLayout(False)
        Me.grpSelect.PerformLayout()
        CType(Me.numPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpOrderGrid.ResumeLayout(False)
        CType(Me.gridOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOrderDetails.ResumeLayout(False)
        Me.grpOrderDetails.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalespeopleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinecodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
