''' <summary>
''' Serializable record holding an image in two forms, as an Image and as the raw bytes of its file,
''' together with four free-text strings. LoadImage fills both forms from one path, and the byte
''' form always goes through SetBitImage.
''' </summary>
<Serializable()> _
Public Class ImageRecord
    Private _BitImage() As Byte
    Private _image As Image
    Private _text1 As String
    Private _text2 As String
    Private _text3 As String
    Private _text4 As String

    Public Function GetText1() As String
        Return _text1
    End Function
    Public Sub SetText1(ByVal value As String)
        _text1 = value
    End Sub

    Public Function GetText2() As String
        Return _text2
    End Function
    Public Sub SetText2(ByVal value As String)
        _text2 = value
    End Sub

    Public Function GetText3() As String
        Return _text3
    End Function
    Public Sub SetText3(ByVal value As String)
        _text3 = value
    End Sub

    Public Function GetText4() As String
        Return _text4
    End Function
    Public Sub SetText4(ByVal value As String)
        _text4 = value
    End Sub

    Public Function GetBitImage() As Byte()
        Return _BitImage
    End Function
    ''' <summary>
    ''' Each assignment, including the one made by LoadImage, stores the array and then passes that
    ''' same array to SharedHelpers.SaveBytesToFile, so setting the bytes does more than update this
    ''' object.
    ''' </summary>
    Public Sub SetBitImage(ByVal value As Byte())
        _BitImage = value
        SharedHelpers.SaveBytesToFile(_BitImage)
    End Sub

    Public Function GetImage() As Image
        Return _image
    End Function

    ''' <summary>
    ''' Reads the path twice, once through LoadBitmap for _image and once through ReadFileBytes for
    ''' the bytes. It returns True whenever both calls complete, and any exception they raise
    ''' reaches the caller.
    ''' </summary>
    Public Function LoadImage(ByVal path As String) As Boolean
        _image = SharedHelpers.LoadBitmap(path)
        SetBitImage(SharedHelpers.ReadFileBytes(path))
        Return True
    End Function
End Class
