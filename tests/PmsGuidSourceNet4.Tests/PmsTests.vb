''' <summary>
''' Checks pms.GatherInformation, which reads the company row over pms.G_con, plus
''' JK_LoadGuidInformation and generateOTP. The expected slots hold the short name first, then both
''' address lines joined by a comma. The decrypted rdlog sits in slot 6, the registration number and
''' GUID in 7 and 8, operator and database file name in 9 and 10, and the version in 15.
''' </summary>
Public Class PmsTests
    Inherits StoredKeys

    <Fact>
    Public Sub GatherInformationReadsTheCompanyRowThroughAdodb()
        pms.G_con = TestDatabase.Open("INSERT INTO company (name, shortName, address1, address2, city, state, phone1, email, rdlog) VALUES ('Acme Ltd', 'Acme', 'Road 1', 'Block 2', 'Pune', 'MH', '98765', 'a@b.c', '" & New Encrypt().encryption("log") & "')")
        pms.LoginOperator = "admin"
        Dim info As String() = pms.GatherInformation("R1", "G1", "2.0")
        Assert.Equal({"Acme", "Road 1,Block 2", "Pune", "MH", "98765", "a@b.c", "log", "R1", "G1", "admin", "pms1.mdb"}, info.Take(11).ToArray())
        Assert.Equal("2.0", info(15))
    End Sub

    <Fact>
    Public Sub GatherInformationWithoutACompanyRowOrWithANullRdlog()
        pms.G_con = TestDatabase.Open()
        Dim info As String() = pms.GatherInformation("R1", "G1", "2.0")
        ' Without a company row the first seven slots stay Nothing; a row whose rdlog is null
        ' gives an empty slot 6 instead.
        Assert.All(info.Take(7), Sub(slot) Assert.Null(slot))
        Assert.Equal("R1", info(7))
        pms.G_con = TestDatabase.Open("INSERT INTO company (shortName) VALUES ('Acme')")
        Assert.Equal("", pms.GatherInformation("R1", "G1", "2.0")(6))
    End Sub

    <Fact>
    Public Sub AStoredValueThatIsNoKeyLeavesTheOutputsAsTheyWere()
        StoredKeys.Store("not-a-key")
        Dim regNo As String = "keep", sign As String = "keep", guid As String = "", vdate As String = "keep", seats As String = "keep"
        pms.JK_LoadGuidInformation(regNo, sign, guid, vdate, seats, "C:\Data\Shop.ACCDB")
        Assert.Equal("not-a-key", guid)
        Assert.Equal({"keep", "keep", "keep", "keep"}, {regNo, sign, vdate, seats})
    End Sub

    <Fact>
    Public Sub OtpHasFourDigits()
        Assert.Matches("^[0-9]{4}$", CStr(pms.generateOTP()))
    End Sub
End Class
