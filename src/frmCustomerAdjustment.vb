''' <summary>
''' Records a debit or credit adjustment against a customer's account. Load fills the customer list
''' and the salespeople, then shows the next adjustment number and the chosen customer's balance.
''' Save checks the customer, the amount and the open period, and stores the adjustment in
''' customer_adjustments. It then posts the signed amount through PostToAccount and readies the form
''' for another entry. The shared connPart, cmd, reader and sSQL are used by each method in turn,
''' each opening and closing connPart around its own work, so a method that opens connPart must not
''' be called while connPart is already open.
''' </summary>
Public Class frmCustomerAdjustment

    Private Sub frmCustomerAdjustment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the parts connection before Fill, or the adapter uses its built-in connection.
        Me.CustomersTableAdapter.Connection.ConnectionString = strPartsConn
        Me.CustomersTableAdapter.Fill(Me.DsLists.customers)

        'Fill the salespeople
        connPart.Open()
        sSQL = "SELECT Name FROM salespeople ORDER BY Name"
        cmd.Parameters.Clear()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        Do While reader.Read
            cmbSalesperson.Items.Add(reader("Name"))
        Loop
        reader.Close()
        connPart.Close()

        ' The picker keeps the time of day, but the insert and the posting both use .Date, so only
        ' the day is stored.
        dtAdjustmentDate.Value = Now
        cmbType.SelectedIndex = 0
        ' This is only a preview: Save reads the number again, so if another adjustment is stored
        ' in the meantime, the saved number is the newer one.
        txtAdjustmentNumber.Text = GetNextAdjustmentNumber()
        ShowBalance()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub cmbCustomer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomer.SelectedIndexChanged
        ShowBalance()
    End Sub

    Private Sub ShowBalance()
        ' With no customer chosen, SelectedValue is Nothing, which CInt turns into 0.
        txtBalance.Text = GetCustomerBalance(CInt(cmbCustomer.SelectedValue))
    End Sub

    ''' <summary>
    ''' Adjustments have no counter in system_numbers: the next number follows the highest one
    ''' stored, starting at 1.
    ''' </summary>
    Private Function GetNextAdjustmentNumber() As Integer

        connPart.Open()
        sSQL = "SELECT MAX(adjustment_number) FROM customer_adjustments"
        cmd.Parameters.Clear()
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader()
        reader.Read()
        ' MAX over an empty table returns one row holding DBNull, so the first adjustment gets 1;
        ' otherwise a highest stored number of 41, for example, gives 42.
        If IsDBNull(reader(0)) Then
            GetNextAdjustmentNumber = 1
        Else
            GetNextAdjustmentNumber = reader(0) + 1
        End If
        reader.Close()
        connPart.Close()

    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim drCustomer As DataRowView
        Dim intPeriod As Integer
        Dim intAdjustment As Integer
        Dim dblAmount As Double
        Dim strTransType As String

        If cmbCustomer.SelectedValue Is Nothing Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Choose a Customer!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' TrimDollar takes a leading $ off, and would throw on text that is not a number.
        If Not IsNumeric(Trim(txtAmount.Text).TrimStart("$"c)) Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Enter the Amount of the Adjustment!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' The period is found before anything is written, so a date with no open period (a result
        ' of 0) stops the save with nothing stored.
        intPeriod = GetCurrentPeriod(dtAdjustmentDate.Value)
        If intPeriod = 0 Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "There is no Open Period for the Adjustment Date!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' A debit raises the balance, a credit lowers it; the account transaction carries the sign.
        dblAmount = TrimDollar(txtAmount.Text)
        ' For example, a type of Credit gives "Credit Memo" as both the description and the
        ' transaction type.
        strTransType = cmbType.Text & " Memo"
        If cmbType.Text = "Credit" Then
            dblAmount = -dblAmount
        End If

        ' The selected item is the customer's row, and its name and address are copied into the
        ' adjustment as they stand at save time.
        drCustomer = CType(cmbCustomer.SelectedItem, DataRowView)
        ' This is called before connPart.Open below because it opens and closes connPart itself.
        intAdjustment = GetNextAdjustmentNumber()

        connPart.Open()

        'Store the adjustment with the customer's name and address
        sSQL = "INSERT INTO customer_adjustments (adjustment_number, adjustment_date, salesperson, adjustment_note,"
        sSQL = sSQL & " type, description, amount, customer_id, name, address, city, province, postal_code)"
        sSQL = sSQL & " VALUES (@adjustment_number, @adjustment_date, @salesperson, @adjustment_note, @type,"
        sSQL = sSQL & " @description, @amount, @customer_id, @name, @address, @city, @province, @postal_code)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@adjustment_number", intAdjustment)
        cmd.Parameters.AddWithValue("@adjustment_date", dtAdjustmentDate.Value.Date)
        cmd.Parameters.AddWithValue("@salesperson", cmbSalesperson.Text)
        cmd.Parameters.AddWithValue("@adjustment_note", txtNote.Text)
        cmd.Parameters.AddWithValue("@type", cmbType.Text)
        cmd.Parameters.AddWithValue("@description", strTransType)
        ' The amount is stored without a sign and the type tells debit from credit; a credit of
        ' 25.00, for example, is stored as 25 and posted as -25.
        cmd.Parameters.AddWithValue("@amount", Math.Abs(dblAmount))
        cmd.Parameters.AddWithValue("@customer_id", drCustomer("customer_id"))
        cmd.Parameters.AddWithValue("@name", drCustomer("name"))
        cmd.Parameters.AddWithValue("@address", drCustomer("address"))
        cmd.Parameters.AddWithValue("@city", drCustomer("city"))
        cmd.Parameters.AddWithValue("@province", drCustomer("province"))
        cmd.Parameters.AddWithValue("@postal_code", drCustomer("postal_code"))
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        'Apply it to the customer's balance
        PostToAccount(drCustomer("customer_id"), intPeriod, strTransType, intAdjustment, "", dtAdjustmentDate.Value.Date, dblAmount)

        ' connPart stays open across the posting and is closed only after PostToAccount returns.
        connPart.Close()

        txtAmount.Text = ""
        txtNote.Text = ""
        ' Shows the number the next adjustment would get and the customer's balance after this
        ' posting.
        txtAdjustmentNumber.Text = GetNextAdjustmentNumber()
        ShowBalance()

    End Sub
End Class
