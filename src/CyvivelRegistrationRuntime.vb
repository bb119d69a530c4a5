''' <summary>
''' Holds the vendor server base addresses, plus a shared, lock-guarded runtime for registration
''' traffic: plain-text GET and POST calls capped at 2000 ms, a per-server backoff, and a
''' short-lived cache of activation decisions. FetchText first asks IsUnavailable. It then runs the
''' request on a worker task. On a timeout or any exception it aborts the request, calls
''' MarkUnavailable and returns an empty string, so callers get empty text instead of an exception.
''' TryActivation, WasRejected and RememberActivation share one key built by DecisionKey, and a
''' decision can only be found after RememberActivation stored it. Every shared collection is
''' touched only inside SyncLock Gate.
''' </summary>
Public NotInheritable Class CyvivelServerUrls
    Public Const BaseUrl As String = "https://vendor.example"

    Private Sub New()
    End Sub

    Public Shared ReadOnly Property RegistrationBaseUrl As String
        Get
            Return "https://reg.vendor.example"
        End Get
    End Property

    Public Shared ReadOnly Property WebAccountBaseUrl As String
        Get
            Return "https://account.vendor.example"
        End Get
    End Property
End Class

Friend NotInheritable Class CyvivelRegistrationRuntime
    ''' <summary>
    ''' Used for both the connect and read timeouts and for the Wait limit in FetchText.
    ''' CyvivelUpdateService also derives its HttpClient timeout from it (2000 / 1000.0 = 2
    ''' seconds).
    ''' </summary>
    Friend Const RequestTimeoutMilliseconds As Integer = 2000

    Private Shared ReadOnly Gate As New Object
    ''' <summary>
    ''' Maps an origin to the UTC time before which requests to it are skipped. Keys compare
    ''' case-insensitively, so differently cased host names share one entry.
    ''' </summary>
    Private Shared ReadOnly RetryAt As New Dictionary(Of String, Date)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Maps a DecisionKey to an expiry time and the allowed flag. Entries are only ever
    ''' overwritten, never removed; TryActivation ignores stale ones.
    ''' </summary>
    Private Shared ReadOnly Decisions As New Dictionary(Of String, KeyValuePair(Of Date, Boolean))(StringComparer.Ordinal)
    ''' <summary>
    ''' Keys whose latest remembered decision was a denial. Unlike Decisions it has no expiry, so a
    ''' key stays here until an allowed decision removes it.
    ''' </summary>
    Private Shared ReadOnly Rejected As New HashSet(Of String)(StringComparer.Ordinal)

    Private Sub New()
    End Sub

    Private Shared Function Origin(url As String) As String
        ' GetLeftPart(Authority) keeps the scheme, host and any non-default port and drops the
        ' path and query, so all paths on one server share one backoff entry. A relative or
        ' malformed url throws here.
        Return New Uri(url, UriKind.Absolute).GetLeftPart(UriPartial.Authority)
    End Function

    ''' <summary>
    ''' A url that cannot be parsed counts as unavailable, because the exception from Origin lands
    ''' in the Catch and returns True.
    ''' </summary>
    Friend Shared Function IsUnavailable(url As String) As Boolean
        Try
            Dim retryAfter As Date
            SyncLock Gate
                Return RetryAt.TryGetValue(Origin(url), retryAfter) _
                    AndAlso Date.UtcNow < retryAfter
            End SyncLock
        Catch
            Return True
        End Try
    End Function

    Friend Shared Sub MarkUnavailable(url As String)
        Try
            SyncLock Gate
                ' Overwrites any earlier window, so each failure moves the retry time to 60
                ' seconds from now. A url that cannot be parsed is dropped silently.
                RetryAt(Origin(url)) = Date.UtcNow.AddSeconds(60)
            End SyncLock
        Catch
        End Try
    End Sub

    Friend Shared Function PostText(url As String, data As String) As String
        ' A Nothing payload becomes an empty body, so UTF8.GetBytes in FetchText always receives a
        ' string.
        Return FetchText(url, "POST", If(data, ""))
    End Function

    Friend Shared Function GetText(url As String) As String
        Return FetchText(url, "GET", Nothing)
    End Function

    ''' <summary>
    ''' The caller never waits, and the task is discarded. Each value is URL-escaped so that an
    ''' &amp; or = inside it cannot split the form fields, and a Nothing value is sent as an empty
    ''' field.
    ''' </summary>
    Friend Shared Sub QueueLoginAudit(url As String, machine As String,
                                      project As String, version As String)
        Dim _ignored = Task.Run(
            Sub()
                Try
                    PostText(url,
                        "ucmb=" & Uri.EscapeDataString(If(machine, "")) &
                        "&upjname=" & Uri.EscapeDataString(If(project, "")) &
                        "&uversion=" & Uri.EscapeDataString(If(version, "")))
                Catch ex As Exception
                    Trace.WriteLine("Registration audit unavailable: " & ex.GetType().Name)
                End Try
            End Sub)
    End Sub

    Private Shared Function FetchText(url As String, method As String,
                                      data As String) As String
        ' While the origin is backed off, no connection is attempted; the call returns empty text
        ' at once.
        If IsUnavailable(url) Then Return String.Empty
        Dim request As System.Net.HttpWebRequest = Nothing
        Try
            request = DirectCast(System.Net.WebRequest.Create(url), System.Net.HttpWebRequest)
            request.Method = method
            request.Timeout = RequestTimeoutMilliseconds
            request.ReadWriteTimeout = RequestTimeoutMilliseconds
            ' Redirects are not followed, so a 3xx reply reaches the status check below and is
            ' treated as a failure.
            request.AllowAutoRedirect = False
            request.CachePolicy = New System.Net.Cache.RequestCachePolicy(
                System.Net.Cache.RequestCacheLevel.NoCacheNoStore)
            ' The lambda works through this local, while request stays in scope so it can be
            ' aborted on timeout or error.
            Dim activeRequest As System.Net.HttpWebRequest = request
            ' The blocking HTTP work runs on a thread-pool task so the caller can bound the whole
            ' exchange with Wait.
            Dim operation = Task.Run(Function()
                                         If method = "POST" Then
                                             Dim payload As Byte() = System.Text.Encoding.UTF8.GetBytes(data)
                                             activeRequest.ContentType = "application/x-www-form-urlencoded"
                                             activeRequest.ContentLength = payload.Length
                                             Using stream As System.IO.Stream = activeRequest.GetRequestStream()
                                                 stream.Write(payload, 0, payload.Length)
                                             End Using
                                         End If
                                         Using response As System.Net.HttpWebResponse = DirectCast(activeRequest.GetResponse(), System.Net.HttpWebResponse)
                                             ' Any status other than 200 becomes an exception, and
                                             ' therefore a backoff for the origin.
                                             If Not response.StatusCode = System.Net.HttpStatusCode.OK Then
                                                 Throw New System.IO.IOException("Registration HTTP status is not 200.")
                                             End If
                                             Using reader As New System.IO.StreamReader(response.GetResponseStream(), System.Text.Encoding.UTF8)
                                                 ' buffer(65535) holds 65536 chars. A body that fills
                                                 ' the whole buffer is rejected even when it is
                                                 ' exactly that long. For example, 65535 chars are
                                                 ' returned, but 65536 raise the limit error.
                                                 Dim buffer(65535) As Char
                                                 Dim count As Integer = reader.ReadBlock(buffer, 0, buffer.Length)
                                                 If count = buffer.Length Then
                                                     Throw New System.IO.IOException("Registration response exceeds limit.")
                                                 End If
                                                 Return New String(buffer, 0, count).Trim()
                                             End Using
                                         End Using
                                     End Function)
            ' Observes the exception of a task that faults after Wait has already given up, so the
            ' fault does not go unobserved.
            Dim observed = DirectCast(operation, Task).ContinueWith(
                Sub(failed As Task)
                    Dim _ignored As AggregateException = failed.Exception
                End Sub,
                TaskContinuationOptions.OnlyOnFaulted)
            ' Wait returns False after 2000 ms. A task that faults earlier makes Wait throw, which
            ' leads to the Catch instead.
            If Not operation.Wait(RequestTimeoutMilliseconds) Then
                request.Abort()
                MarkUnavailable(url)
                Return String.Empty
            End If
            ' An empty 200 body also yields an empty string, which callers cannot tell apart from
            ' a failure.
            Return operation.Result
        Catch
            ' request is Nothing only when Create or the cast failed, for example when a url that
            ' is not HTTP yields another request type.
            If request IsNot Nothing Then request.Abort()
            MarkUnavailable(url)
            Return String.Empty
        End Try
    End Function

    Private Shared Function DecisionKey(project As String, machine As String,
                                        activation As String) As String
        ' NUL separators keep the fields apart, so ("ab","c") and ("a","bc") produce different
        ' keys.
        Return project & ChrW(0) & machine & ChrW(0) & activation
    End Function

    ''' <summary>
    ''' Returns True and sets allowed only when a decision exists for this key and has not expired;
    ''' otherwise it returns False and leaves allowed untouched.
    ''' </summary>
    Friend Shared Function TryActivation(project As String, machine As String,
                                         activation As String,
                                         ByRef allowed As Boolean) As Boolean
        Dim decision As KeyValuePair(Of Date, Boolean)
        SyncLock Gate
            If Not Decisions.TryGetValue(
                DecisionKey(project, machine, activation), decision) OrElse
               Date.UtcNow >= decision.Key Then
                Return False
            End If
            allowed = decision.Value
            Return True
        End SyncLock
    End Function

    ''' <summary>
    ''' Answers from Rejected, so the 30-second expiry that applies to Decisions does not apply
    ''' here.
    ''' </summary>
    Friend Shared Function WasRejected(project As String, machine As String,
                                       activation As String) As Boolean
        SyncLock Gate
            Return Rejected.Contains(DecisionKey(project, machine, activation))
        End SyncLock
    End Function

    Friend Shared Sub RememberActivation(project As String, machine As String,
                                         activation As String, allowed As Boolean)
        SyncLock Gate
            ' A decision remembered at time t is returned by TryActivation until t + 30 s and
            ' ignored afterwards.
            Decisions(DecisionKey(project, machine, activation)) =
                New KeyValuePair(Of Date, Boolean)(Date.UtcNow.AddSeconds(30), allowed)
            ' Keeps Rejected in step with the latest decision, whether it is allowed or denied.
            If allowed Then
                Rejected.Remove(DecisionKey(project, machine, activation))
            Else
                Rejected.Add(DecisionKey(project, machine, activation))
            End If
        End SyncLock
    End Sub
End Class
