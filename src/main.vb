Imports System.Windows.Forms
Imports System.IO
Imports ADODB
Imports System.Security
Imports System.Security.Principal

Public Class main
    ''' <summary>
    ''' RegNo, HdSignature, GuidNo, Vdate and NoOfSys are filled together by one
    ''' JK_LoadGuidInformation call, made in the constructors and in LoadGuidInformation. They are
    ''' read back only through the read-only properties below, so each value stays as it was at the
    ''' most recent load.
    ''' </summary>
    Private RegNo As String
    Private HdSignature As String
    Private Vdate As String
    Private GuidNo As String
    Private NoOfSys As String
    ''' <summary>
    ''' Holds the connection's property at index 7. It is passed as the last argument of
    ''' JK_LoadGuidInformation and of the web service call, so methods that rely on it need a
    ''' connection-taking constructor or LoadGuidInformation to run first.
    ''' </summary>
    Private info As String

    Public ReadOnly Property getLicenceNo() As String
        Get
            Return RegNo
        End Get
    End Property

    Public ReadOnly Property getHardDiscSign() As String
        Get
            Return HdSignature
        End Get
    End Property

    Public ReadOnly Property getTillValid() As String
        Get
            Return Vdate
        End Get
    End Property

    Public ReadOnly Property getGUID() As String
        Get
            Return GuidNo
        End Get
    End Property

    Public ReadOnly Property getUseNsystem() As String
        Get
            Return NoOfSys
        End Get
    End Property

    Public Property Proinfo() As String
        Get
            Return info
        End Get
        Set(ByVal value As String)
            info = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the read-only properties, this and the next two properties read and write
    ''' RunFromNode, LoginOperator and ExeVersion. These are not fields of this class, so every
    ''' instance shares one value.
    ''' </summary>
    Public Property SetRunFromNode() As String
        Get
            Return RunFromNode
        End Get
        Set(ByVal value As String)
            RunFromNode = value
        End Set
    End Property

    Public Property Myoperatorname() As String
        Get
            Return LoginOperator
        End Get
        Set(ByVal value As String)
            LoginOperator = value
        End Set
    End Property

    Public Property getExeVersion() As String
        Get
            Return ExeVersion
        End Get
        Set(ByVal value As String)
            ExeVersion = value
        End Set
    End Property

    ''' <summary>
    ''' The call fills five locals by reference, and only the licence number is returned. The GUID
    ''' goes back through rGuidNo, while the signature, validity date and system count are
    ''' discarded. DataFilePath takes the place that Proinfo fills elsewhere.
    ''' </summary>
    Public Function GetLicNoForCloud(ByVal DataFilePath As String, Optional ByRef rGuidNo As String = "") As String
        ' Every handler labelled L0 in this class logs the exception and resumes at the next
        ' statement. A failure therefore never reaches the caller, and the result may be empty or
        ' only partly filled.
        On Error GoTo L0

        Dim GetLicNo1 As String = ""

        Dim HardDiskSig As String = ""

        Dim TillValid As String = ""

        Dim NoOfSys1 As String = ""

        JK_LoadGuidInformation(GetLicNo1, HardDiskSig, rGuidNo, TillValid, NoOfSys1, DataFilePath)

        GetLicNoForCloud = GetLicNo1

        Exit Function
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next

    End Function

    ''' <summary>
    ''' Repeats the work of the connection constructor on an existing instance. It swaps the shared
    ''' connection, refreshes Proinfo, recreates the registration form and reloads all five licence
    ''' fields.
    ''' </summary>
    Public Sub LoadGuidInformation(ByVal con As ADODB.Connection, Optional ByVal jkLoginOperator As String = "")
        On Error GoTo L0

        ' An empty operator name leaves the previously stored login operator untouched.
        If Not jkLoginOperator = "" Then
            pms.LoginOperator = jkLoginOperator
        End If

        pms.G_con = con
        Proinfo = pms.G_con.Properties.Item(7).Value

        JK_FrmRegistraionJK = New JK_FrmRegistration

        JK_LoadGuidInformation(RegNo, HdSignature, GuidNo, Vdate, NoOfSys, Proinfo)

        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub

    ''' <summary>
    ''' Without a connection, an empty string is passed where Proinfo would go.
    ''' </summary>
    Public Sub New()
        On Error GoTo L0

        JK_FrmRegistraionJK = New JK_FrmRegistration

        JK_LoadGuidInformation(RegNo, HdSignature, GuidNo, Vdate, NoOfSys, "")

        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub

    ''' <summary>
    ''' Stores the connection in the shared pms.G_con, so later calls in this class and elsewhere
    ''' use it.
    ''' </summary>
    Public Sub New(ByVal con As ADODB.Connection, Optional ByVal jkLoginOperator As String = "")
        On Error GoTo L0

        If Not jkLoginOperator = "" Then
            pms.LoginOperator = jkLoginOperator
        End If

        pms.G_con = con
        Proinfo = pms.G_con.Properties.Item(7).Value

        JK_FrmRegistraionJK = New JK_FrmRegistration

        JK_LoadGuidInformation(RegNo, HdSignature, GuidNo, Vdate, NoOfSys, Proinfo)

        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next

    End Sub


    ''' <summary>
    ''' Relies on Proinfo already having been set by construction or LoadGuidInformation. Con
    ''' replaces the shared connection only when it is supplied. The service's return value goes out
    ''' through getGuid, and its status text in jkMessage becomes the Integer result.
    ''' </summary>
    Public Function JK_LicenceVerify(Optional ByRef getGuid As String = "", Optional ByVal txtLicenseNo As String = "", Optional ByVal CheckOnlineOnly As Boolean = False, Optional ByVal txtMobileNo As String = "", Optional ByVal txtEmail As String = "", Optional ByVal con As Connection = Nothing) As Integer
        On Error GoTo L0
        Dim ClassSyManagerJK As New JK_ClassSyManager
        Dim jkMessage As String = ""

        If Not IsNothing(con) Then
            pms.G_con = con
        End If

        getGuid = ClassSyManagerJK.JK_LoadWebserviceForGuidCreation(txtLicenseNo, txtMobileNo, txtEmail, "", jkMessage, False, CheckOnlineOnly, Proinfo)

        ClassSyManagerJK = Nothing

        JK_LicenceVerify = jkMessage

        Exit Function
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next

    End Function


    ''' <summary>
    ''' Prepares the shared connection and can optionally run the online licence check. When R_Con
    ''' is supplied, the file, password and Proinfo are all taken from that connection's properties.
    ''' Otherwise a Jet database is opened.
    ''' </summary>
    Public Sub JK_LoadMain(ByVal OperatorName As String, ByVal R_Con As ADODB.Connection, ByVal CheckLicNo As Boolean, Optional ByRef R_pwd As String = "", Optional ByRef R_file As String = "")
        On Error GoTo L0

        If Not OperatorName = "" Then
            pms.LoginOperator = OperatorName
        End If

        If R_Con Is Nothing Then

            pms.D_pwd = R_pwd
            pms.FILE = R_file
            ' A blank password falls back to a fixed default. A blank file path falls back to pms1
            ' in the application folder, and ".mdb" is appended later, so it opens <app
            ' folder>\pms1.mdb.
            If LTrim(RTrim(pms.D_pwd)) = "" Then
                pms.D_pwd = "AAA"
            End If
            If LTrim(RTrim(pms.FILE)) = "" Then
                pms.WArea = My.Application.Info.DirectoryPath
                pms.FILE = pms.WArea & "\pms1"
            End If

            pms.ADOStrcnn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pms.FILE & ".mdb;Persist Security Info=False;Jet OLEDB:Database Password=" & pms.D_pwd


            pms.G_con = New ADODB.Connection
            pms.G_con.Open(pms.ADOStrcnn, "", "", -1)
        Else
            pms.G_con = R_Con
            ' Properties at indexes 7 and 63 of the supplied connection are copied as they stand
            ' into the file and password globals.
            pms.FILE = pms.G_con.Properties.Item(7).Value
            pms.D_pwd = pms.G_con.Properties.Item(63).Value
            Proinfo = pms.G_con.Properties.Item(7).Value
        End If


        If CheckLicNo Then
            Dim ClassSyManagerJK As New JK_ClassSyManager
            ' The message is preset to "6" so that a service call which leaves it unchanged is
            ' treated as a server failure and the program keeps running.
            Dim jkMessage As String = "6" ' Access of server is fail

            ClassSyManagerJK.JK_LoadWebserviceForGuidCreation("", "", "", "", jkMessage, False, False, Proinfo)

            ' Only codes "4" and "5" end the application. Codes "2" and "6" just inform the user,
            ' and any other code shows the registration form.
            If jkMessage = "2" Then
                MsgBox("you are old user", MsgBoxStyle.Information, "License Verification")
            ElseIf jkMessage = "4" Then ''if user using expired registration
                MsgBox("your License Period Has Been Expired !!!", MsgBoxStyle.Exclamation, "License Verification")
                Application.Exit()
            ElseIf jkMessage = "5" Then
                MsgBox("Number Of Working Computer is Exided !!!", MsgBoxStyle.Exclamation, "License Verification")
                Application.Exit()
            ElseIf jkMessage = "6" Then
                MsgBox("Access Of Server is Fail !!!", MsgBoxStyle.Exclamation, "License Verification")
            Else
                ''not a registered user

                MsgBox("you are invalid user", MsgBoxStyle.Information, "License Verification")
                JK_FrmRegistraionJK.Show()
            End If

            ClassSyManagerJK = Nothing
            jkMessage = Nothing
        End If

        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub

    ''' <summary>
    ''' Lets a non-administrator continue only after answering Yes. The default button is No, so
    ''' pressing Enter cancels. Resume Next covers the role check, and the L0 handler takes over
    ''' afterwards.
    ''' </summary>
    Public Sub ShowRegistrationForm(ByVal Con As ADODB.Connection, Optional ByVal jkLoginOperator As String = "", Optional ByVal mdiparent As Object = Nothing)
        On Error Resume Next
        Dim principal As New WindowsPrincipal(WindowsIdentity.GetCurrent)
        If Not principal.IsInRole(WindowsBuiltInRole.Administrator) Then
            Dim result As MsgBoxResult = MsgBox("Please run the program as administrator to perform registration operation. Would you like to show registration form without administrator privilege ?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Registration")
            If result = MsgBoxResult.No Then
                principal = Nothing
                Exit Sub
            End If
        End If
        principal = Nothing

        On Error GoTo L0

        pms.G_con = Con
        If Not jkLoginOperator = "" Then
            pms.LoginOperator = jkLoginOperator
        End If
        Proinfo = pms.G_con.Properties.Item(7).Value

        ' LoadGuidInformation refreshes RegNo and Vdate, which the branches below read. It also
        ' creates a registration form, but the next line replaces it with a fresh instance, and
        ' that second instance is the one filled and shown.
        LoadGuidInformation(Con)
        JK_FrmRegistraionJK = New JK_FrmRegistration

        ' With no licence number, the label is hidden and the licence box is cleared. Otherwise
        ' the number is appended to Label6's designer text and placed in the box. Both branches
        ' then prefill the name and mobile from the first company record.
        If RegNo = "" Then


            JK_FrmRegistraionJK.Label6.Visible = False
            JK_FrmRegistraionJK.txtLicenseNo.Text = ""

            Dim RsLocCompany As New Recordset
            Dim mrecord As Integer = 0
            RsLocCompany.Open("select * from company", pms.G_con, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockUnspecified)

            mrecord = RsLocCompany.RecordCount

            If mrecord > 0 Then
                ' The name is taken from "name". "shortName" is tried only when "name" is null,
                ' and the text box is cleared only when both are null.
                If Not IsDBNull(RsLocCompany.Fields("name").Value) Then
                    If Not RsLocCompany.Fields("name").Value.Trim.Equals(String.Empty) Then
                        JK_FrmRegistraionJK.txtName.Text = RsLocCompany.Fields("name").Value.Trim
                    End If
                ElseIf (Not IsDBNull(RsLocCompany.Fields("shortName").Value)) And (JK_FrmRegistraionJK.txtName.Text.Trim.Equals(String.Empty)) Then
                    If Not RsLocCompany.Fields("shortName").Value.Trim.Equals(String.Empty) Then
                        JK_FrmRegistraionJK.txtName.Text = RsLocCompany.Fields("shortName").Value.Trim
                    End If
                Else
                    JK_FrmRegistraionJK.txtName.Text = String.Empty
                End If

                If Not IsDBNull(RsLocCompany.Fields("phone1").Value) Then
                    If Not RsLocCompany.Fields("phone1").Value.Trim.Equals(String.Empty) Then
                        Dim lstrMobileNo As String = RsLocCompany.Fields("phone1").Value.ToString
                        ' Keeps the text before the first comma and then only its digits. For
                        ' example, "98-765 43210, 0123" becomes "9876543210". A comma at index 0
                        ' is not counted, so ",123" yields "123".
                        JK_FrmRegistraionJK.txtMobileNo.Text = New String(lstrMobileNo.Substring(0, IIf(lstrMobileNo.IndexOf(",") > 0, lstrMobileNo.IndexOf(","), lstrMobileNo.Length)).Where(Function(c) Char.IsDigit(c)).ToArray())
                    End If
                ElseIf (Not IsDBNull(RsLocCompany.Fields("phone2").Value)) And (JK_FrmRegistraionJK.txtMobileNo.Text.Trim.Equals(String.Empty)) Then
                    If Not RsLocCompany.Fields("phone2").Value.Trim.Equals(String.Empty) Then
                        Dim lstrMobileNo As String = RsLocCompany.Fields("phone2").Value.ToString
                        JK_FrmRegistraionJK.txtMobileNo.Text = New String(lstrMobileNo.Substring(0, IIf(lstrMobileNo.IndexOf(",") > 0, lstrMobileNo.IndexOf(","), lstrMobileNo.Length)).Where(Function(c) Char.IsDigit(c)).ToArray())
                    End If
                Else
                    JK_FrmRegistraionJK.txtMobileNo.Text = String.Empty
                End If
            End If
            RsLocCompany.close()

        Else
            JK_FrmRegistraionJK.Label6.Text = JK_FrmRegistraionJK.Label6.Text + RegNo
            JK_FrmRegistraionJK.Label6.Visible = True
            JK_FrmRegistraionJK.txtLicenseNo.Text = RegNo

            Dim RsLocCompany As New Recordset
            Dim mrecord As Integer = 0
            RsLocCompany.Open("select * from company", pms.G_con, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockUnspecified)

            mrecord = RsLocCompany.RecordCount

            If mrecord > 0 Then
                ' Same name and phone prefill as the unregistered branch. Only the label and
                ' licence box handling above differs.
                If Not IsDBNull(RsLocCompany.Fields("name").Value) Then
                    If Not RsLocCompany.Fields("name").Value.Trim.Equals(String.Empty) Then
                        JK_FrmRegistraionJK.txtName.Text = RsLocCompany.Fields("name").Value.Trim
                    End If
                ElseIf (Not IsDBNull(RsLocCompany.Fields("shortName").Value)) And (JK_FrmRegistraionJK.txtName.Text.Trim.Equals(String.Empty)) Then
                    If Not RsLocCompany.Fields("shortName").Value.Trim.Equals(String.Empty) Then
                        JK_FrmRegistraionJK.txtName.Text = RsLocCompany.Fields("shortName").Value.Trim
                    End If
                Else
                    JK_FrmRegistraionJK.txtName.Text = String.Empty
                End If

                If Not IsDBNull(RsLocCompany.Fields("phone1").Value) Then
                    If Not RsLocCompany.Fields("phone1").Value.Trim.Equals(String.Empty) Then
                        Dim lstrMobileNo As String = RsLocCompany.Fields("phone1").Value.ToString
                        JK_FrmRegistraionJK.txtMobileNo.Text = New String(lstrMobileNo.Substring(0, IIf(lstrMobileNo.IndexOf(",") > 0, lstrMobileNo.IndexOf(","), lstrMobileNo.Length)).Where(Function(c) Char.IsDigit(c)).ToArray())
                    End If
                ElseIf (Not IsDBNull(RsLocCompany.Fields("phone2").Value)) And (JK_FrmRegistraionJK.txtMobileNo.Text.Trim.Equals(String.Empty)) Then
                    If Not RsLocCompany.Fields("phone2").Value.Trim.Equals(String.Empty) Then
                        Dim lstrMobileNo As String = RsLocCompany.Fields("phone2").Value.ToString
                        JK_FrmRegistraionJK.txtMobileNo.Text = New String(lstrMobileNo.Substring(0, IIf(lstrMobileNo.IndexOf(",") > 0, lstrMobileNo.IndexOf(","), lstrMobileNo.Length)).Where(Function(c) Char.IsDigit(c)).ToArray())
                    End If
                Else
                    JK_FrmRegistraionJK.txtMobileNo.Text = String.Empty
                End If
            End If
            RsLocCompany.close()

        End If

        ' Vdate is parsed with CDate under the current culture and shown as dd/MM/yyyy after
        ' Label7's existing text. For example, a stored value parsing to 5 March 2025 appends
        ' "05/03/2025".
        If Vdate = "" Then
            JK_FrmRegistraionJK.Label7.Visible = False
        Else
            JK_FrmRegistraionJK.Label7.Text = JK_FrmRegistraionJK.Label7.Text + Format(CDate(Vdate), "dd/MM/yyyy")
            JK_FrmRegistraionJK.Label7.Visible = True

        End If

        ' Only when a parent is given does the form become an MDI child, and the parent's children
        ' are then cascaded.
        If Not IsNothing(mdiparent) Then
            JK_FrmRegistraionJK.MdiParent = mdiparent
            JK_FrmRegistraionJK.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)
        End If

        JK_FrmRegistraionJK.Show()
        JK_FrmRegistraionJK.txtLicenseNo.Focus()


        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub

    ''' <summary>
    ''' Uses the same administrator prompt and connection setup as ShowRegistrationForm, but shows
    ''' the other registration form without any prefilling.
    ''' </summary>
    Public Sub ShowAutoRegistrationForm(ByVal Con As ADODB.Connection, Optional ByVal jkLoginOperator As String = "")
        On Error Resume Next
        Dim principal As New WindowsPrincipal(WindowsIdentity.GetCurrent)
        If Not principal.IsInRole(WindowsBuiltInRole.Administrator) Then
            Dim result As MsgBoxResult = MsgBox("Please run the program as administrator to perform registration operation. Would you like to show registration form without administrator privilege ?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Registration")
            If result = MsgBoxResult.No Then
                principal = Nothing
                Exit Sub
            End If
        End If
        principal = Nothing

        On Error GoTo L0

        pms.G_con = Con
        If Not jkLoginOperator = "" Then
            pms.LoginOperator = jkLoginOperator
        End If

        Proinfo = pms.G_con.Properties.Item(7).Value

        LoadGuidInformation(Con)

        JK_FrmRegistraionWithMnEidJK = New JK_FrmRegistrationWithMnEid
        JK_FrmRegistraionWithMnEidJK.Show()

        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub

    ''' <summary>
    ''' Writes one value to &lt;app folder&gt;\RegKeySet\&lt;KeyFileName&gt; and creates the folder
    ''' when needed. This is the file that jkCreateGuidByKeyFile later reads back.
    ''' </summary>
    Public Sub jkWriteKeyFiles(Optional ByVal KeyFileName As String = "KEY.TXT", Optional ByVal KeyVALjk As String = "")
        On Error GoTo L0

        Dim FGetPath As String = ""
        Dim AppFolder As String = ""
        Dim RegKeyValue As String = ""

        AppFolder = My.Application.Info.DirectoryPath
        FGetPath = AppFolder & "\RegKeySet"

        If Not Directory.Exists(FGetPath) Then
            Directory.CreateDirectory(FGetPath)
        End If

        ' A blank or whitespace-only value falls back to the GUID loaded into this instance.
        If KeyVALjk.Trim.Equals(String.Empty) Then
            RegKeyValue = getGUID
        Else
            RegKeyValue = KeyVALjk
        End If

        FGetPath = FGetPath & "\" & KeyFileName

        ' Any existing file is removed first, so the file ends up holding only the new value.
        If Not System.IO.File.Exists(FGetPath) Then

        Else
            System.IO.File.Delete(FGetPath)
        End If

        Dim objWriter As New System.IO.StreamWriter(FGetPath, False)
        objWriter.Write(RegKeyValue)
        objWriter.Close()

        FGetPath = Nothing
        AppFolder = Nothing
        RegKeyValue = Nothing

        Exit Sub
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub

    ''' <summary>
    ''' Returns "0" on each failure path: the file is missing, the last line is empty, or key
    ''' creation returns 0. On success it returns the key text that was read.
    ''' </summary>
    Public Function jkCreateGuidByKeyFile(Optional ByVal KeyFileName As String = "KEY.TXT", Optional ByVal DellKeyFile As Boolean = True) As String
        On Error GoTo L0

        Dim JK_KeyRegistration1 As New JK_KeyRegistration
        Dim FGetPath As String = ""
        Dim AppFolder As String = ""
        Dim RegKeyValue As String = ""

        AppFolder = My.Application.Info.DirectoryPath
        FGetPath = AppFolder & "\RegKeySet\" & KeyFileName

        If Not System.IO.File.Exists(FGetPath) Then
            Return "0"
        End If

        Dim objReader As New System.IO.StreamReader(FGetPath)

        ' Every line is read, but only the last one is kept. A file ending in "ABC" plus a newline
        ' yields "ABC", while a file ending in two newlines yields "" and so returns "0".
        Do While objReader.Peek() >= 0
            RegKeyValue = objReader.ReadLine()
        Loop
        objReader.Close()

        If RegKeyValue = "" Then
            Return "0"
        End If

        If JK_KeyRegistration1.JK_CreateAndSetKeys(RegKeyValue, "RegistrySetValueForMyOperator", Proinfo) = 0 Then
            Return "0"
        End If

        ' Deletion removes the whole RegKeySet folder, including any other key files, and happens
        ' only after the keys were set successfully.
        If DellKeyFile = True Then
            Directory.Delete(AppFolder & "\RegKeySet", True)
        End If

        JK_KeyRegistration1 = Nothing
        FGetPath = Nothing
        AppFolder = Nothing
        jkCreateGuidByKeyFile = RegKeyValue

        Exit Function
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next

    End Function

    ''' <summary>
    ''' Appends a newline followed by the full exception text to RegLog.txt under OPERATION\ERROR,
    ''' creating the folder first. It has no handler of its own, so I/O errors propagate to the
    ''' caller.
    ''' </summary>
    Public Sub JK_AppLogWritter(ByVal err As Exception)
        Dim lstrErrorLogPath As String = System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR\RegLog.txt"

        If Not Directory.Exists(System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR") Then
            Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath & "\OPERATION\ERROR")
        End If

        System.IO.File.AppendAllText(lstrErrorLogPath, _
          String.Format("{0}{1}", _
          Environment.NewLine, err.ToString))

    End Sub


    ''' <summary>
    ''' Passes the arguments straight to the web service proxy. It has no handler, so network or
    ''' service faults reach the caller.
    ''' </summary>
    Public Function jkWSCheckServices(ByVal jkServiceType As Integer, ByVal jkPartyReg As String, ByVal jkCurrentDate As String, ByVal jkCheckRegistrationValidity As Boolean) As String
        Dim com As New PmsGuidSourceNet4.com.telsavia.pmsWebService
        Return com.asWSCheckServices(jkServiceType, jkPartyReg, jkCurrentDate, jkCheckRegistrationValidity)
    End Function


    Public Function jkVerifySoftwareUpdate() As Object
        Dim pmswebservice As New PmsGuidSourceNet4.pmswebservice.Service
        ' Sends the GUID loaded into this instance, which is empty if no load has filled it.
        Return pmswebservice.VerifySoftwareUpdate(getGUID)
    End Function

    Public Function jkReturnListOfFileToRestore_MultiReg(ByVal jkRegNo As String, ByVal jkFilePrefix As String) As Object
        On Error GoTo L0
        Dim com As New PmsGuidSourceNet4.com.telsavia.pmsWebService
        Dim lstrFileList As String = ""

        ' If this call fails, the handler resumes past it and the function returns the initial
        ' empty string.
        lstrFileList = com.asReturnListOfFileToRestore_MultiReg(jkRegNo, jkFilePrefix)

        com = Nothing
        jkReturnListOfFileToRestore_MultiReg = lstrFileList
        Exit Function
L0:
        JK_ApplicationLogWritter(Err.GetException)
        Resume Next

    End Function
End Class
