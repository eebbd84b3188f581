''' <summary>
''' Empty placeholder class with no members, fields or behaviour.
''' </summary>
Public Class ComponentHost

End Class
