''' <summary>
''' Stand-in for the program's hidden strings, which are not part of this source: it decodes
''' nothing. Each id gives its own digits, so distinct ids stay distinct, and no text that rests on
''' a hidden string reaches its real value.
''' </summary>
Friend Module ResourceStrings
    Public Function GetString(ByVal id As Integer) As String
        Return id.ToString()
    End Function
End Module
