' Stand-in for the DeepL API (and the old /api/v1.5/tr/translate service) on 127.0.0.1, for tests
' and tries: machine translation cannot be rebuilt here, so a "translation" is the text marked
' with the target language, with the terms of the glossary named by glossary_id replaced.
' Usage: DeepLServer.exe PORT
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web
Imports System.Web.Script.Serialization

Module DeepLServer
    Private ReadOnly glossaries As New Dictionary(Of String, List(Of String()))
    Private ReadOnly json As New JavaScriptSerializer()

    Sub Main(ByVal args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("listening on " & args(0))
        Do
            Dim context = listener.GetContext()
            Try
                Handle(context)
            Catch ex As Exception
                Answer(context, 500, "text/plain", ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Handle(ByVal context As HttpListenerContext)
        Dim request = context.Request
        Dim path = request.Url.AbsolutePath
        Dim body As String
        Using reader As New StreamReader(request.InputStream, Encoding.UTF8)
            body = reader.ReadToEnd()
        End Using
        If path = "/api/v1.5/tr/translate" Then
            Dim query = HttpUtility.ParseQueryString(request.Url.Query)
            Dim target = query("lang").Split("-"c).Last()
            Answer(context, 200, "text/xml", "<Translation code=""200"" lang=""" & query("lang") & """><text>" &
                   SecurityElement(Translate(query("text"), target, Nothing)) & "</text></Translation>")
            Return
        End If
        Dim auth = request.Headers("Authorization")
        ' Any key after the "DeepL-Auth-Key " prefix is accepted, unlike DeepL, which answers 403
        ' to a key it does not know.
        If auth Is Nothing OrElse Not auth.StartsWith("DeepL-Auth-Key ") Then
            Answer(context, 403, "application/json", "{""message"":""Forbidden""}")
            Return
        End If
        If path = "/v2/translate" AndAlso request.HttpMethod = "POST" Then
            Dim texts As New List(Of String)
            Dim source As String = Nothing, target As String = "", glossary As String = Nothing
            If If(request.ContentType, "").StartsWith("application/json") Then
                Dim data = json.Deserialize(Of Dictionary(Of String, Object))(body)
                texts.AddRange(CType(data("text"), ArrayList).Cast(Of String)())
                If data.ContainsKey("source_lang") Then source = CStr(data("source_lang"))
                target = CStr(data("target_lang"))
                If data.ContainsKey("glossary_id") Then glossary = CStr(data("glossary_id"))
            Else
                Dim form = HttpUtility.ParseQueryString(body)
                texts.AddRange(form.GetValues("text"))
                source = form("source_lang")
                target = form("target_lang")
                glossary = form("glossary_id")
            End If
            Dim translations = texts.Select(Function(t) New Dictionary(Of String, Object) From {
                {"detected_source_language", If(source, "JA").ToUpper()},
                {"text", Translate(t, target, glossary)}}).ToList()
            Answer(context, 200, "application/json", json.Serialize(New Dictionary(Of String, Object) From {{"translations", translations}}))
        ElseIf path = "/v2/glossaries" AndAlso request.HttpMethod = "POST" Then
            Dim data = json.Deserialize(Of Dictionary(Of String, Object))(body)
            Dim id = Guid.NewGuid().ToString()
            SyncLock glossaries
                ' entries_format is ignored and only lines holding a comma are read as
                ' source,target pairs, unlike DeepL, which also takes tab-separated entries.
                glossaries(id) = CStr(data("entries")).Split(ChrW(10)).Where(Function(l) l.Contains(",")).
                    Select(Function(l) l.Split(","c)).ToList()
            End SyncLock
            Answer(context, 201, "application/json", json.Serialize(New Dictionary(Of String, Object) From {
                {"glossary_id", id}, {"name", data("name")}, {"ready", True},
                {"source_lang", data("source_lang")}, {"target_lang", data("target_lang")}}))
        ElseIf path.StartsWith("/v2/glossaries/") AndAlso request.HttpMethod = "DELETE" Then
            Dim removed As Boolean
            SyncLock glossaries
                removed = glossaries.Remove(path.Substring("/v2/glossaries/".Length))
            End SyncLock
            Answer(context, If(removed, 204, 404), "application/json", "")
        Else
            Answer(context, 404, "application/json", "{""message"":""Not found""}")
        End If
    End Sub

    ''' <summary>The stand-in translation: "[TARGET] " and the text with the glossary applied.</summary>
    Private Function Translate(ByVal text As String, ByVal target As String, ByVal glossary As String) As String
        SyncLock glossaries
            If glossary IsNot Nothing AndAlso glossaries.ContainsKey(glossary) Then
                For Each entry In glossaries(glossary)
                    text = text.Replace(entry(0), entry(1))
                Next
            End If
        End SyncLock
        Return "[" & target.ToUpper() & "] " & text
    End Function

    Private Function SecurityElement(ByVal text As String) As String
        Return System.Security.SecurityElement.Escape(text)
    End Function

    Private Sub Answer(ByVal context As HttpListenerContext, ByVal status As Integer, ByVal type As String, ByVal text As String)
        Dim bytes = Encoding.UTF8.GetBytes(text)
        context.Response.StatusCode = status
        context.Response.ContentType = type & "; charset=utf-8"
        If bytes.Length > 0 Then context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub
End Module
