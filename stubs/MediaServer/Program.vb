' Stand-in for the shop's media upload web server: upload_image.php / upload_videos.php (multipart fields folderOut, folderIn, imageName or videoName, file), delete_image.php (form field imagePath) and GET of the stored files.
Module Program
    ''' <summary>dotnet MediaServer.dll [--port 8086] [--data folder]</summary>
    Function Main(args As String()) As Integer
        Dim port = 8086
        Dim data = Path.GetFullPath("media")
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = Integer.Parse(args(i + 1))
                Case "--data" : data = Path.GetFullPath(args(i + 1))
            End Select
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim ctx = listener.GetContext()
            Dim name = Uri.UnescapeDataString(ctx.Request.Url.AbsolutePath).TrimStart("/"c)
            Dim status = 200, body As Byte(), done = False, what = ""
            If ctx.Request.HttpMethod = "GET" OrElse ctx.Request.HttpMethod = "HEAD" Then
                Dim file = Path.Combine(data, name)
                status = If(IO.File.Exists(file), 200, 404)
                body = If(ctx.Request.HttpMethod = "HEAD", {}, If(status = 200, IO.File.ReadAllBytes(file), Encoding.UTF8.GetBytes("not found")))
            Else
                Dim ms As New MemoryStream()
                ctx.Request.InputStream.CopyTo(ms)
                Dim raw = ms.ToArray()
                If name = "delete_image.php" Then
                    what = HttpUtility.ParseQueryString(Encoding.UTF8.GetString(raw))("imagePath")
                    ' As for a local copy, a picture's video of the same name goes with it.
                    For Each f In If(String.IsNullOrEmpty(what), {}, {what, Path.ChangeExtension(what, ".mp4")})
                        If IO.File.Exists(Path.Combine(data, f)) Then IO.File.Delete(Path.Combine(data, f)) : done = True
                    Next
                ElseIf name = "upload_image.php" OrElse name = "upload_videos.php" Then
                    Dim fields = Multipart(raw, ctx.Request.ContentType)
                    Dim fileName = fields("filename")
                    If fields("folderOut") <> "" AndAlso fields("folderIn") <> "" AndAlso fileName <> "" AndAlso fields.ContainsKey("file") Then
                        what = fields("folderOut") & "/" & fields("folderIn") & "/" & fileName
                        Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(data, what)))
                        IO.File.WriteAllBytes(Path.Combine(data, what), Encoding.Latin1.GetBytes(fields("file")))
                        done = True
                    End If
                Else
                    status = 404
                End If
                Console.WriteLine("{0} {1} {2}", name, what, If(done, "success", "failed"))
                Console.Out.Flush()
                body = Encoding.UTF8.GetBytes(If(done, "{""status"":""success"",""path"":""" & what & """}", "{""status"":""error""}"))
            End If
            ctx.Response.StatusCode = status
            ctx.Response.OutputStream.Write(body, 0, body.Length)
            ctx.Response.Close()
        Loop
    End Function

    ''' <summary>Text fields by name (UTF-8), the file part's bytes as Latin-1 text under "file" and its name under "filename".</summary>
    Function Multipart(raw As Byte(), contentType As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String) From {{"folderOut", ""}, {"folderIn", ""}, {"filename", ""}}
        Dim text = Encoding.Latin1.GetString(raw)
        Dim boundary = "--" & contentType.Substring(contentType.IndexOf("boundary=") + 9)
        For Each part In text.Split(boundary)
            Dim headEnd = part.IndexOf(vbCrLf & vbCrLf)
            If headEnd < 0 Then Continue For
            Dim head = Encoding.UTF8.GetString(Encoding.Latin1.GetBytes(part.Substring(0, headEnd)))
            Dim value = part.Substring(headEnd + 4)
            If value.EndsWith(vbCrLf) Then value = value.Substring(0, value.Length - 2)
            Dim m = RegularExpressions.Regex.Match(head, "name=""([^""]*)""(; filename=""([^""]*)"")?")
            If m.Groups(3).Success Then
                result("file") = value
                result("filename") = m.Groups(3).Value
            Else
                result(m.Groups(1).Value) = Encoding.UTF8.GetString(Encoding.Latin1.GetBytes(value))
            End If
        Next
        Return result
    End Function
End Module
