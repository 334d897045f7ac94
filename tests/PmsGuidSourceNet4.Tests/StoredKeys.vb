Imports Microsoft.Win32

''' <summary>
''' Removes the licence keys that the library stores under HKLM, before and after each test of a
''' class that inherits it. No test stores a value that decrypts to a licence key.
''' </summary>
Public MustInherit Class StoredKeys
    Implements IDisposable

    Protected Sub New()
        Clean()
    End Sub

    Public Shared Sub Clean()
        For Each name As String In {"SOFTWARE\RegistrySetValueForMyOperator", "SOFTWARE\RegistrySetValueForAlbeTro"}
            Registry.LocalMachine.DeleteSubKeyTree(name, False)
        Next
    End Sub

    ''' <summary>Stores a value as the library keeps it: HKLM\SOFTWARE\RegistrySetValueForMyOperator[\child], value AlbeTroUser.</summary>
    Public Shared Sub Store(value As String, Optional child As String = "")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\RegistrySetValueForMyOperator" & If(child = "", "", "\" & child), "AlbeTroUser", value)
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Clean()
    End Sub
End Class
