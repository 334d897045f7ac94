' Looks up or creates a license identifier for this machine and reports the outcome through the
' ByRef check code and the ServerMsg and ServerErrorMsg fields. JK_LoadWebserviceForGuidCreation
' finds the registration number, reads the disk signature from JKGetHDSignature and counts active
' logins, then sends these to the web service. If the call succeeds, it stores the returned guid
' in the registry. If the call fails, it falls back to an offline check against the stored
' registry value, covering the expiry date and the user limit. jkWriteKeyFiles writes the key file
' only after the service returns check 1 or 2.
Imports System.Management

Public Class JK_ClassSyManager
    Private Structure GUID
        Public Data1 As String
    End Structure
    Public ServerMsg As String
    Public ServerErrorMsg As String
    ''' <summary>
    ''' Returns ExpectedLen minus ActualLen zero characters, so 8 and 5 give "000"; a negative
    ''' difference makes the String constructor throw.
    ''' </summary>
    Public Function LeadingZeros(ByRef ExpectedLen As Short, ByRef ActualLen As Short) As String
        LeadingZeros = New String("0", ExpectedLen - ActualLen)
    End Function


    ''' <summary>
    ''' Outcome codes in check: -1 means no RegNo, 0 means nothing valid found, 1 or 2 after the
    ''' service call stores the guid, 2 after the offline path is a local match, 4 means expired, 5
    ''' means too many active logins and 6 means the service failed with CheckOnlineOnly set.
    ''' </summary>
    Public Function JK_LoadWebserviceForGuidCreation(ByVal RegNo As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByRef check As String, ByVal CreatGid As Boolean, Optional ByVal CheckOnlineOnly As Boolean = False, Optional ByVal info As String = "") As String
        'this function is used to first check decrept
        Dim LastLoginDate1 As Date = "12:00:00 AM "
        Dim JK_ClassSyManagerCll As New PmsGuidSourceNet4.JK_ClassSyManager()
        ' Failures before the service call jump straight to L1, the offline path.
        On Error GoTo L1
        Dim En As New PmsGuidSourceNet4.Encrypt
        Dim KeyReg As New JK_KeyRegistration()
        Dim StrValue As String
        Dim OwnerKeyValueArryFirst

        Dim guid As String
        Dim rs As New ADODB.Recordset
        Dim LastLoginDate As Object

        If info <> "" Then
            ' Lowercasing and mapping ".accdb" to ".mdb" makes either database extension give the
            ' same info string for the registry calls.
            info = Replace(LCase(info), ".accdb", ".mdb")
        End If
        ' RegNo comes from the first "::" field of the stored value, read first under info and
        ' then under an empty info; if neither splits into two or more fields, check becomes 0 and
        ' guid is returned unassigned.
        If (CreatGid = False) Or (RegNo = "") Then
            StrValue = KeyReg.JK_ReadRegKeys("RegistrySetValueForMyOperator", info)
            StrValue = En.decryption(StrValue)
            OwnerKeyValueArryFirst = Split(StrValue, "::")
            If UBound(OwnerKeyValueArryFirst) <= 0 Then
                StrValue = KeyReg.JK_ReadRegKeys("RegistrySetValueForMyOperator", "")
                StrValue = En.decryption(StrValue)
                OwnerKeyValueArryFirst = Split(StrValue, "::")
                If UBound(OwnerKeyValueArryFirst) <= 0 Then
                    check = Convert.ToString(0)
                    Return guid
                Else
                    RegNo = OwnerKeyValueArryFirst(0)

                End If

            Else
                RegNo = OwnerKeyValueArryFirst(0)

            End If


        End If
        If LTrim(RTrim(RegNo)) = "" Then
            MsgBox("Please Enter RegNo ???", MsgBoxStyle.Information, "License Verification")
            check = Convert.ToString(-1)
            Return guid
        End If
        check = Convert.ToString(0)

        Dim HDSignature As String = JK_ClassSyManagerCll.JKGetHDSignature
        pms.JK_ApplicationLogWritterText("HDSignature= " & HDSignature)
        Dim Cnode As Integer

        ' Cnode counts operators with ActiveLogin = -1 and stays 0 when there is no open
        ' connection.
        If Not IsNothing(pms.G_con) Then
            If pms.G_con.State = ADODB.ObjectStateEnum.adStateOpen Then
                rs.Open("select count(ActiveLogin) as Total from Operator Where ActiveLogin = -1", pms.G_con, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified)
                Cnode = rs.Fields("Total").Value
                rs.Close()
            End If
        End If
        pms.JK_ApplicationLogWritterText("Cnode= " & Cnode.ToString)

        pms.JK_ApplicationLogWritterText("RegNo, HDSignature, MobNo, EmailID, check, Cnode, CreatGid =" & RegNo & "," & HDSignature & "," & MobNo & "," & EmailID & "," & check & "," & Cnode.ToString & "," & CreatGid.ToString)

        ' From here a failure of the service call goes to L0.
        On Error GoTo L0

        Dim pmswebserviceObj As New pmswebservice.Service()
        '-----------------------ADDED FOR GSTNO
        guid = pmswebserviceObj.CheckAndSetGuidMultiUserWithGstno(RegNo, HDSignature, MobNo, EmailID, Gstno, check, Cnode, CreatGid, True)
        ' An empty guid ends the call with an empty result and the service's error text in
        ' ServerErrorMsg.
        If guid = "" Then
            JK_LoadWebserviceForGuidCreation = ""
            ServerErrorMsg = pmswebserviceObj.GateServerError
            Exit Function
        Else
            ServerErrorMsg = pmswebserviceObj.GateServerError

            pms.JK_ApplicationLogWritterText("cid= " & guid)

            pms.JK_ApplicationLogWritterText("check= " & check)
            ' Errors while updating the registry, the key file or the service detail are skipped,
            ' so the returned guid is still given back.
            On Error Resume Next
            '------ for updating Registry Entries on different shop
            Dim KeyReg1 As New JK_KeyRegistration()

            ' Codes 1 and 2 run the same steps: the registry value is replaced with the new guid,
            ' an empty SerGKey.TXT is written unless running from a node, and the
            ' GatherInformation details are sent back to the service.
            If Val(check) = 1 Then
                KeyReg1.JK_DeleteRegKeyName("RegistrySetValueForMyOperator", info)
                KeyReg1.JK_CreateAndSetKeys(guid, "RegistrySetValueForMyOperator", info)
                If pms.RunFromNode = False Then
                    jkWriteKeyFiles("SerGKey.TXT", "")
                End If


                ServerMsg = pmswebserviceObj.GateServerMsg
                Dim Guidinfo1() As String = pms.GatherInformation(RegNo, guid, pms.ExeVersion)
                pmswebserviceObj.AcceptGuidDetail(Guidinfo1)

            ElseIf Val(check) = 2 Then
                KeyReg1.JK_DeleteRegKeyName("RegistrySetValueForMyOperator", info)
                KeyReg1.JK_CreateAndSetKeys(guid, "RegistrySetValueForMyOperator", info)
                If pms.RunFromNode = False Then
                    jkWriteKeyFiles("SerGKey.TXT", "")
                End If

                ServerMsg = pmswebserviceObj.GateServerMsg
                Dim Guidinfo As String() = pms.GatherInformation(RegNo, guid, pms.ExeVersion)
                pmswebserviceObj.AcceptGuidDetail(Guidinfo)

            End If
        End If

        JK_LoadWebserviceForGuidCreation = guid
        Exit Function
' L0 is reached when the service call fails. With CheckOnlineOnly the caller gets "" and check 6;
' otherwise control falls through into L1 for offline verification.
L0:
        ' GoTo -1 ends the error being handled, so the next On Error takes effect.
        On Error GoTo -1
        On Error GoTo L3
        If CheckOnlineOnly = True Then
            JK_LoadWebserviceForGuidCreation = ""
            check = 6
            ServerErrorMsg = pmswebserviceObj.GateServerError
            Exit Function
        End If

L1:
        pms.JK_ApplicationLogWritterText("xx1: =" & Err.GetException.ToString)
        ' Clearing the active error lets later failures go to L3, which logs the exception and
        ' resumes at the next statement.
        On Error GoTo -1
        On Error GoTo L3
        ' CheckOnlineOnly callers get "" and check 0 without the offline check.
        If CheckOnlineOnly = True Then
            JK_LoadWebserviceForGuidCreation = ""
            check = 0
            Exit Function
        End If
        check = Convert.ToString(0)
        ' The offline match needs the value that CreateGuidNo builds from RegNo and the disk
        ' signature to appear inside the stored registry string; if it is absent, check stays 0
        ' and StrValue is returned.
        Dim SysGuidNo As String = JK_CreateGuid.CreateGuidNo(RegNo, HDSignature)
        StrValue = KeyReg.JK_ReadRegKeys("RegistrySetValueForMyOperator", info)


        If InStr(StrValue, SysGuidNo) > 0 Then
            check = Convert.ToString(2)
            JK_LoadWebserviceForGuidCreation = StrValue
            ' Expiry and user-count checks run only with a connection; if there is no connection,
            ' check stays 2 and the raw stored value is returned.
            If Not IsNothing(pms.G_con) Then
                If pms.G_con.State = ADODB.ObjectStateEnum.adStateOpen Then
                    rs.Open("select count(ActiveLogin) as Total from Operator Where ActiveLogin = -1", pms.G_con, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified)
                    Cnode = rs.Fields("Total").Value

                    rs.Close()

                    Dim LoginCmd As New ADODB.Command
                    LoginCmd.ActiveConnection = pms.G_con
                    LoginCmd.CommandText = "select LastLoginDate from Operator Where UserName = ?"
                    LoginCmd.Parameters.Append(LoginCmd.CreateParameter("UserName", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, pms.LoginOperator))
                    rs.Open(LoginCmd, , ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified)
                    If rs.RecordCount > 0 Then
                        LastLoginDate = rs.Fields(0).Value
                        If Not IsDBNull(LastLoginDate) Then
                            LastLoginDate1 = rs.Fields(0).Value
                        End If
                    End If
                    rs.Close()
                End If

                ' In the split value, field 2 holds the user limit compared with Cnode and field 3
                ' holds the expiry date.
                StrValue = En.decryption(StrValue)
                OwnerKeyValueArryFirst = Split(StrValue, "::")
                If UBound(OwnerKeyValueArryFirst) <= 0 Then
                    check = Convert.ToString(0)
                    Exit Function
                End If

                ' Missing fields or an unparsable date jump to L4, which gives check 0.
                On Error GoTo L4
                If LastLoginDate1 <> "12:00:00 AM " Then
                    ' Field 3 is in "a/b/c" form and is rebuilt as "b/a/c", so "01/02/03" becomes
                    ' "02/01/03" before CDate. If the last login date, or today when there is
                    ' none, is later than that date, check becomes 4.
                    If CDate(Format(LastLoginDate1, "dd/MM/yyyy")) > CDate(Split(OwnerKeyValueArryFirst(3), "/")(1) & "/" & Split(OwnerKeyValueArryFirst(3), "/")(0) & "/" & Split(OwnerKeyValueArryFirst(3), "/")(2)) Then
                        check = Convert.ToString(4)
                        Exit Function
                    End If
                Else
                    If CDate(Format(Today, "dd/MM/yyyy")) > CDate(Split(OwnerKeyValueArryFirst(3), "/")(1) & "/" & Split(OwnerKeyValueArryFirst(3), "/")(0) & "/" & Split(OwnerKeyValueArryFirst(3), "/")(2)) Then
                        check = Convert.ToString(4)
                        Exit Function
                    End If
                End If

                ' A limit of 0 or a non-numeric limit disables the count test; a limit of 3 with 4
                ' active logins gives check 5.
                If Val(OwnerKeyValueArryFirst(2)) > 0 Then
                    If Val(OwnerKeyValueArryFirst(2)) < Val(Cnode) Then
                        check = Convert.ToString(5)
                        Exit Function
                    End If
                End If

                check = Convert.ToString(2)
            End If
        End If
        JK_LoadWebserviceForGuidCreation = StrValue
        Exit Function
' L3 logs the exception and continues after the failing statement.
L3:
        pms.JK_ApplicationLogWritter(Err.GetException)
        Resume Next
L4:
        pms.JK_ApplicationLogWritter(Err.GetException)
        check = Convert.ToString(0)
        Exit Function
    End Function

    ''' <summary>
    ''' Tries three sources in order: WMI fixed disks, then all Win32_DiskDrive instances, then the
    ''' MountedDevices registry value. The first non-empty signature wins with its colons removed.
    ''' Each source has its own Try, so a failure moves on to the next source, and "" is returned if
    ''' all three fail.
    ''' </summary>
    Public Function JKGetHDSignature() As String
        Dim newSignature As String = String.Empty
        Dim Signature As String = String.Empty
        Try
            Dim mgmtScope As New System.Management.ManagementScope("\\" + System.Environment.MachineName + "\root\cimv2")
            Dim mgntQuery As New System.Management.SelectQuery("SELECT * FROM Win32_DiskDrive WHERE MediaType LIKE 'Fixed%'")
            Dim mgmtSearcher As New System.Management.ManagementObjectSearcher(mgmtScope, mgntQuery)

            For Each mgmtObj As System.Management.ManagementObject In mgmtSearcher.Get()

                For Each mgmtProp As System.Management.PropertyData In mgmtObj.Properties
                    If (mgmtProp.Value IsNot Nothing) Then
                        ' The property name is compared case-insensitively; the inner Exit For
                        ' ends the property scan and the outer one stops at the first disk that
                        ' has a signature.
                        If (LCase(mgmtProp.Name) = "signature") Then
                            Signature = mgmtProp.Value.ToString()
                            Exit For
                        End If
                    End If
                Next
                If Not Signature.Equals(String.Empty) Then
                    Exit For
                End If
            Next

            If Not Signature.Equals(String.Empty) Then
                newSignature = Replace(Signature, ":", "").ToString()
            End If
        Catch ex As Exception
            pms.JK_ApplicationLogWritter(ex)
        End Try
        Try
            If newSignature.Equals(String.Empty) Then
                Dim moReturn As System.Management.ManagementObjectCollection
                Dim moDetails As System.Management.ManagementObject

                Dim mc As ManagementClass = New ManagementClass("Win32_DiskDrive")
                moReturn = mc.GetInstances()
                For Each moDetails In moReturn
                    ' A missing signature makes ToString throw, and the Catch then hands over to
                    ' the registry source.
                    Signature = moDetails("signature").ToString()
                    If Not Signature.Equals(String.Empty) Then
                        Exit For
                    End If
                Next
                If Not Signature.Equals(String.Empty) Then
                    newSignature = Replace(Signature, ":", "").ToString()
                End If
            End If
        Catch ex As Exception
            pms.JK_ApplicationLogWritter(ex)
        End Try
        Try
            If newSignature.Equals(String.Empty) Then
                Signature = JKGetHDSignatureNew()
                If Not Signature.Equals(String.Empty) Then
                    newSignature = Replace(Signature, ":", "").ToString()
                End If
            End If
        Catch ex As Exception
            pms.JK_ApplicationLogWritter(ex)
        End Try

        JKGetHDSignature = newSignature
    End Function

    ''' <summary>
    ''' Reads the binary value for \DosDevices\C: and turns its first four bytes into an Int32 in
    ''' BitConverter's byte order, as decimal text. On a little-endian machine the bytes 01 00 00 00
    ''' give "1". A missing value or fewer than four bytes logs the error and returns "".
    ''' </summary>
    Public Function JKGetHDSignatureNew() As String
        On Error GoTo L0

        'getvalue return Byte array ,  first 4 is HD Signature 
        Dim BytePid As Byte()
        BytePid = My.Computer.Registry.GetValue(
        "HKEY_LOCAL_MACHINE\SYSTEM\MountedDevices",
        "\DosDevices\C:", String.Empty)

        Dim BytePidHD As Byte() = New Byte(3) {}
        For i As Integer = 0 To 3
            BytePidHD(i) = BytePid(i)
        Next
        Return BitConverter.ToInt32(BytePidHD, 0).ToString()
