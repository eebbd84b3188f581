Partial Friend Module AssemblyLoader

    Partial Private Structure AssemblyNameInfo
        ''' <summary>
        ''' The assembly's display name, with or without its version.
        ''' </summary>
        Public Function GetFullName(ByVal withVersion As Boolean) As String
            Dim fullName As String = Name
            If withVersion Then fullName &= ", Version=" & Version.ToString()
            fullName &= ", Culture=" & If(Culture, "neutral")
            fullName &= ", PublicKeyToken=" & If(PublicKeyToken, "null")
            Return fullName
        End Function
    End Structure
End Module
