' Stand-in for the user web service that JsonRestClient posts to: an HTTP server on 127.0.0.1
' that keeps every user posted to it and answers each post with all of them as
' {"body":[...],"ItemCount":n}.
' Usage: mono UsersStub.exe <prefix, e.g. http://127.0.0.1:8085/users/>
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web.Script.Serialization

Module UsersStub
    Sub Main(ByVal args() As String)
        Dim users As New List(Of Object)
        Dim serializer As New JavaScriptSerializer()
        Dim listener As New HttpListener()
        listener.Prefixes.Add(args(0))
        listener.Start()
        Console.WriteLine("User service stand-in on " & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Dim posted As String
                Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                    posted = reader.ReadToEnd()
                End Using
                If posted.Trim() <> String.Empty Then users.Add(serializer.DeserializeObject(posted))
                Dim reply As New Dictionary(Of String, Object) From {{"body", users}, {"ItemCount", users.Count}}
                Dim data As Byte() = Encoding.UTF8.GetBytes(serializer.Serialize(reply))
                context.Response.ContentType = "application/json"
                context.Response.OutputStream.Write(data, 0, data.Length)
            Catch ex As Exception
                context.Response.StatusCode = 400
                Console.WriteLine(ex.Message)
            End Try
            context.Response.Close()
        Loop
    End Sub
End Module
