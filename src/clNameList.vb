''' <summary>
''' Keeps a list of name/integer-id pairs and persists the whole list object to one file with
''' BinaryFormatter. Save writes the current instance, including its filename field. Load reads that
''' back but adopts only the stored item list, so the instance keeps its own filename.
''' </summary>
<Serializable()> _
Public NotInheritable Class clNameID
    Private _Name As String
    Private _id As Integer

    Public Function GetName() As String
        Return _Name
    End Function
    Public Sub SetName(ByVal value As String)
        _Name = value
    End Sub

    Public Function GetId() As Integer
        Return _id
    End Function
    Public Sub SetId(ByVal value As Integer)
        _id = value
    End Sub
End Class

<Serializable()> _
Public NotInheritable Class clNameIDList
    ''' <summary>
    ''' The path is StartupPath with a fixed suffix appended directly; no separator is added.
    ''' </summary>
    Public filename As String = Application.StartupPath & "һup"
    Private _Items As New List(Of clNameID)

    Public Sub Save()

        Dim myFormatter = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' FileMode.Create replaces any existing file. The stream is opened before Try, so if
        ' opening fails the exception propagates and there is nothing to close.
        Dim myFileStream As IO.FileStream = New IO.FileStream(filename, IO.FileMode.Create)
        Try
            myFormatter.Serialize(myFileStream, Me)
        Catch ex As System.Runtime.Serialization.SerializationException
            Console.WriteLine("running file savetf" & ex.Message)
            Throw
        Finally
            If Not myFileStream Is Nothing Then
                myFileStream.Close()
            End If
        End Try
    End Sub

    Public Function Load() As Boolean
        Dim mySerializer = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' The Binder controls how stored type names are mapped to types while this file is
        ' deserialized.
        mySerializer.Binder = New DataFileBinder
        Dim fs As IO.FileStream = Nothing
        Dim loaded As clNameIDList

        Try
            fs = New IO.FileStream(filename, IO.FileMode.Open)
            loaded = CType(mySerializer.Deserialize(fs), clNameIDList)
            fs.Close()
            SetItems(loaded.GetItems())
            If Not fs Is Nothing Then fs.Close()

            Return True
        Catch ex As Exception
            If Not fs Is Nothing Then fs.Close()
            Return False
        End Try
    End Function

    Public Function GetItems() As List(Of clNameID)
        Return _Items
    End Function
    Public Sub SetItems(ByVal value As List(Of clNameID))
        _Items = value
    End Sub
End Class
