' Stand-in for Microsoft SQL Server: command line, listener and the request loop of each client connection.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class ServerInfo
    Public DataDir As String
    Public SchemaPath As String
End Class

Module Program
    ''' <summary>dotnet SqlServer.dll [--port 1433] [--data ./sqldata] [--schema src/Database/Schema.sql]</summary>
    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = 1433
        Dim info As New ServerInfo With {.DataDir = "sqldata", .SchemaPath = Path.Combine("src", "Database", "Schema.sql")}
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = Integer.Parse(args(i + 1))
                Case "--data" : info.DataDir = args(i + 1)
                Case "--schema" : info.SchemaPath = args(i + 1)
            End Select
        Next
        info.DataDir = Path.GetFullPath(info.DataDir)
        info.SchemaPath = Path.GetFullPath(info.SchemaPath)
        Directory.CreateDirectory(info.DataDir)
        ' The listener binds only to the loopback address, so no other host can connect, unlike
        ' SQL Server, which can accept remote clients.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client, info)) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Private Sub Serve(client As TcpClient, info As ServerInfo)
        client.NoDelay = True
        Dim tds As New TdsStream(client)
        Dim s As New Session(info)
        Try
            Do
                Dim type As Byte
                Dim msg = tds.ReadMessage(type)
                If msg Is Nothing Then Exit Do
                s.Out = New TdsWriter()
                If (tds.LastStatus And &H18) <> 0 AndAlso type <> &H12 AndAlso type <> &H10 Then
                    s.Reset((tds.LastStatus And &H10) <> 0)
                    s.Out.EnvResetAck()
                End If
                Select Case type
                    Case &H12 : tds.Send(4, PreLoginReply()) : Continue Do
                    Case &H10 : Login(msg, s, tds)
                    Case &H1
                        Dim r As New TdsReader(msg)
                        r.SkipAllHeaders()
                        s.Execute(Encoding.Unicode.GetString(msg, r.Pos, msg.Length - r.Pos), Nothing, False)
                    Case &H3 : Rpc(msg, s)
                    Case &HE : Transaction(msg, s)
                    Case &H6 : s.Out.Done(&HFD, TdsWriter.DoneAttn, 0, 0)
                    Case Else : s.Out.Done(&HFD, TdsWriter.DoneError, 0, 0)
                End Select
                tds.Send(4, s.Out.Buf.ToArray())
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("connection: " & ex.ToString())
        Finally
            s.Close()
            client.Close()
        End Try
    End Sub

    Private Function PreLoginReply() As Byte()
        Dim w As New TdsWriter()
        ' options: version, encryption (not supported), instance, MARS
        Dim opts = {(0, 6), (1, 1), (2, 1), (4, 1)}
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            w.B(o.Item1) : w.B(offset >> 8) : w.B(offset And 255) : w.B(0) : w.B(o.Item2)
            offset += o.Item2
        Next
        w.B(&HFF)
        w.Bytes({15, 0, 7, &HD0, 0, 0})
        w.B(2) : w.B(0) : w.B(0)
        Return w.Buf.ToArray()
    End Function

    Private Sub Login(msg As Byte(), s As Session, tds As TdsStream)
        Dim user As String = Nothing, db As String = Nothing
        ' The user name is read but never checked and no password is verified, so any login
        ' succeeds if the database opens; SQL Server would reject bad credentials.
        Dim size = TdsReader.Login7(msg, user, db)
        ' An empty database name falls back to master here, whereas SQL Server uses the login's
        ' own default database.
        If db = "" Then db = "master"
        Try
            s.Open(db)
        Catch ex As Exception
            s.Out.Message(True, 4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed. (" & ex.Message & ")", 1)
            s.Out.Done(&HFD, TdsWriter.DoneError, 0, 0)
            Return
        End Try
        s.LoginCatalog = db
        s.Out.EnvChangeText(1, db, "master")
        s.Out.EnvCollation()
        s.Out.EnvChangeText(2, "us_english", "")
        s.Out.LoginAck()
        If size >= 512 AndAlso size <= 32767 Then
            s.Out.EnvChangeText(4, size.ToString(), "4096")
            tds.PacketSize = size
        End If
        s.Out.Done(&HFD, 0, 0, 0)
    End Sub

    Private ReadOnly ProcIds As String() = {"", "sp_cursor", "sp_cursoropen", "sp_cursorprepare", "sp_cursorexecute", "sp_cursorprepexec", "sp_cursorunprepare",
        "sp_cursorfetch", "sp_cursoroption", "sp_cursorclose", "sp_executesql", "sp_prepare", "sp_execute", "sp_prepexec", "sp_prepexecrpc", "sp_unprepare"}

    Private Sub Rpc(msg As Byte(), s As Session)
        Dim r As New TdsReader(msg)
        r.SkipAllHeaders()
        While Not r.AtEnd
            Dim nameLen = r.U16()
            Dim name = If(nameLen = &HFFFF, ProcIds(Math.Min(r.U16(), 15)), r.UniText(nameLen))
            r.U16() ' option flags
            Dim ps As New List(Of KeyValuePair(Of String, Variable))
            Try
                While Not r.AtEnd
                    Dim peek = msg(r.Pos)
                    If peek = &H80 OrElse peek = &HFF OrElse peek = &HFE Then r.Pos += 1 : Exit While
                    Dim pname As String = Nothing, ptype As TType = Nothing
                    Dim v = r.Param(pname, ptype)
                    ps.Add(New KeyValuePair(Of String, Variable)(pname, New Variable With {.Type = ptype, .Value = TType.ToSqlite(v)}))
                End While
            Catch ex As TdsError
                s.Out.Message(True, ex.Number, 16, ex.Message, 1)
                s.Out.Done(&HFE, TdsWriter.DoneError, 0, 0)
                Return
            End Try
            If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso ps.Count > 0 Then
                Dim stmt = TType.ToText(ps(0).Value.Value)
                s.Execute(stmt, ps.Skip(2).ToList(), True)
            Else
                s.ExecuteProcedure(name, ps)
            End If
        End While
    End Sub

    Private Sub Transaction(msg As Byte(), s As Session)
        Dim r As New TdsReader(msg)
        r.SkipAllHeaders()
        Dim req = r.U16()
        Try
            Select Case req
                Case 5 : s.BeginTran()
                Case 7 : s.CommitTran()
                ' Any other transaction request type gets a plain done with no action taken, while
                ' SQL Server acts on each request type it supports.
                Case 8 : s.RollbackAll()
            End Select
            s.Out.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            Dim e = Session.ToTds(ex)
            s.Out.Message(True, e.Number, 16, e.Message, 1)
            s.Out.Done(&HFD, TdsWriter.DoneError, 0, 0)
        End Try
    End Sub
End Module
