''' <summary>
''' Stand-in for the program's missing artwork: each picture is a blank placeholder bitmap.
''' </summary>
Friend Module ImageResources
    ''' <summary>
    ''' Each call builds a new 1 by 1 bitmap, so every getter returns a separate object that its
    ''' caller may dispose without affecting any other picture.
    ''' </summary>
    Private Function Blank() As Bitmap
        Return New Bitmap(1, 1)
    End Function

    ''' <summary>
    ''' All eight getters go through Blank, so none of them returns a shared or cached image.
    ''' </summary>
    Public Function GetBitmap1() As Bitmap
        Return Blank()
    End Function

    Public Function GetBitmap3() As Bitmap
        Return Blank()
    End Function

    Public Function GetBitmap4() As Bitmap
        Return Blank()
    End Function

    Public Function GetBitmap5() As Bitmap
        Return Blank()
    End Function

    Public Function GetBitmap6() As Bitmap
        Return Blank()
    End Function

    Public Function GetBitmap8() As Bitmap
        Return Blank()
    End Function

    Public Function GetBitmap9() As Bitmap
        Return Blank()
    End Function

    Public Function GetBitmap10() As Bitmap
        Return Blank()
    End Function
End Module
