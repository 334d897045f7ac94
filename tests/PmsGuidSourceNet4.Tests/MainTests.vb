''' <summary>
''' Exercises main: loading licence information, start-up, key files and the error log. The
''' inherited StoredKeys clears the registry keys around each test. Dispose also deletes the
''' RegKeySet folder that the key-file tests write and closes every form still open, since start-up
''' shows the registration form. Stored values here only ever yield the raw GUID or empty licence
''' fields.
''' </summary>
Public Class MainTests
    Inherits StoredKeys

    ''' <summary>
    ''' RegKeySet beside the program, which in these tests is the test database folder;
    ''' jkWriteKeyFiles and jkCreateGuidByKeyFile read and write K.TXT here.
    ''' </summary>
    Private ReadOnly keyFolder As String = Path.Combine(TestDatabase.Folder, "RegKeySet")

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        If Directory.Exists(keyFolder) Then Directory.Delete(keyFolder, True)
        ' ToList copies the forms first, because closing a form removes it from OpenForms, which
        ' would break the enumeration.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub LoadingWithNoStoredKeyLeavesTheLicenceInfoEmpty()
        Dim con As ADODB.Connection = TestDatabase.Open()
        Dim m As New main(con, "admin")
        ' Loading for another operator is expected to set pms.LoginOperator even when nothing is
        ' stored.
        m.LoadGuidInformation(con, "clerk")
        Dim empty As New main()
        For Each value As String In {m.getLicenceNo, m.getHardDiscSign, m.getTillValid, m.getGUID, m.getUseNsystem, empty.getLicenceNo, empty.getGUID}
            Assert.True(String.IsNullOrEmpty(value))
        Next
        Assert.Equal("clerk", pms.LoginOperator)
    End Sub

    <Fact>
    Public Sub AStoredValueThatIsNoKeyGivesOnlyTheGuid()
        StoredKeys.Store("not-a-key")
        Dim m As New main()
        Assert.Equal("not-a-key", m.getGUID)
        For Each value As String In {m.getLicenceNo, m.getHardDiscSign, m.getTillValid, m.getUseNsystem}
            Assert.True(String.IsNullOrEmpty(value))
        Next
    End Sub

    <Fact>
    Public Sub LicenceNumberForADataFileIsEmptyWithoutAKey()
        Dim guid As String = "x"
        Assert.Equal("", New main().GetLicNoForCloud("C:\Data\shop.mdb", guid))
        Assert.Equal("", guid)
    End Sub

    <Fact>
    Public Sub StartUpOpensTheDatabaseBesideTheProgramAndShowsTheRegistrationFormToAnUnlicensedCopy()
        TestDatabase.Open()
        Dim m As New main()
        Using boxes As New MessageBoxes
            m.JK_LoadMain("admin", Nothing, True)
            Assert.Equal({"License Verification: you are invalid user"}, boxes.Seen)
        End Using
        Assert.Equal(CInt(ADODB.ObjectStateEnum.adStateOpen), pms.G_con.State)
        ' The expected path is the test folder, any trailing slash trimmed, followed by \pms1.mdb.
        Assert.Equal(TestDatabase.Folder.TrimEnd("/"c) & "\pms1.mdb", pms.G_con.Properties(7).Value)
        Assert.True(pms.JK_FrmRegistraionJK.Visible)
    End Sub

    <Fact>
    Public Sub LicenceVerifyWithNoStoredKeyGivesZero()
        ' Only the third argument and the connection are passed; the rest keep their defaults.
        Assert.Equal(0, New main().JK_LicenceVerify(, , True, , , TestDatabase.Open()))
    End Sub

    <Fact>
    Public Sub KeyFileHoldsTheValueOrElseTheStoredGuid()
        Dim file As String = Path.Combine(keyFolder, "K.TXT")
        Call New main().jkWriteKeyFiles("K.TXT", "value-1")
        Assert.Equal("value-1", System.IO.File.ReadAllText(file))
        StoredKeys.Store("stored-guid")
        Call New main().jkWriteKeyFiles("K.TXT")
        Assert.Equal("stored-guid", System.IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub RegisteringFromAKeyFileStoresItsLastLineUnderTheDataFileAndDeletesTheFolderOnlyWhenAsked()
        Dim m As New main(TestDatabase.Open(), "clerk")
        ' With no RegKeySet folder, and then with an empty K.TXT, the result is "0" and nothing is
        ' stored.
        Assert.Equal("0", m.jkCreateGuidByKeyFile("K.TXT"))
        Directory.CreateDirectory(keyFolder)
        System.IO.File.WriteAllText(Path.Combine(keyFolder, "K.TXT"), "")
        Assert.Equal("0", m.jkCreateGuidByKeyFile("K.TXT"))
        System.IO.File.WriteAllText(Path.Combine(keyFolder, "K.TXT"), "first" & vbCrLf & "last")
        ' Only the last line is stored, under the data file name pms1.mdb. Passing False keeps the
        ' folder, and the default call then deletes it.
        Assert.Equal("last", m.jkCreateGuidByKeyFile("K.TXT", False))
        Assert.True(Directory.Exists(keyFolder))
        Assert.Equal("last", New JK_KeyRegistration().JK_ReadRegKeys("RegistrySetValueForMyOperator", "pms1.mdb"))
        Assert.Equal("last", m.jkCreateGuidByKeyFile("K.TXT"))
        Assert.False(Directory.Exists(keyFolder))
        ' A value that can't be stored (Mono's registry can't name a key after an absolute path) keeps its file.
        Directory.CreateDirectory(keyFolder)
        System.IO.File.WriteAllText(Path.Combine(keyFolder, "K.TXT"), "kept")
        m.Proinfo = Path.Combine(TestDatabase.Folder, "pms1.mdb")
        Assert.Equal("0", m.jkCreateGuidByKeyFile("K.TXT"))
        Assert.True(System.IO.File.Exists(Path.Combine(keyFolder, "K.TXT")))
    End Sub

    <Fact>
    Public Sub ErrorsAreAppendedToTheLogBesideTheProgram()
        Dim message As String = "test error " & Guid.NewGuid().ToString()
        Call New main().JK_AppLogWritter(New Exception(message))
        ' The log is expected under OPERATION\ERROR\RegLog.txt beside the program; the fresh Guid
        ' in the message tells this run's entry apart from older ones.
        Assert.Contains(message, System.IO.File.ReadAllText(Path.Combine(Application.StartupPath, "OPERATION", "ERROR", "RegLog.txt")))
    End Sub
End Class
