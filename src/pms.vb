' Shared module for a desktop application: global connection and session state, Win32 window
' declarations, and helper routines. JK_LoadGuidInformation reads a stored value through
' JK_KeyRegistration, decrypts it and splits it on "::" into a number, a signature, a system field
' and a date. GatherInformation combines the first Company row, read through the shared G_con
' connection, with those values and machine details into a fixed string array. Both logging
' routines append to one text file, which also receives the errors JK_LoadGuidInformation catches.
' The remaining routines handle Enter and Up key navigation, four-digit codes and a network
' reachability check.
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlClient
Module pms
    Public ExeVersion As String = "1.0"
    Public RunFromNode As Boolean = True
    Public WArea As String
    Public FILE As String
    ''' <summary>
    ''' Shared ADODB connection. GatherInformation queries it and derives slot 10 from it, so it
    ''' must be open before that call.
    ''' </summary>
    Public G_con As ADODB.Connection
    Public ADOStrcnn As String
    Public P_MasterStr As String
    Public TMP_IntSNo As Integer
    Public TMP_StrNo As Integer
    ''' <summary>
    ''' Copied into slot 9 of the GatherInformation result. It is Nothing until something assigns
    ''' it.
    ''' </summary>
    Public LoginOperator As String
    Public JK_FrmRegistraionWithMnEidJK As JK_FrmRegistrationWithMnEid
    Public JK_FrmRegistraionJK As JK_FrmRegistration
    Public D_pwd As String
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    Public Declare Function SetParent Lib "user32" (ByVal hWndChild As Integer, ByVal hWndNewParent As Integer) As Integer
    Public Declare Function GetWindowRect Lib "user32" (ByVal hwnd As Integer, ByRef lpRect As RECT) As Integer
    ''' <summary>
    ''' Four integer fields in the order GetWindowRect fills them: the left, top, right and bottom
    ''' edges in screen coordinates.
    ''' </summary>
    Public Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim bottom As Integer
    End Structure

    ''' <summary>
    ''' Fills the ByRef outputs from text whose fields are joined by "::". Field 0 becomes RegNo, 1
    ''' becomes HDSignature, 2 becomes Nsystem and 3 becomes the date, while Guid receives the
    ''' still-encrypted text. Any failure not caught locally, such as fewer than four fields, ends
    ''' in the outer handler and is logged, leaving the outputs partly set.
    ''' </summary>
    Public Sub JK_LoadGuidInformation(ByRef RegNo As String, ByRef HDSignature As String, ByRef Guid As String, ByRef Vdate As String, ByRef Nsystem As String, Optional ByVal info As String = "")

        Try
            Dim vt As String = String.Empty ' Gather Complete information using pms module
            Dim vb As Object
            Dim st4 As String = String.Empty
            Dim JK_folder As New JK_ClassSyManager
            Dim objEncrypt As New Encrypt
            Dim objKeyRegistration As New JK_KeyRegistration
            ' The lookup key is lowercased and an .accdb extension becomes .mdb, so both file
            ' kinds map to one stored value; e.g. "C:\Data\Pms.ACCDB" gives "c:\data\pms.mdb".
            If info <> "" Then
                info = Replace(LCase(info), ".accdb", ".mdb")
            End If
            Try
                st4 = objKeyRegistration.JK_ReadRegKeys("RegistrySetValueForMyOperator", info)
                Guid = st4
                vt = objEncrypt.decryption(st4)
            Catch ex As Exception
                JK_ApplicationLogWritter(ex)
            End Try
            vb = Split(vt, "::", , CompareMethod.Binary)
            ' One element means the decrypted text had no "::" separator, or the read failed and
            ' vt stayed empty. The value is then read again with an empty key, and if that also
            ' lacks a separator the outputs stay unchanged.
            If UBound(vb) <= 0 Then
                Try
                    st4 = objKeyRegistration.JK_ReadRegKeys("RegistrySetValueForMyOperator", "")
                    Guid = st4
                    vt = objEncrypt.decryption(st4)
                Catch ex As Exception
                    JK_ApplicationLogWritter(ex)
                End Try
                vb = Split(vt, "::", , CompareMethod.Binary)
                If UBound(vb) <= 0 Then Exit Sub
                RegNo = vb(0)
                HDSignature = vb(1)
                Nsystem = vb(2)
                Dim dateSplit As Object
                ' The date is first read as day/month/year by swapping the first two parts, so
                ' "25/12/2024" becomes "12/25/2024" before CDate parses it with the current
                ' culture. If that fails, the raw text is tried as is.
                dateSplit = Split(vb(3), "/")
                Dim newDate As String
                newDate = dateSplit(1) & "/" & dateSplit(0) & "/" & dateSplit(2)
                Try
                    Vdate = CDate(newDate).ToShortDateString
                Catch ex As Exception
                    Vdate = Nothing
                End Try
                Try
                    If IsNothing(Vdate) Then
                        Vdate = CDate(vb(3)).ToShortDateString
                    End If
                Catch ex As Exception
                    Vdate = Nothing
                End Try
                ' This pass handles a time after the year: the year part is cut at its first
                ' space, so "25/12/2024 10:30" becomes "12/25/2024".
                If Vdate Is Nothing Then
                    dateSplit = Nothing : newDate = Nothing
                    dateSplit = Split(vb(3), "/")
                    newDate = dateSplit(1) & "/" & dateSplit(0) & "/" & Split(dateSplit(2), " ")(0)
                    Try
                        Vdate = CDate(newDate).ToShortDateString
                    Catch ex As Exception
                        Vdate = Nothing
                    End Try
                    ' Last resort: the raw field is parsed again, and if that throws, today's date
                    ' is used, so once this step runs Vdate is never Nothing.
                    Try
                        dateSplit = Nothing : newDate = Nothing
                        dateSplit = Split(vb(3), "/")
                        newDate = dateSplit(0) & "/" & dateSplit(1) & "/" & Split(dateSplit(2), " ")(0)
                        If IsNothing(Vdate) Then
                            Vdate = CDate(vb(3)).ToShortDateString
                        End If
                    Catch ex As Exception
                        Vdate = System.DateTime.Now.ToShortDateString
                    End Try
                End If
                Exit Sub
            Else
                ' Same field mapping and date parsing as the fallback branch, applied to the first
                ' value read.
                RegNo = vb(0)
                HDSignature = vb(1)
                Nsystem = vb(2)
                Dim dateSplit As Object
                dateSplit = Split(vb(3), "/")
                Dim newDate As String
                newDate = dateSplit(1) & "/" & dateSplit(0) & "/" & dateSplit(2)
                Try
                    Vdate = CDate(newDate).ToShortDateString
                Catch ex As Exception
                    Vdate = Nothing
                End Try
                Try
                    If IsNothing(Vdate) Then
                        Vdate = CDate(vb(3)).ToShortDateString
                    End If
                Catch ex As Exception
                    Vdate = Nothing
                End Try
                If Vdate Is Nothing Then
                    dateSplit = Nothing : newDate = Nothing
                    dateSplit = Split(vb(3), "/")
                    newDate = dateSplit(1) & "/" & dateSplit(0) & "/" & Split(dateSplit(2), " ")(0)
                    Try
                        Vdate = CDate(newDate).ToShortDateString
                    Catch ex As Exception
                        Vdate = Nothing
                    End Try
                    Try
                        dateSplit = Nothing : newDate = Nothing
                        dateSplit = Split(vb(3), "/")
                        newDate = dateSplit(0) & "/" & dateSplit(1) & "/" & Split(dateSplit(2), " ")(0)
                        If IsNothing(Vdate) Then
                            Vdate = CDate(vb(3)).ToShortDateString
                        End If
                    Catch ex As Exception
                        Vdate = System.DateTime.Now.ToShortDateString
                    End Try
                End If
            End If

            vt = Nothing
            vb = Nothing
            st4 = Nothing
            objEncrypt = Nothing
            objKeyRegistration = Nothing
        Catch ex As Exception
            JK_ApplicationLogWritter(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an 18-slot array: 0-6 hold company fields, 7-8 the passed regno and guid, 9
    ''' LoginOperator, 10 a name from the connection, 11-15 machine and application details, and 16
    ''' an empty string, while slot 17 is never set. Under On Error Resume Next a failing step is
    ''' skipped and its slot stays Nothing, as do slots 0-6 when Company is empty.
    ''' </summary>
    Public Function GatherInformation(ByVal regno As String, ByVal guid As String, ByVal Exeversion As String) As String()
        On Error Resume Next
        ' Gather Complete information using pms module
        Dim Information(17) As String
        Dim obj As New Encrypt
        Dim k As Integer = 0
        Dim rs As New ADODB.Recordset
        ' A static cursor is needed so RecordCount gives the real count; a forward-only cursor
        ' reports -1.
        rs.Open("select * from Company", G_con, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified)
        k = rs.RecordCount
        If k > 0 Then
            rs.MoveFirst()
            Information.SetValue(rs.Fields("shortname").Value, 0)
            ' Slot 1 joins both address lines with a comma, e.g. "12 Main St" and "Block B" give
            ' "12 Main St,Block B".
            Information.SetValue(rs.Fields("address1").Value & "," & rs.Fields("address2").Value, 1)
            Information.SetValue(rs.Fields("city").Value, 2)
            Information.SetValue(rs.Fields("state").Value, 3)
            Information.SetValue(rs.Fields("phone1").Value, 4)
            Information.SetValue(rs.Fields("email").Value, 5)
            ' The rdlog column is stored encrypted. It is decrypted only when not null; otherwise
            ' slot 6 gets an empty string.
            If Not IsDBNull(rs.Fields("rdlog").Value) Then
                Information.SetValue(obj.decryption(rs.Fields("rdlog").Value), 6)
            Else
                Information.SetValue("", 6)
            End If
        End If
        rs.Close()
        Information.SetValue(regno, 7)
        Information.SetValue(guid, 8)

        Information.SetValue(LoginOperator, 9)

        ' Keeps only the text after the last backslash of the connection's eighth property value,
        ' e.g. "C:\App\pms.mdb" yields "pms.mdb". A value with no backslash is kept whole, since
        ' LastIndexOf returns -1 and the substring then starts at 0 with the full length.
        Information.SetValue(G_con.Properties(7).Value.ToString.Substring(G_con.Properties(7).Value.ToString.LastIndexOf("\") + 1, (G_con.Properties(7).Value.ToString.Length - G_con.Properties(7).Value.ToString.LastIndexOf("\")) - 1), 10)
        Information.SetValue(My.Computer.Name, 11)
        ' A machine with no system battery is reported as Desktop. Every other status, including
        ' Unknown, counts as Laptop.
        If SystemInformation.PowerStatus.BatteryChargeStatus = BatteryChargeStatus.NoSystemBattery Then
            Information.SetValue("Desktop", 12)
        Else
            Information.SetValue("Laptop", 12)
        End If
        Information.SetValue(My.Computer.Info.OSFullName, 13)
        Information.SetValue(My.Application.Info.DirectoryPath, 14)
        Information.SetValue(Exeversion, 15)
        Information.SetValue("", 16) ''for pms.version.
        obj = Nothing
        k = Nothing
        rs = Nothing
        Return Information
    End Function
    ''' <summary>
    ''' Enter (a carriage return) sends Tab to move focus forward. No return value is ever set, so
    ''' callers always get 0.
    ''' </summary>
    Function KeyF(ByVal K As System.Windows.Forms.KeyPressEventArgs) As Integer
        On Error Resume Next
        If K.KeyChar = ControlChars.Cr Then
            SendKeys.Send(vbTab)

        End If
    End Function
    ''' <summary>
    ''' No return value is set, so the result is always 0.
    ''' </summary>
    Public Function Keyb(ByVal K As System.Windows.Forms.KeyEventArgs) As Integer
        On Error Resume Next
        ' Up arrow sends Shift+Tab, which moves focus back.
        If K.KeyCode = Keys.Up Then
            SendKeys.Send("+" & vbTab)
        End If
    End Function
    ''' <summary>
    ''' Appends a newline and then the full exception text to OPERATION\ERROR\RegLog.txt under the
    ''' startup folder, creating the folder first; AppendAllText creates the file if it is absent.
    ''' Failures while writing are not caught and reach the caller.
    ''' </summary>
    Public Sub JK_ApplicationLogWritter(ByVal err As Exception) ' Use For Error Writing In Text File
        Dim strFileName As String = Application.StartupPath & "\OPERATION\ERROR\RegLog.txt"
        If Not System.IO.Directory.Exists(String.Concat(Application.StartupPath, "\OPERATION\ERROR")) Then
            System.IO.Directory.CreateDirectory(String.Concat(Application.StartupPath, "\OPERATION\ERROR"))
        End If
        System.IO.File.AppendAllText(strFileName, String.Format("{0}{1}", Environment.NewLine, err.ToString))
    End Sub
    ''' <summary>
    ''' Text variant of the same log. Both writers share one file, so their entries interleave in
    ''' call order.
    ''' </summary>
    Public Sub JK_ApplicationLogWritterText(ByVal err As String) ' Use For Error Writing In Text File
        Dim strFileName As String = Application.StartupPath & "\OPERATION\ERROR\RegLog.txt"
        If Not System.IO.Directory.Exists(String.Concat(Application.StartupPath, "\OPERATION\ERROR")) Then
            System.IO.Directory.CreateDirectory(String.Concat(Application.StartupPath, "\OPERATION\ERROR"))
        End If
        System.IO.File.AppendAllText(strFileName, String.Format("{0}{1}", Environment.NewLine, err.ToString))
    End Sub

    ''' <summary>
    ''' Builds a four-digit string from a cryptographic generator, using four random bytes per
    ''' digit. Leading zeros are kept because digits are joined as text, e.g. digits 0, 7, 3, 9 give
    ''' "0739". No return type is declared, so callers receive it as Object.
    ''' </summary>
    Function generateOTP()
        On Error Resume Next
        Dim O_num As Integer = 4 'PASSWORD LENGTH
        Dim original As String = "0123456789"
        Dim rng As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
        Dim result As String = String.Empty
        Dim counter As Integer

        For counter = 0 To O_num - 1
            Dim buffer(3) As Byte
            rng.GetBytes(buffer)
            ' The unsigned 32-bit value is reduced mod 10 to one digit; e.g. 4294967295 mod 10
            ' gives 5.
            Dim c As Integer = CInt(BitConverter.ToUInt32(buffer, 0) Mod CUInt(original.Length))
            result = result & c.ToString
        Next
        O_num = Nothing
        original = Nothing
        rng = Nothing
        counter = Nothing
        Return result


    End Function
    ''' <summary>
    ''' Returns 1 when a network is available and a fixed host name resolves through DNS, otherwise
    ''' 0. A lookup failure is caught rather than thrown, and only name resolution is tested, with
    ''' no connection opened.
    ''' </summary>
    Function InternetCheckConnectionjk()

        If My.Computer.Network.IsAvailable Then
            Try
                Dim IPHost As System.Net.IPHostEntry
                IPHost = System.Net.Dns.GetHostEntry("www.google.com")
                InternetCheckConnectionjk = 1

            Catch ex As Exception
                InternetCheckConnectionjk = 0
                Exit Function

            End Try

        Else
            InternetCheckConnectionjk = 0
        End If

    End Function
End Module
