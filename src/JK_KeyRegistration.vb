' Stores, reads and deletes one string value named AlbeTroUser under HKEY_LOCAL_MACHINE\SOFTWARE,
' at a subkey path built from an optional key name and an optional info suffix. Each method first
' rebuilds the shared RegReadVal field from its arguments and then uses it, so the field holds the
' path used last. JK_CreateAndSetKeys first runs JK_CreateAndSetKeysOld against the default key
' and then writes unconditionally to its own path. Errors are logged through
' JK_ApplicationLogWritter and turned into status codes or empty strings.
Imports Microsoft.Win32

Imports System.Net.Dns
Imports System.Data.SqlClient
Imports System.Web
Imports System.Net.Mail
Imports System
Imports System.Security.Cryptography.SHA1Managed
Imports System.Data.OleDb
Imports System.Management

Public Class JK_KeyRegistration
    Private RegReadVal As String
    ''' <summary>
    ''' "SOFTWARE\" + KeyName equals SubKey, so passing KeyName as RegKeyname targets the same
    ''' default key as an empty name does.
    ''' </summary>
    Const KeyName = "RegistrySetValueForAlbeTro"
    Const SubKey = "SOFTWARE\RegistrySetValueForAlbeTro"
    Const ValueName = "AlbeTroUser"
    Function JK_CreateAndSetKeys(ByVal keyVal As String, Optional ByVal RegKeyname As String = "RegistrySetValueForAlbeTro", Optional ByVal info As String = "")
        Dim result As String = String.Empty
        ' The return value is discarded; this step always targets the default key, whatever
        ' RegKeyname and info are.
        JK_CreateAndSetKeysOld(keyVal, KeyName, "")
        ' Path rule shared by all methods, for example RegKeyname "App" with info " v2 " gives
        ' "SOFTWARE\App\v2", and an empty RegKeyname falls back to SubKey.
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = SubKey
            Else
                RegReadVal = "SOFTWARE\RegistrySetValueForAlbeTro\" + info.Trim()
            End If
        Else
            If info = "" Then
                RegReadVal = "SOFTWARE\" + RegKeyname
            Else
                RegReadVal = "SOFTWARE\" + RegKeyname + "\" + info.Trim()
            End If
        End If
        Dim status As Short
        Try
            status = 1
            My.Computer.Registry.LocalMachine.CreateSubKey(RegReadVal, Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)
        Catch ex As Exception
            status = 0
            JK_ApplicationLogWritter(ex)
        End Try
        Try
            ' status is reset to 1 in each Try, so after this block it reflects only whether
            ' SetValue succeeded: 1 on success, 0 on failure.
            status = 1
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, keyVal)
        Catch ex As Exception
            status = 0
            JK_ApplicationLogWritter(ex)
        End Try
        Try
            ' Registry.GetValue returns Nothing when the key is absent and the String.Empty
            ' default when only the value is absent, hence the Nothing check.
            result = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty)
            If IsNothing(result) Then
                result = ""
            End If
        Catch ex As Exception
            result = ""
            JK_ApplicationLogWritter(ex)
        End Try
        ' A read-back equal to keyVal raises status to 2, the strongest confirmation.
        If keyVal = result Then
            status = 2
        End If
        ' No return type is declared, so the Short is returned boxed as Object.
        Return status
    End Function
    Public Function JK_DeleteRegKeyName(Optional ByVal RegKeyname As String = "RegistrySetValueForAlbeTro", Optional ByVal info As String = "") As Short
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = SubKey
            Else
                RegReadVal = "SOFTWARE\RegistrySetValueForAlbeTro\" + info.Trim()
            End If
        Else
            If info = "" Then
                RegReadVal = "SOFTWARE\" + RegKeyname
            Else
                RegReadVal = "SOFTWARE\" + RegKeyname + "\" + info.Trim()
            End If
        End If
        Try
            ' DeleteSubKey throws when the subkey is missing or still has child subkeys, and both
            ' cases return 0.
            My.Computer.Registry.LocalMachine.DeleteSubKey(RegReadVal)
            JK_DeleteRegKeyName = 1
        Catch ex As Exception
            JK_ApplicationLogWritter(ex)
            JK_DeleteRegKeyName = 0
        End Try
    End Function
    Public Function JK_ReadRegKeys(Optional ByVal RegKeyname As String = "RegistrySetValueForAlbeTro", Optional ByVal info As String = "") As String
        JK_ReadRegKeys = String.Empty
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = SubKey
            Else
                RegReadVal = "SOFTWARE\RegistrySetValueForAlbeTro\" + info.Trim()
            End If
        Else
            If info = "" Then
                RegReadVal = "SOFTWARE\" + RegKeyname
            Else
                RegReadVal = "SOFTWARE\" + RegKeyname + "\" + info.Trim()
            End If
        End If
        Try
            JK_ReadRegKeys = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty)
            If IsNothing(JK_ReadRegKeys) Then
                JK_ReadRegKeys = ""
            End If
        Catch ex As Exception
            JK_ApplicationLogWritter(ex)
            JK_ReadRegKeys = String.Empty
        End Try
        If IsNothing(JK_ReadRegKeys) Then
            JK_ReadRegKeys = String.Empty
        End If
        ' If nothing was found under the info-specific path, the lookup retries at the parent
        ' without info; for example "SOFTWARE\App\v2" falls back to "SOFTWARE\App".
        If JK_ReadRegKeys.Equals(String.Empty) Then
            If RegKeyname = "" Then
                RegReadVal = SubKey
            Else
                RegReadVal = "SOFTWARE\" + RegKeyname
            End If
            Try
                JK_ReadRegKeys = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty)
                If IsNothing(JK_ReadRegKeys) Then
                    JK_ReadRegKeys = ""
                End If
            Catch ex As Exception
                JK_ApplicationLogWritter(ex)
                JK_ReadRegKeys = String.Empty
            End Try
        End If
    End Function
    ''' <summary>
    ''' Writes keyVal when no value is stored yet; otherwise it overwrites only when the stored and
    ''' new values share the same decrypted prefix.
    ''' </summary>
    Function JK_CreateAndSetKeysOld(ByVal keyVal As String, Optional ByVal RegKeyname As String = "RegistrySetValueForAlbeTro", Optional ByVal info As String = "")
        Dim result As String = String.Empty
        If RegKeyname = "" Then
            If info = "" Then
                RegReadVal = SubKey
            Else
                RegReadVal = "SOFTWARE\RegistrySetValueForAlbeTro\" + info.Trim()
            End If
        Else
            If info = "" Then
                RegReadVal = "SOFTWARE\" + RegKeyname
            Else
                RegReadVal = "SOFTWARE\" + RegKeyname + "\" + info.Trim()
            End If
        End If
        ' status starts at 0 and stays 0 when an existing value's prefix differs and keyVal is not
        ' identical to it.
        Dim status As Short
        Try
            result = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty)
            If IsNothing(result) Then
                result = ""
            End If
        Catch ex As Exception
            result = ""
            JK_ApplicationLogWritter(ex)
        End Try
        If result.Equals(String.Empty) Then
            Try
                My.Computer.Registry.LocalMachine.CreateSubKey(RegReadVal, Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)
                status = 1
            Catch ex As Exception
                status = 0
                JK_ApplicationLogWritter(ex)
            End Try
            Try
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, keyVal)
                status = 1
            Catch ex As Exception
                status = 0
                JK_ApplicationLogWritter(ex)
            End Try
            Try
                result = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, String.Empty)
                If IsNothing(result) Then
                    result = ""
                End If
            Catch ex As Exception
                result = ""
                JK_ApplicationLogWritter(ex)
            End Try
        Else
            Dim crypt As New Encrypt
            Dim key1 As String = String.Empty
            Dim key3 As String = String.Empty
            ' Only the text before the first "::" of each decrypted value is compared, ignoring
            ' case; if the results are "abc::x" and "ABC::y", the prefixes match and keyVal is
            ' written.
            key1 = Split(crypt.decryption(keyVal), "::")(0)
            key3 = Split(crypt.decryption(result), "::")(0)
            If key1.ToUpper.Equals(key3.ToUpper) Then
                Try
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\" + RegReadVal, ValueName, keyVal)
                    status = 1
                Catch ex As Exception
                    status = 0
                    JK_ApplicationLogWritter(ex)
                End Try
            End If
        End If
        ' In the existing-value branch, result still holds the old stored value, so 2 means keyVal
        ' was already stored unchanged.
        If keyVal.Equals(result) Then
            status = 2
        End If
        Return status
    End Function
End Class
