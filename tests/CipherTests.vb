''' <summary>
''' Checks that each Cipher level round-trips text between two separate instances set to the same
''' level, that the three levels give three different cipher texts, and that modG.DecryptString
''' turns any text it cannot decrypt into an empty string.
''' </summary>
Public Class CipherTests
    <Theory>
    <InlineData(Cipher.CodecMode.Standard)>
    <InlineData(Cipher.CodecMode.AES256_SHA1)>
    <InlineData(Cipher.CodecMode.Des)>
    Public Sub EachLevelDecryptsWhatAnotherRunEncrypted(ByVal level As Cipher.CodecMode)
        Dim writer As New Cipher(level)
        Dim secret As String = writer.EncryptString("AB-12 lab")
        Assert.NotEqual("AB-12 lab", secret)
        Dim reader As New Cipher
        reader.setCryptoLevel = level
        Assert.Equal("AB-12 lab", reader.DecryptString(secret))
    End Sub

    <Fact>
    Public Sub LevelsGiveDifferentCipherText()
        Dim texts = {Cipher.CodecMode.Standard, Cipher.CodecMode.AES256_SHA1, Cipher.CodecMode.Des}.Select(Function(l) New Cipher(l).EncryptString("AB-12")).ToList()
        Assert.Equal(3, texts.Distinct().Count())
    End Sub

    <Fact>
    Public Sub TextThatIsNoCipherTextDecryptsToEmpty()
        ' "Log" has three characters, not a multiple of four, so FromBase64String throws and the
        ' wrapper returns an empty string.
        Assert.Equal(String.Empty, modG.DecryptString("Log"))
        ' Text made at Des level is expected to throw when decrypted at the default level, which
        ' the wrapper turns into an empty string.
        Assert.Equal(String.Empty, modG.DecryptString(New Cipher(Cipher.CodecMode.Des).EncryptString("AB-12")))
        Assert.Equal("AB-12", modG.DecryptString(New Cipher().EncryptString("AB-12")))
    End Sub
End Class
