Imports Microsoft.Office.Interop
Partial Public Class frmSales
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these fields receive their events;
    ''' assigning a new object to a field moves those handlers to the new object. Friend scope lets
    ''' any code in the same assembly reach these controls.
    ''' </summary>
    Friend WithEvents grpSales As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents DsLists As BRALENO.dsLists
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As BRALENO.dsListsTableAdapters.customersTableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SalespeopleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalespeopleTableAdapter As BRALENO.dsListsTableAdapters.salespeopleTableAdapter
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents grpOrderDetails As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbLineCode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Value is a DateTime that carries the time of day as well as the date, so comparisons by day
    ''' must drop the time part.
    ''' </summary>
    Friend WithEvents dtOrderDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPO As System.Windows.Forms.TextBox
    Friend WithEvents LinecodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Line_codesTableAdapter As BRALENO.dsListsTableAdapters.line_codesTableAdapter
    Friend WithEvents cmbPartNumber As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsInventory As BRALENO.dsInventory
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As BRALENO.dsInventoryTableAdapters.inventoryTableAdapter
    Friend WithEvents btnAddtoOrder As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text is always a string, so these price and stock fields must be parsed before doing
    ''' arithmetic, and empty text will not parse as a number.
    ''' </summary>
    Friend WithEvents txtSellPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRetailPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpOrderGrid As System.Windows.Forms.GroupBox
    Friend WithEvents gridOrder As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents txtOnHold As System.Windows.Forms.TextBox
    Friend WithEvents txtOnHand As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents txtOnOrder As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnLookup As System.Windows.Forms.Button
    Friend WithEvents lblSpecial As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Despite the txt prefix this field is a Button, so code looking it up by type or by name must
    ''' use it exactly as declared.
    ''' </summary>
    Friend WithEvents txtLostSale As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtOrderNote As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerProvince As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtCore As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSub As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbTransType As System.Windows.Forms.ComboBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTot As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents grpSelect As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so using it as a copy count requires converting it to an
    ''' integer.
    ''' </summary>
    Friend WithEvents numPrint As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtSalesperson As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbPaymentType1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPaymentType2 As System.Windows.Forms.ComboBox
    Friend WithEvents trans_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents line_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents part_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents retail_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selling_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents core As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taxable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents crInvoice As BRALENO.crInvoice
#End Region


End Class
