' Stand-in for the outside services OblaVik reaches over HTTP (not reachable here), listening on
' http://127.0.0.1:8650/ (port = first argument):
'   POST /bot<token>/sendMessage, /bot<token>/sendDocument  - the Telegram Bot API calls Telegram.Bot makes
'        (support chat: CTLogin.SetErrorReturn / SetProblemUpload, CTNotify log upload); replies a sent Message.
'   POST /api/notify  - LINE Notify (form field message, Bearer token); replies {"status":200,"message":"ok"}.
'   POST /licence     - the licence server; always refuses (HTTP 403, body NG).
'   GET /files/<name> - the product's download server (GetAPPObject, GetChangeObject): the bytes of the file <name>
'        in the third argument's folder (default: files beside the log), 404 where there is none.
' Each request is appended to services.log in the working directory (or the second argument).
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Web.Script.Serialization

Module Services
    Dim MessageId As Integer = 0

    Sub Main(args As String())
        Dim Port As String = If(args.Length > 0, args(0), "8650")
        Dim LogFile As String = If(args.Length > 1, args(1), "services.log")
        Dim Files As String = If(args.Length > 2, args(2), IO.Path.Combine(IO.Path.GetDirectoryName(IO.Path.GetFullPath(LogFile)), "files"))
        Dim Listener As New HttpListener()
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Console.WriteLine("Services stand-in on http://127.0.0.1:" & Port & "/, log " & LogFile)
        Do
            Dim Ctx As HttpListenerContext = Listener.GetContext()
            Dim Status As Integer = 200, Reply As String, Fields As String, Data As Byte() = Nothing
            Try
                Dim Body As String = New StreamReader(Ctx.Request.InputStream, Encoding.UTF8).ReadToEnd()
                Dim Path As String = Ctx.Request.Url.AbsolutePath, Served As String = IO.Path.Combine(Files, IO.Path.GetFileName(Path))
                Fields = GetFields(Body, Ctx.Request.ContentType)
                If Regex.IsMatch(Path, "^/bot[^/]+/send(Message|Document)$") Then
                    MessageId += 1
                    Dim ChatId As String = Regex.Match(Fields, "chat_id=(\S+)").Groups(1).Value
                    Reply = "{""ok"":true,""result"":{""message_id"":" & MessageId & ",""date"":" & DateTimeOffset.UtcNow.ToUnixTimeSeconds() &
                        ",""chat"":{""id"":" & If(Long.TryParse(ChatId, Nothing), ChatId, "1") & ",""type"":""private""}}}"
                ElseIf Path = "/api/notify" Then
                    Fields &= " authorization=" & Ctx.Request.Headers("Authorization")
                    Reply = "{""status"":200,""message"":""ok""}"
                ElseIf Path = "/licence" Then
                    Status = 403 : Reply = "NG"
                ElseIf Path.StartsWith("/files/") AndAlso File.Exists(Served) Then
                    Data = File.ReadAllBytes(Served) : Reply = ""
                Else
                    Status = 404 : Reply = "{""ok"":false,""error_code"":404,""description"":""Not Found""}"
                End If
                File.AppendAllText(LogFile, Now.ToString("yyyy/MM/dd HH:mm:ss") & vbTab & Ctx.Request.HttpMethod & " " & Path & vbTab & Fields & vbLf, New UTF8Encoding(False))
            Catch ex As Exception
                Status = 500 : Reply = ex.Message
            End Try
            Dim Bytes As Byte() = If(Data, Encoding.UTF8.GetBytes(Reply))
            Ctx.Response.StatusCode = Status
            Ctx.Response.ContentType = If(Data IsNot Nothing, "application/octet-stream", If(Reply.StartsWith("{"), "application/json", "text/plain") & "; charset=utf-8")
            Ctx.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Ctx.Response.Close()
        Loop
    End Sub

    ''' <summary>The request's fields as "name=value" pairs on one line (JSON, form or multipart body; passwords hidden).</summary>
    Function GetFields(Body As String, ContentType As String) As String
        Dim Pairs As New List(Of String)
        If ContentType Is Nothing Then ContentType = ""
        If ContentType.StartsWith("application/json") Then
            For Each kv In New JavaScriptSerializer().Deserialize(Of Dictionary(Of String, Object))(Body)
                Pairs.Add(kv.Key & "=" & Convert.ToString(kv.Value))
            Next
        ElseIf ContentType.StartsWith("multipart/form-data") Then
            For Each m As Match In Regex.Matches(Body, "name=""?([^"";\r\n]+)""?(?:; *filename\*?=""?([^"";\r\n]+)""?)?[^\r\n]*\r\n(?:[^\r\n]+\r\n)*\r\n")
                Pairs.Add(m.Groups(1).Value & "=" & If(m.Groups(2).Success, "file:" & m.Groups(2).Value,
                    Body.Substring(m.Index + m.Length, Math.Max(0, Body.IndexOf(vbCrLf & "--", m.Index + m.Length) - m.Index - m.Length))))
            Next
        Else
            Dim Form = HttpUtility.ParseQueryString(Body)
            For Each Key As String In Form.AllKeys
                Pairs.Add(Key & "=" & If(Key = "password", "***", Form(Key)))
            Next
        End If
        Return String.Join(" ", Pairs).Replace(vbCr, "").Replace(vbLf, "\n")
    End Function
End Module
