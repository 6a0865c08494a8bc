Public Class CommonTests

    <Fact>
    Public Sub CheckLicenseRefusesKeysThatDoNotMatchTheCompany()
        CompName = ""
        Assert.False(CheckLicense("123-456-789-123-456-789"))
        CompName = "Ace Auto Parts"
        Assert.False(CheckLicense(Nothing))
        IsLAN = False
        ' Six groups that decode to characters other than "Ace Au".
        Assert.False(CheckLicense("0900-0900-0900-0900-0900-0900"))
    End Sub

    <Fact>
    Public Sub TrimPercentAndBlessSQLOnTheirDocumentedInputs()
        Assert.Equal(0.075, TrimPercent("7.5%"), 6)
        Assert.Equal(0.075, TrimPercent(" 7.5 "), 6)
        Assert.Equal(0.0, TrimPercent(""))
        Assert.Equal("O''Brien", BlessSQL("O’Brien"))
        Assert.Equal("", BlessSQL(Nothing))
        Assert.Equal("ABC", GetLineCode("ABC - Widget"))
    End Sub
End Class
