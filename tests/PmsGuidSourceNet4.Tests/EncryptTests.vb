''' <summary>
''' Checks the Encrypt cipher and CreateGuidNo built on it: a GUID is the encryption of the text,
''' two colons and the signature with its colons removed ("R1" and "a:b" give "R1::ab"). Output is
''' expected to stay between space and DEL.
''' </summary>
Public Class EncryptTests
    Private ReadOnly crypt As New Encrypt

    <Fact>
    Public Sub CreateGuidNoIsTheEncryptionOfTextAndSignatureWithoutColons()
        Dim guid As String = JK_CreateGuid.CreateGuidNo("R1", "a:b")
        Assert.Equal(crypt.encryption("R1::ab"), guid)
        Assert.Equal("R1::ab", crypt.decryption(guid))
        Assert.StartsWith(guid, crypt.encryption("R1::ab-and-more"))
        Assert.NotEqual("R1::ab", guid)
    End Sub

    <Fact>
    Public Sub EncryptionRoundTripsAnyTextAsPrintableTextWithoutLineBreaks()
        Dim text As String = "line one" & vbCrLf & "über ✓ " & ChrW(0) & ChrW(&HFFFF) & "::"
        Dim secret As String = crypt.encryption(text)
        Assert.Equal(text, crypt.decryption(secret))
        Assert.True(secret.All(Function(c) c > " "c AndAlso c < ChrW(127)))
        Assert.Equal("", crypt.encryption(""))
        Assert.Equal("", crypt.decryption(""))
    End Sub
End Class
