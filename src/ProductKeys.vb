''' <summary>
''' Holds the product key given on the command line.
''' </summary>
Public NotInheritable Class ProductKeys
    Public Shared ReadOnly Instance As New ProductKeys
    Public Property ProductKey As String = String.Empty
End Class
