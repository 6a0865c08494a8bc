Imports System.IO

''' <summary>
''' File > Import/Export (frmExport, frmImport, frmImportErrors) and the User Manager that
''' Preferences > System Preferences opens.
''' </summary>
Public Class ImportExportTests

    ''' <summary>
    ''' The Parts query flattens every part and its qtys row into one string, with fields joined by
    ''' '|' and parts by ';'. That lets a whole inventory be compared with a single Assert.Equal.
    ''' Because the JOIN is inner, a part with no qtys row does not appear in the string at all.
    ''' </summary>
    Private Const Parts As String = "SELECT group_concat(i.line_code || '|' || i.part_number || '|' || i.description || '|' || i.unit_cost || '|' || i.core_charge || '|' || i.retail_price || '|' || q.qty_on_hand || '|' || i.minimum_quantity || '|' || i.absolute_minimum, ';') FROM inventory i JOIN qtys q ON q.line_code = i.line_code AND q.part_number = i.part_number"

    <Fact>
    Public Sub ExportReadBackByImportMakesTheSameParts()
        ' The first database holds two parts. One has a comma and embedded double quotes in its
        ' description, so the CSV has to quote and escape that field. The other leaves core_charge
        ' and absolute_minimum to the table defaults, so the round trip also covers values the
        ' insert never wrote.
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AB', 'Abc')")
        Exec("INSERT INTO inventory (line_code, part_number, description, unit_cost, core_charge, retail_price, minimum_quantity, absolute_minimum) VALUES ('AB', '100', 'Filter, oil ""XL""', 3.25, 1.5, 6.99, 4, 2)")
        Exec("INSERT INTO inventory (line_code, part_number, description, unit_cost, retail_price, minimum_quantity) VALUES ('AB', '200', 'Belt', 10, 19.5, 1)")
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES ('AB', '100', 7)")
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES ('AB', '200', 3)")
        ' The snapshot is taken before the export runs, so the final Assert compares the
        ' re-imported rows with the original rows, not with the contents of the file.
        Dim exported As String = Scalar(Parts)
        Dim file As String = Path.Combine(Path.GetDirectoryName(DbFile), "parts.csv")
        Dim fx As New frmExport
        ' DoEvents after Show and after each click lets the queued window messages run before the
        ' test reads or changes the form.
        fx.Show() : Application.DoEvents()
        fx.txtFileName.Text = file
        fx.btnExport.PerformClick() : Application.DoEvents()
        fx.Close()

        ' A fresh database clears every exported part, and only the line code is recreated. Import
        ' rejects rows whose line code is unknown, as the next test shows, so without this step
        ' both rows would be refused.
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AB', 'Abc')")
        Dim fi As New frmImport
        fi.Show() : Application.DoEvents()
        fi.txtFileName.Text = file
        fi.btnImport.PerformClick() : Application.DoEvents()
        fi.Close()
        Assert.Equal(exported, Scalar(Parts))
        Assert.Equal("2 Parts Imported", Messages.Last())
    End Sub

    <Fact>
    Public Sub BadRowsAreListedAndExistingPartsUpdated()
        ' AB/100 already exists with qty 9 and exactly one qtys row, so the import has to update
        ' that part rather than add a second copy of it.
        NewDatabase()
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AB', 'Abc')")
        Exec("INSERT INTO inventory (line_code, part_number, description, unit_cost) VALUES ('AB', '100', 'Old', 1)")
        Exec("INSERT INTO qtys (line_code, part_number, qty_on_hand) VALUES ('AB', '100', 9)")
        Dim file As String = Path.Combine(Path.GetDirectoryName(DbFile), "parts.csv")
        ' The header is row 1, so the four data rows are reported as rows 2 to 5. The last row has
        ' only seven fields. "$2.50" must read as 2.5, and the quoted "$1,005.00" as 1005 even
        ' though it contains a comma. The two missing trailing columns end up as 0.
        System.IO.File.WriteAllLines(file, {"Line Code,Product Code,Description,Unit Cost,Core Charge,Retail Price,Qty On Hand,Minimum Quantity,Absolute Minimum",
                                            "ZZ,300,Unknown line,1,0,2,1,1,0",
                                            "AB,,No code,1,0,2,1,1,0",
                                            "AB,400,Bad cost,abc,0,2,1,1,0",
                                            "AB,100,New,$2.50,0,""$1,005.00"",5"})
        Dim fi As New frmImport
        fi.Show() : Application.DoEvents()
        fi.txtFileName.Text = file
        fi.btnImport.PerformClick() : Application.DoEvents()
        fi.Close()

        Dim errors = BRALENO.My.MyProject.Forms.frmImportErrors
        Assert.True(errors.Visible)
        ' Each error reads "Row n: line part - reason". When the product code is blank, both
        ' spaces around it stay, giving "AB  -". Bad rows are only listed; the good row after them
        ' is still applied.
        Assert.Equal({"Row 2: ZZ 300 - Unknown Line Code", "Row 3: AB  - Missing Product Code", "Row 4: AB 400 - Unit Cost 'abc' is Not a Number"},
                     errors.lstImportErrors.Items.Cast(Of String)().ToArray())
        errors.Close()
        ' Qty on hand goes from 9 to 5 and the description is replaced, so an update overwrites
        ' every field the row supplies.
        Assert.Equal("AB|100|New|2.5|0|1005|5|0|0", Scalar(Parts))
        ' Only one qtys row exists, which shows the update rewrote the existing quantity row
        ' instead of inserting another.
        Assert.Equal(1L, Scalar("SELECT count(*) FROM qtys"))
    End Sub

    <Fact>
    Public Sub UnlicensedImportStopsAtTheDemoLimit()
        NewDatabase()
        ' Demo mode with 100 parts in place: N1 is added and brings the count to 101, N2 is
        ' refused as row 3, and P1 already exists, so it is updated without adding a part.
        IsDemo = True
        Exec("INSERT INTO line_codes (line_code, description) VALUES ('AB', 'Abc')")
        For i = 1 To 100
            Exec("INSERT INTO inventory (line_code, part_number) VALUES ('AB', ?)", "P" & i)
        Next
        Dim file As String = Path.Combine(Path.GetDirectoryName(DbFile), "parts.csv")
        System.IO.File.WriteAllLines(file, {"Line Code,Product Code", "AB,N1", "AB,N2", "AB,P1"})
        Dim fi As New frmImport
        fi.Show() : Application.DoEvents()
        fi.txtFileName.Text = file
        fi.btnImport.PerformClick() : Application.DoEvents()
        fi.Close()
        ' The 101st part is the last one an unlicensed copy adds; an existing part is still updated.
        Assert.Equal(101L, Scalar("SELECT count(*) FROM inventory"))
        ' Only N2 is listed, because updating an existing part does not count toward the limit.
        ' Reaching the limit also shows frmDemo.
        Assert.Equal({"Row 3: AB N2 - Demo Limit Reached"}, BRALENO.My.MyProject.Forms.frmImportErrors.lstImportErrors.Items.Cast(Of String)().ToArray())
        Assert.True(BRALENO.My.MyProject.Forms.frmDemo.Visible)
        BRALENO.My.MyProject.Forms.frmDemo.Close()
        BRALENO.My.MyProject.Forms.frmImportErrors.Close()
    End Sub

    <Fact>
    Public Sub UserAddedInUserManagerFromPreferencesIsInUsers()
        NewDatabase()
        Dim p As New frmPreferences
        p.Show() : Application.DoEvents()
        ' The Preferences button opens the default instance of frmUserManager, which is why the
        ' test reaches that form through My.Forms.
        p.btnUserManager.PerformClick() : Application.DoEvents()
        Dim u = BRALENO.My.MyProject.Forms.frmUserManager
        Assert.True(u.Visible)
        u.btnAdd.PerformClick()
        u.txtUserName.Text = "sam"
        u.txtPass1.Text = "pw"
        u.txtPass2.Text = "pw"
        ' The combo index maps to an access level one higher: index 1 stores 2, index 2 stores 3,
        ' and index 0 stores 1, as the later asserts check.
        u.cmbAccess.SelectedIndex = 1
        u.btnUpdate.PerformClick() : Application.DoEvents()
        ' The password is stored as a salted hash, not as typed.
        Dim stored = Scalar("SELECT password FROM users WHERE username = 'sam' AND access_level = 2")
        Assert.NotEqual("pw", stored)
        Assert.NotEqual("", stored)
        Assert.Contains("sam", u.lstUsers.Items.Cast(Of String)())
        ' Once added, the user is updated by the next Update, not added again.
        u.cmbAccess.SelectedIndex = 2
        u.btnUpdate.PerformClick() : Application.DoEvents()
        Assert.Equal(3L, Scalar("SELECT access_level FROM users WHERE username = 'sam'"))
        ' Add, then choosing an existing user, edits that user; the password isn't shown, and blank
        ' boxes keep it.
        stored = Scalar("SELECT password FROM users WHERE username = 'sam'")
        ' Add clears the form, and picking "sam" from the list loads that user back for editing.
        ' The password boxes stay empty, and because they are left blank, saving keeps the stored
        ' hash.
        u.btnAdd.PerformClick()
        u.lstUsers.SelectedItem = "sam"
        Assert.Equal("", u.txtPass1.Text)
        u.cmbAccess.SelectedIndex = 0
        u.btnUpdate.PerformClick() : Application.DoEvents()
        Assert.Equal(1L, Scalar("SELECT access_level FROM users WHERE username = 'sam'"))
        Assert.Equal(stored, Scalar("SELECT password FROM users WHERE username = 'sam'"))
        ' No message appears during the whole run. That covers the matching passwords and the
        ' blank password boxes when editing.
        Assert.Empty(Messages)
        u.Close()
        p.Close()
    End Sub
End Class
