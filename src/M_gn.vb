' Shared helpers for a WinForms program, with four groups of code. The first handles registration
' and activation against a web server, with a local fallback. The machine code cmb is built once
' from the processor and board IDs. chke and de try CyvivelRegistrationRuntime, then the server.
' When the server gives no usable answer, they fall back to ValidateLocalActivation, which reads
' the registry values and My.Settings.hash written earlier by SaveLocalActivationData. The other
' groups are form-encoded HTTP posting, date and number formatting (including Thai baht words),
' and WinForms helpers. The module-level key, cmb, To_day and the two timer dictionaries are the
' state shared across these calls.
Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports DevExpress.Data
Imports System.Text.RegularExpressions
Imports System.Globalization
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Security.Cryptography

Module M_gn
    ''' <summary>
    ''' Read once when the module is first used. It is later overwritten by chke and
    ''' RegistrationHasLocalActivation whenever a key is confirmed, so it holds the last accepted
    ''' key rather than only the registry value.
    ''' </summary>
    Friend key As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Cyvivel_Control\Register", "KEY", Nothing)
    Private Const RegisterValueKey As String = "KEY"
    Private Const RegisterValueSig As String = "ACT_SIG"
    Private Const RegisterValueCmb As String = "ACT_CMB"
    Private Const RegisterValuePj As String = "ACT_PJ"
    ''' <summary>
    ''' The processor IDs and board serials are joined with no separator between the two parts. The
    ''' WMI queries in getcpu and getmbd run the first time anything in this module is touched.
    ''' </summary>
    Friend cmb As String = getcpu() & getmbd()
    Friend comname As String = My.Computer.Name
    ''' <summary>
    ''' Set by de from GetdateStart, which yields a "yyyy-MM-dd" string that is converted into this
    ''' Date.
    ''' </summary>
    Friend To_day As Date
    Friend RequestUrl As String = "https://registration.example/reg/api.php"
    Friend pjname As String = "Cyvivel_Control"
    ''' <summary>
    ''' One timer per caller key, created on first use by StartDelayedAction and kept for the life
    ''' of the program.
    ''' </summary>
    Private Timers As New Dictionary(Of String, Timer)
    ''' <summary>
    ''' Holds the latest action for each key in Timers. The Tick handler looks it up at fire time,
    ''' so replacing an entry changes what a running countdown will do.
    ''' </summary>
    Private TimerActions As New Dictionary(Of String, Action)

    ''' <summary>
    ''' Returns the string "True" or "False", not a Boolean. "True" means either a valid local
    ''' activation or a server date that parsed. The cmb parameter shadows the module field of the
    ''' same name.
    ''' </summary>
    Public Function de(ByVal cmb As String) As String
        ' Recorded before any early return, so To_day is set on every call.
        To_day = GetdateStart(Today)
        ' A valid local activation short-circuits the check, so the server is not asked and
        ' Date_Exit is left unchanged.
        If RegistrationHasLocalActivation() Then Return Boolean.TrueString

        Dim tryer As String = "https://registration.example/reg/ControlM/de.php"
        ' The server reply is expected to be a date. Anything that does not parse, including an
        ' empty reply, falls through to the trial path below.
        Dim serverDateText As String = CyvivelRegistrationRuntime.PostText(tryer, "POST_MS=" & Uri.EscapeDataString(cmb))
        Dim serverDate As Date
        ' Parsed with the invariant culture, so a Buddhist-calendar machine setting cannot shift
        ' the year the server sent.
        If Date.TryParse(serverDateText, System.Globalization.CultureInfo.InvariantCulture, DateTimeStyles.None, serverDate) Then
            My.Settings.Date_Exit = serverDate
            My.Settings.Save()
            Return Boolean.TrueString
        End If

        ' Reached only when the reply was not a date. The URL is handed to MarkUnavailable before
        ' the trial dates are considered.
        CyvivelRegistrationRuntime.MarkUnavailable(tryer)
        Try
            ' Trial dates are written only once: if Date_instal already has a value, both dates
            ' are kept. On a first run, for example, the install date is today and Date_Exit is 15
            ' days later.
            If String.IsNullOrWhiteSpace(Convert.ToString(My.Settings.Date_instal)) Then
                My.Settings.Date_instal = Today
                My.Settings.Date_Exit = Today.AddDays(15)
                My.Settings.Save()
            End If
        Catch ex As Exception
            Trace.WriteLine("Could not persist trial dates: " & ex.GetType().Name)
        End Try
        ' Returned both on a first-run trial and on later runs where the server still gives no
        ' date.
        Return Boolean.FalseString
    End Function

    ''' <summary>
    ''' Sends the machine code as POST_MS without URL-escaping it and returns the raw server text.
    ''' </summary>
    Public Function re(ByVal cmb As String) As String
        If (InternetConnecttion() = True) Then
            Cursor.Current = Cursors.WaitCursor
            ' ระบบต่ออายุโปรแกรมอัตโนมัติ
            Dim responseText As String = PostToWeb("https://registration.example/reg/ControlM/re.php", String.Format($"POST_MS={cmb}"))
            Return responseText
        Else

        End If
    End Function
    ''' <summary>
    ''' Both values are URL-escaped into a form body, and the raw server reply is returned unparsed.
    ''' </summary>
    Public Function liregister(ByVal pjname As String, ByVal ucmb As String) As String
        If (InternetConnecttion() = True) Then
            ' ระบบ liregister ลงทะเบียนโปรเจค
            Dim postData As String = $"pjname={Uri.EscapeDataString(pjname)}&cmb={Uri.EscapeDataString(ucmb)}"

            Dim dataall As String = PostToWeb("https://registration.example/reg/liregister.php", postData)
            Return dataall
        Else

        End If
    End Function
    Public Function liactivate(ByVal umessage As String) As String
        If (InternetConnecttion() = True) Then
            Dim postData As String = $"umessage={Uri.EscapeDataString(umessage)}"

            Dim dataall As String = PostToWeb("https://registration.example/reg/liactivate.php", postData)
            Return dataall
        Else

        End If
    End Function

    ''' <summary>
    ''' Posts to whatever URL is in My.Settings.Line_Messaging_Url. When the connectivity check
    ''' fails, a Thai error string is returned in place of a server reply.
    ''' </summary>
    Public Function line_messaging_api(ByVal userId As String, ByVal umessage As String, ByVal uaccessToken As String) As String
        ' The connectivity check is given the target URL, so a loopback address skips the outside
        ' ping.
        If (InternetConnecttion(My.Settings.Line_Messaging_Url) = True) Then
            Cursor.Current = Cursors.WaitCursor
            Dim postData As String = $"userId={Uri.EscapeDataString(userId)}&umessage={Uri.EscapeDataString(umessage)}&uaccessToken={Uri.EscapeDataString(uaccessToken)}"

            Dim datare As String = PostToWeb(My.Settings.Line_Messaging_Url, postData)
            Return datare
        Else
            Return "Error: ไม่สามารถเชื่อมต่ออินเทอร์เน็ตได้"
        End If
    End Function

    Public Function lgdate(ByVal ucmb As String, ByVal upjname As String, ByVal uversion As String) As String
        If (InternetConnecttion() = True) Then
            Dim postData As String = $"ucmb={Uri.EscapeDataString(ucmb)}&upjname={Uri.EscapeDataString(upjname)}&uversion={Uri.EscapeDataString(uversion)}"

            Dim dataall As String = PostToWeb("https://registration.example/reg/lgdate.php", postData)
            Return dataall
        Else

        End If
    End Function

    ''' <summary>
    ''' An empty ukey means "use the key stored in the registry for pjname". The order of checks is:
    ''' the runtime cache, then the server, then the local registry and settings check. The local
    ''' check is used only when the server reply is neither "true" nor "false".
    ''' </summary>
    Friend Function chke(ByVal pjname As String, ByVal ukey As String) As Boolean
        ' Nothing becomes an empty string, and surrounding spaces are removed before any
        ' comparison.
        Dim normalizedKey As String = If(ukey, "").Trim()
        If normalizedKey = "" Then
            Try
                ' A registry read failure counts as "not activated" rather than propagating.
                normalizedKey = (GetStoredActivationKey(pjname) & "").Trim()
            Catch ex As Exception
                Return False
            End Try
        End If

        ' With no key from either source, or with no project name, nothing is sent and False is
        ' returned.
        If normalizedKey = "" OrElse String.IsNullOrWhiteSpace(pjname) Then Return False

        Dim isAccepted As Boolean
        ' When the runtime reports it already has an answer for this project, machine code and
        ' key, that answer is returned and the server is skipped.
        If CyvivelRegistrationRuntime.TryActivation(pjname, cmb, normalizedKey, isAccepted) Then Return isAccepted

        Dim tryer As String = "https://registration.example/reg/chke.php"

        ' ระบบ chke ตรวจความถูกต้อง
        Dim postData As String = "pjname=" & Uri.EscapeDataString(pjname) & "&ukey=" & Uri.EscapeDataString(normalizedKey)
        ' The module field cmb is used here, not a parameter. The project name and key go to the
        ' server URL-escaped.
        Dim datachke As String = CyvivelRegistrationRuntime.PostText(tryer, postData)

        ' Only "true" or "false" in any letter case count as a verdict. An empty reply from a
        ' failed post falls to the Else branch.
        If String.Equals(datachke, "true", StringComparison.OrdinalIgnoreCase) Then
            Try
                ' Writing the local record is best effort: a failure is traced, but the key is
                ' still accepted for this run.
                SaveLocalActivationData(pjname, normalizedKey)
            Catch ex As Exception
                Trace.WriteLine("Could not persist verified registration: " & ex.GetType().Name)
            End Try
            ' The accepted key becomes the module-wide key, which RegistrationHasLocalActivation
            ' tries first next time.
            key = normalizedKey
            CyvivelRegistrationRuntime.RememberActivation(pjname, cmb, normalizedKey, True)
            Return True
        ElseIf String.Equals(datachke, "false", StringComparison.OrdinalIgnoreCase) Then
            ' A server "false" is recorded, so WasRejected can later block the offline fallback
            ' for this same key.
            CyvivelRegistrationRuntime.RememberActivation(pjname, cmb, normalizedKey, False)
            Return False
        Else
            ' No usable verdict was received, so the check continues locally, unless this key was
            ' rejected before.
            CyvivelRegistrationRuntime.MarkUnavailable(tryer)

            ' A key the server refused earlier is never accepted offline, even if the local record
            ' would match.
            If CyvivelRegistrationRuntime.WasRejected(pjname, cmb, normalizedKey) Then Return False

            Try
                ' Offline path: success depends entirely on the registry and My.Settings values
                ' written by SaveLocalActivationData.
                Dim localResult As Boolean = ValidateLocalActivation(pjname, normalizedKey)
                If localResult Then key = normalizedKey
                Return localResult
            Catch
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' True only when at least one registration base URL is reported unavailable and a valid local
    ''' activation also exists. Either condition alone is not enough.
    ''' </summary>
    Friend Function RegistrationOfflineAllowed() As Boolean
        Return (CyvivelRegistrationRuntime.IsUnavailable("https://registration.example") OrElse
               CyvivelRegistrationRuntime.IsUnavailable(CyvivelServerUrls.RegistrationBaseUrl)) AndAlso
               RegistrationHasLocalActivation()
    End Function

    ''' <summary>
    ''' Unlike chke, this never contacts the server. It checks the module key first, then the
    ''' registry key, and gives False on any exception.
    ''' </summary>
    Private Function RegistrationHasLocalActivation() As Boolean
        Try
            ' Appending "" turns a Nothing key into an empty string before Trim.
            Dim normalizedKey As String = (key & "").Trim()
            If normalizedKey = "" Then normalizedKey = (GetStoredActivationKey(pjname) & "").Trim()
            If normalizedKey = "" Then Return False
            ' The rejection record is checked before the local record, so a key the server refused
            ' earlier cannot activate offline.
            If CyvivelRegistrationRuntime.WasRejected(pjname, cmb, normalizedKey) Then Return False

            Dim isValid As Boolean = ValidateLocalActivation(pjname, normalizedKey)
            If isValid Then key = normalizedKey
            Return isValid
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads the expiry saved by de. When it is missing or unreadable, yesterday is returned, so
    ''' any "expired" test against today is met.
    ''' </summary>
    Friend Function CachedRegistrationExpiry() As Date
        Dim cachedExpiry As Date
        ' Parsed with the current culture, unlike the invariant parse in de.
        If Date.TryParse(Convert.ToString(My.Settings.Date_Exit), cachedExpiry) Then Return cachedExpiry
        Return Today.AddDays(-1)
    End Function

    ''' <summary>
    ''' Writes the same hash to two places, My.Settings.hash and the project's registry key. A
    ''' signature binds the hash to this project and machine code. ValidateLocalActivation reads all
    ''' of them back.
    ''' </summary>
    Friend Sub SaveLocalActivationData(ByVal projectName As String, ByVal activateHash As String)
        Dim normalizedProject As String = (projectName & "").Trim()
        Dim normalizedHash As String = (activateHash & "").Trim()
        ' A blank project or hash writes nothing at all, so an earlier record stays as it was.
        If String.IsNullOrWhiteSpace(normalizedProject) OrElse String.IsNullOrWhiteSpace(normalizedHash) Then Return

        ' Settings are saved before the registry writes. If a registry write throws, the settings
        ' hash is already stored.
        My.Settings.hash = normalizedHash
        My.Settings.Save()

        Dim regPath As String = $"HKEY_CURRENT_USER\Software\{normalizedProject}\Register"
        ' The signature uses the current module cmb. If the hardware IDs change, the stored
        ' signature stops matching.
        Dim signature As String = BuildLocalActivationSignature(normalizedProject, cmb, normalizedHash)
        My.Computer.Registry.SetValue(regPath, RegisterValueKey, normalizedHash)
        My.Computer.Registry.SetValue(regPath, RegisterValueCmb, cmb)
        My.Computer.Registry.SetValue(regPath, RegisterValuePj, normalizedProject)
        My.Computer.Registry.SetValue(regPath, RegisterValueSig, signature)
    End Sub

    ''' <summary>
    ''' The rules, in order, are these. A non-blank hash must equal My.Settings.hash exactly. Any
    ''' registry KEY must equal it too. If no signature is stored, that is enough. If a signature is
    ''' stored, the stored machine code and project must match the current ones, and the signature
    ''' must recompute.
    ''' </summary>
    Private Function ValidateLocalActivation(ByVal projectName As String, ByVal providedKey As String) As Boolean
        Dim normalizedProject As String = (projectName & "").Trim()
        If String.IsNullOrWhiteSpace(normalizedProject) Then Return False

        Dim regPath As String = $"HKEY_CURRENT_USER\Software\{normalizedProject}\Register"
        Dim storedKey As String = GetRegistryString(regPath, RegisterValueKey)
        Dim activationHash As String = (providedKey & "").Trim()
        ' A blank providedKey falls back to the registry KEY, so the call can check the stored
        ' record on its own.
        If String.IsNullOrWhiteSpace(activationHash) Then activationHash = (storedKey & "").Trim()
        If String.IsNullOrWhiteSpace(activationHash) Then Return False

        ' Without a saved settings hash, local activation always fails, whatever the registry
        ' holds.
        Dim settingsHash As String = (My.Settings.hash & "").Trim()
        If String.IsNullOrWhiteSpace(settingsHash) Then Return False
        ' The comparison is ordinal and case-sensitive, so "abc" and "ABC" do not match.
        If Not String.Equals(settingsHash, activationHash, StringComparison.Ordinal) Then Return False
        ' A missing registry KEY is allowed, but a KEY that differs from the hash rejects.
        If Not String.IsNullOrWhiteSpace(storedKey) AndAlso Not String.Equals(storedKey.Trim(), activationHash, StringComparison.Ordinal) Then Return False

        Dim signature As String = GetRegistryString(regPath, RegisterValueSig)
        Dim storedCmb As String = GetRegistryString(regPath, RegisterValueCmb)
        Dim storedPj As String = GetRegistryString(regPath, RegisterValuePj)
        ' A record without ACT_SIG is accepted on the settings match alone. The machine and
        ' project checks below apply only when a signature exists.
        If String.IsNullOrWhiteSpace(signature) Then Return True
        ' A signature without its ACT_CMB or ACT_PJ companion values is refused.
        If String.IsNullOrWhiteSpace(storedCmb) OrElse String.IsNullOrWhiteSpace(storedPj) Then Return False
        ' Binds the activation to this machine: copying the registry values to a machine with
        ' different processor or board IDs fails here.
        If Not String.Equals(storedCmb.Trim(), cmb, StringComparison.Ordinal) Then Return False
        If Not String.Equals(storedPj.Trim(), normalizedProject, StringComparison.Ordinal) Then Return False

        Dim expected As String = BuildLocalActivationSignature(normalizedProject, cmb, activationHash)
        ' The hex case is ignored, so a signature stored in lower case still matches the
        ' upper-case hex that BuildLocalActivationSignature produces.
        Return String.Equals(signature.Trim(), expected, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Hashes "project|machine|hash" with SHA-256 over UTF-8 bytes. For example, "P|M|H" gives 32
    ''' bytes, written as 64 hex characters.
    ''' </summary>
    Private Function BuildLocalActivationSignature(ByVal projectName As String, ByVal machineCode As String, ByVal activateHash As String) As String
        Dim payload As String = $"{projectName}|{machineCode}|{activateHash}"
        Using sha As SHA256 = SHA256.Create()
            Dim bytes() As Byte = Encoding.UTF8.GetBytes(payload)
            Dim hash() As Byte = sha.ComputeHash(bytes)
            ' BitConverter writes pairs such as "0A-1B-…". Removing the dashes leaves upper-case
            ' hex with no separators.
            Return BitConverter.ToString(hash).Replace("-", "")
        End Using
    End Function
    ''' <summary>
    ''' Reads the KEY value under HKCU\Software\&lt;project&gt;\Register. A blank project or a
    ''' missing value gives an empty string.
    ''' </summary>
    Private Function GetStoredActivationKey(ByVal projectName As String) As String
        Dim normalizedProject As String = (projectName & "").Trim()
        If String.IsNullOrWhiteSpace(normalizedProject) Then Return ""
        Dim regPath As String = $"HKEY_CURRENT_USER\Software\{normalizedProject}\Register"
        Return GetRegistryString(regPath, RegisterValueKey)
    End Function
    ''' <summary>
    ''' Hides the Nothing that Registry.GetValue returns for a missing key or value, so callers can
    ''' test for an empty string.
    ''' </summary>
    Private Function GetRegistryString(ByVal path As String, ByVal valueName As String) As String
        Dim raw As Object = My.Computer.Registry.GetValue(path, valueName, Nothing)
        ' A missing key or value becomes an empty string, which callers treat as "not stored".
        If raw Is Nothing Then Return ""
        Return raw.ToString()
    End Function
    ''' <summary>
    ''' No connectivity check is made here. An empty reply gives Nothing, and so does a reply that
    ''' is not a JSON object of string values.
    ''' </summary>
    Public Function getdata(ByVal ucmb As String, ByVal upjname As String) As Dictionary(Of String, String)
        ' สร้าง Request URL
        Dim getdataUrl As String = "https://registration.example/reg/getdata.php"
        Dim datagetdata As String = CyvivelRegistrationRuntime.PostText(getdataUrl, "ucmb=" & Uri.EscapeDataString(ucmb) & "&upjname=" & Uri.EscapeDataString(upjname))
        ' An empty reply, as from a failed post, returns Nothing without marking the URL.
        If String.IsNullOrWhiteSpace(datagetdata) Then Return Nothing

        Try
            Return JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(datagetdata)
        Catch
            ' A reply that is not JSON is treated as the service being unavailable: the URL is
            ' passed to MarkUnavailable.
            CyvivelRegistrationRuntime.MarkUnavailable(getdataUrl)
            Return Nothing
        End Try


    End Function
    ''' <summary>
    ''' Returns the parsed reply only when it contains a "status" entry. In every other case the
    ''' user sees a message box and Nothing is returned, as it is when offline.
    ''' </summary>
    Public Function updateregister(ByVal ucmb As String, ByVal upjname As String, ComputerName As String, Name As String, Phone As String, Email As String, LineID As String) As Dictionary(Of String, String)
        If (InternetConnecttion() = True) Then
            Dim postData As String = $"ucmb={Uri.EscapeDataString(ucmb)}&upjname={Uri.EscapeDataString(upjname)}&ComputerName={Uri.EscapeDataString(ComputerName)}&Name={Uri.EscapeDataString(Name)}&Phone={Uri.EscapeDataString(Phone)}&Email={Uri.EscapeDataString(Email)}&LineID={Uri.EscapeDataString(LineID)}"

            Dim data_updateregister As String = PostToWeb("https://registration.example/reg/update_register.php", postData)

            ' แปลง JSON string เป็น Dictionary
            Try
                Dim result As Dictionary(Of String, String) = JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(data_updateregister)

                ' The "status" key is the only shape check. Other entries pass through unchanged.
                If result IsNot Nothing AndAlso result.ContainsKey("status") Then
                    Return result
                Else
                    MessageBox.Show("Invalid response from server")
                End If
            Catch ex As Exception
                MessageBox.Show($"Error: {ex.Message}")
            End Try

        End If

        Return Nothing

    End Function
    ''' <summary>
    ''' Sends the registration fields plus the key. Any JSON dictionary reply is returned as is. A
    ''' failed parse or post shows the error text and returns Nothing.
    ''' </summary>
    Public Function confirmkey(ByVal ucmb As String, ByVal upjname As String, ComputerName As String, Name As String, Phone As String, Email As String, LineID As String, ukey As String) As Dictionary(Of String, String)
        If (InternetConnecttion() = True) Then
            Try
                Dim updateregister As String = $"ucmb={Uri.EscapeDataString(ucmb)}&upjname={Uri.EscapeDataString(upjname)}&ComputerName={Uri.EscapeDataString(ComputerName)}&Name={Uri.EscapeDataString(Name)}&Phone={Uri.EscapeDataString(Phone)}&Email={Uri.EscapeDataString(Email)}&LineID={Uri.EscapeDataString(LineID)}&ukey={Uri.EscapeDataString(ukey)}"

                Dim data_confirmkey As String = PostToWeb("https://registration.example/reg/confirmkey.php", updateregister)
                ' An empty reply deserializes to Nothing and is returned without a message.
                Dim result As Dictionary(Of String, String) = JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(data_confirmkey)
                Return result
            Catch ex As Exception
                MessageBox.Show($"Error: {ex.Message}")
            End Try
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one dictionary per record from the server's JSON array, or Nothing after showing a
    ''' message box.
    ''' </summary>
    Public Function getdata_detail(ByVal upjname As String) As List(Of Dictionary(Of String, String))
        If (InternetConnecttion() = True) Then
            Dim postData As String = $"upjname={Uri.EscapeDataString(upjname)}"

            Dim data_getdata_detail As String = PostToWeb("https://registration.example/reg/getdata_detail.php", postData)

            ' Check if the response is valid JSON
            If String.IsNullOrWhiteSpace(data_getdata_detail) OrElse data_getdata_detail.StartsWith("<") Then
                ' A reply starting with "<" is markup, not JSON, so it is refused before parsing
                ' is attempted.
                MessageBox.Show("เกิดข้อผิดพลาด: ได้รับข้อมูลไม่ถูกต้องจากเซิร์ฟเวอร์")
                Return Nothing
            End If

            ' The parse error is shown to the user, and the method then falls through to return
            ' Nothing.
            Try
                ' แปลง JSON string เป็น List(Of Dictionary(Of String, String))
                Dim result As List(Of Dictionary(Of String, String)) = JsonConvert.DeserializeObject(Of List(Of Dictionary(Of String, String)))(data_getdata_detail)
                Return result
            Catch ex As Exception
                MessageBox.Show("ข้อผิดพลาดในการแปลงข้อมูล JSON: " & ex.Message)
            End Try
        End If

        Return Nothing
    End Function
    ''' <summary>
    ''' Form-encoded POST with 5-second connect and read timeouts. The body is UTF-8, so the caller
    ''' must already have URL-escaped the values. Only WebException is caught. It becomes an empty
    ''' string, which callers such as chke and getdata read as "no answer".
    ''' </summary>
    Function PostToWeb(ByVal url As String, ByVal postData As String) As String
        Dim http As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
        http.Method = "POST"
        http.ContentType = "application/x-www-form-urlencoded"
        ' Timeout covers getting the request stream and the response. ReadWriteTimeout covers each
        ' read and write on those streams.
        http.Timeout = 5000
        http.ReadWriteTimeout = 5000

        ' Convert the post data to a byte array
        Dim postBytes As Byte() = Encoding.UTF8.GetBytes(postData)

        ' Set the content length of the request
        http.ContentLength = postBytes.Length

        ' ContentLength was set from the UTF-8 byte count, not the character count, so non-ASCII
        ' text is sent with the correct length.
        Try
            ' Write the request parameters to the request stream
            Using requestStream As Stream = http.GetRequestStream()
                requestStream.Write(postBytes, 0, postBytes.Length)
            End Using

            ' Get the response and read the response stream
            Dim response As HttpWebResponse = CType(http.GetResponse(), HttpWebResponse)

            Using reader As New StreamReader(response.GetResponseStream())
                ' The whole body is read into one string with the reader's default encoding
                ' detection.
                Dim responseText As String = reader.ReadToEnd()

                Return responseText
            End Using
        Catch ex As WebException
            ' Handle the exception here
            Console.WriteLine("An error occurred: " & ex.Message)
            ' Timeouts, DNS failures and HTTP error statuses all end up here as an empty string.
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Posts to RequestUrl with the value sent as POST_MS, not escaped, and returns the raw reply.
    ''' </summary>
    Public Function GetPostValue(ByVal postMs As String) As String
        Dim postData As String = String.Format($"POST_MS={postMs}")
        Dim response As String = PostToWeb(RequestUrl, postData)
        Return response
    End Function
    ''' <summary>
    ''' Moves 29 February back one day, so 2024-02-29 becomes 2024-02-28. Every other date comes
    ''' back unchanged.
    ''' </summary>
    Function AdjustDateForLeapYear(ByVal datetime As Date) As Date
        Dim dateTimestr As Date
        ' The Date is turned into text and parsed back under the current culture. If that parse
        ' fails, yesterday is returned instead.
        If Date.TryParse(datetime, dateTimestr) Then
            If dateTimestr.Month = 2 AndAlso dateTimestr.Day = 29 Then
                Return dateTimestr.AddDays(-1)
            Else
                Return dateTimestr
            End If
        End If
        Return Today.AddDays(-1)
    End Function
    ''' <summary>
    ''' Doubles both quote characters, doubles backslashes, and backslash-escapes the LIKE wildcards
    ''' % and _.
    ''' </summary>
    Function real_escape_string(ByVal input As String) As String
        ' ป้องกันการโจมตี SQL Injection
        Dim result As String = input
        ' The backslash step runs before the wildcard steps. Otherwise the "\" added in front of %
        ' or _ would itself be doubled, so "5%" would become "5\\%" instead of "5\%".
        result = result.Replace("'", "''")
        result = result.Replace("""", """""")
        result = result.Replace("\", "\\")
        result = result.Replace("%", "\%")
        result = result.Replace("_", "\_")
        Return result
    End Function


    ''' <summary>
    ''' Asks WMI for every processor's ProcessorId and joins them with ", ". With no processors
    ''' returned, the result is an empty string.
    ''' </summary>
    Friend Function getcpu() As String

        Dim objWmi As Object = GetObject("winmgmts:{impersonationLevel=impersonate}!\\.\root\cimv2")
        Dim colItems As Object = objWmi.ExecQuery("Select * from Win32_Processor")
        Dim strBuff As String = ""

        For Each objItem In colItems
            strBuff = strBuff & ", " & objItem.ProcessorId
        Next

        If strBuff.Length > 0 Then
            ' Removes the leading ", " added before the first ID. For example, ", A, B" becomes
            ' "A, B".
            strBuff = strBuff.Substring(2)
        End If

        Return strBuff

    End Function
    ''' <summary>
    ''' Same pattern as getcpu, applied to the SerialNumber of each Win32_BaseBoard instance from
    ''' the default WMI namespace.
    ''' </summary>
    Friend Function getmbd() As String

        Dim wmi As Object = GetObject("WinMgmts:")
        Dim items As String = ""
        For Each item As Object In wmi.InstancesOf("Win32_BaseBoard")

            items &= ", " & item.SerialNumber

        Next

        ' Skipped when no board was returned, so Substring never runs on an empty string.
        If items.Length > 0 Then items = items.Substring(2)

        Return items

    End Function

    ''' <summary>
    ''' Base64 of the ASCII bytes. Only ASCII text survives Encode then Decode; other characters
    ''' become "?" on the way in.
    ''' </summary>
    Public Function Encode(ByVal password As String) As String
        Dim encode_byte As Byte() = System.Text.Encoding.ASCII.GetBytes(password)
        Dim password_en As String = Convert.ToBase64String(encode_byte)
        Return password_en
    End Function

    ''' <summary>
    ''' Reverses Encode. Input that is not valid Base64 makes Convert.FromBase64String throw
    ''' FormatException.
    ''' </summary>
    Public Function Decode(ByVal password As String) As String

        Dim decode_byte As Byte() = Convert.FromBase64String(password)
        Dim password_de As String = System.Text.Encoding.ASCII.GetString(decode_byte)
        Return password_de

    End Function

    ''' <summary>
    ''' Shifts letters within their own case and keeps everything else. For example, "xyz" with
    ''' shift 3: x is 23, 23+3 = 26, and 26 Mod 26 = 0, giving "a"; the result is "abc".
    ''' </summary>
    Function Encrypt(ByVal p As String, ByVal shift As Integer) As String
        Dim i As Integer
        Dim ch As Char
        Dim Base As Integer
        Dim ascii As Integer
        Dim strLength As Integer
        Encrypt = "" 'Result of function
        strLength = Len(p)
        For i = 1 To strLength

            ch = Mid(p, i, 1)
            ascii = Asc(ch)

            ' Get base for character being processed
            If ascii >= 65 And ascii <= 90 Then
                Base = 65  'Character is Uppercase
            ElseIf ascii >= 97 And ascii <= 122 Then
                Base = 97  'Character is Lowercase
            Else
                ' Digits, spaces, punctuation and non-Latin letters are copied through unchanged.
                Encrypt = Encrypt & ch 'Not a character we want to
                'encrypt, e.g. space, muliation symbol
                GoTo NextIteration 'Go to next character
            End If

            ' Get position of character within the alphabet (Base)
            ascii = ascii - Base

            ' Shift the character by the requires ammount, 
            ' The modulus operator is used to wrap around the base. 
            ' 26 is used, since there are 26
            'letters in the alphabet, e.g. base = 0, 1, 2, 3 etc
            'for letters A, B, C, D etc
            ascii = (ascii + shift) Mod 26

            ' Add back the base to give the encrypted character position
            ascii = ascii + Base

            ' Convert position to ANSI character code
            ch = Chr(ascii)

            ' Incrementally add shifted character lettrs to result
            Encrypt = Encrypt & ch
NextIteration:
        Next i

    End Function

    ''' <summary>
    ''' The inverse of Encrypt for the same shift. Non-letters pass through unchanged.
    ''' </summary>
    Function Decrypt(ByVal p As String, ByVal shift As Integer) As String
        Dim i As Integer
        Dim ch As Char
        Dim Base As Integer
        Dim ascii As Integer
        Dim strLength As Integer
        Decrypt = "" 'Result of function
        strLength = Len(p)
        For i = 1 To strLength

            ch = Mid(p, i, 1)
            ascii = Asc(ch)

            ' Get base for character being processed
            If ascii >= 65 And ascii <= 90 Then
                Base = 65 'Character is Uppercase
            ElseIf ascii >= 97 And ascii <= 122 Then
                Base = 97 'Character is Lowercase
            Else
                Decrypt = Decrypt & ch 'Not a character we want to encrypt, e.g. space, muliation symbol
                GoTo NextIteration 'Go to next character
            End If

            'Get position of character within the alphabet (Base)
            'We take it away from the shift to give our decrypted position

            ascii = ascii - Base
            ' In VB, Mod keeps the sign of the left side, so adding 26 and taking Mod again brings
            ' the value back into 0..25. For example, "a" with shift 3: (0-3) Mod 26 = -3, then
            ' -3+26 = 23, which is "x".
            ascii = ((ascii - shift) Mod 26 + 26) Mod 26
            ascii = ascii + Base

            'convert to Ansi character
            ch = Chr(ascii)

            'add to other characters to bulid up decrpyted string
            Decrypt = Decrypt & ch
NextIteration:
        Next i
    End Function

    ''' <summary>
    ''' Equal when the strings match with letter case ignored, using invariant culture rules. Two
    ''' Nothing values count as equal.
    ''' </summary>
    Function AreEqual(str1 As String, str2 As String) As Boolean



        Return String.Equals(str1, str2, StringComparison.InvariantCultureIgnoreCase)
    End Function




    ''' <summary>
    ''' True when both values are the same, either both True or both False. This is the opposite of
    ''' Xor.
    ''' </summary>
    Function CheckBothduble(value1 As Boolean, value2 As Boolean) As Boolean
        If (value1 And value2) Or (Not value1 And Not value2) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns its argument unchanged.
    ''' </summary>
    Function CheckBoth(value1 As Boolean) As Boolean
        If value1 Then
            Return True
        Else
            Return False
        End If
    End Function

    'สมมติว่าเรามีการเก็บข้อมูลเลขโทรศัพท์ไว้ใน String ที่ชื่อว่า "input"
    'เราสามารถใช้คำสั่ง Regex.IsMatch() เพื่อตรวจสอบความถูกต้องของหมายเลขโทรศัพท์ตามที่ได้กำหนดไว้ใน Pattern ดังนี้
    Public Function ValidPhoneNumber(ByVal input As String) As Boolean
        ' A leading 0 followed by exactly nine digits, ten characters in total. For example,
        ' "0812345678" passes, while "812345678" and "08-1234-5678" fail.
        Dim pattern As String = "^0\d{9}$"
        Dim phoneRegex As New System.Text.RegularExpressions.Regex(pattern)

        Return phoneRegex.IsMatch(input)
    End Function
    ' Create a function to validate the phone number:
    Public Sub CheckPhoneNumber(ByVal input As String)
        ' The result is only written to the console; nothing is returned to the caller.
        Dim isValid As Boolean = ValidPhoneNumber(input)
        If isValid Then
            System.Console.WriteLine("{0} is a valid phone number.", input)
        Else
            System.Console.WriteLine("{0} is not a valid phone number.", input)
        End If
    End Sub

    ' Call the function with a phone number:
    Sub Main()
        ' A console prompt that reads one line and reports whether it is a valid phone number.
        System.Console.Write("Enter a phone number: ")
        Dim input As String = System.Console.ReadLine()
        CheckPhoneNumber(input)
    End Sub

    ' เสียงการกดปุ่มตาม Windows
    Friend Sub PlaySoundEffect_Click()
        ' Any non-empty setting turns the sound on; the setting's text is not used as a path.
        If My.Settings.Sounds_Click <> "" Then
            Try
                ' WaitToComplete blocks the calling thread, usually the UI thread, until the clip
                ' ends.
                My.Computer.Audio.Play("C:\Users\Administrator\Music\PlaySoundEffect\Click.wav", AudioPlayMode.WaitToComplete)
            Catch ex As Exception
                ' Runs if the first file cannot be played. If the fallback also fails, its
                ' exception is not caught.
                My.Computer.Audio.Play("C:\Windows\Media\Windows Navigation Start.wav", AudioPlayMode.WaitToComplete)
            End Try
        End If
    End Sub
    Friend Sub PlaySoundEffect_Delete()
        If My.Settings.Sounds_Delete <> "" Then
            Try
                My.Computer.Audio.Play("C:\Users\Administrator\Music\PlaySoundEffect\Delete.wav", AudioPlayMode.WaitToComplete)
            Catch ex As Exception
                My.Computer.Audio.Play("C:\Windows\Media\Windows Recycle.wav", AudioPlayMode.WaitToComplete)
            End Try
        End If
    End Sub

    Friend Sub PlaySoundEffect_Select()
        If My.Settings.Sounds_Select <> "" Then
            Try
                My.Computer.Audio.Play("C:\Users\Administrator\Music\PlaySoundEffect\Select.wav", AudioPlayMode.WaitToComplete)
            Catch ex As Exception
                My.Computer.Audio.Play("C:\Windows\Media\Speech On.wav", AudioPlayMode.WaitToComplete)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Keeps the year and month and sets the day to 1. The time of day is dropped.
    ''' </summary>
    Public Function GetFirstDayOfMonth(ByVal CurrentDate As Date) As Date
        Dim d As Date = New Date(CurrentDate.Year, CurrentDate.Month, 1)
        Return d
    End Function

    Public Function GetLastDayOfMonth(ByVal CurrentDate As Date) As Date
        ' DaysInMonth handles leap years, so February 2024 ends on the 29th and February 2023 on
        ' the 28th.
        Dim d As Date = New Date(CurrentDate.Year, CurrentDate.Month, System.DateTime.DaysInMonth(CurrentDate.Year, CurrentDate.Month))
        Return d
    End Function

    ''' <summary>
    ''' Moves a weekend first day forward to Monday. Holidays are not considered.
    ''' </summary>
    Public Function GetFirstWorkingDayOfMonth(ByVal CurrentDate As Date) As Date
        Dim d As Date = New Date(CurrentDate.Year, CurrentDate.Month, 1)

        ' A month starting on Saturday gives the 3rd, one starting on Sunday gives the 2nd, and
        ' any weekday start gives the 1st.
        If d.DayOfWeek = DayOfWeek.Saturday Then
            Return d.AddDays(2)
        ElseIf d.DayOfWeek = DayOfWeek.Sunday Then
            Return d.AddDays(1)
        Else
            Return d.AddDays(0)
        End If
    End Function

    ''' <summary>
    ''' Returns the four-digit year as text, formatted with the current culture's calendar.
    ''' </summary>
    Public Function GetdateStart_year_EN(ByVal datetime As Date)
        Dim date_str_end As String = Format(CDate(datetime), "yyyy")
        Dim chk_year As String = Format(CDate(datetime), "yyyy")
        Return date_str_end
    End Function

    ''' <summary>
    ''' Returns a "yyyy-MM-dd" string using the Gregorian year, even when the machine's culture uses
    ''' the Buddhist calendar.
    ''' </summary>
    Public Function GetdateStart(ByVal datetime As Date)

        '' ตรวจสอบเงื่อนไขก่อน สำหรับแม่ข่ายที่เป็นสากล
        If CDbl(GetdateStart_year_EN(Date.Now)) <= 2500 Then
            ' A current-culture year at or below 2500 is taken to be Gregorian already and is used
            ' as is.
            Dim date_str_year As String = Format(CDate(datetime), "yyyy")
            Dim date_str_dd_mm As String = Format(CDate(datetime), "MM-dd")
            Dim date_str_end As String = date_str_year & "-" & date_str_dd_mm
            Return date_str_end
        Else
            ' ถ้าหากเป็นพ.ศ. ให้ลบ 543 ajax
            Dim date_str_year As String = CStr(CDbl(Format(CDate(datetime), "yyyy")) - 543)
            Dim date_str_dd_mm As String = Format(CDate(datetime), "MM-dd")
            Dim date_str_end As String = date_str_year & "-" & date_str_dd_mm
            Return date_str_end
        End If
    End Function
    ''' <summary>
    ''' Same year conversion as GetdateStart, but stops at the month. For example, "2024-03".
    ''' </summary>
    Public Function GetdateStart_Year_Month(ByVal datetime As Date)

        '' ตรวจสอบเงื่อนไขก่อน สำหรับแม่ข่ายที่เป็นสากล
        If CDbl(GetdateStart_year_EN(Date.Now)) <= 2500 Then
            Dim date_str_year As String = Format(CDate(datetime), "yyyy")
            Dim date_str_dd_mm As String = Format(CDate(datetime), "MM")
            Dim date_str_end As String = date_str_year & "-" & date_str_dd_mm
            Return date_str_end
        Else
            ' ถ้าหากเป็นพ.ศ. ให้ลบ 543 ajax
            Dim date_str_year As String = CStr(CDbl(Format(CDate(datetime), "yyyy")) - 543)
            Dim date_str_dd_mm As String = Format(CDate(datetime), "MM")
            Dim date_str_end As String = date_str_year & "-" & date_str_dd_mm
            Return date_str_end
        End If
    End Function

    Public Function FormatDateTH(ByVal Date_time As Date) As String
        ' ปรับการแสดงวันที่เป็นภาษาไทย
        Dim culture = New CultureInfo("th-TH")
        ' th-TH formats with the Thai Buddhist calendar, so the two-digit year is the Buddhist-era
        ' year, not the Gregorian one.
        Dim ThaianDateTime = Date_time.ToString("d MMM yy", culture)

        Return ThaianDateTime
    End Function

    Public Function FormatDateTH_dd_MMM_yyyy(ByVal Date_time As Date) As String
        ' ปรับการแสดงวันที่เป็นภาษาไทย
        Dim culture = New CultureInfo("th-TH")
        ' Same as FormatDateTH but with a two-digit day and a four-digit Buddhist-era year.
        Dim ThaianDateTime = Date_time.ToString("dd MMM yyyy", culture)

        Return ThaianDateTime
    End Function

    ' fuction check internnet
    Public Function InternetConnecttion(Optional ByVal url As String = "") As Boolean
        Try
            Return (url <> "" AndAlso New Uri(url).IsLoopback) OrElse My.Computer.Network.Ping("www.google.com") ' a post to this machine needs no outside network
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Emails the registration details and the serial through Gmail SMTP. On success it tells the
    ''' user and opens the Gmail inbox in the browser. On any failure it resets the cursor and shows
    ''' a warning through M_cd.msg_confirm.
    ''' </summary>
    Friend Sub register_serial(ByVal email_register As String, ByVal serial As String, ByVal head_data() As String, ByVal data_user() As String)

        Try
            Dim strList As String = ""
            Dim headertitle As String
            Dim i As Integer = 0
            Dim mailMessage As Net.Mail.MailMessage = New Net.Mail.MailMessage()
            mailMessage.From = New Net.Mail.MailAddress("@gmail.com") ' email user for send from 
            mailMessage.To.Add(email_register) ' email_register = email system
            mailMessage.Subject = "ระบบลงทะเบียนโปรแกรม LordeNix สำเร็จแล้ว"

            For Each headertitle In data_user
                ' Each value in data_user is paired with the entry at the same index in head_data.
                ' A shorter head_data array throws inside the Try and ends on the warning path.
                strList += head_data(i) + " : " + headertitle + vbNewLine
                i += 1
            Next

            mailMessage.Body = "เรียนผู้ใช้งานระบบ LordeNix" & vbNewLine & "โปรดตรวจสอบข้อมูลการลงทะเบียนของท่านด้านล่าง" & vbNewLine & vbNewLine & strList & vbNewLine & "Serial ของคุณคือ " & serial

            ' เชื่อมต่อกับ Server  ในที่นี่ใช้  Gmail
            Dim smtp As New SmtpClient("Smtp.gmail.com")
            ' Port 587 with EnableSsl, so the session is upgraded with STARTTLS before
            ' authenticating.
            smtp.Port = 587
            smtp.EnableSsl = True
            smtp.Credentials = New System.Net.NetworkCredential("@gmail.com", "xxxx") ' user gmail, pass gmail
            smtp.Send(mailMessage)

            ' ปิดโหลด
            Cursor.Current = Cursors.Default
            ' The cursor is reset before the blocking message box, so the wait cursor does not
            ' stay while the user reads it.
            MsgBox("ระบบดำเนินการเสร็จสิ้น กรุณเข้าตรวจสอบ Serial ที่ Email ของท่าน..", vbInformation, "ระบบ")
            ' เข้าEmail
            System.Diagnostics.Process.Start("https://mail.google.com/mail/u/0/#inbox")

        Catch ex As Exception
            ' Every failure, whether in addresses, network or authentication, gets the same
            ' message.
            Cursor.Current = Cursors.Default
            M_cd.msg_confirm("กรุณาตรวจสอบ Email address และ การเชื่อมต่ออินเทอร์เน็ต หรือ เข้าไปตั้งค่าความปลอดภัยของ G.mail !", "แจ้งเตือน")

            Return
        End Try
    End Sub
    ''' <summary>
    ''' Produces a six-digit code from four cryptographically random bytes. For example, a raw value
    ''' of 4,000,000,042 Mod 1,000,000 is 42, padded to "000042".
    ''' </summary>
    Friend Function rnd_security_code()
        ' เปลี่ยนการสุ่ม code
        Dim randomBytes(3) As Byte
        Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            rng.GetBytes(randomBytes)
        End Using
        ' UInt32 arithmetic, so the remainder is always 0 to 999,999 and never negative.
        Dim otp As String = (BitConverter.ToUInt32(randomBytes, 0) Mod 1000000UI).ToString.PadLeft(6, "0"c) ' Random 0-999999
        Return otp
    End Function

    Public Function ValidateEmail(ByVal email As String) As Boolean
        If InStr(email, "@") > 0 And InStr(email, ".") > 0 Then    'check for a valid email address
            ' InStr is 1-based, so subtracting 1 gives the number of characters before the first
            ' "@".
            Dim local_part As String = Left(email, InStr(email, "@") - 1)    'get the local part of email

            ' The length is checked first, so shorter or longer local parts are refused before any
            ' other rule.
            If Len(local_part) < 6 Or Len(local_part) > 30 Then
                Return False    ' is the local part the correct length ?
            ElseIf InStr(local_part, "[^a-z0-9.]") > 0 Then
                Return False    ' is the local part mostly alphanumeric ? without 'special characters' at least !
            ElseIf Left(local_part, 1) = "." Or Right(local_part, 1) = "." Then
                Return False    ' is fullstop within the local part ?
            ElseIf InStr(local_part, "..") > 0 Then
                Return False    ' is more than one fullstop together ?
            Else
                Return True ' Yes , then the email is valid
            End If
        Else
            Return False
        End If
    End Function


    '======================== สร้างฟังก์ชั่นขึ้นมาให้ยาง ติดตรงนี้======================
    Public Function CropImage(originalImage As Image, ByVal Pic_circle As String) As Image
        ' The output has the same size as the source. Pixels outside the shape stay transparent
        ' because a new Bitmap starts fully clear. The returned bitmap belongs to the caller.
        Dim roundedImage As New Bitmap(originalImage.Width, originalImage.Height)
        Using g As Graphics = Graphics.FromImage(roundedImage)
            Using shapePath As New GraphicsPath()
            ' Only the exact string "1" selects the ellipse. Any other value, including Nothing,
            ' gives rounded corners.
            If Pic_circle = "1" Then
                ' Create a circular path
                shapePath.AddEllipse(0, 0, roundedImage.Width, roundedImage.Height)
            Else
                ' Create a rounded rectangle path with custom corners
                Dim radius As Integer = 20
                ' Each corner arc is drawn in a 20-pixel square, so the visible corner radius is
                ' 10 pixels. Joining the four arcs and closing the figure forms the straight edges
                ' between them.
                shapePath.AddArc(0, 0, radius, radius, 180, 90) ' Top-left corner
                shapePath.AddArc(roundedImage.Width - radius, 0, radius, radius, 270, 90) ' Top-right corner
                shapePath.AddArc(roundedImage.Width - radius, roundedImage.Height - radius, radius, radius, 0, 90) ' Bottom-right corner
                shapePath.AddArc(0, roundedImage.Height - radius, radius, radius, 90, 90) ' Bottom-left corner
                shapePath.CloseFigure()
            End If

            ' Set the clip region to the path
            Using clipRegion As New Region(shapePath)

            ' Draw the original image onto the new image with the clip region set
            g.Clip = clipRegion
            ' Drawing at Point.Empty at the image's own size means the clip alone shapes the
            ' result.
            g.DrawImage(originalImage, Point.Empty)
            End Using
            End Using
        End Using
        ' The Graphics, path and region are already disposed here; only the bitmap lives on.
        Return roundedImage
    End Function

    ''' <summary>
    ''' Debounces per key. Each call replaces the pending action and restarts the countdown, so only
    ''' the last action of a quick burst runs, interval milliseconds after the final call.
    ''' </summary>
    Public Sub StartDelayedAction(formName As String, interval As Integer, action As Action)
        ' If a timer doesn't exist for the form, create a new one
        If Not Timers.ContainsKey(formName) Then
            ' A Windows Forms timer: its Tick runs on the UI thread, so the action may touch
            ' controls directly.
            Dim newTimer As New Timer()
            ' The handler reads TimerActions at fire time rather than capturing action. This is
            ' why a later call can swap the action without adding a second handler. Stopping first
            ' makes each countdown fire only once.
            AddHandler newTimer.Tick, Sub()
                                          newTimer.Stop()
                                          TimerActions(formName).Invoke()
                                      End Sub

            ' Add the new timer to the dictionary
            Timers.Add(formName, newTimer)
        End If

        ' Assigned after the timer exists and before it starts, so Tick always finds an entry for
        ' this key.
        TimerActions(formName) = action

        ' Retrieve the timer again (either existing or newly created)
        Dim delayedActionTimer As Timer = Timers(formName)

        ' Set the interval and start the timer
        delayedActionTimer.Interval = interval
        ' Stopping before starting resets the elapsed time. A call that comes while a countdown is
        ' running pushes the action back by the full interval.
        delayedActionTimer.Stop() ' Stop the timer before starting it again
        delayedActionTimer.Start()
    End Sub
    ''' <summary>
    ''' Cancels a pending action but keeps the timer and its stored action for the next
    ''' StartDelayedAction. An unknown key does nothing.
    ''' </summary>
    Public Sub StopTimer(formName As String)
        If Timers.ContainsKey(formName) Then
            Dim formTimer As Timer = Timers(formName)
            formTimer.Stop()
        End If
    End Sub
    ''' <summary>
    ''' Checks controls in the order given and stops at the first empty one: it warns, gives that
    ''' control focus, and returns False. Controls that are neither a TextBox nor a ComboBox are
    ''' ignored.
    ''' </summary>
    Public Function ValidateInputsTextBoxComboBox(ParamArray controls As Control()) As Boolean
        ' Function for check validate
        For Each ctrl As Control In controls
            ' Text made only of spaces counts as empty.
            If TypeOf ctrl Is TextBox Then
                Dim inputTextBox As TextBox = DirectCast(ctrl, TextBox)
                If String.IsNullOrWhiteSpace(inputTextBox.Text) Then
                    M_cd.msg_confirm($"กรุณาระบุข้อมูลในช่อง {inputTextBox.Name}!", "แจ้งเตือน")
                    inputTextBox.Focus()
                    Return False
                End If
            ElseIf TypeOf ctrl Is ComboBox Then
                Dim inputComboBox As ComboBox = DirectCast(ctrl, ComboBox)
                ' A combo box passes only when an item is selected and its text is not blank.
                ' Typed text that matches no item fails.
                If inputComboBox.SelectedIndex = -1 OrElse String.IsNullOrWhiteSpace(inputComboBox.Text) Then
                    M_cd.msg_confirm($"กรุณาเลือกข้อมูลในช่อง {inputComboBox.Name}!", "แจ้งเตือน")
                    inputComboBox.Focus()
                    Return False
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Resets text boxes and combo boxes. Other control types are left alone.
    ''' </summary>
    Friend Sub ClearInputs(ParamArray controls As Control())
        For Each ctrl As Control In controls
            If TypeOf ctrl Is TextBox Then
                Dim inputTextBox As TextBox = DirectCast(ctrl, TextBox)
                inputTextBox.Clear()
            ElseIf TypeOf ctrl Is ComboBox Then
                Dim inputComboBox As ComboBox = DirectCast(ctrl, ComboBox)
                ' The text is cleared after the selection is dropped, because a DropDown-style box
                ' can keep typed text.
                inputComboBox.SelectedIndex = -1 ' Set selected index to -1 (no selection)
                inputComboBox.Text = "" ' Clear the text
            End If
        Next
    End Sub

    ''' <summary>
    ''' ตรวจสอบว่าเครื่องได้ติดตั้ง SQL Server LocalDB 2019 แล้วหรือยัง
    ''' </summary>
    ''' <returns></returns>
    Function IsSqlLocalDb2019Installed() As Boolean
        ' Both the native and the WOW6432Node views are checked, so a 32-bit process also finds an
        ' entry written by a 64-bit installer.
        Dim regKeys As String() = {
        "SOFTWARE\Microsoft\Microsoft SQL Server Local DB\Installed Versions\15.0",
        "SOFTWARE\WOW6432Node\Microsoft\Microsoft SQL Server Local DB\Installed Versions\15.0"
    }

        For Each regKey In regKeys
            ' This local key shadows the module's activation key only inside the loop; the module
            ' field is not touched.
            Using key = Registry.LocalMachine.OpenSubKey(regKey, False)
                If key IsNot Nothing Then
                    Return True
                End If
            End Using
        Next

        Return False
    End Function

    ''' <summary>
    ''' ปรับรูปแบบตัวเลข double
    ''' </summary>
    ''' <param name="value">ตัวเลข double</param>
    ''' <param name="format">ค่าเริ่มต้นคือ #,##0.00 หรือใส่เพิ่มเองตามที่ต้องการ</param>
    ''' <returns></returns>
    Public Function SafeToDoubleString(ByVal value As Object, Optional ByVal format As String = "#,##0.00") As String
        ' DBNull, Nothing and text that is not numeric all skip formatting. For example, 1234.5
        ' gives "1,234.50" using the current culture's separators.
        If Not IsDBNull(value) AndAlso value IsNot Nothing AndAlso IsNumeric(value) Then
            Return CDbl(value).ToString(format)
        End If
        ' The fallback is the bare "0", not "0.00" in the requested format.
        Return "0"
    End Function

    ''' ระบบช่องจำนวนตัวเลขมากๆ (โครงสร้าง Datagridview)
    ''' <summary>
    ''' แปลข้อความในช่อง DGV ระบบตัวเลขมากๆ ให้เป็นเลข Double
    ''' </summary>
    ''' <param name="value">ค่าจาก DGV</param>
    ''' <returns></returns>
    Public Function FormatLargeNumber(ByVal value As Double) As String
        ' Always two decimals with group separators. For example, 1234567 gives "1,234,567.00".
        Return value.ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' Accepts a plain number or one ending in either of two suffixes: the Thai suffix, which is
    ''' multiplied by 1,000,000, or "K", which is multiplied by 1,000. For example, "2.5K" gives
    ''' 2500. Empty or Nothing gives 0. Text that is still not numeric makes CDbl throw.
    ''' </summary>
    Public Function ReverseFormatLargeNumber(ByVal value As String) As Double
        If String.IsNullOrEmpty(value) Then Return 0

        value = value.Trim()
        ' Only a trailing suffix is detected. Replace then removes it and parses the rest, so "
        ' 1.5 " followed by the suffix gives 1,500,000.
        If value.EndsWith("ล้าน") Then
            Return CDbl(value.Replace("ล้าน", "").Trim()) * 1000000
        ElseIf value.EndsWith("K") Then
            Return CDbl(value.Replace("K", "").Trim()) * 1000
        Else
            ' A plain number goes through CDbl using the current culture.
            Return CDbl(value)
        End If
    End Function
    ''' <summary>
    ''' แปลข้อความในช่อง DGV ระบบตัวเลขมากๆ แล้วทำผลรวม
    ''' </summary>
    ''' <param name="dgv">DGV ที่ต้องการคำนวณ</param>
    ''' <param name="columnIndex">คอลัมน์ที่ต้องการคำนวณ</param>
    ''' <returns></returns>
    ''' <example>
    ''' 
    ''' Dim marketShareTotal As Double = Sum_Column_DataGridView_LargeNumber(dgvmarket, 2)
    ''' ID14.label_allnew.Text = marketShareTotal.ToString("#,##0.00")
    ''' </example>
    Public Function Sum_Column_DataGridView_LargeNumber(ByVal dgv As DataGridView, ByVal columnIndex As Integer) As Double
        ' Null and DBNull cells add nothing. A cell that neither parser accepts throws out of the
        ' loop.
        Dim total As Double = 0

        For Each row As DataGridViewRow In dgv.Rows
            If row.Cells(columnIndex).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(columnIndex).Value) Then
                Dim cellValue As String = row.Cells(columnIndex).Value.ToString().Trim()
                Dim cellValue_double As Double
                ' Plain numbers, including grouped ones such as "1,234.00", are parsed here under
                ' the current culture.
                If Double.TryParse(cellValue, cellValue_double) Then
                    total += cellValue_double
                Else
                    ' Only cells that fail the plain parse reach the suffix handling.
                    total += ReverseFormatLargeNumber(cellValue)
                End If
            End If
        Next

        Return total
    End Function

    ' วันที่แบบ ค.ศ. สำหรับ SQL ไม่ขึ้นกับภาษาของเครื่อง
    Public Function GetdateStart_EN(ByVal datetime As Date) As String
        ' Invariant culture forces the Gregorian calendar and "-" separators whatever the machine
        ' culture is. For example, "2024-03-15".
        Return datetime.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

    Public Function GetdateStart_datetime(ByVal datetime As Date) As String
        Return datetime.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Public Function GetdateStart_year(ByVal datetime As Date) As String
        Return datetime.ToString("yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Unlike the invariant helpers above, this follows the machine culture's calendar and date
    ''' separator.
    ''' </summary>
    Public Function Getdate_Normal(ByVal datetime As Date) As String
        Return Format(datetime, "dd/MM/yyyy")
    End Function

    Public Function GetFirstDayOfYear(ByVal CurrentDate As Date) As Date
        Return New Date(CurrentDate.Year, 1, 1)
    End Function

    ' ข้อความจางในช่องค้นหา ; GetSearchText คืนค่าว่างเมื่อยังเป็นข้อความนั้น
    Public Sub SetSearchPlaceholder(ByVal box As Control, ByVal placeholder As String)
        ' Only the text and colour are set; nothing clears them when the user focuses the box.
        ' GetSearchText treats this exact text as empty.
        box.Text = placeholder
        box.ForeColor = Color.Gray
    End Sub

    ''' <summary>
    ''' If the user types exactly the placeholder text, it is also read as empty.
    ''' </summary>
    Public Function GetSearchText(ByVal box As Control, ByVal placeholder As String) As String
        Return If(box.Text = placeholder, "", box.Text)
    End Function

    ''' <summary>
    ''' An out-of-range row or column index throws here; Nothing and DBNull become an empty string.
    ''' </summary>
    Public Function GetCellValue(ByVal dgv As DataGridView, ByVal rowIndex As Integer, ByVal columnIndex As Integer) As String
        Dim value As Object = dgv.Rows(rowIndex).Cells(columnIndex).Value
        Return If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
    End Function

    ' สิทธิ์ตามเลขช่อง (chk_1, chk_2 ...) คืน "1" เมื่อมีสิทธิ์
    Public Function Chk(ByVal index As Integer) As String
        ' Builds the permission name from the index. For example, Chk(3) asks M_permiss about
        ' "chk_3" and returns "1" or "0".
        Return If(M_permiss.HasPermission("chk_" & index), "1", "0")
    End Function

    ''' <summary>
    ''' Every field is URL-escaped into the body. When offline, a Thai error string is returned
    ''' instead of a server reply.
    ''' </summary>
    Public Function Send_SMS(ByVal umode As String, ByVal utype As String, ByVal ucmb As String, ByVal ucomname As String, ByVal uphone As String, ByVal umessage As String) As String
        If (InternetConnecttion() = True) Then
            Dim postData As String = $"umode={Uri.EscapeDataString(umode)}&utype={Uri.EscapeDataString(utype)}&ucmb={Uri.EscapeDataString(ucmb)}&ucomname={Uri.EscapeDataString(ucomname)}&uphone={Uri.EscapeDataString(uphone)}&umessage={Uri.EscapeDataString(umessage)}"
            Return PostToWeb("https://registration.example/reg/send_sms.php", postData)
        Else
            Return "Error: ไม่สามารถเชื่อมต่ออินเทอร์เน็ตได้"
        End If
    End Function

    ' ส่งไลน์ด้วย Token ของสาขาที่เข้าใช้งาน เมื่อสาขาเปิดการส่งไลน์ไว้
    Public Sub Line_Message_Post_ShopToken(ByVal msg As String)
        ' Nothing is sent when M_cd.connect reports that no connection could be opened.
        If Not M_cd.connect() Then Exit Sub
        Try
            Dim dt As New DataTable
            ' An empty Swicht_ConnectionString_Control setting picks M_cd.Cn; any other value
            ' picks M_cd.Cn2. The shop comes from the ID shown on Frm_main.
            Using cmd As New SqlClient.SqlCommand("select Shop_Line_Post, Shop_Token_Line, Shop_Userid_Line from tb_Shop where Shop_ID=@Shop_ID", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.Lbl_ShopID.Text)
                dt.Load(cmd.ExecuteReader())
            End Using
            ' A message goes out only when a row exists, Shop_Line_Post is exactly "1" and a token
            ' is set. The reply from line_messaging_api is ignored.
            If dt.Rows.Count > 0 AndAlso dt.Rows(0)("Shop_Line_Post").ToString = "1" AndAlso dt.Rows(0)("Shop_Token_Line").ToString <> "" Then
                line_messaging_api(dt.Rows(0)("Shop_Userid_Line").ToString, msg, dt.Rows(0)("Shop_Token_Line").ToString)
            End If
        Finally
            ' The connection is closed even when the query throws; the exception still reaches the
            ' caller.
            M_cd.CloseConnect()
        End Try
    End Sub

    ''' <summary>
    ''' Turns non-breaking and zero-width spaces into ordinary spaces, removes each listed sequence,
    ''' then trims. For example, "O'Brien; --x" becomes "OBrien x". Blank input, including Nothing,
    ''' returns an empty string.
    ''' </summary>
    Public Function CleanTextinput(ByVal inputText As String) As String
        If String.IsNullOrWhiteSpace(inputText) Then Return String.Empty

        ' แปลง nbsp (&nbsp) ให้เป็น space ปกติ, zero-width space
        inputText = inputText.Replace(Chr(160), " ").Replace(ChrW(&H200B), " ")

        ' ตัดคำต้องห้ามที่เกี่ยวกับ SQL
        Dim badPatterns = {"'", """", ";", "--", "/*", "*/", "xp_"}
        ' Each sequence is removed with one pass of Replace, in the order listed.
        For Each pattern In badPatterns
            inputText = inputText.Replace(pattern, "")
        Next

        ' ตัดช่องว่างหน้า-หลัง
        Dim cleanstring As String = inputText.Trim
        Debug.WriteLine("Cleaned Text: " & cleanstring)
        Return cleanstring
    End Function
    ''' <summary>
    ''' Deletes only after a SELECT finds a matching row, so a missing value shows no message at
    ''' all. The value has its single quotes doubled; tableName and columnName are inserted as
    ''' given.
    ''' </summary>
    Public Sub DeleteIfExists(tableName As String, columnName As String, value As String)
        Dim safeValue As String = (value & "").Replace("'", "''")
        ' M_cd.Sql is shared state: it must be set before each M_cd call that runs it, and the
        ' DELETE below replaces it.
        M_cd.Sql = $"SELECT TOP(1) * FROM {tableName} WHERE {columnName} = '" & safeValue & "'"
        Dim cmd As DataTable = M_cd.cmd_excuteTeDataTable

        ' Zero affected rows after a positive check shows the error message; any other count shows
        ' the success message.
        If cmd.Rows.Count > 0 Then
            Cursor.Current = Cursors.WaitCursor
            M_cd.connect()
            M_cd.Sql = $"DELETE FROM {tableName} WHERE {columnName} = '" & safeValue & "'"
            If M_cd.cmd_excuteNonquery() = 0 Then
                M_cd.msg_error("ลบข้อมูลใน (" & tableName & ") ไม่ได้ !", "ผิดพลาด")
            Else
                M_cd.msg_ok("ลบข้อมูลใน (" & tableName & ") ok", "สำเร็จ")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any exception, such as an index out of range, yields an empty string, as do Nothing and
    ''' DBNull.
    ''' </summary>
    Public Function SafeCellStringFromRow(row As DataGridViewRow, colIndex As Integer) As String
        Try
            Dim cellValue = row.Cells(colIndex).Value
            If IsDBNull(cellValue) OrElse cellValue Is Nothing Then Return ""
            Return cellValue.ToString()
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Shows a modal password box. The typed text is returned on OK or Enter, and Nothing is
    ''' returned on Cancel, Esc or closing the window.
    ''' </summary>
    Public Function PromptPassword(ByVal title As String) As String
        Using promptForm As New Form()
        Dim promptLabel As New Label() With {.Text = "กรุณาใส่รหัสผ่าน:", .AutoSize = True, .Top = 10, .Left = 10}
        Dim passwordBox As New TextBox() With {.Top = 30, .Left = 10, .Width = 200, .UseSystemPasswordChar = True}
        Dim okButton As New Button() With {.Text = "OK", .Top = 60, .Left = 10, .DialogResult = DialogResult.OK}
        Dim cancelButton As New Button() With {.Text = "Cancel", .Top = 60, .Left = 90, .DialogResult = DialogResult.Cancel}

        promptForm.Text = title
        promptForm.FormBorderStyle = FormBorderStyle.FixedDialog
        promptForm.StartPosition = FormStartPosition.CenterScreen
        promptForm.MaximizeBox = False
        promptForm.MinimizeBox = False
        promptForm.Controls.AddRange(New Control() {promptLabel, passwordBox, okButton, cancelButton})
        promptForm.AcceptButton = okButton
        promptForm.CancelButton = cancelButton
        promptForm.ClientSize = New Size(220, 100)

        ' The text is read before the Using block disposes the form, so the returned value is
        ' still valid.
        If promptForm.ShowDialog() = DialogResult.OK Then
            Return passwordBox.Text
        Else
            Return Nothing
        End If
        End Using
    End Function

    ''' <summary>
    ''' Spells a baht amount in Thai words, with satang for the two decimal places.
    ''' </summary>
    Public Class MoneyExt
        ''' <summary>
        ''' Rounds to two decimals and reads the digits from most to least significant.
        ''' PositionToText maps each place to its word, and several special cases handle 1 and 2.
        ''' For example, 21 gives "ยี่สิบเอ็ดบาทถ้วน". Amounts of 10,000,000,000,000 or more return
        ''' an empty string.
        ''' </summary>
        Public Function NumberToThaiWord(ByVal InputNumber As Double) As String
            If InputNumber = 0 Then
                NumberToThaiWord = "ศูนย์บาทถ้วน"
                Return NumberToThaiWord
            End If

            ' The fixed two-decimal format means the satang part always has exactly two digits
            ' after Split.
            Dim numberText As String = InputNumber.ToString("###0.00")
            ' The check runs on the rounded text, so a value that rounds up to the limit is
            ' refused too.
            If CDbl(numberText) >= 10000000000000.0 Then
                NumberToThaiWord = ""
                Return NumberToThaiWord
            End If

            Dim parts(2) As String
            ' Split replaces the array sized above. Index 0 holds the baht digits and index 1 the
            ' satang digits.
            parts = numberText.Split("."c)
            Dim bahtPart As String = parts(0)
            Dim satangPart As String = parts(1)
            Dim digitCount As Integer = 0
            digitCount = bahtPart.Length
            Dim position As Integer
            Dim currentDigit As Integer = 0
            Dim previousDigit As Integer = 0
            Dim digitWord As String = ""
            Dim positionWord As String = ""
            Dim bahtWords As String = ""
            Dim charIndex As Integer = 0
            Dim satangDigitWord, satangWords, unitWord As String

            ' position is the place counted from the right, with 1 for units. charIndex walks the
            ' same digits from the left.
            For position = digitCount To 1 Step -1
                previousDigit = currentDigit
                currentDigit = CInt(bahtPart.Substring(charIndex, 1))
                ' A zero in the millions place still emits the word for million, so the higher
                ' places read correctly. For example, 10,000,000: position 8 gives "สิบ", position
                ' 7 gives "ล้าน", and the result is "สิบล้านบาทถ้วน".
                If currentDigit = 0 AndAlso position = 7 Then
                    positionWord = "ล้าน"
                ElseIf currentDigit = 0 Then
                    positionWord = ""
                Else
                    positionWord = PositionToText(position)
                End If

                ' In a tens place, 2 takes its own prefix and 1 takes no digit word. For example,
                ' 12 gives "สิบสอง".
                If currentDigit = 2 AndAlso positionWord = "สิบ" Then
                    digitWord = "ยี่"
                ElseIf currentDigit = 1 AndAlso positionWord = "สิบ" Then
                    digitWord = ""
                ElseIf currentDigit = 1 AndAlso positionWord = "ล้าน" AndAlso digitCount >= 8 Then
                    If previousDigit = 0 Then
                        digitWord = "หนึ่ง"
                    Else
                        digitWord = "เอ็ด"
                    End If
                ElseIf currentDigit = 1 AndAlso positionWord = "" AndAlso digitCount > 1 Then
                    ' A units 1 in a multi-digit amount is "เอ็ด", as in 101 giving
                    ' "หนึ่งร้อยเอ็ด".
                    digitWord = "เอ็ด"
                Else
                    digitWord = NumberToText(currentDigit)
                End If
                charIndex += 1
                bahtWords = bahtWords & digitWord & positionWord
            Next

            charIndex = 0
            previousDigit = 0
            digitCount = satangPart.Length
            satangDigitWord = ""
            satangWords = ""
            ' Zero satang adds no words, and the baht part then ends with the "whole baht" wording
            ' instead.
            If CDbl(satangPart) > 0 Then
                For position = digitCount To 1 Step -1
                    previousDigit = currentDigit
                    currentDigit = CInt(satangPart.Substring(charIndex, 1))
                    ' A satang 1 in the tens place is spoken as the tens word alone. For example,
                    ' 0.15 gives "สิบห้าสตางค์".
                    If currentDigit = 1 AndAlso position = 2 Then
                        positionWord = "สิบ"
                    ElseIf currentDigit = 0 Then
                        positionWord = ""
                    Else
                        positionWord = PositionToText(position)
                    End If

                    If currentDigit = 2 AndAlso positionWord = "สิบ" Then
                        satangDigitWord = "ยี่"
                    ElseIf currentDigit = 1 AndAlso position = 2 Then
                        satangDigitWord = ""
                    ElseIf currentDigit = 1 AndAlso positionWord = "" AndAlso digitCount > 1 Then
                        If previousDigit = 0 Then
                            satangDigitWord = "หนึ่ง"
                        Else
                            satangDigitWord = "เอ็ด"
                        End If
                    Else
                        satangDigitWord = NumberToText(currentDigit)
                    End If
                    charIndex += 1
                    satangWords = satangWords & satangDigitWord & positionWord
                Next
                satangWords &= "สตางค์"
            Else
                satangWords = ""
            End If

            ' With no satang words the amount ends in "บาทถ้วน". A zero baht part with satang
            ' omits the baht unit, so 0.25 gives "ยี่สิบห้าสตางค์".
            If satangWords = "" Then
                unitWord = "บาทถ้วน"
            Else
                If CDbl(bahtPart) <> 0 Then
                    unitWord = "บาท"
                Else
                    unitWord = ""
                End If
            End If

            ' The baht digits, unit word and satang words are joined with no spaces.
            NumberToThaiWord = bahtWords & unitWord & satangWords
        End Function

        ''' <summary>
        ''' Maps the digits 1 to 9 to their Thai words. Zero and any other value give an empty
        ''' string.
        ''' </summary>
        Private Function NumberToText(ByVal CurrentNum As Integer) As String
            Dim numberWord As String = ""
            Select Case CurrentNum
                Case 0
                    numberWord = ""
                Case 1
                    numberWord = "หนึ่ง"
                Case 2
                    numberWord = "สอง"
                Case 3
                    numberWord = "สาม"
                Case 4
                    numberWord = "สี่"
                Case 5
                    numberWord = "ห้า"
                Case 6
                    numberWord = "หก"
                Case 7
                    numberWord = "เจ็ด"
                Case 8
                    numberWord = "แปด"
                Case 9
                    numberWord = "เก้า"
            End Select
            Return numberWord
        End Function

        ''' <summary>
        ''' Places 1 to 7 give units up to million. Places 8 to 13 repeat the tens-to-million words
        ''' for the part above one million.
        ''' </summary>
        Private Function PositionToText(ByVal CurrentPos As Integer) As String
            Dim positionWord As String = ""
            Select Case CurrentPos
                Case 0
                    positionWord = ""
                Case 1
                    positionWord = ""
                Case 2
                    positionWord = "สิบ"
                Case 3
                    positionWord = "ร้อย"
                Case 4
                    positionWord = "พัน"
                Case 5
                    positionWord = "หมื่น"
                Case 6
                    positionWord = "แสน"
                Case 7
                    positionWord = "ล้าน"
                ' From here the words restart for the millions group. For example, position 8 is
                ' ten million, spoken as "สิบ" followed by the million word at position 7.
                Case 8
                    positionWord = "สิบ"
                Case 9
                    positionWord = "ร้อย"
                Case 10
                    positionWord = "พัน"
                Case 11
                    positionWord = "หมื่น"
                Case 12
                    positionWord = "แสน"
                Case 13
                    positionWord = "ล้าน"
            End Select
            Return positionWord
        End Function
    End Class

    ''' <summary>
    ''' Fills a large-icon ListView from Dt: one item per row, its picture read from the PicCol bytes
    ''' (NoPic when empty or unreadable) and its text the TextCols values joined by " | ".
    ''' </summary>
    Friend Sub Load_item(Img As ImageList, Lv As ListView, Dt As DataTable, NoPic As Image, PicCol As String, ParamArray TextCols() As String)
        ' The ImageList is cleared together with the items, so image index i always belongs to the
        ' i-th item added below.
        Lv.Items.Clear()
        Img.Images.Clear()
        Lv.LargeImageList = Img
        For Each r As DataRow In Dt.Rows
            ' An unreadable or missing picture keeps NoPic. Decoding errors are dropped so one bad
            ' row does not stop the list.
            Dim Pic As Image = NoPic
            Try
                If Not IsDBNull(r(PicCol)) Then Pic = Image.FromStream(New IO.MemoryStream(CType(r(PicCol), Byte())))
            Catch ex As Exception
            End Try
            Img.Images.Add(Pic)
            ' The item's image index is the one just added, that is, the current count minus 1.
            Lv.Items.Add(String.Join(" | ", TextCols.Select(Function(c) r(c).ToString)), Img.Images.Count - 1)
        Next
    End Sub

    ''' <summary>
    ''' Forwards its arguments unchanged to Load_item.
    ''' </summary>
    Friend Sub Load_Sale_item_frm_Sale(Img As ImageList, Lv As ListView, Dt As DataTable, NoPic As Image, PicCol As String, ParamArray TextCols() As String)
        Load_item(Img, Lv, Dt, NoPic, PicCol, TextCols)
    End Sub
    ''' <summary>
    ''' Ends the Excel of an export that failed: the workbook is closed unsaved, Excel quits, and
    ''' the sheet, workbook and application are released with the form's own release method.
    ''' </summary>
    Friend Sub Quit_Excel(app As Object, wb As Object, ws As Object, release As Action(Of Object))
        ' Without an application object there is nothing to close or release.
        If app Is Nothing Then Exit Sub
        Try
            ' Errors while closing or quitting are ignored, so the release calls below still run.
            If wb IsNot Nothing Then wb.Close(False)
            app.Quit()
        Catch
        End Try
        ' Released from the inside out: sheet, then workbook, then application.
        If ws IsNot Nothing Then release(ws)
        If wb IsNot Nothing Then release(wb)
        release(app)
    End Sub
    ''' <summary>
    ''' Empties a panel that a screen fills with built controls, and frees each control with what
    ''' it was given: its own font (not one inherited from the panel), its pictures (a button's
    ''' and the background), its shape (Region) and a ToolTip kept in its Tag. Controls inside a control are freed the same way.
    ''' </summary>
    Friend Sub Clear_Panel(panel As Control)
        ' The child list is copied first because disposing a control removes it from
        ' panel.Controls, which would break a live enumeration. Children are cleared before their
        ' parent.
        For Each c As Control In panel.Controls.Cast(Of Control)().ToArray()
            Clear_Panel(c)
            Dim fnt As Font = c.Font
            ' A control with no font of its own returns its parent's Font object, so a reference
            ' comparison tells the two apart and keeps a shared font from being disposed.
            Dim own_font As Boolean = fnt IsNot panel.Font
            Dim img As Image = If(TypeOf c Is ButtonBase, DirectCast(c, ButtonBase).Image, Nothing)
            Dim back As Image = c.BackgroundImage
            Dim tip As ToolTip = TryCast(c.Tag, ToolTip)
            Dim shape As Region = c.Region
            ' The resources are collected before Dispose, then freed after the control no longer
            ' uses them.
            c.Dispose()
            If own_font Then fnt.Dispose()
            If img IsNot Nothing Then img.Dispose()
            If back IsNot Nothing Then back.Dispose()
            If tip IsNot Nothing Then tip.Dispose()
            If shape IsNot Nothing Then shape.Dispose()
        Next
    End Sub
End Module
