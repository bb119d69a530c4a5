Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on a fresh catalog, points the program's
''' *_Control settings at it, and runs the program's forms on one UI thread with a message loop.
''' </summary>
Public Class AppFixture
    Implements IDisposable

    ''' <summary>ELVO_TEST_PORT, else 14339.</summary>
    Public Shared ReadOnly Port As Integer = CInt(If(Environment.GetEnvironmentVariable("ELVO_TEST_PORT"), "14339"))
    Private ReadOnly server As Process
    ''' <summary>The file the LINE stand-in (stubs/LineNotify, on Port + 100) appends each message it receives to.</summary>
    Public Shared LineLog As String
    Private ReadOnly lineServer As Process
    ''' <summary>Base URL (for tb_Setting.imgto_servername) of the media upload stand-in (stubs/MediaServer, on Port + 200), and its folder.</summary>
    Public Shared MediaUrl, MediaData As String
    Private ReadOnly mediaServer As Process

    Public Sub New()
        Dim root = RepoRoot()
        ' A new folder under the temp path, named by a Guid, so the catalog, the LINE log and the
        ' media folder start empty on every run.
        Dim data = Path.Combine(Path.GetTempPath(), "elvovio-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(data)
        Dim dll = Environment.GetEnvironmentVariable("ELVO_SQLSERVER")
        If String.IsNullOrEmpty(dll) Then dll = Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll")
        ' The command line is dotnet "<dll>" --port <Port> --data "<folder>" --schema
        ' "<checkout>/src/Database/Schema.sql", for example --port 14339 when ELVO_TEST_PORT is
        ' unset; the quotes keep paths that contain spaces whole.
        Dim psi As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --data ""{2}"" --schema ""{3}""", dll, Port, data, Path.Combine(root, "src", "Database", "Schema.sql")))
        psi.UseShellExecute = False
        ' Output is redirected so that the start-up line can be read here.
        psi.RedirectStandardOutput = True
        server = Process.Start(psi)
        Dim line As String
        ' Lines are skipped until one starts with "listening". ReadLine gives Nothing only once
        ' the process has closed its output, which here means it stopped before it began
        ' listening.
        Do
            line = server.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New InvalidOperationException("SQL Server stand-in did not start")
        Loop Until line.StartsWith("listening")
        ' The rest of the output is copied to Stream.Null without being awaited, so the pipe keeps
        ' draining and the child cannot stall on a full output buffer.
        server.StandardOutput.BaseStream.CopyToAsync(Stream.Null)
        LineLog = Path.Combine(data, "line.log")
        dll = Environment.GetEnvironmentVariable("ELVO_LINENOTIFY")
        If String.IsNullOrEmpty(dll) Then dll = Path.Combine(root, "stubs", "LineNotify", "bin", "Debug", "net10.0", "LineNotify.dll")
        lineServer = Process.Start(New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --log ""{2}""", dll, Port + 100, LineLog)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        If Not If(lineServer.StandardOutput.ReadLine(), "").StartsWith("listening") Then Throw New InvalidOperationException("LINE stand-in did not start")
        lineServer.StandardOutput.BaseStream.CopyToAsync(Stream.Null)
        MediaData = Path.Combine(data, "media")
        dll = Environment.GetEnvironmentVariable("ELVO_MEDIASERVER")
        If String.IsNullOrEmpty(dll) Then dll = Path.Combine(root, "stubs", "MediaServer", "bin", "Debug", "net10.0", "MediaServer.dll")
        mediaServer = Process.Start(New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --data ""{2}""", dll, Port + 200, MediaData)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        If Not If(mediaServer.StandardOutput.ReadLine(), "").StartsWith("listening") Then Throw New InvalidOperationException("media stand-in did not start")
        mediaServer.StandardOutput.BaseStream.CopyToAsync(Stream.Null)
        ' The trailing slash is kept; Behind.Seed stores this URL in tb_Setting.imgto_servername.
        MediaUrl = String.Format("http://127.0.0.1:{0}/", Port + 200)

        With ElvoVio._0._0.My.MySettings.Default
            .Swicht_ConnectionString_Control = "Server"
            .ServerName_Cn_Control = "127.0.0.1," & Port
            .Databass_Cn_Control = "ElvoVio"
            .UserName_Cn_Control = "sa"
            .Password_Cn_Control = "test"
            .Line_Notify_Url = String.Format("http://127.0.0.1:{0}/api/notify", Port + 100)
            .Line_Messaging_Url = String.Format("http://127.0.0.1:{0}/reg/line_messaging_api.php", Port + 100)
        End With
        ' The stand-in serves as the SQL Server LocalDB 2019 that frm_Login looks for at start.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Microsoft SQL Server Local DB\Installed Versions\15.0").Close()
        Ui.Start()
    End Sub

    ''' <summary>The checkout above the test assembly, else the one ELVO_ROOT names.</summary>
    Private Shared Function RepoRoot() As String
        ' Each start folder is climbed parent by parent until one holds a stubs folder. The first
        ' start is the test assembly's folder, for example <checkout>/tests/bin/Debug/..., which
        ' climbs up to <checkout>. The second is ELVO_ROOT, or the file-system root when that
        ' variable is unset.
        For Each folder As String In {Path.GetDirectoryName(GetType(AppFixture).Assembly.Location), If(Environment.GetEnvironmentVariable("ELVO_ROOT"), "/")}
            Dim d = New DirectoryInfo(folder)
            Do Until d Is Nothing OrElse Directory.Exists(Path.Combine(d.FullName, "stubs"))
                d = d.Parent
            Loop
            If d IsNot Nothing Then Return d.FullName
        Next
        Throw New DirectoryNotFoundException("checkout not found")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
        Try
            lineServer.Kill()
            mediaServer.Kill()
            server.Kill()
        Catch
        End Try
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
