''' <summary>
''' Serializable set of four strings: a software tag, a version, an application path and a data
''' path. Each is stored and returned unchanged through its own Get/Set pair, and all four are
''' Nothing until set. No path is checked or normalized here.
''' </summary>
<Serializable()> _
Public NotInheritable Class clparam

    Private _SoftTag As String
    Private _Version As String
    Private _AppPath As String
    Private _DataPath As String

    Public Function GetSoftTag() As String
        Return _SoftTag
    End Function
    Public Sub SetSoftTag(ByVal value As String)
        _SoftTag = value
    End Sub

    Public Function GetVersion() As String
        Return _Version
    End Function
    Public Sub SetVersion(ByVal value As String)
        _Version = value
    End Sub

    Public Function GetAppPath() As String
        Return _AppPath
    End Function
    Public Sub SetAppPath(ByVal value As String)
        _AppPath = value
    End Sub

    Public Function GetDataPath() As String
        Return _DataPath
    End Function
    Public Sub SetDataPath(ByVal value As String)
        _DataPath = value
    End Sub

End Class
