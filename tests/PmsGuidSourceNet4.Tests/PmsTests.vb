Public Class PmsTests
    <Fact>
    Public Sub GatherInformationReadsTheCompanyRowThroughAdodb()
        pms.G_con = TestDatabase.Open("INSERT INTO company (name, shortName, address1, address2, city, state, phone1, email, rdlog) VALUES ('Acme Ltd', 'Acme', 'Road 1', 'Block 2', 'Pune', 'MH', '98765', 'a@b.c', '" & New Encrypt().encryption("log") & "')")
        pms.LoginOperator = "admin"
        Dim info As String() = pms.GatherInformation("R1", "G1", "2.0")
        Assert.Equal({"Acme", "Road 1,Block 2", "Pune", "MH", "98765", "a@b.c", "log", "R1", "G1", "admin", "pms1.mdb"}, info.Take(11).ToArray())
        Assert.Equal("2.0", info(15))
    End Sub
End Class
