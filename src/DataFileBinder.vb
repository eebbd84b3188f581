Imports System.Runtime.Serialization

''' <summary>
''' Lets a cabinet or name list file name only the program's own types, and the enums, lists and
''' arrays of them that such a file holds; any other type stops the read before it is built.
''' </summary>
Public NotInheritable Class DataFileBinder
    Inherits SerializationBinder

    Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
        Dim found As Type = Type.GetType(typeName & ", " & assemblyName)
        If found Is Nothing OrElse Not IsDataType(found) Then
            Throw New SerializationException(typeName & " is not a type of the program's data files.")
        End If
        Return found
    End Function

    Private Shared Function IsDataType(ByVal t As Type) As Boolean
        If t.IsArray Then Return IsDataType(t.GetElementType())
        If t.IsGenericType AndAlso t.GetGenericTypeDefinition() Is GetType(List(Of )) Then Return IsDataType(t.GetGenericArguments()(0))
        Return t.Assembly Is GetType(DataFileBinder).Assembly OrElse t.IsEnum OrElse t.IsPrimitive OrElse t Is GetType(String)
    End Function
End Class
