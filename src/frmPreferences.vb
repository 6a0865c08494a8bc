''' <summary>
''' A preferences window with four panels (system, company, tax, messages); each button hides them
''' all, shows one and loads that panel's data first. Connection details go through the per-user
''' settings store with GetSetting and SaveSetting. Company, tax and message data each live in a
''' table that a save empties and then refills with one row. Every database step shares the connPart
''' connection and the cmd and reader objects, so each handler opens the connection, points cmd at
''' it and closes it before returning.
''' </summary>
Public Class frmPreferences
    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub frmPreferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter gets the shared connection string here, before btnCompany_Click calls Fill
        ' on it.
        Company_dataTableAdapter.Connection.ConnectionString = strPartsConn
        Call HidePanels()
        pnlSystem.Visible = True
        ' GetSetting returns the empty default when nothing has been saved, so a first run shows
        ' blank boxes. The password box is stored under the key "file".
        txtServer.Text = GetSetting("BRALENO", "connection", "server", "")
        txtUserName.Text = GetSetting("BRALENO", "connection", "user", "")
        txtPassword.Text = GetSetting("BRALENO", "connection", "file", "")

    End Sub
    ''' <summary>
    ''' Each panel button calls this first, so only the panel it turns on afterwards is visible.
    ''' </summary>
    Private Sub HidePanels()
        pnlCompany.Visible = False
        pnlSystem.Visible = False
        pnlTax.Visible = False
        pnlMessages.Visible = False
    End Sub
    Private Sub btnSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSystem.Click
        Call HidePanels()
        pnlSystem.Visible = True
    End Sub

    Private Sub btnUserManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserManager.Click
        frmUserManager.Show()
    End Sub

    Private Sub btnCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompany.Click
        Call HidePanels()
        pnlCompany.Visible = True
        ' The company table is refilled every time the panel is opened, so it shows whatever
        ' btnUpdate_Click last wrote.
        Company_dataTableAdapter.Fill(DsLists.company_data)
    End Sub

    Private Sub btnTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax.Click
        Call HidePanels()
        ' The tax boxes are filled before the panel becomes visible.
        Call GetTaxInfo()
        pnlTax.Visible = True
    End Sub

    Private Sub btnMessages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMessages.Click
        connPart.Open()
        sSQL = "SELECT * FROM system_messages"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        ' Only the first row is read. If the table is empty, the text box keeps whatever it held
        ' before.
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            txtInvoiceMessage.Text = reader("invoice_message")
        End If
        reader.Close()
        connPart.Close()
        Call HidePanels()
        pnlMessages.Visible = True
    End Sub

    ''' <summary>
    ''' Deletes every row and then inserts one, so the table holds a single message row.
    ''' </summary>
    Private Sub btnUpdateMessages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateMessages.Click
        connPart.Open()
        sSQL = "DELETE FROM system_messages"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()

        sSQL = "INSERT INTO system_messages ("
        sSQL = sSQL & "invoice_message) VALUES ("
        sSQL = sSQL & "'" & BlessSQL(txtInvoiceMessage.Text) & "')"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        cmd.ExecuteNonQuery()
        connPart.Close()
        ' SetDefaults runs after the save so the shared defaults pick up the new message.
        Call SetDefaults()

    End Sub

    ''' <summary>
    ''' The delete and insert share one transaction, so a failed insert rolls back the delete and
    ''' the old row survives.
    ''' </summary>
    Private Sub btnUpdateTaxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateTaxes.Click
        Dim tx As IDbTransaction = Nothing
        connPart.Open()
        Try
            tx = connPart.BeginTransaction()
            sSQL = "DELETE FROM tax_authorities"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.Transaction = tx
            cmd.ExecuteNonQuery()

            sSQL = "INSERT INTO tax_authorities ("
            sSQL = sSQL & "first_tax_name, "
            sSQL = sSQL & "first_tax_number, "
            sSQL = sSQL & "first_tax_rate, "
            sSQL = sSQL & "second_tax_name, "
            sSQL = sSQL & "second_tax_number, "
            sSQL = sSQL & "second_tax_rate, "
            sSQL = sSQL & "piggyback) VALUES ("
            sSQL = sSQL & "'" & BlessSQL(txtTax1Name.Text) & "',"
            sSQL = sSQL & " '" & BlessSQL(txtTax1Number.Text) & "',"
            ' The rate goes into the SQL unquoted, so TrimPercent's result has to be a bare
            ' numeric literal.
            sSQL = sSQL & TrimPercent(txtTax1Rate.Text) & ","
            sSQL = sSQL & "'" & BlessSQL(txtTax2Name.Text) & "',"
            sSQL = sSQL & " '" & BlessSQL(txtTax2Number.Text) & "',"
            sSQL = sSQL & TrimPercent(txtTax2Rate.Text) & ","
            ' Piggyback is stored as 1 or 0. GetTaxInfo reads it back by comparing with 1.
            If chkPiggyBack.Checked = True Then
                sSQL = sSQL & " 1)"
            Else : sSQL = sSQL & " 0)"
            End If
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.Transaction = tx
            cmd.ExecuteNonQuery()
            tx.Commit()
        Catch
            If tx IsNot Nothing Then tx.Rollback()
            ' Throw re-raises the original exception after the rollback. The Finally block still
            ' runs, but SetDefaults and GetTaxInfo are skipped.
            Throw
        Finally
            ' Detaches the finished transaction from the shared cmd so later commands, such as the
            ' one in GetTaxInfo, don't carry it.
            cmd.Transaction = Nothing
            connPart.Close()
        End Try

        Call SetDefaults()
        ' Re-reads the saved row, so the rate boxes show the values in the database's own
        ' formatting.
        Call GetTaxInfo()


    End Sub

    Private Sub GetTaxInfo()
        connPart.Open()
        Try
            sSQL = "SELECT * FROM tax_authorities"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader

            If reader.HasRows Then
                reader.Read()
                txtTax1Name.Text = reader("first_tax_name")
                txtTax1Number.Text = reader("first_tax_number")
                Dim dblRate As Double
                dblRate = reader("first_tax_rate")
                ' The "p" format multiplies by 100 and adds a percent sign. A stored 0.05 shows as
                ' about "5.00 %", depending on culture.
                txtTax1Rate.Text = dblRate.ToString("p")
                txtTax2Name.Text = reader("second_tax_name")
                txtTax2Number.Text = reader("second_tax_number")
                dblRate = reader("second_tax_rate")
                txtTax2Rate.Text = dblRate.ToString("p")
                If reader("piggyback") = 1 Then
                    chkPiggyBack.Checked = True
                Else : chkPiggyBack.Checked = False
                End If

            End If
        Finally
            ' Closing in Finally releases the reader and connection even if a field read throws.
            If reader IsNot Nothing Then reader.Close()
            connPart.Close()
        End Try


    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim tx As IDbTransaction = Nothing
        connPart.Open()
        Try
            tx = connPart.BeginTransaction()
            sSQL = "DELETE FROM company_data"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.Transaction = tx
            cmd.ExecuteNonQuery()

            sSQL = "INSERT INTO company_data (company_name, company_address1, company_address2, company_city, company_province, company_postal_code,"
            sSQL = sSQL & " company_phone, company_fax, company_email, company_website, charge_1_name, charge_2_name) VALUES ("
            sSQL = sSQL & "'" & BlessSQL(txtName.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtAddress.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtAddress2.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtCity.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtProvince.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtPCode.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtPhone.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtFax.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtEmail.Text) & "',"
            sSQL = sSQL & "'" & BlessSQL(txtWebsite.Text) & "',"
            ' The two charge names are written as fixed text, not taken from the form.
            sSQL = sSQL & "'Admin Fee', 'Warehouse Fee')"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.Transaction = tx
            cmd.ExecuteNonQuery()
            tx.Commit()
        Catch
            If tx IsNot Nothing Then tx.Rollback()
            Throw
        Finally
            cmd.Transaction = Nothing
            connPart.Close()
        End Try

        ' CompName changes only after a successful commit, because a failure re-throws before this
        ' line.
        CompName = txtName.Text

    End Sub

    Private Sub btnUpdateSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSystem.Click
        SaveSetting("BRALENO", "connection", "server", txtServer.Text)
        SaveSetting("BRALENO", "connection", "user", txtUserName.Text)
        SaveSetting("BRALENO", "connection", "file", txtPassword.Text)
        ' While iReady is 0, the first save sets it to 1 and runs SetDefaults. Later saves only
        ' store the settings.
        If iReady = 0 Then
            iReady = 1
            Call SetDefaults()
        End If
    End Sub
End Class
