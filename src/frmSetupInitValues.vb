''' <summary>
''' Collects five required setup values and, on Next, replaces the contents of four lookup tables
''' (line codes, product categories, price categories, vendors) with one row each, built from those
''' values. All deletes and inserts run as one transaction on the shared connection connPart and
''' command cmd. Only after a commit does the invoice-number form open. Cancel asks for confirmation
''' and can end the whole program.
''' </summary>
Public Class frmSetupInitValues

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        dgMessage.MessageText = "Are you sure you wish to cancel initial setup?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        ' Response is read after the modal dialog closes; a value of 1 runs End, which stops the
        ' entire application at once rather than just closing this form.
        If Response = 1 Then
            End
        End If

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Fields are checked in order, and Trim makes a value of only spaces count as blank; the
        ' first blank field shows its message and returns before the database is touched.
        If Trim(txtLineID.Text) = "" Then
            dgMessage.MessageText = "You must specify a line code ID!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        If Trim(txtLineDescription.Text) = "" Then
            dgMessage.MessageText = "You must specify a line code description!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        If Trim(txtCategory.Text) = "" Then
            dgMessage.MessageText = "You must specify a product category!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        If Trim(txtPriceLevel.Text) = "" Then
            dgMessage.MessageText = "You must specify a price level!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        If Trim(txtVendor.Text) = "" Then
            dgMessage.MessageText = "You must specify a vendor name!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If
        ' The connection opens outside the Try, so if opening fails there is no transaction to
        ' roll back and the Finally block does not run.
        connPart.Open()
        Try
            cmd.Connection = connPart
            ' Binding one transaction to the shared command makes every statement below commit or
            ' roll back together, so a failure partway leaves the old rows intact.
            cmd.Transaction = connPart.BeginTransaction()

            ' Each table is emptied before its insert, so after a commit it holds only the row
            ' entered on this form.
            sSQL = "DELETE FROM line_codes"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            sSQL = "INSERT INTO line_codes (line_code, description, level_a_discount, level_b_discount,"
            sSQL = sSQL & " level_c_discount, level_d_discount, level_e_discount, charge_1, charge_2"
            sSQL = sSQL & ") VALUES ("
            sSQL = sSQL & "'" & BlessSQL(txtLineID.Text) & "', "
            sSQL = sSQL & "'" & BlessSQL(txtLineDescription.Text) & "', "
            ' The five discount columns and two charge columns of the new line code all start at
            ' zero.
            sSQL = sSQL & "0,"
            sSQL = sSQL & "0,"
            sSQL = sSQL & "0,"
            sSQL = sSQL & "0,"
            sSQL = sSQL & "0,"
            sSQL = sSQL & "0,"
            sSQL = sSQL & "0)"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            sSQL = "DELETE FROM product_categories"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            sSQL = "INSERT INTO product_categories (description) VALUES ("
            sSQL = sSQL & "'" & BlessSQL(txtCategory.Text) & "')"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            sSQL = "DELETE FROM price_categories"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            sSQL = "INSERT INTO price_categories (description) VALUES ("
            sSQL = sSQL & "'" & BlessSQL(txtPriceLevel.Text) & "')"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            sSQL = "DELETE FROM vendors"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            sSQL = "INSERT INTO vendors (name) VALUES ("
            sSQL = sSQL & "'" & BlessSQL(txtVendor.Text) & "')"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()

            cmd.Transaction.Commit()
        Catch
            ' After the rollback the original exception is rethrown, so this form stays open and
            ' the next form is not shown.
            If cmd.Transaction IsNot Nothing Then cmd.Transaction.Rollback()
            Throw
        Finally
            ' Clearing the finished transaction from the shared command stops later statements
            ' from using it; the connection is closed whether the work succeeded or failed.
            cmd.Transaction = Nothing
            connPart.Close()
        End Try
        ' Reached only after a successful commit.
        frmInvoiceNumber.Show()
        Me.Close()
    End Sub
End Class
