' Shows the stock details of one part and works out its selling price for a chosen customer.
' btnLookup hands the typed part number to frmSearchList. FillDetails reads the public PartNumber
' and LineCode fields, which must be set before it is called, and loads line code, inventory and
' quantity data. btnCustomer then prices the loaded part through FillCustomerPrice. Both loaders
' share the connPart connection and the cmd, reader and sSQL objects, and dRetail carries the
' retail price from the part load into the customer pricing.
Imports System.Data.SqlClient

Public Class frmStockLookup
    ''' <summary>
    ''' Read by FillDetails; a Nothing value is sent to the queries as an empty string.
    ''' </summary>
    Public PartNumber As String
    Public LineCode As String
    ''' <summary>
    ''' Retail price of the last part loaded; FillCustomerPrice discounts from it, so it stays 0
    ''' until a part with an inventory row has been loaded.
    ''' </summary>
    Dim dRetail As Double

    Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click
        ' Empty text does nothing; otherwise the search form is told who called it and what to
        ' start from, then shown without blocking this form.
        If txtPartNumberLookup.Text <> "" Then
            'Declare the calling window form
            frmSearchList.CallingWindow = "Stock Lookup"
            'Declare the starting value
            frmSearchList.SearchPartNumber = txtPartNumberLookup.Text
            frmSearchList.Show()
        End If
    End Sub
    Public Sub FillDetails()
        FillPartsDetails(PartNumber, LineCode)
    End Sub
    ''' <summary>
    ''' Runs three queries in turn on the shared command, closing the reader after each one because
    ''' the connection is reused for the next query.
    ''' </summary>
    Private Sub FillPartsDetails(ByVal PartNumber As String, ByVal LineCode As String)
        Dim sCode As String

        ' Stays empty when the line code has no row, so the line code box is then blanked.
        sCode = ""

        connPart.Open()
        Try
            'Firstly get the line code information line
            sSQL = "SELECT * FROM line_codes WHERE line_code = @line_code"
            ' cmd is shared, so old parameters must be cleared before adding new ones or the query
            ' would carry stale values.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@line_code", If(LineCode, ""))
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader()

            If reader.HasRows Then
                reader.Read()
                sCode = reader("line_code") & " - " & reader("description")
            End If
            reader.Close()

            sSQL = "SELECT * FROM inventory WHERE part_number = @part_number"
            sSQL = sSQL & " AND line_code = @line_code"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@part_number", If(PartNumber, ""))
            cmd.Parameters.AddWithValue("@line_code", If(LineCode, ""))
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader()

            ' With no matching inventory row the text boxes and dRetail keep their earlier values.
            If reader.HasRows Then
                reader.Read()
                txtDescription.Text = CType(reader("description"), String)
                txtLineCode.Text = sCode
                txtPartNumber.Text = reader("part_number")
                dRetail = reader("retail_price")
                ' Stored unformatted in dRetail first because the customer price calculation needs
                ' the number, not the currency text.
                txtRetailPrice.Text = dRetail.ToString("C")
            End If
            reader.Close()

            sSQL = "SELECT qty_on_hand, qty_on_hold, qty_on_order FROM qtys WHERE part_number = @part_number"
            sSQL = sSQL & " AND line_code = @line_code"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@part_number", If(PartNumber, ""))
            cmd.Parameters.AddWithValue("@line_code", If(LineCode, ""))
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader()

            If reader.HasRows Then
                reader.Read()
                txtOnHand.Text = reader("qty_on_hand")
                txtOnHold.Text = reader("qty_on_hold")
                txtOnOrder.Text = reader("qty_on_order")
            End If
            reader.Close()
            cmd.Parameters.Clear()
        Finally
            ' Runs even when a query throws, so the shared reader and connection are not left
            ' open.
            If reader IsNot Nothing Then reader.Close()
            connPart.Close()
        End Try

        ' Clears any sell price from an earlier part so it is not shown against this one.
        txtSellPrice.Text = ""

    End Sub
    Private Sub FillCustomerPrice()
        Dim dSellPrice As Double
        Dim nLevel As Double
        Dim nCustomer As Integer
        Dim sLevel As String
        Dim nPriceCat As Integer
        Dim sLineCode As String


        ' The customer list is bound to the customers table filled in the Load handler.
        nCustomer = CInt(cmbCustomer.SelectedValue)

        'Firstly we need to find what discount level the customer is on
        sLineCode = GetLineCode(txtLineCode.Text)
        sLevel = ""

        connPart.Open()
        Try
            'First get the price level of the customer
            sSQL = "SELECT price_category FROM customers WHERE customer_id = @customer_id"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@customer_id", nCustomer)
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader()
            If reader.HasRows Then
                reader.Read()
                nPriceCat = CheckBlankInteger(reader("price_category").ToString)
            Else
                dgMessage.MessageText = "Customer Not Found!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
                ' Leaving inside the Try still runs the Finally block, which closes the reader and
                ' connection.
                Exit Sub
            End If
            reader.Close()

            'Next get the discount level the customer is on
            sSQL = "SELECT discount_basis FROM customers WHERE customer_id = @customer_id"
            ' Reuses the @customer_id parameter from the previous query, since the parameters were
            ' not cleared in between.
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader()
            If reader.HasRows Then
                reader.Read()
                sLevel = reader("discount_basis")
            Else
                dgMessage.MessageText = "Customer Not Found!"
                dgMessage.MessageType = "OK"
                dgMessage.ShowDialog()
            End If
            reader.Close()

            ' The customer's letter picks which discount column to read; any other value skips the
            ' query and leaves nLevel at 0.
            Select Case sLevel
                Case "A"
                    sSQL = "SELECT level_a_discount from line_codes"
                    sSQL = sSQL & " WHERE line_code = @line_code"
                Case "B"
                    sSQL = "SELECT level_b_discount from line_codes"
                    sSQL = sSQL & " WHERE line_code = @line_code"
                Case "C"
                    sSQL = "SELECT level_c_discount from line_codes"
                    sSQL = sSQL & " WHERE line_code = @line_code"
                Case "D"
                    sSQL = "SELECT level_d_discount from line_codes"
                    sSQL = sSQL & " WHERE line_code = @line_code"
                Case "E"
                    sSQL = "SELECT level_e_discount from line_codes"
                    sSQL = sSQL & " WHERE line_code = @line_code"
                Case Else
                    sSQL = ""
            End Select

            If sSQL <> "" Then
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@line_code", Trim(GetLineCode(txtLineCode.Text)))
                cmd.CommandText = sSQL
                cmd.CommandType = CommandType.Text
                cmd.Connection = connPart
                reader = cmd.ExecuteReader()

                If reader.HasRows Then
                    reader.Read()
                    ' A fraction of retail; for example, a retail price of 20.00 at level 0.15
                    ' gives 20 - 3 = 17.00 below.
                    nLevel = reader(0)
                End If
                reader.Close()
            End If

            'We have the level that the customer is on

            'Look up to see if there is a special price for this part for this customer
            sSQL = "SELECT price FROM price_list WHERE price_category = @price_category"
            sSQL = sSQL & " AND line_code = @line_code"
            sSQL = sSQL & " AND part_number = @part_number"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@price_category", nPriceCat)
            cmd.Parameters.AddWithValue("@line_code", Trim(sLineCode))
            cmd.Parameters.AddWithValue("@part_number", txtPartNumber.Text)
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader()

            ' A special price for this customer's category and part takes priority over the level
            ' discount.
            If reader.HasRows Then
                reader.Read()
                dSellPrice = reader("price")
            Else
                dSellPrice = dRetail - (dRetail * nLevel)
            End If
            reader.Close()

            txtSellPrice.Text = dSellPrice.ToString("C")

            cmd.Parameters.Clear()
        Finally
            If reader IsNot Nothing Then reader.Close()
            connPart.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmStockLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Connection.ConnectionString = strPartsConn
        Me.CustomersTableAdapter.Fill(Me.DsLists.customers)
    End Sub

    Private Sub btnCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomer.Click
        ' Pricing needs a loaded part, since it uses the part number box and the retail price from
        ' the part load.
        If txtPartNumber.Text = "" Then
            dgMessage.MessageText = "Please Select a Part Number First!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        FillCustomerPrice()
    End Sub
End Class
