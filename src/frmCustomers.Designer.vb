<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomers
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
        Dim Customer_idLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim ProvinceLabel As System.Windows.Forms.Label
        Dim Postal_codeLabel As System.Windows.Forms.Label
        Dim ContactLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim Credit_limitLabel As System.Windows.Forms.Label
        Dim Current_balanceLabel As System.Windows.Forms.Label
        Dim Ytd_salesLabel As System.Windows.Forms.Label
        Dim Price_categoryLabel As System.Windows.Forms.Label
        Dim Discount_basisLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomers))
        Me.btnDone = New System.Windows.Forms.Button()
        Me.CustomersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CustomersTableAdapter = New BRALENO.dsListsTableAdapters.customersTableAdapter()
        Me.Price_categoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Price_categoriesTableAdapter = New BRALENO.dsListsTableAdapters.price_categoriesTableAdapter()
        Me.Customer_idTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.ProvinceTextBox = New System.Windows.Forms.TextBox()
        Me.Postal_codeTextBox = New System.Windows.Forms.TextBox()
        Me.ContactTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.Credit_limitTextBox = New System.Windows.Forms.TextBox()
        Me.Current_balanceTextBox = New System.Windows.Forms.TextBox()
        Me.Ytd_salesTextBox = New System.Windows.Forms.TextBox()
        Me.Price_categoryComboBox = New System.Windows.Forms.ComboBox()
        Me.Discount_basisComboBox = New System.Windows.Forms.ComboBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Customer_idLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        ProvinceLabel = New System.Windows.Forms.Label()
        Postal_codeLabel = New System.Windows.Forms.Label()
        ContactLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        Credit_limitLabel = New System.Windows.Forms.Label()
        Current_balanceLabel = New System.Windows.Forms.Label()
        Ytd_salesLabel = New System.Windows.Forms.Label()
        Price_categoryLabel = New System.Windows.Forms.Label()
        Discount_basisLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomersBindingNavigator.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Price_categoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Customer_idLabel
        '
        Customer_idLabel.AutoSize = True
        Customer_idLabel.Location = New System.Drawing.Point(12, 41)
        Customer_idLabel.Name = "Customer_idLabel"
        Customer_idLabel.Size = New System.Drawing.Size(90, 13)
        Customer_idLabel.TabIndex = 16
        Customer_idLabel.Text = "Customer Number"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(12, 67)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(24, 13)
        NameLabel.TabIndex = 17
        NameLabel.Text = "Name"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(12, 93)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(42, 13)
        AddressLabel.TabIndex = 18
        AddressLabel.Text = "Address"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(12, 119)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(24, 13)
        CityLabel.TabIndex = 19
        CityLabel.Text = "City"
        '
        'ProvinceLabel
        '
        ProvinceLabel.AutoSize = True
        ProvinceLabel.Location = New System.Drawing.Point(12, 145)
        ProvinceLabel.Name = "ProvinceLabel"
        ProvinceLabel.Size = New System.Drawing.Size(84, 13)
        ProvinceLabel.TabIndex = 20
        ProvinceLabel.Text = "State/Province"
        '
        'Postal_codeLabel
        '
        Postal_codeLabel.AutoSize = True
        Postal_codeLabel.Location = New System.Drawing.Point(12, 171)
        Postal_codeLabel.Name = "Postal_codeLabel"
        Postal_codeLabel.Size = New System.Drawing.Size(90, 13)
        Postal_codeLabel.TabIndex = 21
        Postal_codeLabel.Text = "Zip/Postal Code"
        '
        'ContactLabel
        '
        ContactLabel.AutoSize = True
        ContactLabel.Location = New System.Drawing.Point(12, 197)
        ContactLabel.Name = "ContactLabel"
        ContactLabel.Size = New System.Drawing.Size(42, 13)
        ContactLabel.TabIndex = 22
        ContactLabel.Text = "Contact"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(12, 223)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(30, 13)
        PhoneLabel.TabIndex = 23
        PhoneLabel.Text = "Phone"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(12, 249)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(18, 13)
        FaxLabel.TabIndex = 24
        FaxLabel.Text = "Fax"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(12, 275)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(36, 13)
        EmailLabel.TabIndex = 25
        EmailLabel.Text = "E-mail"
        '
        'Price_categoryLabel
        '
        Price_categoryLabel.AutoSize = True
        Price_categoryLabel.Location = New System.Drawing.Point(330, 41)
        Price_categoryLabel.Name = "Price_categoryLabel"
        Price_categoryLabel.Size = New System.Drawing.Size(76, 13)
        Price_categoryLabel.TabIndex = 26
        Price_categoryLabel.Text = "Price Category"
        '
        'Discount_basisLabel
        '
        Discount_basisLabel.AutoSize = True
        Discount_basisLabel.Location = New System.Drawing.Point(330, 67)
        Discount_basisLabel.Name = "Discount_basisLabel"
        Discount_basisLabel.Size = New System.Drawing.Size(76, 13)
        Discount_basisLabel.TabIndex = 27
        Discount_basisLabel.Text = "Discount Basis"
        '
        'Credit_limitLabel
        '
        Credit_limitLabel.AutoSize = True
        Credit_limitLabel.Location = New System.Drawing.Point(330, 93)
        Credit_limitLabel.Name = "Credit_limitLabel"
        Credit_limitLabel.Size = New System.Drawing.Size(72, 13)
        Credit_limitLabel.TabIndex = 28
        Credit_limitLabel.Text = "Credit Limit"
        '
        'Current_balanceLabel
        '
        Current_balanceLabel.AutoSize = True
        Current_balanceLabel.Location = New System.Drawing.Point(330, 119)
        Current_balanceLabel.Name = "Current_balanceLabel"
        Current_balanceLabel.Size = New System.Drawing.Size(42, 13)
        Current_balanceLabel.TabIndex = 29
        Current_balanceLabel.Text = "Balance"
        '
        'Ytd_salesLabel
        '
        Ytd_salesLabel.AutoSize = True
        Ytd_salesLabel.Location = New System.Drawing.Point(330, 145)
        Ytd_salesLabel.Name = "Ytd_salesLabel"
        Ytd_salesLabel.Size = New System.Drawing.Size(108, 13)
        Ytd_salesLabel.TabIndex = 30
        Ytd_salesLabel.Text = "Year to Date Sales"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(12, 301)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(35, 13)
        NotesLabel.TabIndex = 31
        NotesLabel.Text = "Notes"
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(497, 361)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 23)
        Me.btnDone.TabIndex = 30
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'CustomersBindingNavigator
        '
        Me.CustomersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CustomersBindingNavigator.BindingSource = Me.CustomersBindingSource
        Me.CustomersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CustomersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CustomersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CustomersBindingNavigatorSaveItem})
        Me.CustomersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CustomersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CustomersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CustomersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CustomersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CustomersBindingNavigator.Name = "CustomersBindingNavigator"
        Me.CustomersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CustomersBindingNavigator.Size = New System.Drawing.Size(584, 25)
        Me.CustomersBindingNavigator.TabIndex = 31
        Me.CustomersBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CustomersBindingNavigatorSaveItem
        '
        Me.CustomersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CustomersBindingNavigatorSaveItem.Image = CType(resources.GetObject("CustomersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CustomersBindingNavigatorSaveItem.Name = "CustomersBindingNavigatorSaveItem"
        Me.CustomersBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CustomersBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'Price_categoriesBindingSource
        '
        Me.Price_categoriesBindingSource.DataMember = "price_categories"
        Me.Price_categoriesBindingSource.DataSource = Me.DsLists
        '
        'Price_categoriesTableAdapter
        '
        Me.Price_categoriesTableAdapter.ClearBeforeFill = True
        '
        'Customer_idTextBox
        '
        Me.Customer_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "customer_id", True))
        Me.Customer_idTextBox.Location = New System.Drawing.Point(110, 38)
        Me.Customer_idTextBox.Name = "Customer_idTextBox"
        Me.Customer_idTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customer_idTextBox.TabIndex = 0
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(110, 64)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(220, 20)
        Me.NameTextBox.TabIndex = 1
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(110, 90)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(220, 20)
        Me.AddressTextBox.TabIndex = 2
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "city", True))
        Me.CityTextBox.Location = New System.Drawing.Point(110, 116)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(160, 20)
        Me.CityTextBox.TabIndex = 3
        '
        'ProvinceTextBox
        '
        Me.ProvinceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "province", True))
        Me.ProvinceTextBox.Location = New System.Drawing.Point(110, 142)
        Me.ProvinceTextBox.Name = "ProvinceTextBox"
        Me.ProvinceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProvinceTextBox.TabIndex = 4
        '
        'Postal_codeTextBox
        '
        Me.Postal_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "postal_code", True))
        Me.Postal_codeTextBox.Location = New System.Drawing.Point(110, 168)
        Me.Postal_codeTextBox.Name = "Postal_codeTextBox"
        Me.Postal_codeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Postal_codeTextBox.TabIndex = 5
        '
        'ContactTextBox
        '
        Me.ContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "contact", True))
        Me.ContactTextBox.Location = New System.Drawing.Point(110, 194)
        Me.ContactTextBox.Name = "ContactTextBox"
        Me.ContactTextBox.Size = New System.Drawing.Size(160, 20)
        Me.ContactTextBox.TabIndex = 6
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(110, 220)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PhoneTextBox.TabIndex = 7
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(110, 246)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FaxTextBox.TabIndex = 8
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(110, 272)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(220, 20)
        Me.EmailTextBox.TabIndex = 9
        '
        'Price_categoryComboBox
        '
        Me.Price_categoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomersBindingSource, "price_category", True))
        Me.Price_categoryComboBox.DataSource = Me.Price_categoriesBindingSource
        Me.Price_categoryComboBox.DisplayMember = "description"
        Me.Price_categoryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Price_categoryComboBox.FormattingEnabled = True
        Me.Price_categoryComboBox.Location = New System.Drawing.Point(440, 38)
        Me.Price_categoryComboBox.Name = "Price_categoryComboBox"
        Me.Price_categoryComboBox.Size = New System.Drawing.Size(132, 21)
        Me.Price_categoryComboBox.TabIndex = 10
        Me.Price_categoryComboBox.ValueMember = "ID"
        '
        'Discount_basisComboBox
        '
        Me.Discount_basisComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "discount_basis", True))
        Me.Discount_basisComboBox.FormattingEnabled = True
        Me.Discount_basisComboBox.Items.AddRange(New Object() {"A", "B", "C", "D", "E"})
        Me.Discount_basisComboBox.Location = New System.Drawing.Point(440, 64)
        Me.Discount_basisComboBox.Name = "Discount_basisComboBox"
        Me.Discount_basisComboBox.Size = New System.Drawing.Size(50, 21)
        Me.Discount_basisComboBox.TabIndex = 11
        '
        'Credit_limitTextBox
        '
        Me.Credit_limitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "credit_limit", True))
        Me.Credit_limitTextBox.Location = New System.Drawing.Point(440, 90)
        Me.Credit_limitTextBox.Name = "Credit_limitTextBox"
        Me.Credit_limitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Credit_limitTextBox.TabIndex = 12
        '
        'Current_balanceTextBox
        '
        Me.Current_balanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "current_balance", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "C2"))
        Me.Current_balanceTextBox.Location = New System.Drawing.Point(440, 116)
        Me.Current_balanceTextBox.Name = "Current_balanceTextBox"
        Me.Current_balanceTextBox.ReadOnly = True
        Me.Current_balanceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Current_balanceTextBox.TabIndex = 13
        '
        'Ytd_salesTextBox
        '
        Me.Ytd_salesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ytd_sales", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "C2"))
        Me.Ytd_salesTextBox.Location = New System.Drawing.Point(440, 142)
        Me.Ytd_salesTextBox.Name = "Ytd_salesTextBox"
        Me.Ytd_salesTextBox.ReadOnly = True
        Me.Ytd_salesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ytd_salesTextBox.TabIndex = 14
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(110, 298)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(462, 50)
        Me.NotesTextBox.TabIndex = 15
        '
        'frmCustomers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(584, 396)
        Me.Controls.Add(Customer_idLabel)
        Me.Controls.Add(Me.Customer_idTextBox)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(ProvinceLabel)
        Me.Controls.Add(Me.ProvinceTextBox)
        Me.Controls.Add(Postal_codeLabel)
        Me.Controls.Add(Me.Postal_codeTextBox)
        Me.Controls.Add(ContactLabel)
        Me.Controls.Add(Me.ContactTextBox)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Credit_limitLabel)
        Me.Controls.Add(Me.Credit_limitTextBox)
        Me.Controls.Add(Current_balanceLabel)
        Me.Controls.Add(Me.Current_balanceTextBox)
        Me.Controls.Add(Ytd_salesLabel)
        Me.Controls.Add(Me.Ytd_salesTextBox)
        Me.Controls.Add(Price_categoryLabel)
        Me.Controls.Add(Me.Price_categoryComboBox)
        Me.Controls.Add(Discount_basisLabel)
        Me.Controls.Add(Me.Discount_basisComboBox)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.CustomersBindingNavigator)
        Me.Controls.Add(Me.btnDone)
        Me.Name = "frmCustomers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customers"
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomersBindingNavigator.ResumeLayout(False)
        Me.CustomersBindingNavigator.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Price_categoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As BRALENO.dsListsTableAdapters.customersTableAdapter
    Friend WithEvents CustomersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Price_categoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Price_categoriesTableAdapter As BRALENO.dsListsTableAdapters.price_categoriesTableAdapter
    Friend WithEvents Customer_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Postal_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Credit_limitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Current_balanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ytd_salesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Price_categoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Discount_basisComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
End Class
