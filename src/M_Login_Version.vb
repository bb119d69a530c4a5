' Decides whether login may proceed and checks release-version strings of the form "V yyyy-MM-dd"
' with an optional ".n" suffix. ReadServerReleaseVersion fetches text from ProgramVersionUrl, and
' ParseServerReleaseVersion pulls a validated "version" field out of it. EvaluateLoginVersion
' always returns an allowed status with no update required, and keeps the server version only if
' ValidReleaseVersion accepts it.
Imports System
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json.Linq

''' <summary>
''' A new instance has Allowed False and null strings, which is what VersionUnavailable returns
''' apart from its message.
''' </summary>
Friend Class LoginVersionStatus
    Friend Property Allowed As Boolean
    Friend Property UpdateRequired As Boolean
    Friend Property ServerVersion As String
    Friend Property Message As String
End Class

Friend Module M_Login_Version
    Friend Const ProgramReleaseVersion As String = "V 2026-10-28.1"
    ''' <summary>
    ''' This is ReadOnly rather than Const because it is built from another module's value at run
    ''' time.
    ''' </summary>
    Friend ReadOnly ProgramVersionUrl As String = CyvivelServerUrls.RegistrationBaseUrl & "/File_Update/Smartphone_update/version.php"

    Friend Function EvaluateLoginVersion(policy As Dictionary(Of String, String), serverVersion As String) As LoginVersionStatus
        Dim validServerVersion = ValidReleaseVersion(serverVersion)
        ' ServerVersion is Nothing for a missing or malformed version, so ReadLoginVersionStatus,
        ' which passes Nothing, always gets Nothing here.
        Return New LoginVersionStatus With {
            .Allowed = True,
            .UpdateRequired = False,
            .ServerVersion = If(validServerVersion, serverVersion.Trim(), Nothing),
            .Message = "พร้อมเข้าสู่ระบบ (ไม่บังคับอัปเดต)"}
    End Function

    Friend Function ValidReleaseVersion(value As String) As Boolean
        If String.IsNullOrWhiteSpace(value) Then Return False
        ' The pattern anchors the whole trimmed text: exactly one space after "V", and at most
        ' five suffix digits.
        Dim match = System.Text.RegularExpressions.Regex.Match(value.Trim(), "\AV (\d{4}-\d{2}-\d{2})(?:\.(\d{1,5}))?\z")
        Dim releaseDate As Date
        ' The regex accepts any digits, so TryParseExact is what rejects an impossible calendar
        ' day.
        If Not match.Success OrElse Not Date.TryParseExact(match.Groups(1).Value, "yyyy-MM-dd",
            System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, releaseDate) Then Return False
        ' Five digits always fit an Integer, so Parse cannot overflow; ".65535" passes and
        ' ".65536" fails.
        Return Not match.Groups(2).Success OrElse Integer.Parse(match.Groups(2).Value, System.Globalization.CultureInfo.InvariantCulture) <= UShort.MaxValue
    End Function

    Friend Function VersionUnavailable(message As String) As LoginVersionStatus
        Return New LoginVersionStatus With {.Message = message}
    End Function

    Friend Function ReadLoginVersionStatus(machine As String, project As String) As LoginVersionStatus
        Return EvaluateLoginVersion(Nothing, Nothing)
    End Function

    Friend Function ReadServerReleaseVersion() As String
        Dim result = CyvivelUpdateService.ReadText(ProgramVersionUrl, Nothing)
        ' Any state other than Ready gives an empty string rather than an exception.
        If result.State <> CyvivelUpdateState.Ready Then Return String.Empty
        Return ParseServerReleaseVersion(result.Body)
    End Function

    Friend Function ParseServerReleaseVersion(response As String) As String
        Dim jsonData = JObject.Parse(response)
        Dim serverVersion As JToken = jsonData("version")
        ' A JSON number such as 5 is rejected even if its text would match, because the token must
        ' be a string.
        If serverVersion Is Nothing OrElse serverVersion.Type <> JTokenType.String OrElse Not ValidReleaseVersion(serverVersion.Value(Of String)) Then
            Throw New InvalidDataException("Invalid version response")
        End If
        Return serverVersion.Value(Of String).Trim()
    End Function
End Module
