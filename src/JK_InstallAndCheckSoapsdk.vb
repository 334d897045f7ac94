' Launches a bundled SOAP toolkit installer from the application folder and checks whether the
' toolkit's ISAPI component is registered. JK_InstallSoapsdk only starts the program, while
' JK_CheckSoapsdk looks up the SOAPISAP key hive by hive and tests its isapi value. Both log any
' error through JK_ApplicationLogWritter and return False.
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Module JK_InstallAndCheckSoapsdk
    Function JK_InstallSoapsdk()
        On Error GoTo myerr
        ' Shell does not wait by default, so True means the process was started, not that
        ' installation finished.
        Shell(My.Application.Info.DirectoryPath + "\soapsdk", AppWinStyle.NormalFocus)
        JK_InstallSoapsdk = True
        Exit Function
myerr:
        JK_ApplicationLogWritter(Err.GetException)
        JK_InstallSoapsdk = False
    End Function

    Function JK_CheckSoapsdk() As Boolean
        On Error GoTo myerr
        JK_CheckSoapsdk = False
        Dim mysubkey As String = "SOFTWARE\Microsoft\MSSOAP\30\SOAPISAP"
        ' Hives are tried in the order LocalMachine, CurrentUser, ClassesRoot, Users,
        ' CurrentConfig, and the first one holding the subkey is used.
        Dim RegistryKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(mysubkey)
        If RegistryKey Is Nothing Then
            RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(mysubkey)
        End If
        If RegistryKey Is Nothing Then
            RegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(mysubkey)
        End If
        If RegistryKey Is Nothing Then
            RegistryKey = Microsoft.Win32.Registry.Users.OpenSubKey(mysubkey)
        End If
        If RegistryKey Is Nothing Then
            RegistryKey = Microsoft.Win32.Registry.CurrentConfig.OpenSubKey(mysubkey)
        End If
        ' If no hive had the key, RegistryKey is Nothing and this call raises, so the handler logs
        ' it and returns False; a missing isapi value gives InStr 0 and also False.
        If InStr(RegistryKey.GetValue("isapi"), "SOAPIS30.dll") > 0 Then
            JK_CheckSoapsdk = True
        Else
            JK_CheckSoapsdk = False
        End If
        RegistryKey.Close()
        Exit Function
myerr:
        JK_ApplicationLogWritter(Err.GetException)
        If RegistryKey IsNot Nothing Then RegistryKey.Close()
        JK_CheckSoapsdk = False
    End Function


End Module
