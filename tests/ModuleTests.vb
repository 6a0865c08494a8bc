Imports Microsoft.Win32

Public Class ModuleTests

    <Fact>
    Public Sub SetDefaultsMakesThePeriodThatGetCurrentPeriodFinds()
        NewDatabase()
        ' With no licence key in the registry, the test expects SetDefaults to run in demo mode.
        ' It checks this through IsDemo and the main window's title.
        Dim key = Registry.LocalMachine.CreateSubKey("Software\BRALENO")
        key.SetValue("version", 1)
        key.SetValue("datalocation", DbFile)
        key.DeleteValue("licensekey", False)
        Exec("INSERT INTO company_data (company_name) VALUES ('Ace Auto Parts')")

        SetDefaults()

        Assert.Equal(1L, Scalar("SELECT count(*) FROM periods"))
        Assert.Equal("Ace Auto Parts", CompName)
        Assert.True(IsDemo)
        Assert.Equal("BRALENO - Demo", BRALENO.My.MyProject.Forms.frmMain.Text)
        Dim period As Integer = GetCurrentPeriod(Today)
        Assert.True(period > 0)
        ' A culture that puts the day before the month finds the same period.
        InCulture("en-GB", Sub() Assert.Equal(period, GetCurrentPeriod(Today)))
        ' A second start finds the period and makes no other.
        SetDefaults()
        Assert.Equal(1L, Scalar("SELECT count(*) FROM periods"))

        ' Once every period is closed, GetCurrentPeriod returns 0, both for today and for a date a
        ' year ahead, so 0 means no open period covers the date.
        Exec("UPDATE periods SET closed = 1")
        Assert.Equal(0, GetCurrentPeriod(Today))
        Assert.Equal(0, GetCurrentPeriod(Today.AddYears(1)))
    End Sub

    <Fact>
    Public Sub CheckDemoCountsPartsThenLineCodes()
        NewDatabase()
        ' CheckDemo returns 0 on an empty database, 1 once there are 101 parts, and still 1 after
        ' 11 line codes are added on top, so the part count is tested before the line-code count.
        Assert.Equal(0, CheckDemo())
        For i = 1 To 101
            Exec("INSERT INTO inventory (line_code, part_number) VALUES ('AC', ?)", "P" & i)
        Next
        Assert.Equal(1, CheckDemo())
        For i = 1 To 11
            Exec("INSERT INTO line_codes (line_code, description) VALUES (?, 'Line')", "L" & i)
        Next
        Assert.Equal(2, CheckDemo())
    End Sub
End Class
