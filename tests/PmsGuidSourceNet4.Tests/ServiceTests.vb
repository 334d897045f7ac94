''' <summary>
''' Calls main's and JK_ClassSyManager's wrappers of the vendor and licence web services against
''' StubServer, which files licences and backup folders before the calls. The licence service is
''' expected to refuse or return empty answers. An unreachable service is simulated through
''' WithLicenceServiceUnreachable.
''' </summary>
Public Class ServiceTests
    <Fact>
    Public Sub CheckServicesFindsOnlyARegisteredMobileNumber()
        StubServer.FileLicences("L-100" & vbTab & "9876543210" & vbTab & "a@b.c" & vbTab & "Acme")
        Dim m As New main()
        ' Type 15 matches the mobile number and 16 the email; a number not on file gives FAILED.
        Assert.Equal("OK", m.jkWSCheckServices(15, "9876543210", "15/12/2026", False))
        Assert.Equal("FAILED", m.jkWSCheckServices(15, "1111111111", "15/12/2026", False))
        Assert.Equal("OK", m.jkWSCheckServices(16, "a@b.c", "15/12/2026", False))
    End Sub

    <Fact>
    Public Sub ListOfFilesToRestoreHoldsThatRegistrationsFilesWithThePrefix()
        Dim folder As String = Path.Combine(StubServer.Data, "backups", "L-100")
        Directory.CreateDirectory(folder)
        For Each name As String In {"pms_1.zip", "pms_2.zip", "other.zip"}
            System.IO.File.WriteAllText(Path.Combine(folder, name), "")
        Next
        ' Only names starting with the prefix are expected, in name order and joined by commas; a
        ' registration with no backup folder gives an empty string.
        Assert.Equal("pms_1.zip,pms_2.zip", New main().jkReturnListOfFileToRestore_MultiReg("L-100", "pms_"))
        Assert.Equal("", New main().jkReturnListOfFileToRestore_MultiReg("L-999", "pms_"))
    End Sub

    <Fact>
    Public Sub SoftwareUpdateAsksTheLicenceService()
        Assert.Equal("", New main().jkVerifySoftwareUpdate())
    End Sub

    <Fact>
    Public Sub LicenceServiceRefusesARegistration()
        pms.G_con = TestDatabase.Open()
        Dim check As String = "6"
        ' The licence service is expected to return no GUID and set check to 0 for this request.
        Dim guid As String = New JK_ClassSyManager().JK_LoadWebserviceForGuidCreation("L-100", "9876543210", "", "", check, True, True)
        Assert.Equal("", guid)
        Assert.Equal("0", check)
    End Sub

    <Fact>
    Public Sub UnreachableLicenceServiceGivesSixWhenOnlyOnlineCounts()
        Dim check As String = "0"
        ' When only the online check counts (last argument True), an unreachable service is
        ' expected to set check to 6.
        StubServer.WithLicenceServiceUnreachable(Sub() Call New JK_ClassSyManager().JK_LoadWebserviceForGuidCreation("L-100", "9876543210", "", "", check, True, True))
        Assert.Equal("6", check)
    End Sub

    <Fact>
    Public Sub AsyncCallsReportTheServicesAnswersThroughTheirCompletedEvents()
        StubServer.FileLicences("L-100" & vbTab & "9876543210" & vbTab & "a@b.c" & vbTab & "Acme")
        Dim vendor As New com.telsavia.pmsWebService
        Dim licence As New pmswebservice.Service
        Dim answers As New List(Of String)
        AddHandler vendor.asWSCheckServicesCompleted, Sub(s, e) answers.Add(e.Result)
        AddHandler licence.CheckAndSetGuidMultiUserWithGstnoCompleted, Sub(s, e) answers.Add("[" & e.Result & "] " & e.check)
        vendor.asWSCheckServicesAsync(15, "9876543210", "15/12/2026", False)
        licence.CheckAndSetGuidMultiUserWithGstnoAsync("L-100", "", "9876543210", "", "", "6", 0, True, True)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        ' DoEvents pumps messages so completed events posted back to this thread can run; the
        ' 30-second limit makes a lost answer fail the assertion instead of hanging.
        Do While answers.Count < 2 AndAlso watch.Elapsed.TotalSeconds < 30
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' Sorting makes the check independent of which answer arrived first.
        Assert.Equal({"[] 0", "OK"}, answers.OrderBy(Function(a) a))
    End Sub
End Class
