''' <summary>
''' Lists, adds, edits and deletes rows of a users table. Each handler opens and closes the shared
''' connPart around its own query, reusing the shared cmd, reader and sSQL. bAddUser switches
''' btnUpdate between insert and update. btnAdd sets it and unlocks the name box, while loading,
''' selecting a user and a successful insert clear it and lock the box. Text values pass through
''' SqlText before being joined into SQL, and passwords are written here only as salted hashes.
''' </summary>
Public Class frmUserManager
    Private bAddUser As Boolean

    Private Sub frmUserManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateUserList()
        bAddUser = False
        txtUserName.Enabled = False
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, for example
    ''' O'Neil becomes O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' A salted hash of a password, as it is stored: 8 random salt bytes, then 20 PBKDF2 bytes, in
    ''' Base64.
    ''' </summary>
    Private Function HashPassword(ByVal value As String) As String
        Dim salt(7) As Byte
        Using random As New Security.Cryptography.RNGCryptoServiceProvider
            random.GetBytes(salt)
        End Using
        ' A new random salt on each call means the same password gives a different string each
        ' time, so checking one needs the salt read back from the first 8 decoded bytes. The 28
        ' bytes encode to 40 Base64 characters.
        Using derive As New Security.Cryptography.Rfc2898DeriveBytes(value, salt, 10000)
            Return Convert.ToBase64String(salt.Concat(derive.GetBytes(20)).ToArray())
        End Using
    End Function

    ''' <summary>
    ''' Rebuilds the list from the username column in alphabetical order. It opens connPart itself,
    ''' so the connection must be closed on entry.
    ''' </summary>
    Private Sub PopulateUserList()
        lstUsers.Items.Clear()
        connPart.Open()

        sSQL = "SELECT * FROM users ORDER BY username"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader

        If reader.HasRows = True Then
            Dim tempUser As String
            While reader.Read
                tempUser = reader.Item("username")
                lstUsers.Items.Add(tempUser)
            End While
        End If

        reader.Close()
        connPart.Close()
    End Sub
  
    Private Sub lstUsers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstUsers.SelectedIndexChanged
        connPart.Open()
        Dim sSelected As String
        Dim tempUser As String
        Try
            ' With nothing selected this throws, and the empty Catch skips to closing the
            ' connection below.
            sSelected = lstUsers.SelectedItem.ToString()

            sSQL = "SELECT * FROM users WHERE username = '" & SqlText(sSelected) & "'"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader

            If reader.HasRows = True Then
                reader.Read()
                tempUser = sSelected
                ' The stored hash is not shown; boxes left blank keep the password on Update.
                txtUserName.Text = tempUser
                txtPass1.Text = ""
                txtPass2.Text = ""
                ' access_level runs 1 to 3 while the combo index starts at 0, so level 2 selects
                ' index 1.
                cmbAccess.SelectedIndex = reader.Item("access_level") - 1
                ' Choosing an existing user leaves add mode.
                bAddUser = False
                txtUserName.Enabled = False
            End If
            reader.Close()
        Catch ex As Exception

        End Try
        connPart.Close()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim iAccess As Integer
        ' With no access level chosen, SelectedIndex is -1, which gives 0, and the range check
        ' below rejects it.
        iAccess = cmbAccess.SelectedIndex + 1

        If iAccess < 1 Or iAccess > 3 Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Select a Valid Access Level!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        ' Two empty boxes count as matching.
        If Not txtPass1.Text = txtPass2.Text Then
            dgMessage.MessageType = "OK"
            dgMessage.MessageText = "Please Ensure Passwords Match!"
            dgMessage.ShowDialog()
            Exit Sub
        End If

        connPart.Open()

        If bAddUser Then
            ' The reader and connection are closed on the duplicate exit because every handler
            ' reopens connPart.
            sSQL = "SELECT * FROM users WHERE username = '" & SqlText(txtUserName.Text) & "'"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            reader = cmd.ExecuteReader

            If reader.HasRows = True Then
                dgMessage.MessageType = "OK"
                dgMessage.MessageText = "Username Already Exists! Please Enter Another Username"
                dgMessage.ShowDialog()
                reader.Close()
                connPart.Close()
                Exit Sub
            End If

            reader.Close()

            sSQL = "INSERT INTO users (username, password, access_level) VALUES ('"
            sSQL = sSQL & SqlText(txtUserName.Text) & "', '"
            ' The hash is Base64, which has no quotes, so it needs no escaping.
            sSQL = sSQL & HashPassword(txtPass1.Text) & "', "
            sSQL = sSQL & iAccess.ToString & ")"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            connPart.Close()
            bAddUser = False
            txtUserName.Enabled = False
            PopulateUserList()
        Else
            sSQL = "UPDATE users SET"
            ' The trailing comma lets access_level follow either way, for example UPDATE users SET
            ' password = '...', access_level = 2 WHERE username = 'bob'.
            If txtPass1.Text <> "" Then sSQL = sSQL & " password = '" & HashPassword(txtPass1.Text) & "',"
            sSQL = sSQL & " access_level = " & iAccess.ToString
            ' The name box is locked outside add mode, so this is the name loaded by the last
            ' selection.
            sSQL = sSQL & " WHERE username = '" & SqlText(txtUserName.Text) & "'"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
            connPart.Close()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        bAddUser = True
        txtUserName.Enabled = True
        txtUserName.Text = ""
        txtPass1.Text = ""
        txtPass2.Text = ""
        ' A new user defaults to access level 1.
        cmbAccess.SelectedIndex = 0
    End Sub

    Private Sub btnKillUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKillUser.Click
        ' The connection is opened before the prompt and closed after it whatever the answer.
        connPart.Open()

        dgMessage.MessageType = "YesNo"
        dgMessage.MessageText = "Do you wish to permanently delete this user?"
        dgMessage.ShowDialog()

        ' Only a Response of 1 with a user selected deletes anything.
        If Response = 1 AndAlso lstUsers.SelectedItem IsNot Nothing Then
            Dim tempUser As String = lstUsers.SelectedItem.ToString()
            sSQL = "DELETE FROM users WHERE username = '" & SqlText(tempUser) & "'"

            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
        End If

        connPart.Close()
        ' Reloads the list so the deleted name disappears.
        PopulateUserList()
    End Sub
End Class
