<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupCompany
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
        Dim Label14 As System.Windows.Forms.Label
        Dim Company_websiteLabel As System.Windows.Forms.Label
        Dim Company_emailLabel As System.Windows.Forms.Label
        Dim Company_faxLabel As System.Windows.Forms.Label
        Dim Company_phoneLabel As System.Windows.Forms.Label
        Dim Company_postal_codeLabel As System.Windows.Forms.Label
        Dim Company_provinceLabel As System.Windows.Forms.Label
        Dim Company_cityLabel As System.Windows.Forms.Label
        Dim Company_addressLabel As System.Windows.Forms.Label
        Dim Company_nameLabel As System.Windows.Forms.Label
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtWebsite = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtPCode = New System.Windows.Forms.TextBox
        Me.txtProvince = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnNext = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Label14 = New System.Windows.Forms.Label
        Company_websiteLabel = New System.Windows.Forms.Label
        Company_emailLabel = New System.Windows.Forms.Label
        Company_faxLabel = New System.Windows.Forms.Label
        Company_phoneLabel = New System.Windows.Forms.Label
        Company_postal_codeLabel = New System.Windows.Forms.Label
        Company_provinceLabel = New System.Windows.Forms.Label
        Company_cityLabel = New System.Windows.Forms.Label
        Company_addressLabel = New System.Windows.Forms.Label
        Company_nameLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(11, 90)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(77, 13)
        Label14.TabIndex = 41
        Label14.Text = "Address Line 2"
        '
        'Company_websiteLabel
        '
        Company_websiteLabel.AutoSize = True
        Company_websiteLabel.Location = New System.Drawing.Point(11, 274)
        Company_websiteLabel.Name = "Company_websiteLabel"
        Company_websiteLabel.Size = New System.Drawing.Size(46, 13)
        Company_websiteLabel.TabIndex = 39
        Company_websiteLabel.Text = "Website"
        '
        'Company_emailLabel
        '
        Company_emailLabel.AutoSize = True
        Company_emailLabel.Location = New System.Drawing.Point(11, 247)
        Company_emailLabel.Name = "Company_emailLabel"
        Company_emailLabel.Size = New System.Drawing.Size(36, 13)
        Company_emailLabel.TabIndex = 37
        Company_emailLabel.Text = "E-Mail"
        '
        'Company_faxLabel
        '
        Company_faxLabel.AutoSize = True
        Company_faxLabel.Location = New System.Drawing.Point(11, 221)
        Company_faxLabel.Name = "Company_faxLabel"
        Company_faxLabel.Size = New System.Drawing.Size(24, 13)
        Company_faxLabel.TabIndex = 35
        Company_faxLabel.Text = "Fax"
        '
        'Company_phoneLabel
        '
        Company_phoneLabel.AutoSize = True
        Company_phoneLabel.Location = New System.Drawing.Point(11, 195)
        Company_phoneLabel.Name = "Company_phoneLabel"
        Company_phoneLabel.Size = New System.Drawing.Size(38, 13)
        Company_phoneLabel.TabIndex = 33
        Company_phoneLabel.Text = "Phone"
        '
        'Company_postal_codeLabel
        '
        Company_postal_codeLabel.AutoSize = True
        Company_postal_codeLabel.Location = New System.Drawing.Point(11, 169)
        Company_postal_codeLabel.Name = "Company_postal_codeLabel"
        Company_postal_codeLabel.Size = New System.Drawing.Size(84, 13)
        Company_postal_codeLabel.TabIndex = 31
        Company_postal_codeLabel.Text = "Zip/Postal Code"
        '
        'Company_provinceLabel
        '
        Company_provinceLabel.AutoSize = True
        Company_provinceLabel.Location = New System.Drawing.Point(11, 143)
        Company_provinceLabel.Name = "Company_provinceLabel"
        Company_provinceLabel.Size = New System.Drawing.Size(79, 13)
        Company_provinceLabel.TabIndex = 29
        Company_provinceLabel.Text = "State/Province"
        '
        'Company_cityLabel
        '
        Company_cityLabel.AutoSize = True
        Company_cityLabel.Location = New System.Drawing.Point(11, 117)
        Company_cityLabel.Name = "Company_cityLabel"
        Company_cityLabel.Size = New System.Drawing.Size(24, 13)
        Company_cityLabel.TabIndex = 27
        Company_cityLabel.Text = "City"
        '
        'Company_addressLabel
        '
        Company_addressLabel.AutoSize = True
        Company_addressLabel.Location = New System.Drawing.Point(11, 64)
        Company_addressLabel.Name = "Company_addressLabel"
        Company_addressLabel.Size = New System.Drawing.Size(77, 13)
        Company_addressLabel.TabIndex = 25
        Company_addressLabel.Text = "Address Line 1"
        '
        'Company_nameLabel
        '
        Company_nameLabel.AutoSize = True
        Company_nameLabel.Location = New System.Drawing.Point(11, 38)
        Company_nameLabel.Name = "Company_nameLabel"
        Company_nameLabel.Size = New System.Drawing.Size(82, 13)
        Company_nameLabel.TabIndex = 23
        Company_nameLabel.Text = "Company Name"
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(99, 87)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(248, 20)
        Me.txtAddress2.TabIndex = 42
        '
        'txtWebsite
        '
        Me.txtWebsite.Location = New System.Drawing.Point(99, 271)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(248, 20)
        Me.txtWebsite.TabIndex = 40
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(99, 244)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(229, 20)
        Me.txtEmail.TabIndex = 38
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(99, 218)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(132, 20)
        Me.txtFax.TabIndex = 36
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(99, 192)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(132, 20)
        Me.txtPhone.TabIndex = 34
        '
        'txtPCode
        '
        Me.txtPCode.Location = New System.Drawing.Point(99, 166)
        Me.txtPCode.Name = "txtPCode"
        Me.txtPCode.Size = New System.Drawing.Size(100, 20)
        Me.txtPCode.TabIndex = 32
        '
        'txtProvince
        '
        Me.txtProvince.Location = New System.Drawing.Point(99, 140)
        Me.txtProvince.Name = "txtProvince"
        Me.txtProvince.Size = New System.Drawing.Size(172, 20)
        Me.txtProvince.TabIndex = 30
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(99, 114)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(210, 20)
        Me.txtCity.TabIndex = 28
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(99, 61)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(248, 20)
        Me.txtAddress.TabIndex = 26
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(99, 35)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(198, 20)
        Me.txtName.TabIndex = 24
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(258, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Please Enter Company Information"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(278, 303)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 43
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(12, 303)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Cancel.TabIndex = 44
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'frmSetupCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(365, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Company_websiteLabel)
        Me.Controls.Add(Me.txtWebsite)
        Me.Controls.Add(Company_emailLabel)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Company_faxLabel)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Company_phoneLabel)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Company_postal_codeLabel)
        Me.Controls.Add(Me.txtPCode)
        Me.Controls.Add(Company_provinceLabel)
        Me.Controls.Add(Me.txtProvince)
        Me.Controls.Add(Company_cityLabel)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Company_addressLabel)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Company_nameLabel)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Name = "frmSetupCompany"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtPCode As System.Windows.Forms.TextBox
    Friend WithEvents txtProvince As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
End Class
