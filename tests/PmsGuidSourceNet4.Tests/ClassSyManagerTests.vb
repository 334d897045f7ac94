''' <summary>
''' Checks JK_ClassSyManager's licence lookup, disk-signature readers and padding helper, with the
''' registry keys cleared around each test by the inherited StoredKeys. The lookup is expected to
''' overwrite the by-reference check argument. An empty licence number sets it to 0 with no message.
''' A blank one with messages on gives -1 and a prompt. With the service unreachable, the lookup
''' falls back to the value stored under the lowercased data file path with .mdb in place of .ACCDB.
''' </summary>
Public Class ClassSyManagerTests
    Inherits StoredKeys

    Private ReadOnly manager As New JK_ClassSyManager

    <Fact>
    Public Sub NoStoredKeyGivesZeroAndABlankLicenceNumberMinusOne()
        pms.G_con = TestDatabase.Open()
        Dim check As String = "6"
        manager.JK_LoadWebserviceForGuidCreation("", "", "", "", check, False)
        Assert.Equal("0", check)
        Using boxes As New MessageBoxes
            manager.JK_LoadWebserviceForGuidCreation("  ", "", "", "", check, True)
            Assert.Equal({"License Verification: Please Enter RegNo ???"}, boxes.Seen)
        End Using
        Assert.Equal("-1", check)
    End Sub

    <Fact>
    Public Sub UnreachableServiceFallsBackToTheOfflineCheckOfTheValueStoredUnderTheLowercasedMdbName()
        pms.G_con = TestDatabase.Open()
        StoredKeys.Store("not-a-key", "c:\data\shop.mdb")
        Dim check As String = "6"
        Dim result As String = Nothing
        StubServer.WithLicenceServiceUnreachable(Sub() result = manager.JK_LoadWebserviceForGuidCreation("L-100", "", "", "", check, True, False, "C:\Data\Shop.ACCDB"))
        Assert.Equal("not-a-key", result)
        Assert.Equal("0", check)
    End Sub

    <Fact>
    Public Sub DiskSignatureIsEmptyWithoutWmiOrTheMountedDeviceValue()
        Assert.Equal("", manager.JKGetHDSignature())
        Assert.Equal("", manager.JKGetHDSignatureNew())
    End Sub

    <Fact>
    Public Sub LeadingZerosPadTheDifferenceAndFailWhenTheTextIsLonger()
        ' The pad is expected to be the difference of the two numbers: 6 and 4 give two zeros,
        ' equal numbers give none, and 2 against 4 throws.
        Assert.Equal("00", manager.LeadingZeros(6, 4))
        Assert.Equal("", manager.LeadingZeros(4, 4))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() manager.LeadingZeros(2, 4))
    End Sub
End Class
