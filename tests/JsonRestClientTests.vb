Imports System.IO

Public Class JsonRestClientTests
    Private Const Service As String = "http://127.0.0.1:8085/users/"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so calling Home here starts every test from the
    ''' program's main screen.
    ''' </summary>
    Public Sub New()
        Home()
    End Sub

    <Fact>
    Public Sub NewtonsoftJsonComesFromTheProgramItself()
        ' Type.GetType returns Nothing when the full name cannot be resolved. The asserts require
        ' that it resolves, that no DLL of that name sits beside the tests, and that the assembly
        ' has an empty Location, as an assembly loaded from bytes has.
        Dim json As Type = Type.GetType("Newtonsoft.Json.JsonConvert, Newtonsoft.Json, Version=13.0.0.0, Culture=neutral, PublicKeyToken=30ad4fe6b2a6aeed")
        Assert.NotNull(json)
        Assert.False(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Newtonsoft.Json.dll")))
        Assert.Equal(String.Empty, json.Assembly.Location)
    End Sub

    <Fact>
    Public Sub PostedUsersComeBackFromTheService()
        Dim client As New JsonRestClient(Service)
        ' The Ticks suffix gives each run its own name, so Contains cannot match a row left by an
        ' earlier run.
        Dim name As String = "Zoë" & Now.Ticks
        Dim reply As DbUserList = client.ParseUser(client.PostDictionaryAsJson(New Dictionary(Of String, Object) From {{"UserField1", name}}))
        Assert.Contains(name, reply.body.Select(Function(u) u.UserField1))
        Assert.Equal(reply.body.Count, reply.ItemCount)
        reply = client.ParseUser(client.PostObjectAsJson(New clDBUSER With {.id = 7, .UserField2 = name}))
        Assert.Equal(7, reply.body.Single(Function(u) u.UserField2 = name).id)
    End Sub

    <Fact>
    Public Sub ParseUserDropsAPrefixAndTakesAnEmptyReply()
        Dim client As New JsonRestClient(Service)
        ' ParseUser must strip the ")]}'" line before parsing. An empty reply gives an object with
        ' a Nothing body and an ItemCount of 0 rather than an exception.
        Dim reply As DbUserList = client.ParseUser(")]}'" & vbLf & "{""body"":[{""id"":3,""UserField1"":""Ben""}],""ItemCount"":1}")
        Assert.Equal("Ben", reply.body.Single().UserField1)
        Dim empty As DbUserList = client.ParseUser(String.Empty)
        Assert.Null(empty.body)
        Assert.Equal(0, empty.ItemCount)
    End Sub

    <Fact>
    Public Sub NoServerGivesTheConnectionMessageOrNothing()
        Dim client As New JsonRestClient("http://127.0.0.1:1/users/")
        ' Nothing listens on port 1. The dictionary post then returns the connection message,
        ' while the object post returns an empty string.
        Assert.Equal("Error connecting to server, Please check your connection!!!", client.PostDictionaryAsJson(New Dictionary(Of String, Object)))
        Assert.Equal(String.Empty, client.PostObjectAsJson(New clDBUSER))
    End Sub

    <Fact>
    Public Sub TableLoadsFromAFileHoldingItsJsonAsAString()
        Dim file As String = Path.GetTempFileName()
        ' The file holds a JSON string whose content is the array, so the loader has to unwrap one
        ' level before building the table.
        IO.File.WriteAllText(file, """[{\""id\"":1,\""name\"":\""North Lab\""}]""")
        Dim table As DataTable = New JsonRestClient(Service).LoadDataTableFromFile(file)
        Assert.Equal("North Lab", table.Rows(0)("name"))
    End Sub
End Class
