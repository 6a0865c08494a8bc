Imports Microsoft.Office.Interop
Imports System.Data.OleDb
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
    ''' <summary>
    ''' DsLists holds the customers, salespeople and line_codes tables filled on load;
    ''' GetSalespersonID and btnOpen_Click search its salespeople rows in memory instead of querying
    ''' the database.
    ''' </summary>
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
    ''' <summary>
    ''' Cells are read by the names trans_type, line_code, part_number, description, quantity,
    ''' retail_price, selling_price, core and taxable, so these must stay the names of the grid's
    ''' columns for UpdateTotals, ProcessLine and btnSave_Click to find them.
    ''' </summary>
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

    ''' <summary>
    ''' Details of the part last chosen, kept for Add to Order.
    ''' </summary>
    Dim dRetail As Double
    Dim dCost As Double
    Dim dCore As Double
    ''' <summary>
    ''' Holds the part's taxable flag as read. UpdateTotals treats only the value 1 as taxable, and
    ''' the flag is copied into the last cell of each grid line.
    ''' </summary>
    Dim iTaxable As Integer
    ''' <summary>
    ''' Totals of the order in the grid, worked out again each time the lines change.
    ''' </summary>
    Dim dSubTotal As Double
    ''' <summary>
    ''' btnProcess_Click writes these fields, not the text boxes, into invoice_headers, so
    ''' UpdateTotals must have run after the last change to the grid.
    ''' </summary>
    Dim dTax1 As Double
    Dim dTax2 As Double
    Dim dTotal As Double

    Private Sub frmSales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapters read through strPartsConn rather than their default connection.
        Me.CustomersTableAdapter.Connection.ConnectionString = strPartsConn
        Me.CustomersTableAdapter.Fill(Me.DsLists.customers)
        Me.SalespeopleTableAdapter.Connection.ConnectionString = strPartsConn
        Me.SalespeopleTableAdapter.Fill(Me.DsLists.salespeople)
        Me.Line_codesTableAdapter.Connection.ConnectionString = strPartsConn
        Me.Line_codesTableAdapter.Fill(Me.DsLists.line_codes)

        ' DisplayMember and ValueMember are set before DataSource, so the first binding already
        ' shows and returns the line_code text; that text is the SelectedValue the handlers below
        ' pass through CStr.
        cmbLineCode.DisplayMember = "line_code"
        cmbLineCode.ValueMember = "line_code"
        cmbLineCode.DataSource = LinecodesBindingSource

        ' Today is midnight of the current date, so the picker starts with no time of day.
        dtOrderDate.Value = Today
        ' SelectedIndex 0 picks each combo's first item, the same reset ClearOrder applies after
        ' an order is processed or saved.
        cmbTransType.SelectedIndex = 0
        cmbPaymentType1.SelectedIndex = 0
        ' One printed copy by default; btnProcess_Click passes this value as the copy count.
        numPrint.Value = 1
        lblSpecial.Visible = False
    End Sub

    Private Sub cmbCustomer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomer.SelectedIndexChanged
        Dim drCustomer As DataRowView

        ' TryCast gives Nothing when the binding source has no current row, for example with an
        ' empty customer list, and the handler then leaves the address boxes as they were.
        drCustomer = TryCast(CustomersBindingSource.Current, DataRowView)
        If drCustomer Is Nothing Then
            Exit Sub
        End If

        txtCustomerAddress.Text = drCustomer("address").ToString
        txtCustomerCity.Text = drCustomer("city").ToString
        txtCustomerProvince.Text = drCustomer("province").ToString
        txtCustomerPostalCode.Text = drCustomer("postal_code").ToString
        txtCustomerPhone.Text = drCustomer("phone").ToString

        ' The selling price depends on the customer, so a part already chosen is priced again.
        If cmbPartNumber.SelectedIndex >= 0 Then
            FillPartDetails()
        End If
    End Sub

    ''' <summary>
    ''' The customer shown in cmbCustomer, read from its binding source (the combo's own
    ''' SelectedValue can stay empty under Mono after the list is filled); 0 with no customer.
    ''' </summary>
    Private Function GetCustomerID() As Integer
        Dim drCustomer As DataRowView

        drCustomer = TryCast(CustomersBindingSource.Current, DataRowView)
        If drCustomer Is Nothing Then
            Return 0
        End If
        Return drCustomer("customer_id")
    End Function

    Private Sub cmbLineCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLineCode.SelectedIndexChanged
        ' The part list and the part details are emptied before the index test, so a line code
        ' that loses its selection leaves no parts from the previous one.
        cmbPartNumber.Items.Clear()
        cmbPartNumber.Text = ""
        ClearPartDetails()

        If cmbLineCode.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The part numbers are read with a plain reader and added as items, so cmbPartNumber has
        ' no data source and its Text is the part number used by the other handlers.
        connPart.Open()
        sSQL = "SELECT part_number FROM inventory WHERE line_code = @line_code ORDER BY part_number"
        ' cmd is shared by every method here, so its parameters are cleared before and after each
        ' use to keep one query's values out of the next.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@line_code", CStr(cmbLineCode.SelectedValue))
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        Do While reader.Read
            cmbPartNumber.Items.Add(reader("part_number"))
        Loop
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()
    End Sub

    Private Sub cmbPartNumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPartNumber.SelectedIndexChanged
        ' Only a real selection prices the part; when ClearOrder sets the index to -1, this test
        ' keeps the boxes empty.
        If cmbPartNumber.SelectedIndex >= 0 Then
            FillPartDetails()
        End If
    End Sub

    ''' <summary>
    ''' Shows the chosen part and its stock, and prices it for the customer as frmStockLookup does:
    ''' a special price of the customer's price category, else retail less the line code's discount
    ''' for the customer's discount basis.
    ''' </summary>
    Private Sub FillPartDetails()
        Dim sLineCode As String
        Dim sPartNumber As String
        Dim nCustomer As Integer
        Dim nPriceCat As Integer
        Dim sLevel As String
        Dim nLevel As Double
        Dim dSellPrice As Double
        Dim iAvailable As Integer

        sLineCode = CStr(cmbLineCode.SelectedValue)
        sPartNumber = cmbPartNumber.Text
        ' With no customer nCustomer is 0. If the customers query then finds no row, sLevel stays
        ' empty and nPriceCat stays 0, so only a price_list row of category 0 or plain retail can
        ' apply.
        nCustomer = GetCustomerID()
        sLevel = ""
        nLevel = 0

        connPart.Open()
        sSQL = "SELECT * FROM inventory WHERE line_code = @line_code AND part_number = @part_number"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@line_code", sLineCode)
        cmd.Parameters.AddWithValue("@part_number", sPartNumber)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        ' dRetail, dCost, dCore and iTaxable are set only when a row is found. They are form
        ' fields, so btnAddtoOrder_Click reads whatever this call last stored.
        If reader.HasRows Then
            reader.Read()
            txtDescription.Text = reader("description")
            dRetail = reader("retail_price")
            dCost = reader("unit_cost")
            dCore = reader("core_charge")
            iTaxable = reader("taxable")
        End If
        reader.Close()

        ' Same line code and part number parameters.
        sSQL = "SELECT qty_on_hand, qty_on_hold, qty_on_order FROM qtys WHERE line_code = @line_code AND part_number = @part_number"
        cmd.CommandText = sSQL
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
            reader.Read()
            txtOnHand.Text = reader("qty_on_hand")
            txtOnHold.Text = reader("qty_on_hold")
            txtOnOrder.Text = reader("qty_on_order")
            ' Available stock is on hand less on hold: 3 on hand with 3 on hold gives 0, which
            ' shows lblSpecial at the end of this method.
            iAvailable = reader("qty_on_hand") - reader("qty_on_hold")
        Else
            txtOnHand.Text = "0"
            txtOnHold.Text = "0"
            txtOnOrder.Text = "0"
            iAvailable = 0
        End If
        reader.Close()

        'Price category and discount basis of the customer
        sSQL = "SELECT price_category, discount_basis FROM customers WHERE customer_id = @customer_id"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@customer_id", nCustomer)
        cmd.CommandText = sSQL
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
            reader.Read()
            ' price_category is read as text and passed through CheckBlankInteger, so a null field
            ' reaches it as empty text.
            nPriceCat = CheckBlankInteger(reader("price_category").ToString)
            sLevel = reader("discount_basis").ToString
        End If
        reader.Close()

        'Discount of the line code for that basis
        Select Case sLevel
            Case "A", "B", "C", "D", "E"
                sSQL = "SELECT level_" & LCase(sLevel) & "_discount FROM line_codes WHERE line_code = @line_code"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@line_code", sLineCode)
                cmd.CommandText = sSQL
                reader = cmd.ExecuteReader()
                If reader.HasRows Then
                    reader.Read()
                    nLevel = reader(0)
                End If
                reader.Close()
        End Select

        sSQL = "SELECT price FROM price_list WHERE price_category = @price_category"
        sSQL = sSQL & " AND line_code = @line_code AND part_number = @part_number"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@price_category", nPriceCat)
        cmd.Parameters.AddWithValue("@line_code", sLineCode)
        cmd.Parameters.AddWithValue("@part_number", sPartNumber)
        cmd.CommandText = sSQL
        reader = cmd.ExecuteReader()
        ' A price_list row for the customer's category, line code and part takes precedence over
        ' the discount whenever one exists.
        If reader.HasRows Then
            reader.Read()
            dSellPrice = reader("price")
        Else
            ' With no special price, retail is reduced by the fraction nLevel: a retail of 40.00
            ' and a level of 0.25 give 40.00 - 10.00 = 30.00. With nLevel 0 the part sells at
            ' retail.
            dSellPrice = dRetail - (dRetail * nLevel)
        End If
        reader.Close()
        cmd.Parameters.Clear()
        connPart.Close()

        ' The boxes hold currency text, so code that reads a price back from them, as
        ' btnAddtoOrder_Click does with txtSellPrice, has to strip the formatting first.
        txtRetailPrice.Text = dRetail.ToString("C")
        txtSellPrice.Text = dSellPrice.ToString("C")
        txtCost.Text = dCost.ToString("C")
        txtCore.Text = dCore.ToString("C")
        ' Nothing free on the shelf: the part has to be ordered in for the customer.
        lblSpecial.Visible = (iAvailable <= 0)
    End Sub

    Private Sub ClearPartDetails()
        ' Empties every box FillPartDetails writes, plus the quantity. dRetail and the other part
        ' fields keep their values until the next part is priced.
        txtDescription.Text = ""
        txtRetailPrice.Text = ""
        txtSellPrice.Text = ""
        txtCost.Text = ""
        txtCore.Text = ""
        txtOnHand.Text = ""
        txtOnHold.Text = ""
        txtOnOrder.Text = ""
        txtQty.Text = ""
        lblSpecial.Visible = False
    End Sub

    Private Sub btnAddtoOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddtoOrder.Click
        Dim iQty As Integer

        ' The checks run before any value is read, so a rejected click adds nothing and keeps the
        ' typed quantity.
        If cmbPartNumber.SelectedIndex < 0 Then
            dgMessage.MessageText = "Please Select a Part Number First!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        If Not IsNumeric(txtQty.Text) Then
            dgMessage.MessageText = "Please Enter a Quantity!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' Returns are held as negative quantities so they count against the order total.
        iQty = CInt(txtQty.Text)
        If cmbTransType.Text <> "Sale" Then
            iQty = -iQty
        End If

        ' Rows.Add fills cells in the grid's column order. btnOpen_Click adds rows with the same
        ' ten values in the same order, so the two calls must change together. The sell price is
        ' taken from the box text, so a price typed over the computed one is the price kept.
        gridOrder.Rows.Add(CStr(cmbLineCode.SelectedValue), cmbPartNumber.Text, txtDescription.Text, dRetail, _
            TrimDollar(txtSellPrice.Text), iQty, dCore, dCost, cmbTransType.Text, iTaxable)

        ' Totals are worked out again from every grid row, so the stored fields and the total
        ' boxes match the grid after each addition.
        UpdateTotals()
        txtQty.Text = ""
    End Sub

    ''' <summary>
    ''' Taxes are on the taxable lines only; the second tax is on the first tax as well when
    ''' PiggyBackTax is 1.
    ''' </summary>
    Private Sub UpdateTotals()
        Dim dExtended As Double
        Dim dTaxable As Double

        dSubTotal = 0
        dTaxable = 0
        ' Each line's extension is rounded to cents before summing, matching the extended value
        ' that ProcessLine and btnSave_Click store. A return line has a negative quantity and
        ' lowers the subtotal, and also the taxed amount when it is taxable.
        For Each row As DataGridViewRow In gridOrder.Rows
            dExtended = Math.Round(row.Cells("selling_price").Value * row.Cells("quantity").Value, 2)
            dSubTotal = dSubTotal + dExtended
            If row.Cells("taxable").Value = 1 Then
                dTaxable = dTaxable + dExtended
            End If
        Next

        ' For taxable lines worth 20.00 and rates of 0.05 and 0.08, tax1 is 1.00, and tax2 is 1.68
        ' with piggyback (21.00 × 0.08) or 1.60 without. Each tax is rounded on its own, and
        ' txtTax shows their sum.
        dTax1 = Math.Round(dTaxable * Tax1Rate, 2)
        If PiggyBackTax = 1 Then
            dTax2 = Math.Round((dTaxable + dTax1) * Tax2Rate, 2)
        Else
            dTax2 = Math.Round(dTaxable * Tax2Rate, 2)
        End If
        ' dTotal is not rounded again, since its parts are already in cents.
        dTotal = dSubTotal + dTax1 + dTax2

        txtSub.Text = dSubTotal.ToString("C")
        txtTax.Text = (dTax1 + dTax2).ToString("C")
        txtTot.Text = dTotal.ToString("C")
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Dim intPeriod As Integer
        Dim intInvoice As Integer
        Dim intSalesperson As Integer
        Dim intCustomer As Integer
        Dim dAmount1 As Double
        Dim dAmount2 As Double

        ' GetCurrentPeriod, GetNextInvoiceNumber and GetSalespersonID open and close connPart
        ' themselves, so they run before it is opened here.
        intPeriod = GetCurrentPeriod(dtOrderDate.Value)
        ' A period of 0 means GetCurrentPeriod found none for the date, and the handler stops
        ' before anything is written.
        If intPeriod = 0 Then
            dgMessage.MessageText = "There is no open period for the order date!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' The invoice number is fetched once and then reused for the header and for every detail,
        ' stock, history and payment row of this invoice.
        intInvoice = GetNextInvoiceNumber()
        intSalesperson = GetSalespersonID()
        intCustomer = GetCustomerID()

        ' From here to the Close, every write goes through cmd on this one open connection.
        ' ProcessLine and AddToStockTable only set text and parameters, and they rely on the
        ' Connection and CommandType set here.
        connPart.Open()
        sSQL = "INSERT INTO invoice_headers (invoice_number, customer_id, salesperson_id, po_number, order_date,"
        sSQL = sSQL & " sub_total, invoice_total, period, name, address, city, province, postal_code, tax1, tax2, order_note)"
        ' The ? marks are filled by position, so the values below must be added in the same order
        ' as the column list.
        sSQL = sSQL & " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@invoice_number", intInvoice)
        cmd.Parameters.AddWithValue("@customer_id", intCustomer)
        cmd.Parameters.AddWithValue("@salesperson_id", intSalesperson)
        cmd.Parameters.AddWithValue("@po_number", txtPO.Text)
        ' .Date drops the time of day, so the stored order date is midnight of the chosen day.
        cmd.Parameters.AddWithValue("@order_date", dtOrderDate.Value.Date)
        cmd.Parameters.AddWithValue("@sub_total", dSubTotal)
        cmd.Parameters.AddWithValue("@invoice_total", dTotal)
        cmd.Parameters.AddWithValue("@period", intPeriod)
        ' The customer's name and address are written into the header as shown on screen, not
        ' looked up by ID.
        cmd.Parameters.AddWithValue("@name", cmbCustomer.Text)
        cmd.Parameters.AddWithValue("@address", txtCustomerAddress.Text)
        cmd.Parameters.AddWithValue("@city", txtCustomerCity.Text)
        cmd.Parameters.AddWithValue("@province", txtCustomerProvince.Text)
        cmd.Parameters.AddWithValue("@postal_code", txtCustomerPostalCode.Text)
        cmd.Parameters.AddWithValue("@tax1", dTax1)
        cmd.Parameters.AddWithValue("@tax2", dTax2)
        cmd.Parameters.AddWithValue("@order_note", txtOrderNote.Text)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        ' Lines are processed in grid order. Each one gets its own detail insert, stock move and
        ' sales history update.
        For Each row As DataGridViewRow In gridOrder.Rows
            ProcessLine(row, intInvoice, intPeriod)
        Next

        'Payment lines; an empty first amount takes what the second leaves of the total
        dAmount2 = TrimDollar(txtAmount2.Text)
        ' With a total of 100.00, 30.00 in the second box and the first box blank, the first
        ' payment is 70.00.
        If Trim(txtAmount1.Text) = "" Then
            dAmount1 = dTotal - dAmount2
        Else
            dAmount1 = TrimDollar(txtAmount1.Text)
        End If
        RecordPayment(cmbPaymentType1.Text, dAmount1, intInvoice, intCustomer, intPeriod)
        ' RecordPayment skips a line with no type or a zero amount, so after ClearOrder empties
        ' cmbPaymentType2 the second call writes nothing unless a type is chosen.
        RecordPayment(cmbPaymentType2.Text, dAmount2, intInvoice, intCustomer, intPeriod)

        cmd.Parameters.Clear()
        connPart.Close()

        ' The report is filled and printed after connPart is closed, and ClearOrder runs last, so
        ' the order stays on screen until printing returns. PrintToPrinter's page range of 0 and 0
        ' prints every page, and False asks for uncollated copies.
        FillInvoice(crInvoice, intInvoice)
        crInvoice.PrintToPrinter(numPrint.Value, False, 0, 0)
        ClearOrder()
    End Sub

    ''' <summary>
    ''' Writes one invoice line and moves the stock: a sale leaves on hand and a return comes back
    ''' (the quantity carries the sign), a defective return goes to defective_parts instead, and a
    ''' part sold with a core charge leaves the customer's old core in core_inventory.
    ''' </summary>
    Private Sub ProcessLine(ByVal row As DataGridViewRow, ByVal intInvoice As Integer, ByVal intPeriod As Integer)
        Dim sLineCode As String = row.Cells("line_code").Value
        Dim sPartNumber As String = row.Cells("part_number").Value
        Dim sDescription As String = row.Cells("description").Value
        ' Cell values are Object and are converted on assignment. The quantity already carries the
        ' sign set when the line was added.
        Dim iQty As Integer = row.Cells("quantity").Value
        Dim dSell As Double = row.Cells("selling_price").Value

        sSQL = "INSERT INTO invoice_details (invoice_number, line_code, part_number, description,"
        sSQL = sSQL & " retail_price, sell_price, qty, extended) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@invoice_number", intInvoice)
        cmd.Parameters.AddWithValue("@line_code", sLineCode)
        cmd.Parameters.AddWithValue("@part_number", sPartNumber)
        cmd.Parameters.AddWithValue("@description", sDescription)
        cmd.Parameters.AddWithValue("@retail_price", row.Cells("retail_price").Value)
        cmd.Parameters.AddWithValue("@sell_price", dSell)
        cmd.Parameters.AddWithValue("@qty", iQty)
        ' Extended is rounded to cents the same way UpdateTotals rounds each line, so the detail
        ' rows add up to the header's sub_total.
        cmd.Parameters.AddWithValue("@extended", Math.Round(dSell * iQty, 2))
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()

        ' A defective return has a negative quantity, so -iQty adds a positive count to
        ' defective_parts: returning 2 gives iQty -2, which adds 2, and qty_on_hand is left alone.
        If row.Cells("trans_type").Value = "Defective Return" Then
            AddToStockTable("defective_parts", sLineCode, sPartNumber, sDescription, -iQty)
        Else
            ' Subtracting the signed quantity moves stock both ways: a sale of 2 lowers on hand by
            ' 2, and a plain return of 2 (iQty -2) raises it by 2. A part with no qtys row matches
            ' nothing and is not changed.
            sSQL = "UPDATE qtys SET qty_on_hand = qty_on_hand - ? WHERE line_code = ? AND part_number = ?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@qty", iQty)
            cmd.Parameters.AddWithValue("@line_code", sLineCode)
            cmd.Parameters.AddWithValue("@part_number", sPartNumber)
            cmd.CommandText = sSQL
            cmd.ExecuteNonQuery()
        End If

        ' And evaluates both sides, and core is compared as a number, so a line with no core
        ' charge adds nothing. Selling 2 parts that carry a core charge adds 2 to core_inventory.
        If row.Cells("trans_type").Value = "Sale" And row.Cells("core").Value > 0 Then
            ' Core Return sends the description back to the vendor without this 14-character mark.
            AddToStockTable("core_inventory", sLineCode, sPartNumber, sDescription & " - Core Return", iQty)
        End If

        'Units sold in the period, net of returns
        sSQL = "UPDATE sales_history SET sales = sales + ? WHERE period = ? AND line_code = ? AND part_number = ?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@qty", iQty)
        cmd.Parameters.AddWithValue("@period", intPeriod)
        cmd.Parameters.AddWithValue("@line_code", sLineCode)
        cmd.Parameters.AddWithValue("@part_number", sPartNumber)
        cmd.CommandText = sSQL
        ' The insert reuses the four update parameters unchanged, which works because the update's
        ' ? marks and the insert's column list both take sales, period, line code and part number
        ' in that order. A part's first sale in a period creates its row.
        If cmd.ExecuteNonQuery() = 0 Then
            sSQL = "INSERT INTO sales_history (sales, period, line_code, part_number) VALUES (?, ?, ?, ?)"
            cmd.CommandText = sSQL
            cmd.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Adds a quantity to the part's row of core_inventory or defective_parts, making the row when
    ''' the part has none yet.
    ''' </summary>
    Private Sub AddToStockTable(ByVal sTable As String, ByVal sLineCode As String, ByVal sPartNumber As String, ByVal sDescription As String, ByVal iQty As Integer)
        ' sTable goes into the SQL as text because a table name cannot be a parameter; both
        ' callers in ProcessLine pass a fixed name.
        sSQL = "UPDATE " & sTable & " SET quantity = quantity + ? WHERE line_code = ? AND part_number = ?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@quantity", iQty)
        cmd.Parameters.AddWithValue("@line_code", sLineCode)
        cmd.Parameters.AddWithValue("@part_number", sPartNumber)
        cmd.CommandText = sSQL
        ' When no row was updated, the three parameters already set stay in place and the
        ' description is added fourth, matching the insert's column order of quantity, line code,
        ' part number and description.
        If cmd.ExecuteNonQuery() = 0 Then
            sSQL = "INSERT INTO " & sTable & " (quantity, line_code, part_number, description) VALUES (?, ?, ?, ?)"
            cmd.Parameters.AddWithValue("@description", sDescription)
            cmd.CommandText = sSQL
            cmd.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Every payment line goes to the daily summary; a charge also goes on the customer's account.
    ''' </summary>
    Private Sub RecordPayment(ByVal sType As String, ByVal dAmount As Double, ByVal intInvoice As Integer, ByVal intCustomer As Integer, ByVal intPeriod As Integer)
        ' Or checks both sides, so a blank type or an amount of exactly 0 writes nothing. A
        ' negative amount, such as the first payment of an invoice made only of returns, is still
        ' recorded.
        If sType = "" Or dAmount = 0 Then
            Exit Sub
        End If

        sSQL = "INSERT INTO daily_summary (transaction_number, customer_id, transaction_type, payment_type, amount)"
        sSQL = sSQL & " VALUES (?, ?, 'Invoice', ?, ?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@transaction_number", intInvoice)
        cmd.Parameters.AddWithValue("@customer_id", intCustomer)
        cmd.Parameters.AddWithValue("@payment_type", sType)
        cmd.Parameters.AddWithValue("@amount", dAmount)
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()

        ' Only the type text Charge posts to the account, passing the PO number and the order date
        ' without its time.
        If sType = "Charge" Then
            PostToAccount(intCustomer, intPeriod, "Invoice", intInvoice, txtPO.Text, dtOrderDate.Value.Date, dAmount)
        End If
    End Sub

    ''' <summary>
    ''' The ID of the salesperson typed in txtSalesperson; a name not yet in salespeople is added
    ''' there so the invoice can show it. A blank name gives 0.
    ''' </summary>
    Private Function GetSalespersonID() As Integer
        ' Trim makes a name of only spaces count as blank, so 0 is stored as the salesperson.
        Dim sName As String = Trim(txtSalesperson.Text)

        If sName = "" Then
            Return 0
        End If

        ' The match ignores case, so a name typed in other capitals finds the existing row instead
        ' of adding a second one.
        For Each drPerson As DataRow In DsLists.salespeople.Rows
            If String.Compare(drPerson("Name").ToString, sName, True) = 0 Then
                Return drPerson("ID")
            End If
        Next

        connPart.Open()
        sSQL = "INSERT INTO salespeople (Name) VALUES (?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@Name", sName)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        connPart.Close()

        ' Refilling the table brings in the new row with the ID the database gave it, and the call
        ' to itself then finds that row by name through the loop above.
        Me.SalespeopleTableAdapter.Fill(Me.DsLists.salespeople)
        Return GetSalespersonID()
    End Function

    Private Sub ClearOrder()
        ' Clearing the grid before the UpdateTotals call at the end makes every total and its box
        ' zero.
        gridOrder.Rows.Clear()
        ' Setting the part index to -1 leaves the part list for the current line code loaded, so
        ' the next part can be picked without choosing the line code again.
        cmbPartNumber.SelectedIndex = -1
        ClearPartDetails()
        txtPO.Text = ""
        txtOrderNote.Text = ""
        txtAmount1.Text = ""
        txtAmount2.Text = ""
        cmbPaymentType1.SelectedIndex = 0
        cmbPaymentType2.Text = ""
        cmbTransType.SelectedIndex = 0
        dtOrderDate.Value = Today
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Stores the order without touching stock, sales history, payments or totals; btnOpen_Click
    ''' later reads it back into the grid.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim intOrder As Integer
        Dim intSalesperson As Integer

        ' GetSalespersonID can open and close connPart itself, so it runs before the connection is
        ' opened here.
        intSalesperson = GetSalespersonID()

        connPart.Open()
        sSQL = "SELECT MAX(order_number) FROM order_headers"
        cmd.Parameters.Clear()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        reader.Read()
        ' MAX over an empty table gives one row holding null, so the first order gets number 1.
        ' Otherwise the next number is the highest plus one.
        If IsDBNull(reader(0)) Then
            intOrder = 1
        Else
            intOrder = reader(0) + 1
        End If
        reader.Close()

        sSQL = "INSERT INTO order_headers (order_number, customer_id, salesperson_id, po_number, order_date,"
        sSQL = sSQL & " name, address, city, province, postal_code, order_note) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        ' The parameter list is still empty from the Clear before the MAX query, so these values
        ' fill the ? marks in column order.
        cmd.Parameters.AddWithValue("@order_number", intOrder)
        cmd.Parameters.AddWithValue("@customer_id", GetCustomerID())
        cmd.Parameters.AddWithValue("@salesperson_id", intSalesperson)
        cmd.Parameters.AddWithValue("@po_number", txtPO.Text)
        cmd.Parameters.AddWithValue("@order_date", dtOrderDate.Value.Date)
        cmd.Parameters.AddWithValue("@name", cmbCustomer.Text)
        cmd.Parameters.AddWithValue("@address", txtCustomerAddress.Text)
        cmd.Parameters.AddWithValue("@city", txtCustomerCity.Text)
        cmd.Parameters.AddWithValue("@province", txtCustomerProvince.Text)
        cmd.Parameters.AddWithValue("@postal_code", txtCustomerPostalCode.Text)
        cmd.Parameters.AddWithValue("@order_note", txtOrderNote.Text)
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()

        For Each row As DataGridViewRow In gridOrder.Rows
            sSQL = "INSERT INTO order_details (order_number, line_code, part_number, description, retail_price,"
            sSQL = sSQL & " sell_price, qty, extended, trans_type) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@order_number", intOrder)
            cmd.Parameters.AddWithValue("@line_code", row.Cells("line_code").Value)
            cmd.Parameters.AddWithValue("@part_number", row.Cells("part_number").Value)
            cmd.Parameters.AddWithValue("@description", row.Cells("description").Value)
            cmd.Parameters.AddWithValue("@retail_price", row.Cells("retail_price").Value)
            cmd.Parameters.AddWithValue("@sell_price", row.Cells("selling_price").Value)
            ' Quantities keep their sign and the transaction type is stored with each line, so a
            ' reopened order rebuilds returns as they were entered.
            cmd.Parameters.AddWithValue("@qty", row.Cells("quantity").Value)
            cmd.Parameters.AddWithValue("@extended", Math.Round(row.Cells("selling_price").Value * row.Cells("quantity").Value, 2))
            cmd.Parameters.AddWithValue("@trans_type", row.Cells("trans_type").Value)
            cmd.CommandText = sSQL
            cmd.ExecuteNonQuery()
        Next
        cmd.Parameters.Clear()
        connPart.Close()

        dgMessage.MessageText = "Order Saved as Order Number " & intOrder
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()

        ClearOrder()
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim frmOrders As New frmOpenOrder
        Dim intOrder As Integer

        ' Any result other than OK leaves the current order on screen untouched.
        If frmOrders.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        intOrder = frmOrders.OrderNumber

        ' The current order is cleared before loading, so lines not yet saved are dropped.
        ClearOrder()

        connPart.Open()
        sSQL = "SELECT * FROM order_headers WHERE order_number = ?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@order_number", intOrder)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
            reader.Read()
            ' Find returns the index of the matching customer row, and moving the binding source's
            ' position is what selects that customer for the combo and the address boxes.
            CustomersBindingSource.Position = CustomersBindingSource.Find("customer_id", reader("customer_id"))
            txtPO.Text = reader("po_number")
            dtOrderDate.Value = reader("order_date")
            txtOrderNote.Text = reader("order_note")
            txtSalesperson.Text = ""
            For Each drPerson As DataRow In DsLists.salespeople.Rows
                ' The order's salesperson_id is matched against the loaded salespeople; with no
                ' match the box stays blank.
                If drPerson("ID") = reader("salesperson_id") Then
                    txtSalesperson.Text = drPerson("Name")
                End If
            Next
        End If
        reader.Close()

        'The lines take the part's present cost, core charge and tax flag
        sSQL = "SELECT order_details.*, inventory.unit_cost, inventory.core_charge, inventory.taxable"
        sSQL = sSQL & " FROM order_details LEFT JOIN inventory ON order_details.line_code = inventory.line_code"
        sSQL = sSQL & " AND order_details.part_number = inventory.part_number"
        sSQL = sSQL & " WHERE order_details.order_number = ? ORDER BY order_details.ID"
        ' The LEFT JOIN keeps a line whose part is no longer in inventory; its null cost, core and
        ' taxable fields become empty text through ToString before the CheckBlank functions take
        ' them. The order_number parameter set above is still in cmd and fills this query's only ?
        ' mark.
        cmd.CommandText = sSQL
        reader = cmd.ExecuteReader()
        Do While reader.Read
            ' Values go in the same order btnAddtoOrder_Click uses, and the saved selling price is
            ' kept instead of the part being priced again for the customer.
            gridOrder.Rows.Add(reader("line_code"), reader("part_number"), reader("description"), CDbl(reader("retail_price")), _
                CDbl(reader("sell_price")), reader("qty"), CDbl(CheckBlankSingle(reader("core_charge").ToString)), _
                CDbl(CheckBlankSingle(reader("unit_cost").ToString)), reader("trans_type"), CheckBlankInteger(reader("taxable").ToString))
        Loop
        reader.Close()

        'The order is on the screen now; saving it again makes a new one
        sSQL = "DELETE FROM order_details WHERE order_number = ?"
        ' The same single parameter serves both deletes, and the details go before the header they
        ' belong to.
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        sSQL = "DELETE FROM order_headers WHERE order_number = ?"
        cmd.CommandText = sSQL
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        connPart.Close()

        ' Totals are worked out from the loaded lines, since the saved order stores none.
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Records demand that could not be filled, without adding a line to the order or moving stock.
    ''' </summary>
    Private Sub txtLostSale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLostSale.Click
        Dim intPeriod As Integer

        If cmbPartNumber.SelectedIndex < 0 Or Not IsNumeric(txtQty.Text) Then
            dgMessage.MessageText = "Please Select a Part Number and Enter a Quantity!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' The period is looked up before connPart is opened, since the lookup runs on its own.
        intPeriod = GetCurrentPeriod(dtOrderDate.Value)

        connPart.Open()
        sSQL = "INSERT INTO lost_sales (line_code, part_number, description, qty, period) VALUES (?, ?, ?, ?, ?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@line_code", CStr(cmbLineCode.SelectedValue))
        cmd.Parameters.AddWithValue("@part_number", cmbPartNumber.Text)
        cmd.Parameters.AddWithValue("@description", txtDescription.Text)
        ' The quantity is stored as typed, without the sign btnAddtoOrder_Click gives to returns.
        cmd.Parameters.AddWithValue("@qty", CInt(txtQty.Text))
        cmd.Parameters.AddWithValue("@period", intPeriod)
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        connPart.Close()

        txtQty.Text = ""
        dgMessage.MessageText = "Lost Sale Recorded!"
        dgMessage.MessageType = "OK"
        dgMessage.ShowDialog()
    End Sub

    Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click
        ' frmSearchList is used through its default instance and shown modeless, so this handler
        ' returns at once. With no part number typed, nothing opens.
        If cmbPartNumber.Text <> "" Then
            'The search list selects the chosen part on this form
            frmSearchList.CallingWindow = "Sales"
            frmSearchList.SearchPartNumber = cmbPartNumber.Text
            frmSearchList.Show()
        End If
    End Sub


End Class
