''' <summary>The licence key's cipher.</summary>
Public Class EncryptTests
    ReadOnly En As New Encrypt

    <Fact>
    Public Sub RoundTripsAnyTextIntoPrintableTextAndKeepsPrefixes()
        ' Mixes an accented letter, a character beyond one byte, a tab and a NUL, each of which
        ' must survive the four-hex-digit round trip.
        Dim text As String = "Rég No::" & ChrW(&H20AC) & vbTab & ChrW(0) & "::31/12"
        Dim cipher As String = En.encryption(text)
        Assert.Equal(text, En.decryption(cipher))
        Assert.True(cipher.All(Function(c) c > " "c AndAlso c < ChrW(127)))
        Assert.StartsWith(En.encryption("Rég No::"), cipher)
    End Sub

    <Fact>
    Public Sub DecryptingTextThatEncryptionNeverMadeGivesNoException()
        Assert.Equal("", En.encryption(""))
        Assert.Equal("", En.decryption(""))
        Assert.Equal("", En.decryption("NOT-A-LICENCE-KEY"))
        ' The right length but not hexadecimal still gives "" rather than an exception.
        Assert.Equal("", En.decryption("WXYZ"))
    End Sub
End Class
