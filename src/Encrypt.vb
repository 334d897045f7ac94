''' <summary>
''' Turns licence text into printable text and back. It works character by character: each
''' character is mixed with a key character chosen by its position and written as four hex digits,
''' so the encryption of a text's beginning is the beginning of the text's encryption.
''' </summary>
Public Class Encrypt
    Private Const Key As String = "PmsGuidSourceNet4"

    Public Function encryption(ByVal text As String) As String
        Dim result As New System.Text.StringBuilder
        For i As Integer = 0 To Len(text) - 1
            result.Append((AscW(text(i)) Xor KeyAt(i)).ToString("X4"))
        Next
        Return result.ToString
    End Function

    ''' <summary>
    ''' Text that is no encryption (a length that is not a multiple of four, or not hex) gives "".
    ''' </summary>
    Public Function decryption(ByVal text As String) As String
        Dim result As New System.Text.StringBuilder
        Dim code As Integer
        If Len(text) Mod 4 <> 0 Then Return ""
        For i As Integer = 0 To Len(text) \ 4 - 1
            If Not Integer.TryParse(text.Substring(i * 4, 4), Globalization.NumberStyles.AllowHexSpecifier, Nothing, code) Then Return ""
            result.Append(ChrW(code Xor KeyAt(i)))
        Next
        Return result.ToString
    End Function

    Private Function KeyAt(ByVal position As Integer) As Integer
        Return (AscW(Key(position Mod Key.Length)) * (position + 7)) And &HFFFF
    End Function
End Class
