''' <summary>
''' The product and its files, as the cabinet file stores them.
''' </summary>
<Serializable()> _
Public NotInheritable Class CabinetInfo
    ''' <summary>
    ''' Both fields start as Nothing, so Product() and Files() return Nothing until their Sub
    ''' overloads set them.
    ''' </summary>
    Private _Product As clProductData
    Private _Files As List(Of clFileInfo)

    Public Function Product() As clProductData
        Return _Product
    End Function
    Public Sub Product(ByVal value As clProductData)
        _Product = value
    End Sub

    Public Function Files() As List(Of clFileInfo)
        Return _Files
    End Function
    Public Sub Files(ByVal value As List(Of clFileInfo))
        _Files = value
    End Sub
End Class

''' <summary>
''' These three serializable classes have no members, so a serialized instance carries no data
''' beyond its type.
''' </summary>
<Serializable()> _
Public NotInheritable Class LayoutInfo
End Class

<Serializable()> _
Public NotInheritable Class BuildOptions
End Class

<Serializable()> _
Public NotInheritable Class CaptureSettings
End Class
