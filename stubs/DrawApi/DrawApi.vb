' Stand-in for the betting company's draw API (https://api.www.svenskaspel.se/external/1/draw/...),
' which can't be reached here. Jallaren reaches it through JsonHandler.GetJsonObject, whose host
' part the setting Apiadress (Jallaren.exe.config) points at this server. It answers the paths
' the program builds, from the draw files in draws/ (one file per game, {"draws": [...]}):
'   GET /external/1/draw/{game}/draws               the game's open draws:  {"draws": [draw, ...]}
'   GET /external/1/draw/{game}/draws/{n}           one draw:               {"draw": draw}
'   GET /external/1/draw/{game}/draws/{n}/result    the draw's result:      {"result": {"drawNumber": n,
'                                                   "events": [{"eventNumber": 1, "score": "2-1"}, ...]}}
' A draw's result is the "result" list of its entry in the file, left out of the draw answers. An
' unknown game, draw or path, or a draw with no result, answers 404. The query string (accesskey)
' is ignored. Start: mono DrawApi.exe [port] (default 8741); it listens on 127.0.0.1 until it is
' stopped (Ctrl+C or kill).
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json.Linq

Public Class DrawServer

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly games As New Dictionary(Of String, JArray)()

    ''' <summary>Reads every draws/*.json file of folder and listens on 127.0.0.1:port once started.</summary>
    Public Sub New(port As Integer, folder As String)
        For Each file In Directory.GetFiles(folder, "*.json")
            ' Times stay the text the file holds, as the API sends them.
            Using reader As New Newtonsoft.Json.JsonTextReader(New StreamReader(file)) With {.DateParseHandling = Newtonsoft.Json.DateParseHandling.None}
                games(Path.GetFileNameWithoutExtension(file)) = CType(JObject.Load(reader)("draws"), JArray)
            End Using
        Next
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim thread As New Thread(AddressOf Serve) With {.IsBackground = True}
        thread.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
                Return
            End Try
            Dim reply = Answer(context.Request.Url.AbsolutePath)
            Dim body = Encoding.UTF8.GetBytes(If(reply Is Nothing, "{""error"":{""code"":404}}", reply.ToString(Newtonsoft.Json.Formatting.None)))
            context.Response.StatusCode = If(reply Is Nothing, 404, 200)
            context.Response.ContentType = "application/json; charset=utf-8"
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    ''' <summary>The JSON answer to a request path, or Nothing for 404.</summary>
    Public Function Answer(requestPath As String) As JObject
        Dim part = requestPath.Trim("/"c).Split("/"c)
        Dim draws As JArray = Nothing
        If part.Length < 5 OrElse part(0) <> "external" OrElse part(1) <> "1" OrElse part(2) <> "draw" OrElse part(4) <> "draws" Then Return Nothing
        If Not games.TryGetValue(part(3), draws) Then Return Nothing
        If part.Length = 5 Then
            Return New JObject(New JProperty("draws", New JArray(draws.Where(Function(d) CStr(d("drawState")) = "Open").Select(AddressOf WithoutResult))))
        End If

        Dim number As Integer
        If Not Integer.TryParse(part(5), number) Then Return Nothing
        Dim draw = draws.FirstOrDefault(Function(d) CInt(d("drawNumber")) = number)
        If draw Is Nothing Then Return Nothing
        If part.Length = 6 Then Return New JObject(New JProperty("draw", WithoutResult(draw)))
        If part.Length = 7 AndAlso part(6) = "result" AndAlso draw("result") IsNot Nothing Then
            Return New JObject(New JProperty("result", New JObject(New JProperty("drawNumber", number), New JProperty("events", draw("result")))))
        End If
        Return Nothing
    End Function

    Private Shared Function WithoutResult(draw As JToken) As JObject
        Dim copy = CType(draw.DeepClone(), JObject)
        copy.Remove("result")
        Return copy
    End Function

    Public Shared Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 8741)
        Dim server As New DrawServer(port, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "draws"))
        server.Start()
        Console.WriteLine("Draw API stand-in on http://127.0.0.1:" & port & "/external/1/draw/")
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Class
