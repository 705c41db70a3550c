''' <summary>
''' The licence key's cipher. Each character is enciphered on its own, shifted by a key that
''' depends on its position, into four hexadecimal digits, so the output is printable and the
''' cipher of a text starts with the cipher of each of its prefixes.
''' </summary>
Public Class Encrypt
    Const KeyText = "PmsGuidSourceNet4"

    Private Function Shift(ByVal position As Integer) As Integer
        Return AscW(KeyText(position Mod KeyText.Length)) + position
    End Function

    Public Function encryption(ByVal text As String) As String
        Dim result As New System.Text.StringBuilder
        For i As Integer = 0 To Len(text) - 1
            result.Append(((AscW(text(i)) + Shift(i)) And &HFFFF).ToString("X4"))
        Next
        Return result.ToString
    End Function

    ''' <summary>Text that encryption never made gives "" rather than an exception.</summary>
    Public Function decryption(ByVal text As String) As String
        Dim result As New System.Text.StringBuilder
        Dim code As Integer
        If Len(text) Mod 4 <> 0 Then Return ""
        For i As Integer = 0 To Len(text) \ 4 - 1
            If Not Integer.TryParse(text.Substring(i * 4, 4), Globalization.NumberStyles.AllowHexSpecifier, Nothing, code) Then Return ""
            result.Append(ChrW((code - Shift(i)) And &HFFFF))
        Next
        Return result.ToString
    End Function
End Class
