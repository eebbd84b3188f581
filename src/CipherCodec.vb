Imports System.Security.Cryptography
Imports System.Text

Partial Public NotInheritable Class Cipher
    ''' <summary>
    ''' Standard is RC2, AES256_SHA1 is Rijndael and Des is DES.
    ''' </summary>
    Public Enum CodecMode
        Standard = 0
        AES256_SHA1 = 1
        Des = 2
    End Enum

    ''' <summary>
    ''' Every key is derived from this one phrase, so text encrypted by one run decrypts in another.
    ''' </summary>
    Private Const PassPhrase As String = "Machines lab service"
    Private Shared ReadOnly Salt As Byte() = Encoding.UTF8.GetBytes("Machines salt")
    Private DesCodec As DESCryptoServiceProvider

    ''' <summary>
    ''' Derives the Rijndael key and IV from the pass phrase with SHA1, and gives RC2 and DES their
    ''' leading bytes.
    ''' </summary>
    Public Sub GenerateKeys()
        Using derive As New Rfc2898DeriveBytes(PassPhrase, Salt)
            RijndaelKey = derive.GetBytes(32)
            RijndaelIV = derive.GetBytes(16)
        End Using
        RijNDA.Key = RijndaelKey
        RijNDA.IV = RijndaelIV
        RC2.Key = RijndaelKey.Take(16).ToArray()
        RC2.IV = RijndaelIV.Take(8).ToArray()
        DesCodec = New DESCryptoServiceProvider()
        DesCodec.Key = RijndaelKey.Skip(16).Take(8).ToArray()
        DesCodec.IV = RijndaelIV.Skip(8).Take(8).ToArray()
    End Sub

    Public WriteOnly Property setCryptoLevel As CodecMode
        Set(ByVal value As CodecMode)
            CryptoLevel = value
        End Set
    End Property

    Private Function Codec() As SymmetricAlgorithm
        Select Case CryptoLevel
            Case CodecMode.Standard
                Return RC2
            Case CodecMode.Des
                Return DesCodec
            Case Else
                Return RijNDA
        End Select
    End Function

    ''' <summary>
    ''' Encrypts the text at the current level and returns it as Base64.
    ''' </summary>
    Public Function EncryptString(ByVal text As String) As String
        Dim data As Byte() = Encoding.UTF8.GetBytes(text)
        Using transform As ICryptoTransform = Codec().CreateEncryptor()
            Return Convert.ToBase64String(transform.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    ''' <summary>
    ''' Decrypts Base64 text made by EncryptString at the same level.
    ''' </summary>
    Public Function DecryptString(ByVal text As String) As String
        Dim data As Byte() = Convert.FromBase64String(text)
        Using transform As ICryptoTransform = Codec().CreateDecryptor()
            Return Encoding.UTF8.GetString(transform.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function
End Class
