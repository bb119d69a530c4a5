' Stand-in for Windows Management Instrumentation (the "winmgmts:" moniker): answers the two classes
' the program asks for from what this machine reports about itself.
Imports System.Runtime.InteropServices

Namespace WbemScripting

    <ProgId("WinMgmts")>
    Public Class SWbemServices

        ''' <summary>Only "Select * from Class" queries.</summary>
        Public Function ExecQuery(query As String) As List(Of Object)
            ' Only the query's last word is taken as the class, so a WHERE clause or a list of
            ' selected properties is ignored, unlike WMI, which evaluates the whole WQL query.
            Return InstancesOf(query.Split(" "c).Last())
        End Function

        Public Function InstancesOf(className As String) As List(Of Object)
            Select Case className.ToLowerInvariant()
                Case "win32_processor"
                    Return New List(Of Object) From {New Win32_Processor With {.ProcessorId = CpuInfo("vendor_id") & CpuInfo("cpu family") & CpuInfo("model") & CpuInfo("stepping")}}
                Case "win32_baseboard"
                    Return New List(Of Object) From {New Win32_BaseBoard With {.SerialNumber = ReadText("/sys/class/dmi/id/board_serial", ReadText("/etc/machine-id", ""))}}
            End Select
            Return New List(Of Object)
        End Function

        Private Shared Function CpuInfo(field As String) As String
            For Each line In ReadText("/proc/cpuinfo", "").Split(ControlChars.Lf)
                Dim parts = line.Split(":"c)
                If parts.Length = 2 AndAlso parts(0).Trim() = field Then Return parts(1).Trim()
            Next
            Return ""
        End Function

        Private Shared Function ReadText(path As String, fallback As String) As String
            Try
                Return File.ReadAllText(path).Trim()
            Catch ex As Exception
                Return fallback
            End Try
        End Function
    End Class

    Public Class Win32_Processor
        Public Property ProcessorId As String
    End Class

    Public Class Win32_BaseBoard
        Public Property SerialNumber As String
    End Class
End Namespace
