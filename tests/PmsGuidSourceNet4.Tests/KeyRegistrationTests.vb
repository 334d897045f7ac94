''' <summary>
''' Checks how JK_KeyRegistration keeps licence values in the registry. A value for a data file goes
''' into a child key named by the trimmed file name, and reading a file without a child value falls
''' back to the parent key.
''' </summary>
Public Class KeyRegistrationTests
    Inherits StoredKeys

    Private ReadOnly keys As New JK_KeyRegistration
    Private Const Operator_ As String = "RegistrySetValueForMyOperator"

    <Fact>
    Public Sub ADataFilesChildKeyFallsBackToItsParentWhenEmpty()
        Assert.Equal(2, CInt(keys.JK_CreateAndSetKeys("child-value", Operator_, " shop.mdb ")))
        Assert.Equal("child-value", keys.JK_ReadRegKeys(Operator_, "shop.mdb"))
        Assert.Equal("child-value", keys.JK_ReadRegKeys())
        Assert.Equal("", keys.JK_ReadRegKeys(Operator_, "other.mdb"))
        StoredKeys.Store("parent-value")
        Assert.Equal("parent-value", keys.JK_ReadRegKeys(Operator_, "other.mdb"))
        Assert.Equal(1S, keys.JK_DeleteRegKeyName(Operator_, "shop.mdb"))
        Assert.Equal("parent-value", keys.JK_ReadRegKeys(Operator_, "shop.mdb"))
        Assert.Equal(0S, keys.JK_DeleteRegKeyName(Operator_, "shop.mdb"))
    End Sub

    <Fact>
    Public Sub OldStoreKeepsAnotherLicencesValueAndReplacesTheSameLicenceIgnoringCase()
        Dim crypt As New Encrypt
        Dim first As String = crypt.encryption("abc")
        Dim same As String = crypt.encryption("ABC")
        ' The old store is expected to give 2 into an empty key. It gives 0, keeping the old
        ' value, when the new one decrypts to another text. It gives 1 and replaces it when the
        ' new one decrypts to the same text in another case.
        Assert.Equal(2, CInt(keys.JK_CreateAndSetKeysOld(first)))
        Assert.Equal(0, CInt(keys.JK_CreateAndSetKeysOld(crypt.encryption("xyz"))))
        Assert.Equal(first, keys.JK_ReadRegKeys())
        Assert.Equal(1, CInt(keys.JK_CreateAndSetKeysOld(same)))
        Assert.Equal(same, keys.JK_ReadRegKeys())
        Assert.Equal(2, CInt(keys.JK_CreateAndSetKeysOld(same)))
    End Sub
End Class
