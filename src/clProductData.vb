''' <summary>
''' Serializable product description: string id, tag and heading, license bytes, a data folder and a
''' list of data file extensions. Each field sits behind a Get/Set pair that assigns without
''' validation.
''' </summary>
<Serializable()> _
Public NotInheritable Class clProductData
    Private _ID As String
    Private _Tag As String
    Private _Heading As String
    Private _License() As Byte
    Private _DataFolder As String
    ''' <summary>
    ''' The class never creates this list, so it is Nothing until SetDataFileExt runs. The getter
    ''' returns the live list, so additions made by callers change this object.
    ''' </summary>
    Private _DataFileExt As List(Of String)

    Public Function GetId() As String
        Return _ID
    End Function
    Public Sub SetId(ByVal value As String)
        _ID = value
    End Sub

    Public Function GetTag() As String
        Return _Tag
    End Function
    Public Sub SetTag(ByVal value As String)
        _Tag = value
    End Sub

    Public Function GetHeading() As String
        Return _Heading
    End Function
    Public Sub SetHeading(ByVal value As String)
        _Heading = value
    End Sub

    Public Function GetLicense() As Byte()
        Return _License
    End Function
    Public Sub SetLicense(ByVal value As Byte())
        _License = value
    End Sub

    Public Function GetDataFolder() As String
        Return _DataFolder
    End Function
    Public Sub SetDataFolder(ByVal value As String)
        _DataFolder = value
    End Sub

    Public Function GetDataFileExt() As List(Of String)
        Return _DataFileExt
    End Function
    Public Sub SetDataFileExt(ByVal value As List(Of String))
        _DataFileExt = value
    End Sub

End Class
