''' <summary>The data folder of the stub server (stubs/PmsServer) that tests/run starts for the tests.</summary>
Public Module StubServer
    Public ReadOnly Data As String = Environment.GetEnvironmentVariable("PMS_STUB_DATA")

    ''' <summary>Puts these licences on file: licno, mobileno, emailid, companyname, each row tab-separated.</summary>
    Public Sub FileLicences(ParamArray rows() As String)
        System.IO.File.WriteAllLines(Path.Combine(Data, "licences.txt"), {"licno" & vbTab & "mobileno" & vbTab & "emailid" & vbTab & "companyname"}.Concat(rows))
    End Sub

    Public Function Outbox() As String
        Dim file As String = Path.Combine(Data, "outbox.txt")
        Return If(System.IO.File.Exists(file), System.IO.File.ReadAllText(file), "")
    End Function

    ''' <summary>Runs the action with the licence service's URL setting pointing at a closed port.</summary>
    Public Sub WithLicenceServiceUnreachable(action As Action)
        Dim settings = Global.PmsGuidSourceNet4.My.MySettings.Default
        Dim url As String = settings.PmsGuidSourceNet4_pmswebservice_Service
        settings("PmsGuidSourceNet4_pmswebservice_Service") = "http://127.0.0.1:1/Service.asmx"
        Try
            action()
        Finally
            settings("PmsGuidSourceNet4_pmswebservice_Service") = url
        End Try
    End Sub
End Module
