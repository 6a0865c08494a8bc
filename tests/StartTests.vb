Imports Microsoft.Win32
Imports BRALENO.My

''' <summary>
''' Each test drives the program's forms by setting their controls and clicking their buttons, then
''' checks the results through Scalar, the registry and the program's module variables. The DoEvents
''' after each Show or click lets the form's handlers and the dialog timer run before the next step.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StandAloneWizardWritesTheCompanyTheSeedsTheNumbersAndTheRegistryKey()
        ' NewDatabase builds a fresh schema, clears Messages and sets Answer to 1. From then on,
        ' every dgMessage that appears is recorded and accepted with OK or Yes.
        NewDatabase()
        ' Version 1 is stored first so that the check near the end proves the wizard overwrote it
        ' with 0.
        Registry.LocalMachine.CreateSubKey("Software\BRALENO").SetValue("version", 1)
        IsLAN = False
        Dim forms = MyProject.Forms
        ' The default instances in MyProject.Forms are used because each wizard page opens the
        ' next one, and the test must reach that same instance.
        forms.frmInitialSetup.Show() : Application.DoEvents()
        forms.frmInitialSetup.cmbInstallType.Text = "Stand-Alone Installation"
        forms.frmInitialSetup.btnNext.PerformClick() : Application.DoEvents()

        ' An empty company name stops at its message and writes nothing.
        forms.frmSetupCompany.btnNext.PerformClick() : Application.DoEvents()
        ' Exactly one message is recorded: the warning was answered, and the wizard stayed on the
        ' company page.
        Assert.Equal({"Please Enter a Company Name!"}, Messages)
        Assert.Equal(0L, Scalar("SELECT count(*) FROM company_data"))

        ' The apostrophe is compared exactly when read back, so a quote in the text must survive
        ' the insert.
        forms.frmSetupCompany.txtName.Text = "O'Neil Auto Parts"
        forms.frmSetupCompany.txtCity.Text = "Regina"
        forms.frmSetupCompany.btnNext.PerformClick() : Application.DoEvents()
        forms.frmSetupInitValues.txtVendor.Text = "Acme Supply"
        forms.frmSetupInitValues.btnNext.PerformClick() : Application.DoEvents()
        forms.frmInvoiceNumber.txtInvoice.Text = "1001"
        forms.frmInvoiceNumber.txtPayment.Text = "501"
        forms.frmInvoiceNumber.txtPO.Text = "2001"
        forms.frmInvoiceNumber.btnNext.PerformClick() : Application.DoEvents()
        Dim complete = forms.frmSetupComplete
        complete.btnFinish.PerformClick() : Application.DoEvents()
        Assert.False(complete.Visible, "complete closed")

        ' The SQLite || operator joins the columns with a pipe, so several fields are checked in
        ' one Scalar call.
        Assert.Equal("O'Neil Auto Parts|Regina", Scalar("SELECT company_name || '|' || company_city FROM company_data"))
        ' The seed rows are checked by value or by count: one line code, one product category, one
        ' price category and the vendor typed on the values page.
        Assert.Equal("999", Scalar("SELECT line_code FROM line_codes"))
        Assert.Equal(1L, Scalar("SELECT count(*) FROM product_categories"))
        Assert.Equal(1L, Scalar("SELECT count(*) FROM price_categories"))
        Assert.Equal("Acme Supply", Scalar("SELECT name FROM vendors"))
        Assert.Equal("1001|501|2001", Scalar("SELECT next_invoice || '|' || next_payment || '|' || next_po FROM system_numbers"))
        ' The old key is replaced: a stand-alone install is version 0.
        Assert.Equal(0, Registry.LocalMachine.OpenSubKey("Software\BRALENO").GetValue("version"))
        ' The list still holds only the first warning, so the later pages raised no dialog.
        Assert.Equal({"Please Enter a Company Name!"}, Messages)
        Assert.True(forms.frmQuickStart.Visible)
        Assert.Contains("Sales and Returns", forms.frmQuickStart.txtText.Text)
        forms.frmQuickStart.Close()
    End Sub

    <Fact>
    Public Sub RegistrationRefusesAWrongKeyAndStaysDemo()
        NewDatabase()
        ' DeleteValue with False does not throw when the value is absent, so the test always
        ' starts with no stored licence key.
        Registry.LocalMachine.CreateSubKey("Software\BRALENO").DeleteValue("licensekey", False)
        CompName = "Ace Auto Parts"
        IsLAN = False
        IsDemo = True
        Dim f As New frmRegistration
        f.Show() : Application.DoEvents()
        ' No key is valid without a company name.
        CompName = ""
        f.txtLicenseKey.Text = "123-456-789-123-456-789"
        f.btnActivate.PerformClick() : Application.DoEvents()
        CompName = "Ace Auto Parts"
        For Each key In {"0900-0900-0900-0900-0900-0900", "12-34", "abc"}
            f.txtLicenseKey.Text = key
            f.btnActivate.PerformClick() : Application.DoEvents()
        Next
        ' One refusal is expected per click. The demo flag stays set, and no licensekey value is
        ' written.
        Assert.Equal(4, Messages.Count)
        Assert.All(Messages, Sub(m) Assert.StartsWith("The licence key is not valid", m))
        Assert.True(IsDemo)
        Assert.Null(Registry.LocalMachine.OpenSubKey("Software\BRALENO").GetValue("licensekey"))
        f.Close()
    End Sub

    <Fact>
    Public Sub SetDefaultsAsksForTheDatabaseWhenTheStoredOneCannotBeOpened()
        NewDatabase()
        Dim key = Registry.LocalMachine.CreateSubKey("Software\BRALENO")
        key.SetValue("version", 1)
        ' The suffix makes the stored location name a file that is not there, so opening it fails.
        key.SetValue("datalocation", DbFile & ".moved")
        ' The timer polls every 50 ms. Once frmNetSetting is visible, it types the real database
        ' path and clicks Next, which answers the prompt that SetDefaults shows.
        Dim tmrNetSetting As New Timer With {.Interval = 50}
        AddHandler tmrNetSetting.Tick, Sub()
                                           Dim f = MyProject.Forms.frmNetSetting
                                           If f.Visible Then
                                               f.txtDataLocation.Text = DbFile
                                               f.btnNext.PerformClick()
                                           End If
                                       End Sub
        tmrNetSetting.Start()
        SetDefaults()
        tmrNetSetting.Stop()
        ' The dialog timer from NewDatabase records the connection failure before the prompt
        ' appears.
        Assert.Equal("Unable to Connect to Database!" & vbCrLf, Messages(0))
        ' After the prompt, the registry, connHistory and strPartsConn all follow the typed path,
        ' and the periods table is read from that database.
        Assert.Equal(DbFile, key.GetValue("datalocation"))
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DbFile, connHistory.ConnectionString)
        Assert.Equal(strConn, strPartsConn)
        Assert.Equal(1L, Scalar("SELECT count(*) FROM periods"))
    End Sub

    <Fact>
    Public Sub ServerSetupCopiesTheDatabaseAndMakesALanInstall()
        NewDatabase()
        ' The installer's database, which the server setup copies to the shared folder.
        Dim installed = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "braleno", "braleno.srs")
        ' Made records whether the test created the file, so that only a file it created is
        ' deleted afterwards.
        Dim made = Not IO.File.Exists(installed)
        If made Then
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(installed))
            IO.File.Copy(DbFile, installed)
        End If
        Dim folder = IO.Path.GetDirectoryName(DbFile) & "/shared"
        IO.Directory.CreateDirectory(folder)
        Dim f As New frmServerSetup
        f.Show() : Application.DoEvents()
        ' A folder that doesn't exist is refused, and the setup goes on.
        f.txtDataLocation.Text = folder & "/missing"
        f.btnNext.PerformClick() : Application.DoEvents()
        Assert.Equal({"Please enter a valid location for data storage"}, Messages)
        f.txtDataLocation.Text = folder
        f.btnNext.PerformClick() : Application.DoEvents()
        ' The created file is removed before the asserts, so a failing assertion leaves nothing
        ' behind in the shared application data folder.
        If made Then IO.File.Delete(installed)
        Assert.True(IO.File.Exists(folder & "/braleno.srs"))
        Assert.True(IsLAN)
        ' The folder was built with forward slashes, but the expected string ends in a backslash,
        ' so the program appends "\braleno.srs" to the text as typed.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & folder & "\braleno.srs", strConn)
        Assert.True(MyProject.Forms.frmSetupCompany.Visible)
        MyProject.Forms.frmSetupCompany.Close()
    End Sub

    <Fact>
    Public Sub WorkstationSetupPointsAtTheServersDatabase()
        NewDatabase()
        IsLAN = False
        Dim f As New frmWorkstationSetup
        f.Show() : Application.DoEvents()
        ' Next with an empty location must stop at its message before anything is written.
        f.btnNext.PerformClick() : Application.DoEvents()
        Assert.Equal({"Please enter the location of the server's database"}, Messages)
        f.txtDataLocation.Text = DbFile
        f.btnNext.PerformClick() : Application.DoEvents()
        Dim key = Registry.LocalMachine.OpenSubKey("Software\BRALENO")
        ' A workstation is expected to record version 1 with the server's path, unlike the version
        ' 0 of a stand-alone install.
        Assert.Equal(1, key.GetValue("version"))
        Assert.Equal(DbFile, key.GetValue("datalocation"))
        MyProject.Forms.frmSetupComplete.Close()
    End Sub

    <Fact>
    Public Sub PreferencesTaxesAndMessageReachTheProgram()
        NewDatabase()
        Dim key = Registry.LocalMachine.CreateSubKey("Software\BRALENO")
        key.SetValue("version", 1)
        key.SetValue("datalocation", DbFile)
        Dim p As New frmPreferences
        p.Show() : Application.DoEvents()
        p.btnTax.PerformClick() : Application.DoEvents()
        p.txtTax1Name.Text = "GST"
        p.txtTax1Number.Text = "123"
        ' The rates are typed as "5%" and "6", and the test expects 0.05 and 0.06 to six places: a
        ' percent sign is accepted, and whole numbers become fractions.
        p.txtTax1Rate.Text = "5%"
        p.txtTax2Name.Text = "PST"
        p.txtTax2Rate.Text = "6"
        p.chkPiggyBack.Checked = True
        p.btnUpdateTaxes.PerformClick() : Application.DoEvents()
        p.btnMessages.PerformClick() : Application.DoEvents()
        p.txtInvoiceMessage.Text = "Thank you!"
        p.btnUpdateMessages.PerformClick() : Application.DoEvents()
        Assert.Equal(0.05, Tax1Rate, 6)
        Assert.Equal(0.06, Tax2Rate, 6)
        Assert.Equal(1, PiggyBackTax)
        ' Tax 1 prints its name, two spaces, "#" and its number. Tax 2 has no number, so only its
        ' name is printed.
        Assert.Equal("GST  # 123", Tax1Print)
        Assert.Equal("PST", Tax2Print)
        Assert.Equal("Thank you!", InvoiceMessage)
        ' A rate that isn't a number keeps the stored taxes, and the other screens keep working.
        p.btnTax.PerformClick() : Application.DoEvents()
        p.txtTax1Rate.Text = "five"
        ' The update with a rate of "five" is expected to throw. Afterwards the stored name is
        ' still GST and connPart is closed, so later screens can open it again.
        Assert.ThrowsAny(Of Exception)(Sub() p.btnUpdateTaxes.PerformClick())
        Assert.Equal("GST", Scalar("SELECT first_tax_name FROM tax_authorities"))
        Assert.Equal(ConnectionState.Closed, connPart.State)
        p.Close()
    End Sub

    <Fact>
    Public Sub UserManualOpensFromTheHelpMenu()
        ' No NewDatabase is called here, because the test only reads the manual's text from the
        ' form.
        MyProject.Forms.frmMain.UserManualToolStripMenuItem.PerformClick() : Application.DoEvents()
        Assert.True(MyProject.Forms.frmManual.Visible)
        Assert.Contains("Close Cash Drawer", MyProject.Forms.frmManual.txtText.Text)
        MyProject.Forms.frmManual.Close()
    End Sub
End Class
