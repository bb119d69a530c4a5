' Sends update-server requests through one shared HttpClient and always returns a
' CyvivelUpdateResult instead of throwing. ReadText and ReadTextAsync send a GET, or a POST when
' data is given, and keep the body. CheckFileAsync sends a HEAD and retries with GET when the
' server answers 405 or 501, reading only the headers. SendAsync maps 200 to Ready, 404 and 410 to
' Missing, and any other status or exception to Unavailable. It caches each result that is not
' Ready, per method and url path, for 60 seconds unless forceCheck is set.
Imports System.IO
Imports System.Net.Cache
Imports System.Net.Http
Imports System.Net.Http.Headers

Friend Enum CyvivelUpdateState
    Ready
    Missing
    Unavailable
End Enum

''' <summary>
''' Body stays empty unless a full GET or POST received 200. HttpStatus stays 0 when the request
''' threw.
''' </summary>
Friend Class CyvivelUpdateResult
    Friend Property State As CyvivelUpdateState
    Friend Property Body As String = String.Empty
    Friend Property Message As String
    Friend Property HttpStatus As Integer
End Class

Friend NotInheritable Class CyvivelUpdateService
    ''' <summary>
    ''' One client serves the whole process, created when the class is first used.
    ''' </summary>
    Private Shared ReadOnly Client As HttpClient = CreateClient()
    Private Shared ReadOnly Gate As New Object
    ''' <summary>
    ''' Key is "METHOD:" plus the url without its query. The value holds an expiry and the cached
    ''' non-Ready result; that same result object is handed to every caller until it expires.
    ''' </summary>
    Private Shared ReadOnly Negative As New Dictionary(Of String,
        KeyValuePair(Of Date, CyvivelUpdateResult))(StringComparer.Ordinal)
    Private Sub New()
    End Sub

    Private Shared Function CreateClient() As HttpClient
        Dim handler As New HttpClientHandler With {
            .AllowAutoRedirect = False}

        ' 2000 / 1000.0 gives 2 seconds. A body larger than 65536 bytes makes a full read fail,
        ' which SendAsync reports as Unavailable.
        Dim client As New HttpClient(handler) With {
            .Timeout = TimeSpan.FromSeconds(CyvivelRegistrationRuntime.RequestTimeoutMilliseconds / 1000.0),
            .MaxResponseContentBufferSize = 65536
        }
        Return client
    End Function

    Friend Shared Function ReadText(url As String, Optional postData As String = Nothing) As CyvivelUpdateResult
        ' Blocks the caller until the request finishes. The awaits inside use
        ' ConfigureAwait(False), so they do not need the caller's context to resume.
        Return ReadTextAsync(url, postData).GetAwaiter().GetResult()
    End Function

    Friend Shared Function ReadTextAsync(url As String,
                                         Optional postData As String = Nothing,
                                         Optional forceCheck As Boolean = False) As Task(Of CyvivelUpdateResult)
        ' Only a Nothing postData selects GET; an empty string still sends a POST with an empty
        ' body.
        Return SendAsync(url, If(postData Is Nothing, HttpMethod.Get, HttpMethod.Post),
                         postData, False, forceCheck)
    End Function

    Friend Shared Async Function CheckFileAsync(url As String,
                                                Optional forceCheck As Boolean = False) As Task(Of CyvivelUpdateResult)
        Dim result = Await SendAsync(url, HttpMethod.Head, Nothing, True, forceCheck).ConfigureAwait(False)
        ' 405 and 501 mean the server refused HEAD, not that the file is absent. The HEAD result
        ' is cached under its own key, so within 60 seconds later calls take the cached 405 and go
        ' straight to this GET.
        If result.HttpStatus = 405 OrElse result.HttpStatus = 501 Then
            result = Await SendAsync(url, HttpMethod.Get, Nothing, True, forceCheck).ConfigureAwait(False)
        End If
        Return result
    End Function

    Private Shared Async Function SendAsync(url As String, method As HttpMethod,
                                            data As String, headersOnly As Boolean,
                                            forceCheck As Boolean) As Task(Of CyvivelUpdateResult)
        Dim key As String = Nothing
        Dim result As CyvivelUpdateResult
        Try
            ' The query is excluded, so urls that differ only in their query share an entry. An
            ' unparsable url leaves key as Nothing, and that result is never cached.
            key = method.Method & ":" & New Uri(url, UriKind.Absolute).GetLeftPart(UriPartial.Path)
            SyncLock Gate
                Dim observed As KeyValuePair(Of Date, CyvivelUpdateResult)
                ' forceCheck skips only this lookup; the fresh result still updates the cache
                ' below.
                If Not forceCheck AndAlso
                   Negative.TryGetValue(key, observed) AndAlso
                   Date.UtcNow < observed.Key Then
                    Return observed.Value
                End If
            End SyncLock
            Using request As New HttpRequestMessage(method, url)
                request.Headers.CacheControl = New CacheControlHeaderValue() With {
                    .NoCache = True,
                    .NoStore = True
                }
                If data IsNot Nothing Then
                    request.Content = New StringContent(
                        data, Text.Encoding.UTF8, "application/x-www-form-urlencoded")
                End If
                ' With headersOnly the call returns once the headers arrive, and Using disposes
                ' the response without reading the body.
                Using response = Await Client.SendAsync(
                    request,
                    If(headersOnly, HttpCompletionOption.ResponseHeadersRead, HttpCompletionOption.ResponseContentRead)).ConfigureAwait(False)
                    Dim status As Integer = CInt(response.StatusCode)
                    If status = 404 OrElse status = 410 Then
                        result = New CyvivelUpdateResult() With {
                            .State = CyvivelUpdateState.Missing,
                            .HttpStatus = status,
                            .Message = "เซิร์ฟเวอร์นี้ยังไม่มีไฟล์รองรับการอัปเดต"
                        }
                    ElseIf status = 200 Then
                        result = New CyvivelUpdateResult() With {
                            .State = CyvivelUpdateState.Ready,
                            .HttpStatus = status,
                            .Message = "พบไฟล์อัปเดต"
                        }
                        If Not headersOnly Then
                            result.Body = Await response.Content.ReadAsStringAsync().ConfigureAwait(False)
                        End If
                    Else
                        result = New CyvivelUpdateResult() With {
                            .State = CyvivelUpdateState.Unavailable,
                            .HttpStatus = status,
                            .Message = "ยังตรวจสอบการอัปเดตไม่ได้ (HTTP " & status.ToString() & ")"
                        }
                    End If
                End Using
            End Using
        Catch ex As Exception
            ' Timeouts, oversized bodies and connection errors all end here, with HttpStatus left
            ' at 0.
            result = New CyvivelUpdateResult() With {
                .State = CyvivelUpdateState.Unavailable,
                .Message = "ยังติดต่อบริการอัปเดตไม่ได้ กรุณาลองอีกครั้งภายหลัง"
            }
        End Try
        If key IsNot Nothing Then
            SyncLock Gate
                ' For example, a 404 at time t makes calls with the same key return that cached
                ' Missing result until t + 60 s, while a Ready result clears the entry.
                If result.State = CyvivelUpdateState.Ready Then
                    Negative.Remove(key)
                Else
                    Negative(key) = New KeyValuePair(Of Date, CyvivelUpdateResult)(Date.UtcNow.AddSeconds(60), result)
                End If
            End SyncLock
        End If
        Return result
    End Function
End Class
