''' <summary>
''' Checks that Encrypt turns a plain password into a cipher with at least three hyphens and
''' decrypts it back unchanged.
''' </summary>
Public Class EncryptTests

    <Fact>
    Public Sub EncryptionRoundTripsInTheHyphenFormConfigurationExpects()
        Dim crypt As New Encrypt
        Dim cipher As String = crypt.encryption("Desk#2026")

        Assert.NotEqual("Desk#2026", cipher)
        Assert.True(cipher.Split("-"c).Length > 3)
        Assert.Equal("Desk#2026", crypt.decryption(cipher))
    End Sub

End Class
