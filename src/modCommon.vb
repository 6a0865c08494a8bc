Imports System.Data.OleDb
Imports Microsoft.Win32

Module modCommon

    ''' <summary>
    ''' The command and reader variables are shared across routines, so each query closes its reader
    ''' before the next one reuses cmd.
    ''' </summary>
    Public connPart As New OleDbConnection
    Public connInsert As New OleDbConnection
    Public connUpdate As New OleDbConnection
    Public connHistory As New OleDbConnection
    Public cmd As New OleDbCommand
    Public cmdInsert As New OleDbCommand
    Public cmdUpdate As New OleDbCommand
    Public cmdHistory As New OleDbCommand
    Public reader As OleDbDataReader
    Public readerUpdate As OleDbDataReader
    Public readerHistory As OleDbDataReader
    Public sSQL As String
    Public IsDemo As Boolean = True
    Public IsLAN As Boolean 'Used if version 1, which allows multiple users
    Public strConn As String
    Public strPartsConn As String
    Public AccessLevel As Integer
    Public CompName As String
    Public CompanyName As String
    Public CompanyAddress1 As String
    Public CompanyAddress2 As String
    Public CompanyCity As String
    Public CompanyProvince As String
    Public CompanyPostalCode As String
    Public Charge1Text As String
    Public Charge2Text As String
    Public Tax1Name As String
    Public Tax1Number As String
    Public Tax1Rate As Double
    Public Tax2Name As String
    Public Tax2Number As String
    Public Tax2Rate As Double
    Public PiggyBackTax As Integer
    Public Tax1Print As String
    Public Tax2Print As String
    Public InvoiceMessage As String 'Message used on invoices
    Public iReady As Integer 'Set to 1 if able to connect to the database
    Public Response As Integer  'Used for various responses from dialog boxes
    Public iConnected As Integer 'To tell if already connected to database
    Public strUser As String
    Public strLicense As String
    Public strDataLocation As String

    ''' <summary>
    ''' Runs once at startup. It sets IsLAN and every connection string, makes sure a periods row
    ''' exists, then loads the company, licence, message and tax globals. CheckLicense needs
    ''' CompName and IsLAN, so it must stay after both are set.
    ''' </summary>
    Public Sub SetDefaults()
        Dim rkDefault As RegistryKey
        Dim blnFirst As Boolean
        Dim strLocal As String
        Dim blnNewPeriod As Boolean
        Dim dtPeriodEnd As Date

        'Find out if installation is LAN or single user
        'Assume single user (only one user intended to use this instance, a single PC).

        IsLAN = False 'Single user unless set otherwise

        rkDefault = Registry.LocalMachine.OpenSubKey("Software\BRALENO", False)

        'Determine if installation is singer user or LAN
        If rkDefault Is Nothing Then 'This is the only case determined by key absence
            blnFirst = True
        Else
            blnFirst = False
        End If

        If blnFirst Then
            strLocal = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

            ' connPart gets the local path before the setup form runs, so that form can reach the
            ' default database.
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
            strConn = strConn & strLocal & "\braleno\braleno.srs"
            connPart.ConnectionString = strConn

            frmInitialSetup.ShowDialog()
            Try
                splashStart.Close()
            Catch ex As Exception

            End Try
        Else
            ' The key is reopened here because the setup form may have created it. A "version"
            ' value of 1 selects the LAN layout.
            rkDefault = Registry.LocalMachine.OpenSubKey("Software\BRALENO", False)

            If rkDefault.GetValue("version") = 1 Then
                IsLAN = True
            Else
                IsLAN = False
            End If
        End If

        'Now, determine which single user or LAN version
        rkDefault = Registry.LocalMachine.OpenSubKey("Software\BRALENO", False)

        If IsLAN Then
            'First, get the location of the database
            strLocal = rkDefault.GetValue("datalocation")

            If strLocal = "" Then 'This should only happen if the user cancels during setup
                'Or crashes during setup, which would result in wrong data
                'location being saved in the registry
                frmNetSetting.ShowDialog()
                ' Read again because frmNetSetting is expected to store the chosen location.
                strLocal = rkDefault.GetValue("datalocation")
            End If

            'Now, create the net version connection string
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
            strConn = strConn & strLocal

        Else
            'Single user connection routine is the default strating condition...only if
            'entries not found in repository by the initial setup form above

            strLocal = Environment.GetFolderPath _
               (Environment.SpecialFolder.CommonApplicationData)

            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
            strConn = strConn & strLocal & "\braleno\braleno.srs"
        End If

        ' All four connections take one string here, so changing strConn after this point affects
        ' none of them.
        strPartsConn = strConn
        connPart.ConnectionString = strConn
        connInsert.ConnectionString = strConn
        connUpdate.ConnectionString = strConn
        connHistory.ConnectionString = strConn

        Try    'Test connection 
            connPart.Open()
            ' iReady and iConnected record that the first open succeeded.
            iReady = 1
            iConnected = 1
        Catch exp As Exception
            iReady = 0
            dgMessage.MessageType = "Startup"
            dgMessage.MessageText = "Unable to Connect to Database!" & vbCrLf
            dgMessage.ShowDialog()
            If IsLAN Then
                frmNetSetting.ShowDialog()
                ' The rest of SetDefaults reads through connPart, now pointed at the chosen file.
                connPart.Open()
            End If

        End Try

        'Create a current period, if one is not available
        sSQL = "SELECT * FROM periods"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            blnNewPeriod = False
        Else
            ' This gives the end of the current month. On 15 March, AddMonths gives 15 April, and
            ' subtracting 15 days gives 31 March. .Date drops the time part.
            dtPeriodEnd = Now.AddMonths(1)
            dtPeriodEnd = dtPeriodEnd.AddDays(-dtPeriodEnd.Day)
            dtPeriodEnd = dtPeriodEnd.Date
            blnNewPeriod = True
        End If
        ' Closed before the INSERT, which reuses cmd.
        reader.Close()

        If blnNewPeriod Then
            sSQL = "INSERT INTO periods (period_end, closed) VALUES ('" & dtPeriodEnd & "', 0)"
            cmd.CommandText = sSQL
            cmd.CommandType = CommandType.Text
            cmd.Connection = connPart
            cmd.ExecuteNonQuery()
        End If

        'Fetch Company Data
        sSQL = "SELECT * FROM company_data"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            CompName = reader("company_name")
            CompanyAddress1 = reader("company_address1")
            CompanyAddress2 = reader("company_address2")
            CompanyCity = reader("company_city")
            CompanyProvince = reader("company_province")
            CompanyPostalCode = reader("company_postal_code")
        End If
        reader.Close()

        'Check for a software registration
        rkDefault = Registry.LocalMachine.OpenSubKey("Software\BRALENO", False)
        ' GetValue returns Nothing when no licence key is stored, and CheckLicense treats that as
        ' unlicensed.
        strLicense = rkDefault.GetValue("licensekey")

        If CheckLicense(strLicense) Then
            IsDemo = False
        Else
            IsDemo = True
        End If

        If IsDemo Then 'Set caption with warning of trial use
            frmMain.Text = "BRALENO - Demo"
        End If

        'Fetch Invoice Message
        sSQL = "SELECT * FROM system_messages"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            InvoiceMessage = reader("invoice_message")
        End If
        reader.Close()

        'Fetch Tax Authorities
        sSQL = "SELECT * FROM tax_authorities"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            Tax1Name = reader("first_tax_name")
            Tax1Number = reader("first_tax_number")
            Tax1Rate = reader("first_tax_rate")
            Tax2Name = reader("second_tax_name")
            Tax2Number = reader("second_tax_number")
            Tax2Rate = reader("second_tax_rate")
            PiggyBackTax = reader("piggyback")
        End If
        reader.Close()

        connPart.Close()

        ' With a number, the label is the name, two spaces, "# " and the number, e.g. "GST  #
        ' 123". Without a number it is just the name.
        If Tax1Number <> "" Then
            Tax1Print = Tax1Name & "  # " & Tax1Number
        Else
            Tax1Print = Tax1Name
        End If

        If Tax2Number <> "" Then
            Tax2Print = Tax2Name & "  # " & Tax2Number
        Else
            Tax2Print = Tax2Name
        End If
    End Sub

    ''' <summary>
    ''' Curly quotes and backticks are straightened first so they are doubled too, e.g. O’Brien
    ''' becomes O''Brien. Nothing or "" returns "".
    ''' </summary>
    Public Function BlessSQL(ByVal StringData As String) As String
        Dim strTemp As String

        ' Purpose: Add escape caharcters into strings   
        strTemp = StringData

        If strTemp <> "" Then

            strTemp = Replace(strTemp, "’", "'")
            strTemp = Replace(strTemp, "`", "'")
            strTemp = Replace(strTemp, "'", "''")
        Else
            strTemp = ""
        End If

        Return strTemp

    End Function

    ''' <summary>
    ''' Returns the trimmed text before the first hyphen, e.g. "ABC - Widget" gives "ABC". Without a
    ''' hyphen it returns the whole trimmed string.
    ''' </summary>
    Public Function GetLineCode(ByVal FullString As String) As String

        Dim ArrTemp() As String

        ArrTemp = FullString.Split(New Char() {"-"c})
        GetLineCode = Trim(ArrTemp(0))

    End Function

    ''' <summary>
    ''' Returns the ID of the open period ending on the last day of PeriodDate's month, or 0 when
    ''' that period is missing or closed. It opens and closes connPart itself, so the caller must
    ''' not leave that connection open.
    ''' </summary>
    Public Function GetCurrentPeriod(ByVal PeriodDate As Date)
        Dim PeriodEnd As Date

        ' Purpose: takes the invoice date and returns the current accounting period 

        connPart.Open()

        ' E.g. 10 February 2024 gives 29 February 2024, since DaysInMonth handles leap years.
        PeriodEnd = New Date(PeriodDate.Year, PeriodDate.Month, Date.DaysInMonth(PeriodDate.Year, PeriodDate.Month))

        ' Jet date literals go between # signs, and the year-month-day order avoids month and day
        ' mix-ups.
        sSQL = "SELECT * FROM periods WHERE period_end = #" & Format(PeriodEnd, "yyyy-MM-dd") & "#"
        cmd.CommandText = sSQL
        cmd.CommandType = CommandType.Text
        cmd.Connection = connPart
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Read()
            If reader("closed") = 1 Then
                GetCurrentPeriod = 0
            Else
                GetCurrentPeriod = reader("ID")
            End If
        Else
            GetCurrentPeriod = 0
        End If
        reader.Close()
        connPart.Close()

    End Function

    ''' <summary>
    ''' Divides by 100 whether or not a % sign was present, so "7.5%" and "7.5" both give 0.075.
    ''' Blank gives 0, and other non-numeric text makes CDbl throw.
    ''' </summary>
    Public Function TrimPercent(ByVal Number As String) As Double


        Dim strTemp As String
        ' Purpose: removes any % signs from a string

        strTemp = Trim(Number)

        If strTemp <> "" Then
            If strTemp.Substring(strTemp.Length - 1, 1) = "%" Then
                strTemp = strTemp.Substring(0, strTemp.Length - 1)
            End If
            TrimPercent = CDbl(strTemp) / 100
        Else
            TrimPercent = 0
        End If

    End Function

    ''' <summary>
    ''' Non-blank text is converted implicitly, so non-numeric input throws rather than returning 0.
    ''' </summary>
    Public Function CheckBlankInteger(ByVal TextValue As String) As Integer


        'Purpose:  To ensure value set to 0 if text box is empty (entry to
        'database can't be blank)

        If TextValue = "" Then
            CheckBlankInteger = 0
        Else
            CheckBlankInteger = TextValue
        End If

    End Function

    Public Function CheckBlankSingle(ByVal TextValue As String) As Single

        'Purpose:  To ensure value set to 0 if text box is empty (entry to
        'database can't be blank)

        If TextValue = "" Then
            CheckBlankSingle = 0
        Else
            CheckBlankSingle = TextValue
        End If

    End Function

    ''' <summary>
    ''' The key is valid only when its six three-digit groups, offset and passed through Crypt,
    ''' equal the first six characters of CompName. An empty CompName or a missing key returns False
    ''' straight away.
    ''' </summary>
    Public Function CheckLicense(ByVal LicenseKey As String) As Boolean

        Dim i As Integer
        Dim n As Integer
        Dim x As Integer
        Dim strTemp As String
        Dim strTemp1 As String
        Dim strTemp2 As String
        Dim strTemp3 As String
        Dim strTemp4 As String
        Dim strDecrypted As String


        'Ensure that the company name is there
        strTemp1 = CompName

        If strTemp1 = "" Then
            CheckLicense = False
            Exit Function
        End If

        'Purpose: Enforce the registration agreement by determining if a properly formatted
        'license key has been entered.

        'First, make sure a key was entered at all
        If LicenseKey Is Nothing Then
            CheckLicense = False
            Exit Function
        End If

        'Remove the dashes
        strTemp = ""

        strTemp4 = LicenseKey

        For i = 0 To strTemp4.Length - 1
            If strTemp4.Substring(i, 1) <> "-" Then
                strTemp = strTemp & strTemp4.Substring(i, 1)
            End If
        Next i

        strTemp4 = strTemp

        'Now, determine the ASCII character equivalent for each triad of numerals
        strTemp = ""

        ' With dashes removed, groups start every 4 characters: offsets 0, 4 up to 20 for single
        ' user, and 1, 5 up to 21 on LAN. A shorter key makes Substring throw here, outside the
        ' Try.
        For i = 0 To 5

            If IsLAN Then
                n = i * 4 + 1
            Else
                n = i * 4
            End If

            strTemp3 = strTemp4.Substring(n, 3)

            ' CInt throws on a group that is not numeric.
            x = CInt(strTemp3)

            If IsLAN Then
                x = x - 50
            Else
                x = x - 25
            End If


            strTemp2 = Chr(x)

            strTemp = strTemp & strTemp2
        Next i

        'The value in strTemp should now be a a string of 6 ASCII
        'characters that represents the first 6 characters of the
        'encrypted Company Name
        strDecrypted = Crypt(strTemp)               'First decrypt the string

        'Now, check to ensure default values have not been changed
        'on an invalid key
        If strDecrypted.Length < 6 Then
            CheckLicense = False
            Exit Function
        End If

        ' A company name shorter than six characters makes Substring throw, which is caught and
        ' returned as False.
        Try
            If strDecrypted = strTemp1.Substring(0, 6) Then 'Should match the first 6 characters of the company name
                CheckLicense = True
            Else
                CheckLicense = False
            End If
        Catch exp As Exception
            CheckLicense = False
        End Try


    End Function


    ''' <summary>
    ''' Moves each character between codes below 128 and the same code plus 128, so one function
    ''' both encrypts and decrypts.
    ''' </summary>
    Public Function Crypt(ByVal Text As String) As String

        Dim i As Integer
        Dim TempStr As String

        TempStr = ""

        For i = 1 To Len(Text)
            If Asc(Mid(Text, i, 1)) < 128 Then
                TempStr = Asc(Mid(Text, i, 1)) + 128
            Else
                If Asc(Mid(Text, i, 1)) > 128 Then
                    TempStr = Asc(Mid(Text, i, 1)) - 128
                End If
            End If
            Mid(Text, i, 1) = Chr(CInt(TempStr))
        Next
        Crypt = Text

    End Function

End Module
