Imports System.Security.Cryptography

Partial Public NotInheritable Class Cipher
    Private RijNDA As RijndaelManaged
    Private RC2 As RC2CryptoServiceProvider
    Private RijndaelKey As Byte()
    Private RijndaelIV As Byte()
    Private CryptoLevel As CodecMode

    ''' <summary>
    ''' Defaults to AES256_SHA1 and generates keys on construction.
    ''' </summary>
    Public Sub New()
        'define the cryptoservice provider being used

        RijNDA = New RijndaelManaged() 'AES 256
        RC2 = New RC2CryptoServiceProvider() 'RC2 128


        'set the encryption level
        Me.CryptoLevel = CodecMode.AES256_SHA1
        Call GenerateKeys()

    End Sub
    Public Sub New(ByVal CryptoType As CodecMode)
        'define the cryptoservice provider being used
        RijNDA = New RijndaelManaged() 'AES 256
        RC2 = New RC2CryptoServiceProvider() 'RC2 128

        'set the encryption level
        Me.CryptoLevel = CodecMode.AES256_SHA1
        ' Keys are generated under AES256_SHA1, and the requested level is applied only on the
        ' next line.
        Call GenerateKeys()
        Me.setCryptoLevel = CryptoType

    End Sub

End Class