L0:
        pms.JK_ApplicationLogWritter(Err.GetException)
        Return ""
    End Function


    ''' <summary>
    ''' Writes KeyVALjk into RegKeySet\KeyFileName under the application directory, creating the
    ''' folder and replacing any existing file; errors are logged and execution resumes.
    ''' </summary>
    Private Sub jkWriteKeyFiles(Optional ByVal KeyFileName As String = "KEY.TXT", Optional ByVal KeyVALjk As String = "")
        On Error GoTo L0
        Dim SyskeyFilepath, InfoPath As String
        InfoPath = ""
        InfoPath = My.Application.Info.DirectoryPath
        SyskeyFilepath = InfoPath & "\RegKeySet"

        If Not System.IO.Directory.Exists(SyskeyFilepath) Then
            System.IO.Directory.CreateDirectory(SyskeyFilepath)
        End If

        Dim Sskey1 As String
        Sskey1 = KeyVALjk
        SyskeyFilepath = SyskeyFilepath & "\" & KeyFileName
        If Not System.IO.File.Exists(SyskeyFilepath) Then
        Else
            System.IO.File.Delete(SyskeyFilepath)
        End If

        Dim test As New IO.StreamWriter(SyskeyFilepath, False)
        test.Write(Sskey1)
        test.Close()
        Exit Sub
L0:
        pms.JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Sub

End Class
