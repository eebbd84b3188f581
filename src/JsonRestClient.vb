' Sends JSON to one server address fixed at construction and reads JSON back into typed objects.
' Both POST methods serialize their argument to UTF-8 JSON, upload it with a fresh WebClient, log
' the reply and return it as text. ParseUser turns a reply into a user list, and
' LoadDataTableFromFile reads a table from doubly encoded JSON.
Imports System.Net
Imports System.IO
Imports System.Text
Imports System.Web.Script.Serialization

Public NotInheritable Class JsonRestClient
    ''' <summary>
    ''' Target URL for both POST methods; only the constructor sets it.
    ''' </summary>
    Dim serverAddress As String = String.Empty
    Sub New(ByVal serverName As String)
        serverAddress = serverName
    End Sub
    Public Function ParseUser(ByVal RetJSON As String) As Machines.DbUserList
        Dim Obj As Machines.DbUserList
        Dim Serializer As New System.Web.Script.Serialization.JavaScriptSerializer
        ' An empty reply yields an empty list without calling the serializer.
        If RetJSON = String.Empty Then
            Obj = New Machines.DbUserList
        Else
            ' Everything before the first "{" is treated as a prefix and cut off.
            Dim prefix As String = RetJSON.Split("{"c)(0)
            ' For "ok{...}" the prefix is "ok" (2 chars), so Substring(2) starts at the brace; a
            ' reply already starting with "{" has an empty prefix and is kept whole.
            If prefix <> String.Empty Then
                RetJSON = RetJSON.Substring(prefix.Length)
            End If
            Obj = Serializer.Deserialize(Of Machines.DbUserList)(RetJSON)
        End If
        Return Obj
    End Function
    Public Function PostDictionaryAsJson(ByVal jsonData As Dictionary(Of String, Object)) As String
        Dim response As String
        Dim client As New WebClient()
        Dim data As Byte()
        Dim responseData As Byte()
        Try
            client.Headers(HttpRequestHeader.ContentType) = "application/json"
            data = Encoding.UTF8.GetBytes(Newtonsoft.Json.JsonConvert.SerializeObject(jsonData, Newtonsoft.Json.Formatting.Indented))
            responseData = client.UploadData(serverAddress, "POST", data)
            response = Encoding.UTF8.GetString(responseData)
            Console.WriteLine(response)

            Return response
        Catch ex As Exception
            ' Only a connection failure returns a message; any other exception is swallowed, the
            ' client is still disposed, and the empty string below is returned.
            If TypeOf ex Is WebException AndAlso CType(ex, WebException).Status = WebExceptionStatus.ConnectFailure Then
                Return "Error connecting to server, Please check your connection!!!"
            End If
        Finally
            client.Dispose()
        End Try
        Return String.Empty
    End Function
    Public Function PostObjectAsJson(ByVal jsonData As Object) As String
        Dim response As String
        Dim client As New WebClient()
        Dim data As Byte()
        Dim responseData As Byte()
        Dim Serializer As New System.Web.Script.Serialization.JavaScriptSerializer
        Try
            client.Headers(HttpRequestHeader.ContentType) = "application/json"
            ' Unlike PostDictionaryAsJson, this uses JavaScriptSerializer without indentation.
            data = Encoding.UTF8.GetBytes(Serializer.Serialize(jsonData))
            responseData = client.UploadData(serverAddress, "POST", data)
            response = Encoding.UTF8.GetString(responseData)
            Console.WriteLine(response)

            Return response
        Catch ex As Exception
            ' The failure is only logged, so the caller gets the empty string below.
            Console.WriteLine(ex.Message)
        Finally
            client.Dispose()
        End Try
        Return String.Empty
    End Function
    Public Function LoadDataTableFromFile(ByVal filePath As String) As DataTable
        ' The file must hold a JSON string whose text is itself table JSON; this pass unwraps the
        ' string, the next builds the DataTable.
        Dim content As String = Newtonsoft.Json.JsonConvert.DeserializeObject(Of String)(System.IO.File.ReadAllText(filePath))
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(content)
    End Function

End Class
