' Stand-in for LINE Notify (POST /api/notify, form field message, header Authorization: Bearer <token>) and the vendor's LINE messaging relay (POST form userId, umessage, uaccessToken): records each message it receives.
Module Program
    ''' <summary>dotnet LineNotify.dll [--port 8085] [--log file]</summary>
    Function Main(args As String()) As Integer
        Dim port = 8085
        Dim log As String = Nothing
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = Integer.Parse(args(i + 1))
                Case "--log" : log = Path.GetFullPath(args(i + 1))
            End Select
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim ctx = listener.GetContext()
            Dim form = HttpUtility.ParseQueryString(New StreamReader(ctx.Request.InputStream, Encoding.UTF8).ReadToEnd())
            Dim auth = If(ctx.Request.Headers("Authorization"), "")
            Dim token = If(auth.StartsWith("Bearer "), auth.Substring(7).Trim(), form("uaccessToken"))
            Dim user = form("userId")
            Dim message = If(form("message"), form("umessage"))
            ' LINE answers 401 for a missing token and 400 for a missing message or recipient.
            Dim status = If(ctx.Request.HttpMethod <> "POST", 405, If(String.IsNullOrEmpty(token), 401,
                         If(String.IsNullOrEmpty(message) OrElse (form("umessage") IsNot Nothing AndAlso String.IsNullOrEmpty(user)), 400, 200)))
            If status = 200 Then
                Dim entry = String.Format("{0} token={1} user={2}{3}{4}{3}{3}", ctx.Request.Url.AbsolutePath, token, user, vbLf, message)
                Console.Write(entry)
                Console.Out.Flush()
                If log IsNot Nothing Then File.AppendAllText(log, entry)
            End If
            Dim body = Encoding.UTF8.GetBytes(String.Format("{{""status"":{0},""message"":""{1}""}}", status, If(status = 200, "ok", "error")))
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "application/json;charset=UTF-8"
            ctx.Response.OutputStream.Write(body, 0, body.Length)
            ctx.Response.Close()
        Loop
    End Function
End Module
