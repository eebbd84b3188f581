''' <summary>
''' Serializable record pairing a file path and a resource name with an enInstallAction category.
''' The enum values are fixed explicitly from 0 to 6, so the numbers written by serialization do not
''' depend on member order. Each field is reached only through its own Get/Set pair, which stores
''' and returns values unchanged.
''' </summary>
<Serializable()> _
Friend NotInheritable Class ConfigFile

    Public Enum enInstallAction
        dotNetFramework = 0
        ReportViewer = 1
        SupportFiles = 2
        Drivers = 3
        SupportFileRegister = 4
        RegistryEntry = 5
        Program = 6
    End Enum

    Private _FilePath As String
    Private _FileType As enInstallAction
    Private _ResourceName As String

    Public Function GetFilePath() As String
        Return _FilePath
    End Function
    Public Sub SetFilePath(ByVal value As String)
        _FilePath = value
    End Sub

    Public Function GetFileType() As enInstallAction
        Return _FileType
    End Function
    Public Sub SetFileType(ByVal value As enInstallAction)
        _FileType = value
    End Sub

    Public Function GetResourceName() As String
        Return _ResourceName
    End Function
    Public Sub SetResourceName(ByVal value As String)
        _ResourceName = value
    End Sub
End Class
