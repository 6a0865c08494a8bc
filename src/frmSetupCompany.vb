''' <summary>
''' Collects the company details during initial setup and replaces the stored company record with
''' them. Cancel asks for confirmation through the shared dgMessage dialog. Next first checks for a
''' company name, then deletes every row from company_data and inserts one row in a single
''' transaction on connPart. It keeps the name in CompName and moves on to frmSetupInitValues.
''' </summary>
Public Class frmSetupCompany


    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        dgMessage.MessageText = "Are you sure you wish to cancel initial setup?"
        dgMessage.MessageType = "YesNo"
        dgMessage.ShowDialog()
        ' Response is read after the modal dialog closes. A value of 1 ends the whole program with
        ' End, not just this form.
        If Response = 1 Then
            End
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Trim makes a name of only spaces count as blank, so it stops here before any database
        ' work.
        If Trim(txtName.Text) = "" Then
            dgMessage.MessageText = "Please Enter a Company Name!"
            dgMessage.MessageType = "OK"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        connPart.ConnectionString = strConn
        connPart.Open()
        Dim tx As IDbTransaction = Nothing
        Try
            ' The delete and the insert share one transaction, so a failed insert rolls back the
            ' delete and keeps the previous row.
            tx = connPart.BeginTransaction()
            cmd.Transaction = tx

            sSQL = "DELETE FROM company_data"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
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
            ' The two charge names are fixed defaults and are not taken from the form.
            sSQL = sSQL & "'Admin Fee', 'Warehouse Fee')"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            tx.Commit()
        Catch
            If tx IsNot Nothing Then tx.Rollback()
            ' Rethrowing after the rollback means the next form never opens when saving fails.
            Throw
        Finally
            ' Clearing the transaction keeps the shared cmd from carrying a finished transaction
            ' into later commands.
            cmd.Transaction = Nothing
            connPart.Close()
        End Try

        ' CompName is set only after a successful commit.
        CompName = txtName.Text

        frmSetupInitValues.Show()
        Me.Close()
    End Sub

End Class
