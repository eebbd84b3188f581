''' <summary>
''' Serializable pair of strings, a code and a secret, each with a plain Get/Set pair that stores
''' the value unchanged; both start as Nothing.
''' </summary>
<Serializable()> _
Public NotInheritable Class KeyRecord
    Private _code As String
    Private _secret As String

    Public Function GetCode() As String
        Return _code
    End Function
    Public Sub SetCode(ByVal value As String)
        _code = value
    End Sub

    Public Function GetSecret() As String
        Return _secret
    End Function
    Public Sub SetSecret(ByVal value As String)
        _secret = value
    End Sub
End Class
