<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferences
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
        Dim Company_nameLabel As System.Windows.Forms.Label
        Dim Company_addressLabel As System.Windows.Forms.Label
        Dim Company_cityLabel As System.Windows.Forms.Label
        Dim Company_provinceLabel As System.Windows.Forms.Label
        Dim Company_postal_codeLabel As System.Windows.Forms.Label
        Dim Company_phoneLabel As System.Windows.Forms.Label
        Dim Company_faxLabel As System.Windows.Forms.Label
        Dim Company_emailLabel As System.Windows.Forms.Label
        Dim Company_websiteLabel As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container
        Me.pnlMenu = New System.Windows.Forms.Panel
        Me.btnMessages = New System.Windows.Forms.Button
        Me.btnTax = New System.Windows.Forms.Button
        Me.btnCompany = New System.Windows.Forms.Button
        Me.btnSystem = New System.Windows.Forms.Button
        Me.pnlSystem = New System.Windows.Forms.Panel
        Me.btnUpdateSystem = New System.Windows.Forms.Button
        Me.btnUserManager = New System.Windows.Forms.Button
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnDone = New System.Windows.Forms.Button
        Me.pnlCompany = New System.Windows.Forms.Panel
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.Company_dataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLists = New BRALENO.dsLists
        Me.txtWebsite = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtPCode = New System.Windows.Forms.TextBox
        Me.txtProvince = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnlTax = New System.Windows.Forms.Panel
        Me.txtTax1Rate = New System.Windows.Forms.TextBox
        Me.chkPiggyBack = New System.Windows.Forms.CheckBox
        Me.txtTax2Rate = New System.Windows.Forms.TextBox
        Me.txtTax2Number = New System.Windows.Forms.TextBox
        Me.txtTax2Name = New System.Windows.Forms.TextBox
        Me.txtTax1Number = New System.Windows.Forms.TextBox
        Me.txtTax1Name = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnUpdateTaxes = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.pnlMessages = New System.Windows.Forms.Panel
        Me.txtInvoiceMessage = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnUpdateMessages = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Company_dataTableAdapter = New BRALENO.dsListsTableAdapters.company_dataTableAdapter
        Me.Label15 = New System.Windows.Forms.Label
        Company_nameLabel = New System.Windows.Forms.Label
        Company_addressLabel = New System.Windows.Forms.Label
        Company_cityLabel = New System.Windows.Forms.Label
        Company_provinceLabel = New System.Windows.Forms.Label
        Company_postal_codeLabel = New System.Windows.Forms.Label
        Company_phoneLabel = New System.Windows.Forms.Label
        Company_faxLabel = New System.Windows.Forms.Label
        Company_emailLabel = New System.Windows.Forms.Label
        Company_websiteLabel = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Me.pnlMenu.SuspendLayout()
        Me.pnlSystem.SuspendLayout()
        Me.pnlCompany.SuspendLayout()
        CType(Me.Company_dataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTax.SuspendLayout()
        Me.pnlMessages.SuspendLayout()
        Me.SuspendLayout()
        '
        'Company_nameLabel
        '
        Company_nameLabel.AutoSize = True
        Company_nameLabel.Location = New System.Drawing.Point(12, 32)
        Company_nameLabel.Name = "Company_nameLabel"
        Company_nameLabel.Size = New System.Drawing.Size(82, 13)
        Company_nameLabel.TabIndex = 1
        Company_nameLabel.Text = "Company Name"
        '
        'Company_addressLabel
        '
        Company_addressLabel.AutoSize = True
        Company_addressLabel.Location = New System.Drawing.Point(12, 58)
        Company_addressLabel.Name = "Company_addressLabel"
        Company_addressLabel.Size = New System.Drawing.Size(77, 13)
        Company_addressLabel.TabIndex = 4
        Company_addressLabel.Text = "Address Line 1"
        '
        'Company_cityLabel
        '
        Company_cityLabel.AutoSize = True
        Company_cityLabel.Location = New System.Drawing.Point(12, 111)
        Company_cityLabel.Name = "Company_cityLabel"
        Company_cityLabel.Size = New System.Drawing.Size(24, 13)
        Company_cityLabel.TabIndex = 6
        Company_cityLabel.Text = "City"
        '
        'Company_provinceLabel
        '
        Company_provinceLabel.AutoSize = True
        Company_provinceLabel.Location = New System.Drawing.Point(12, 137)
        Company_provinceLabel.Name = "Company_provinceLabel"
        Company_provinceLabel.Size = New System.Drawing.Size(79, 13)
        Company_provinceLabel.TabIndex = 8
        Company_provinceLabel.Text = "State/Province"
        '
        'Company_postal_codeLabel
        '
        Company_postal_codeLabel.AutoSize = True
        Company_postal_codeLabel.Location = New System.Drawing.Point(12, 163)
        Company_postal_codeLabel.Name = "Company_postal_codeLabel"
        Company_postal_codeLabel.Size = New System.Drawing.Size(84, 13)
        Company_postal_codeLabel.TabIndex = 10
        Company_postal_codeLabel.Text = "Zip/Postal Code"
        '
        'Company_phoneLabel
        '
        Company_phoneLabel.AutoSize = True
        Company_phoneLabel.Location = New System.Drawing.Point(12, 189)
        Company_phoneLabel.Name = "Company_phoneLabel"
        Company_phoneLabel.Size = New System.Drawing.Size(38, 13)
        Company_phoneLabel.TabIndex = 12
        Company_phoneLabel.Text = "Phone"
        '
        'Company_faxLabel
        '
        Company_faxLabel.AutoSize = True
        Company_faxLabel.Location = New System.Drawing.Point(12, 215)
        Company_faxLabel.Name = "Company_faxLabel"
        Company_faxLabel.Size = New System.Drawing.Size(24, 13)
        Company_faxLabel.TabIndex = 14
        Company_faxLabel.Text = "Fax"
        '
        'Company_emailLabel
        '
        Company_emailLabel.AutoSize = True
        Company_emailLabel.Location = New System.Drawing.Point(12, 241)
        Company_emailLabel.Name = "Company_emailLabel"
        Company_emailLabel.Size = New System.Drawing.Size(36, 13)
        Company_emailLabel.TabIndex = 16
        Company_emailLabel.Text = "E-Mail"
        '
        'Company_websiteLabel
        '
        Company_websiteLabel.AutoSize = True
        Company_websiteLabel.Location = New System.Drawing.Point(12, 268)
        Company_websiteLabel.Name = "Company_websiteLabel"
        Company_websiteLabel.Size = New System.Drawing.Size(46, 13)
        Company_websiteLabel.TabIndex = 18
        Company_websiteLabel.Text = "Website"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(12, 84)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(77, 13)
        Label14.TabIndex = 20
        Label14.Text = "Address Line 2"
        '
        'pnlMenu
        '
        Me.pnlMenu.BackColor = System.Drawing.Color.SteelBlue
        Me.pnlMenu.Controls.Add(Me.btnMessages)
        Me.pnlMenu.Controls.Add(Me.btnTax)
        Me.pnlMenu.Controls.Add(Me.btnCompany)
        Me.pnlMenu.Controls.Add(Me.btnSystem)
        Me.pnlMenu.Location = New System.Drawing.Point(12, 12)
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Size = New System.Drawing.Size(120, 294)
        Me.pnlMenu.TabIndex = 0
        '
        'btnMessages
        '
        Me.btnMessages.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.btnMessages.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMessages.Location = New System.Drawing.Point(3, 171)
        Me.btnMessages.Name = "btnMessages"
        Me.btnMessages.Size = New System.Drawing.Size(114, 50)
        Me.btnMessages.TabIndex = 3
        Me.btnMessages.Text = "System Messages"
        Me.btnMessages.UseVisualStyleBackColor = False
        '
        'btnTax
        '
        Me.btnTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.btnTax.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTax.Location = New System.Drawing.Point(3, 115)
        Me.btnTax.Name = "btnTax"
        Me.btnTax.Size = New System.Drawing.Size(114, 50)
        Me.btnTax.TabIndex = 2
        Me.btnTax.Text = "Tax Information"
        Me.btnTax.UseVisualStyleBackColor = False
        '
        'btnCompany
        '
        Me.btnCompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.btnCompany.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCompany.Location = New System.Drawing.Point(3, 59)
        Me.btnCompany.Name = "btnCompany"
        Me.btnCompany.Size = New System.Drawing.Size(114, 50)
        Me.btnCompany.TabIndex = 1
        Me.btnCompany.Text = "Company Data"
        Me.btnCompany.UseVisualStyleBackColor = False
        '
        'btnSystem
        '
        Me.btnSystem.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSystem.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSystem.Location = New System.Drawing.Point(3, 3)
        Me.btnSystem.Name = "btnSystem"
        Me.btnSystem.Size = New System.Drawing.Size(114, 50)
        Me.btnSystem.TabIndex = 0
        Me.btnSystem.Text = "System Preferences"
        Me.btnSystem.UseVisualStyleBackColor = False
        '
        'pnlSystem
        '
        Me.pnlSystem.Controls.Add(Me.btnUserManager)
        Me.pnlSystem.Controls.Add(Me.btnUpdateSystem)
        Me.pnlSystem.Controls.Add(Me.txtPassword)
        Me.pnlSystem.Controls.Add(Me.Label13)
        Me.pnlSystem.Controls.Add(Me.txtUserName)
        Me.pnlSystem.Controls.Add(Me.Label11)
        Me.pnlSystem.Controls.Add(Me.txtServer)
        Me.pnlSystem.Controls.Add(Me.Label10)
        Me.pnlSystem.Controls.Add(Me.Label1)
        Me.pnlSystem.Location = New System.Drawing.Point(138, 12)
        Me.pnlSystem.Name = "pnlSystem"
        Me.pnlSystem.Size = New System.Drawing.Size(448, 294)
        Me.pnlSystem.TabIndex = 1
        '
        'btnUpdateSystem
        '
        Me.btnUpdateSystem.BackgroundImage = Global.BRALENO.My.Resources.Resources.Background1
        Me.btnUpdateSystem.Location = New System.Drawing.Point(360, 250)
        Me.btnUpdateSystem.Name = "btnUpdateSystem"
        Me.btnUpdateSystem.Size = New System.Drawing.Size(83, 42)
        Me.btnUpdateSystem.TabIndex = 7
        Me.btnUpdateSystem.Text = "Update"
        Me.btnUpdateSystem.UseVisualStyleBackColor = True
        Me.btnUpdateSystem.Visible = False
        '
        'btnUserManager
        '
        Me.btnUserManager.Location = New System.Drawing.Point(149, 97)
        Me.btnUserManager.Name = "btnUserManager"
        Me.btnUserManager.Size = New System.Drawing.Size(114, 27)
        Me.btnUserManager.TabIndex = 8
        Me.btnUserManager.Text = "User Manager"
        Me.btnUserManager.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(169, 187)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(228, 20)
        Me.txtPassword.TabIndex = 6
        Me.txtPassword.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(33, 190)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Database Password"
        Me.Label13.Visible = False
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(169, 161)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(228, 20)
        Me.txtUserName.TabIndex = 4
        Me.txtUserName.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(33, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Database Username"
        Me.Label11.Visible = False
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(169, 135)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(228, 20)
        Me.txtServer.TabIndex = 2
        Me.txtServer.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(33, 138)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Database Server"
        Me.Label10.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(108, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 57)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "System Preferences Used in the Professional Version Only"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(511, 318)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 27)
        Me.btnDone.TabIndex = 2
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'pnlCompany
        '
        Me.pnlCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCompany.Controls.Add(Label14)
        Me.pnlCompany.Controls.Add(Me.txtAddress2)
        Me.pnlCompany.Controls.Add(Company_websiteLabel)
        Me.pnlCompany.Controls.Add(Me.txtWebsite)
        Me.pnlCompany.Controls.Add(Company_emailLabel)
        Me.pnlCompany.Controls.Add(Me.txtEmail)
        Me.pnlCompany.Controls.Add(Company_faxLabel)
        Me.pnlCompany.Controls.Add(Me.txtFax)
        Me.pnlCompany.Controls.Add(Company_phoneLabel)
        Me.pnlCompany.Controls.Add(Me.txtPhone)
        Me.pnlCompany.Controls.Add(Company_postal_codeLabel)
        Me.pnlCompany.Controls.Add(Me.txtPCode)
        Me.pnlCompany.Controls.Add(Company_provinceLabel)
        Me.pnlCompany.Controls.Add(Me.txtProvince)
        Me.pnlCompany.Controls.Add(Company_cityLabel)
        Me.pnlCompany.Controls.Add(Me.txtCity)
        Me.pnlCompany.Controls.Add(Company_addressLabel)
        Me.pnlCompany.Controls.Add(Me.txtAddress)
        Me.pnlCompany.Controls.Add(Me.btnUpdate)
        Me.pnlCompany.Controls.Add(Company_nameLabel)
        Me.pnlCompany.Controls.Add(Me.txtName)
        Me.pnlCompany.Controls.Add(Me.Label2)
        Me.pnlCompany.Location = New System.Drawing.Point(138, 12)
        Me.pnlCompany.Name = "pnlCompany"
        Me.pnlCompany.Size = New System.Drawing.Size(448, 300)
        Me.pnlCompany.TabIndex = 2
        '
        'txtAddress2
        '
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_address2", True))
        Me.txtAddress2.Location = New System.Drawing.Point(100, 81)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(248, 20)
        Me.txtAddress2.TabIndex = 21
        '
        'Company_dataBindingSource
        '
        Me.Company_dataBindingSource.DataMember = "company_data"
        Me.Company_dataBindingSource.DataSource = Me.DsLists
        '
        'DsLists
        '
        Me.DsLists.DataSetName = "dsLists"
        Me.DsLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtWebsite
        '
        Me.txtWebsite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_website", True))
        Me.txtWebsite.Location = New System.Drawing.Point(100, 265)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(248, 20)
        Me.txtWebsite.TabIndex = 19
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_email", True))
        Me.txtEmail.Location = New System.Drawing.Point(100, 238)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(229, 20)
        Me.txtEmail.TabIndex = 17
        '
        'txtFax
        '
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_fax", True))
        Me.txtFax.Location = New System.Drawing.Point(100, 212)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(132, 20)
        Me.txtFax.TabIndex = 15
        '
        'txtPhone
        '
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_phone", True))
        Me.txtPhone.Location = New System.Drawing.Point(100, 186)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(132, 20)
        Me.txtPhone.TabIndex = 13
        '
        'txtPCode
        '
        Me.txtPCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_postal_code", True))
        Me.txtPCode.Location = New System.Drawing.Point(100, 160)
        Me.txtPCode.Name = "txtPCode"
        Me.txtPCode.Size = New System.Drawing.Size(100, 20)
        Me.txtPCode.TabIndex = 11
        '
        'txtProvince
        '
        Me.txtProvince.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_province", True))
        Me.txtProvince.Location = New System.Drawing.Point(100, 134)
        Me.txtProvince.Name = "txtProvince"
        Me.txtProvince.Size = New System.Drawing.Size(172, 20)
        Me.txtProvince.TabIndex = 9
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_city", True))
        Me.txtCity.Location = New System.Drawing.Point(100, 108)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(210, 20)
        Me.txtCity.TabIndex = 7
        '
        'txtAddress
        '
        Me.txtAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_address1", True))
        Me.txtAddress.Location = New System.Drawing.Point(100, 55)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(248, 20)
        Me.txtAddress.TabIndex = 5
        '
        'btnUpdate
        '
        Me.btnUpdate.BackgroundImage = Global.BRALENO.My.Resources.Resources.Background1
        Me.btnUpdate.Location = New System.Drawing.Point(357, 247)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(83, 42)
        Me.btnUpdate.TabIndex = 3
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Company_dataBindingSource, "company_name", True))
        Me.txtName.Location = New System.Drawing.Point(100, 29)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(198, 20)
        Me.txtName.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Company Data"
        '
        'pnlTax
        '
        Me.pnlTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTax.Controls.Add(Me.Label15)
        Me.pnlTax.Controls.Add(Me.txtTax1Rate)
        Me.pnlTax.Controls.Add(Me.chkPiggyBack)
        Me.pnlTax.Controls.Add(Me.txtTax2Rate)
        Me.pnlTax.Controls.Add(Me.txtTax2Number)
        Me.pnlTax.Controls.Add(Me.txtTax2Name)
        Me.pnlTax.Controls.Add(Me.txtTax1Number)
        Me.pnlTax.Controls.Add(Me.txtTax1Name)
        Me.pnlTax.Controls.Add(Me.Label4)
        Me.pnlTax.Controls.Add(Me.Label5)
        Me.pnlTax.Controls.Add(Me.Label8)
        Me.pnlTax.Controls.Add(Me.Label7)
        Me.pnlTax.Controls.Add(Me.Label6)
        Me.pnlTax.Controls.Add(Me.Label3)
        Me.pnlTax.Controls.Add(Me.btnUpdateTaxes)
        Me.pnlTax.Controls.Add(Me.Label12)
        Me.pnlTax.Location = New System.Drawing.Point(138, 12)
        Me.pnlTax.Name = "pnlTax"
        Me.pnlTax.Size = New System.Drawing.Size(448, 300)
        Me.pnlTax.TabIndex = 3
        '
        'txtTax1Rate
        '
        Me.txtTax1Rate.Location = New System.Drawing.Point(168, 130)
        Me.txtTax1Rate.Name = "txtTax1Rate"
        Me.txtTax1Rate.Size = New System.Drawing.Size(80, 20)
        Me.txtTax1Rate.TabIndex = 2
        '
        'chkPiggyBack
        '
        Me.chkPiggyBack.AutoSize = True
        Me.chkPiggyBack.Location = New System.Drawing.Point(15, 260)
        Me.chkPiggyBack.Name = "chkPiggyBack"
        Me.chkPiggyBack.Size = New System.Drawing.Size(179, 17)
        Me.chkPiggyBack.TabIndex = 18
        Me.chkPiggyBack.Text = "Charge Second Tax on First Tax"
        Me.chkPiggyBack.UseVisualStyleBackColor = True
        '
        'txtTax2Rate
        '
        Me.txtTax2Rate.Location = New System.Drawing.Point(168, 223)
        Me.txtTax2Rate.Name = "txtTax2Rate"
        Me.txtTax2Rate.Size = New System.Drawing.Size(100, 20)
        Me.txtTax2Rate.TabIndex = 5
        '
        'txtTax2Number
        '
        Me.txtTax2Number.Location = New System.Drawing.Point(168, 197)
        Me.txtTax2Number.Name = "txtTax2Number"
        Me.txtTax2Number.Size = New System.Drawing.Size(200, 20)
        Me.txtTax2Number.TabIndex = 4
        '
        'txtTax2Name
        '
        Me.txtTax2Name.Location = New System.Drawing.Point(168, 171)
        Me.txtTax2Name.Name = "txtTax2Name"
        Me.txtTax2Name.Size = New System.Drawing.Size(237, 20)
        Me.txtTax2Name.TabIndex = 3
        '
        'txtTax1Number
        '
        Me.txtTax1Number.Location = New System.Drawing.Point(168, 104)
        Me.txtTax1Number.Name = "txtTax1Number"
        Me.txtTax1Number.Size = New System.Drawing.Size(200, 20)
        Me.txtTax1Number.TabIndex = 1
        '
        'txtTax1Name
        '
        Me.txtTax1Name.Location = New System.Drawing.Point(168, 78)
        Me.txtTax1Name.Name = "txtTax1Name"
        Me.txtTax1Name.Size = New System.Drawing.Size(237, 20)
        Me.txtTax1Name.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Second Tax Authority Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 226)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Second Tax Authority Rate"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Second Tax Authority Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "First Tax Authority Number"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "First Tax Authority Rate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "First Tax Authority Name"
        '
        'btnUpdateTaxes
        '
        Me.btnUpdateTaxes.BackgroundImage = Global.BRALENO.My.Resources.Resources.Background1
        Me.btnUpdateTaxes.Location = New System.Drawing.Point(357, 247)
        Me.btnUpdateTaxes.Name = "btnUpdateTaxes"
        Me.btnUpdateTaxes.Size = New System.Drawing.Size(83, 42)
        Me.btnUpdateTaxes.TabIndex = 6
        Me.btnUpdateTaxes.Text = "Update"
        Me.btnUpdateTaxes.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Tax Information"
        '
        'pnlMessages
        '
        Me.pnlMessages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMessages.Controls.Add(Me.txtInvoiceMessage)
        Me.pnlMessages.Controls.Add(Me.Label9)
        Me.pnlMessages.Controls.Add(Me.btnUpdateMessages)
        Me.pnlMessages.Controls.Add(Me.Label19)
        Me.pnlMessages.Location = New System.Drawing.Point(138, 12)
        Me.pnlMessages.Name = "pnlMessages"
        Me.pnlMessages.Size = New System.Drawing.Size(448, 300)
        Me.pnlMessages.TabIndex = 4
        '
        'txtInvoiceMessage
        '
        Me.txtInvoiceMessage.Location = New System.Drawing.Point(107, 40)
        Me.txtInvoiceMessage.Multiline = True
        Me.txtInvoiceMessage.Name = "txtInvoiceMessage"
        Me.txtInvoiceMessage.Size = New System.Drawing.Size(319, 64)
        Me.txtInvoiceMessage.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Invoice Message"
        '
        'btnUpdateMessages
        '
        Me.btnUpdateMessages.BackgroundImage = Global.BRALENO.My.Resources.Resources.Background1
        Me.btnUpdateMessages.Location = New System.Drawing.Point(357, 247)
        Me.btnUpdateMessages.Name = "btnUpdateMessages"
        Me.btnUpdateMessages.Size = New System.Drawing.Size(83, 42)
        Me.btnUpdateMessages.TabIndex = 3
        Me.btnUpdateMessages.Text = "Update"
        Me.btnUpdateMessages.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(137, 17)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "System Messages"
        '
        'Company_dataTableAdapter
        '
        Me.Company_dataTableAdapter.ClearBeforeFill = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(47, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(321, 16)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Please enter percentages as whole numbers"
        '
        'frmPreferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(600, 351)
        Me.Controls.Add(Me.pnlTax)
        Me.Controls.Add(Me.pnlCompany)
        Me.Controls.Add(Me.pnlSystem)
        Me.Controls.Add(Me.pnlMessages)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.pnlMenu)
        Me.Name = "frmPreferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BRALENO/parts Preferences"
        Me.pnlMenu.ResumeLayout(False)
        Me.pnlSystem.ResumeLayout(False)
        Me.pnlSystem.PerformLayout()
        Me.pnlCompany.ResumeLayout(False)
        Me.pnlCompany.PerformLayout()
        CType(Me.Company_dataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTax.ResumeLayout(False)
        Me.pnlTax.PerformLayout()
        Me.pnlMessages.ResumeLayout(False)
        Me.pnlMessages.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMenu As System.Windows.Forms.Panel
    Friend WithEvents btnSystem As System.Windows.Forms.Button
    Friend WithEvents btnCompany As System.Windows.Forms.Button
    Friend WithEvents pnlSystem As System.Windows.Forms.Panel
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlCompany As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents Company_dataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Company_dataTableAdapter As BRALENO.dsListsTableAdapters.company_dataTableAdapter
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtPCode As System.Windows.Forms.TextBox
    Friend WithEvents txtProvince As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents btnTax As System.Windows.Forms.Button
    Friend WithEvents pnlTax As System.Windows.Forms.Panel
    Friend WithEvents btnUpdateTaxes As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTax1Number As System.Windows.Forms.TextBox
    Friend WithEvents txtTax1Name As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkPiggyBack As System.Windows.Forms.CheckBox
    Friend WithEvents txtTax2Rate As System.Windows.Forms.TextBox
    Friend WithEvents txtTax2Number As System.Windows.Forms.TextBox
    Friend WithEvents txtTax2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtTax1Rate As System.Windows.Forms.TextBox
    Friend WithEvents btnMessages As System.Windows.Forms.Button
    Friend WithEvents pnlMessages As System.Windows.Forms.Panel
    Friend WithEvents txtInvoiceMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnUpdateMessages As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnUpdateSystem As System.Windows.Forms.Button
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnUserManager As System.Windows.Forms.Button
End Class
