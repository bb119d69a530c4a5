' Stand-in for Microsoft SQL Server: SQL Server's built-in functions, registered as SQLite functions.
Imports System.Text.RegularExpressions

Public Module Functions
    ''' <summary>An error raised inside a function: kept so the statement's failure carries its number.</summary>
    Private Function Fail(number As Integer, message As String) As TdsError
        Native.Functions_PendingError = New TdsError(number, message)
        Return Native.Functions_PendingError
    End Function

    Private Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function
    Private Function Txt(v As Object) As String
        Return TType.ToText(v)
    End Function
    Private Function Dbl(v As Object) As Double
        If TypeOf v Is String Then
            Dim d As Double
            Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d)
            Return d
        End If
        Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
    End Function
    Private Function Num(d As Double) As Object
        If d = Math.Floor(d) AndAlso Math.Abs(d) < 9.0E+18 Then Return CLng(d)
        Return d
    End Function

    Public Function Culture(name As Object) As CultureInfo
        Dim n = If(IsNull(name), "", CStr(name).Trim().ToLowerInvariant())
        Select Case n
            Case "", "en", "us_english", "english" : Return New CultureInfo("en-US")
            Case "th", "thai" : Return New CultureInfo("th-TH")
        End Select
        Try
            Return New CultureInfo(n)
        Catch ex As CultureNotFoundException
            ' An unknown culture falls back to en-US here, while SQL Server's FORMAT raises an
            ' error for a culture that is not valid.
            Return New CultureInfo("en-US")
        End Try
    End Function

    ''' <summary>Registers the functions on one SQLite connection.</summary>
    Public Sub Register(c As SqliteConnection, s As Session)
        c.CreateFunction(Of Object)("tsql_getdate", Function(a As Object()) TType.DateText(DateTime.Now))
        c.CreateFunction(Of Object)("tsql_getutcdate", Function(a As Object()) TType.DateText(DateTime.UtcNow))
        c.CreateFunction(Of Object)("tsql_len", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(CLng(Txt(a(0)).TrimEnd(" "c).Length))))
        ' Every text value counts two bytes per character, so DATALENGTH of a varchar comes out
        ' doubled here; SQL Server counts a varchar's stored bytes.
        c.CreateFunction(Of Object)("tsql_datalength", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(CLng(If(TypeOf a(0) Is Byte(), CType(a(0), Byte()).Length, Txt(a(0)).Length * 2)))))
        c.CreateFunction(Of Object)("tsql_charindex", AddressOf CharIndex)
        ' RIGHT with a negative length gives an empty string in this stub, while SQL Server raises
        ' an invalid length error.
        c.CreateFunction(Of Object)("tsql_right", Function(a As Object()) If(IsNull(a(0)) OrElse IsNull(a(1)), Nothing, CObj(RightText(Txt(a(0)), CInt(Dbl(a(1)))))))
        c.CreateFunction(Of Object)("tsql_stuff", AddressOf Stuff)
        ' A negative count gives an empty string here and in tsql_space below, while SQL Server's
        ' REPLICATE and SPACE return NULL for it.
        c.CreateFunction(Of Object)("tsql_replicate", Function(a As Object()) If(IsNull(a(0)) OrElse IsNull(a(1)), Nothing, CObj(String.Concat(Enumerable.Repeat(Txt(a(0)), Math.Max(0, CInt(Dbl(a(1)))))))))
        c.CreateFunction(Of Object)("tsql_space", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(New String(" "c, Math.Max(0, CInt(Dbl(a(0))))))))
        c.CreateFunction(Of Object)("tsql_reverse", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(New String(Txt(a(0)).Reverse().ToArray()))))
        ' QUOTENAME's optional quote character is ignored and input of any length is accepted; SQL
        ' Server honours the second argument and returns NULL past 128 characters.
        c.CreateFunction(Of Object)("tsql_quotename", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj("[" & Txt(a(0)).Replace("]", "]]") & "]")))
        c.CreateFunction(Of Object)("tsql_concat", Function(a As Object()) String.Concat(a.Select(Function(x) If(Txt(x), ""))))
        c.CreateFunction(Of Object)("tsql_concat_ws", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(String.Join(Txt(a(0)), a.Skip(1).Where(Function(x) Not IsNull(x)).Select(Function(x) Txt(x))))))
        c.CreateFunction(Of Object)("tsql_isnumeric", Function(a As Object()) CObj(If(Not IsNull(a(0)) AndAlso Double.TryParse(Txt(a(0)), NumberStyles.Any, CultureInfo.InvariantCulture, Nothing), 1L, 0L)))
        c.CreateFunction(Of Object)("tsql_isdate", Function(a As Object()) CObj(If(TType.ToDate(a(0)).HasValue, 1L, 0L)))
        c.CreateFunction(Of Object)("tsql_patindex", AddressOf PatIndex)
        c.CreateFunction(Of Object)("tsql_round", AddressOf RoundFn)
        c.CreateFunction(Of Object)("tsql_ceiling", Function(a As Object()) If(IsNull(a(0)), Nothing, Num(Math.Ceiling(Dbl(a(0))))))
        c.CreateFunction(Of Object)("tsql_floor", Function(a As Object()) If(IsNull(a(0)), Nothing, Num(Math.Floor(Dbl(a(0))))))
        ' POWER always gives a double here, while SQL Server returns the type of its first
        ' argument, so POWER(2, 0.5) is 1 there and about 1.414 here.
        c.CreateFunction(Of Object)("tsql_power", Function(a As Object()) If(IsNull(a(0)) OrElse IsNull(a(1)), Nothing, CObj(Math.Pow(Dbl(a(0)), Dbl(a(1))))))
        c.CreateFunction(Of Object)("tsql_sqrt", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(Math.Sqrt(Dbl(a(0))))))
        c.CreateFunction(Of Object)("tsql_sign", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(CLng(Math.Sign(Dbl(a(0)))))))
        c.CreateFunction(Of Object)("tsql_newid", Function(a As Object()) Guid.NewGuid().ToString().ToUpperInvariant())
        c.CreateFunction(Of Object)("tsql_choose", Function(a As Object()) If(IsNull(a(0)) OrElse Dbl(a(0)) < 1 OrElse Dbl(a(0)) >= a.Length, Nothing, a(CInt(Dbl(a(0))))))
        c.CreateFunction(Of Object)("tsql_add", AddressOf Add)
        c.CreateFunction(Of Object)("tsql_div", AddressOf Divide)
        c.CreateFunction(Of Object)("tsql_year", Function(a As Object()) DatePart("year", a(0)))
        c.CreateFunction(Of Object)("tsql_month", Function(a As Object()) DatePart("month", a(0)))
        c.CreateFunction(Of Object)("tsql_day", Function(a As Object()) DatePart("day", a(0)))
        c.CreateFunction(Of Object)("tsql_datepart", Function(a As Object()) DatePart(Txt(a(0)), a(1)))
        c.CreateFunction(Of Object)("tsql_datename", AddressOf DateName)
        c.CreateFunction(Of Object)("tsql_datediff", AddressOf DateDiff)
        c.CreateFunction(Of Object)("tsql_dateadd", AddressOf DateAdd)
        c.CreateFunction(Of Object)("tsql_eomonth", AddressOf EoMonth)
        c.CreateFunction(Of Object)("tsql_datefromparts", Function(a As Object()) If(a.Any(Function(x) IsNull(x)), Nothing, CObj(TType.DateText(New DateTime(CInt(Dbl(a(0))), CInt(Dbl(a(1))), CInt(Dbl(a(2))))))))
        c.CreateFunction(Of Object)("tsql_format", AddressOf FormatFn)
        c.CreateFunction(Of Object)("tsql_convert", AddressOf ConvertFn)
        c.CreateFunction(Of Object)("tsql_todate", Function(a As Object()) ToDateText(a(0)))
        c.CreateFunction(Of Object)("tsql_objid", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(ObjectId(Txt(a(0))))))
        c.CreateFunction(Of Object)("tsql_objname", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(ObjectName(Txt(a(0))))))
        c.CreateFunction(Of Object)("tsql_typename", Function(a As Object()) TType.Parse(Txt(a(0))).Name)
        c.CreateFunction(Of Object)("tsql_typelen", AddressOf TypeLength)
        c.CreateFunction(Of Object)("tsql_session_context", Function(a As Object()) s.SessionContext(Txt(a(0))))
        c.CreateFunction(Of Object, Object, Object)("like", Function(p As Object, v As Object) LikeFn({p, v}))
        c.CreateFunction(Of Object, Object, Object, Object)("like", Function(p As Object, v As Object, e As Object) LikeFn({p, v, e}))
    End Sub

    ' ---- text ----
    Private Function CharIndex(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
        Dim start = If(a.Length > 2 AndAlso Not IsNull(a(2)), Math.Max(1, CInt(Dbl(a(2)))), 1)
        Dim hay = Txt(a(1))
        If start > hay.Length Then Return 0L
        Return CLng(hay.IndexOf(Txt(a(0)), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
    End Function

    Private Function RightText(s As String, n As Integer) As String
        If n <= 0 Then Return ""
        Return If(n >= s.Length, s, s.Substring(s.Length - n))
    End Function

    Private Function Stuff(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) OrElse IsNull(a(2)) Then Return Nothing
        Dim s = Txt(a(0)), start = CInt(Dbl(a(1))), n = CInt(Dbl(a(2)))
        If start < 1 OrElse start > s.Length OrElse n < 0 Then Return Nothing
        Return s.Substring(0, start - 1) & If(Txt(a(3)), "") & If(start - 1 + n >= s.Length, "", s.Substring(start - 1 + n))
    End Function

    Private ReadOnly LikeCache As New System.Collections.Concurrent.ConcurrentDictionary(Of String, Regex)

    ''' <summary>T-SQL LIKE: % _ [set] [^set], optional escape, case-insensitive.</summary>
    Public Function LikePattern(p As String, esc As String) As Regex
        Return LikeCache.GetOrAdd(p & ChrW(0) & esc, Function(k)
                                                        Dim sb As New StringBuilder("^")
                                                        Dim i = 0
                                                        While i < p.Length
                                                            Dim ch = p(i)
                                                            If esc <> "" AndAlso ch = esc(0) AndAlso i + 1 < p.Length Then
                                                                sb.Append(Regex.Escape(p(i + 1).ToString())) : i += 2 : Continue While
                                                            End If
                                                            Select Case ch
                                                                Case "%"c : sb.Append(".*")
                                                                Case "_"c : sb.Append(".")
                                                                Case "["c
                                                                    Dim j = p.IndexOf("]"c, i + 1)
                                                                    If j < 0 Then
                                                                        sb.Append("\[")
                                                                    Else
                                                                        Dim body = p.Substring(i + 1, j - i - 1)
                                                                        Dim neg = body.StartsWith("^")
                                                                        If neg Then body = body.Substring(1)
                                                                        sb.Append("[").Append(If(neg, "^", "")).Append(body.Replace("\", "\\").Replace("[", "\[")).Append("]")
                                                                        i = j
                                                                    End If
                                                                Case Else : sb.Append(Regex.Escape(ch.ToString()))
                                                            End Select
                                                            i += 1
                                                        End While
                                                        Return New Regex(sb.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
                                                    End Function)
    End Function

    Private Function LikeFn(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
        Dim esc = If(a.Length > 2 AndAlso Not IsNull(a(2)), Txt(a(2)), "")
        Return If(LikePattern(Txt(a(0)), esc).IsMatch(Txt(a(1))), 1L, 0L)
    End Function

    Private Function PatIndex(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
        Dim p = Txt(a(0))
        ' Leading and trailing % are stripped and the rest is searched anywhere, so
        ' PATINDEX('ab%', 'xab') gives 2 here but 0 in SQL Server, where a pattern without a
        ' leading % must match from the start.
        Dim rx = LikePattern(p.TrimStart("%"c).TrimEnd("%"c), "")
        Dim core = New Regex(rx.ToString().TrimStart("^"c).TrimEnd("$"c), rx.Options)
        Dim m = core.Match(Txt(a(1)))
        Return If(m.Success, CLng(m.Index + 1), 0L)
    End Function

    ' ---- numbers ----
    Private Function RoundFn(a As Object()) As Object
        If IsNull(a(0)) Then Return Nothing
        Dim d = CDec(Dbl(a(0)))
        Dim n = If(a.Length > 1 AndAlso Not IsNull(a(1)), CInt(Dbl(a(1))), 0)
        Dim trunc = a.Length > 2 AndAlso Not IsNull(a(2)) AndAlso Dbl(a(2)) <> 0
        Dim f = CDec(Math.Pow(10, Math.Abs(n)))
        Dim r As Decimal
        If n >= 0 Then
            r = If(trunc, Decimal.Truncate(d * f) / f, Math.Round(d, Math.Min(n, 28), MidpointRounding.AwayFromZero))
        Else
            r = If(trunc, Decimal.Truncate(d / f) * f, Math.Round(d / f, MidpointRounding.AwayFromZero) * f)
        End If
        If TypeOf a(0) Is Long Then Return CLng(r)
        Return CDbl(r)
    End Function

    Private Function Add(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
        Dim x = a(0), y = a(1)
        If TypeOf x Is String AndAlso TypeOf y Is String Then Return CStr(x) & CStr(y)
        ' Binary operands give NULL here, while SQL Server's + joins binary values.
        If TypeOf x Is Byte() OrElse TypeOf y Is Byte() Then Return Nothing
        If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) + CLng(y)
        ' A string added to a number goes through Dbl, where unparsable text counts as 0; SQL
        ' Server raises conversion error 245 instead.
        Return Num(Dbl(x) + Dbl(y))
    End Function

    Private Function Divide(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
        Dim y = Dbl(a(1))
        If y = 0 Then Throw Fail(8134, "Divide by zero error encountered.")
        If TypeOf a(0) Is Long AndAlso TypeOf a(1) Is Long Then Return CLng(a(0)) \ CLng(a(1))
        Return Dbl(a(0)) / y
    End Function

    ' ---- dates ----
    Private Function ToDateText(v As Object) As Object
        If IsNull(v) Then Return Nothing
        Dim d = TType.ToDate(v)
        Return If(d.HasValue, CObj(TType.DateText(d.Value)), v)
    End Function

    Private Function Part(p As String) As String
        Select Case p.Trim().ToLowerInvariant()
            Case "yy", "yyyy", "year" : Return "year"
            Case "qq", "q", "quarter" : Return "quarter"
            Case "mm", "m", "month" : Return "month"
            Case "dy", "y", "dayofyear" : Return "dayofyear"
            Case "dd", "d", "day" : Return "day"
            Case "wk", "ww", "week" : Return "week"
            Case "dw", "weekday" : Return "weekday"
            Case "hh", "hour" : Return "hour"
            Case "mi", "n", "minute" : Return "minute"
            Case "ss", "s", "second" : Return "second"
            Case "ms", "millisecond" : Return "millisecond"
        End Select
        Return p.ToLowerInvariant()
    End Function

    Private Function DatePart(p As String, v As Object) As Object
        Dim d = TType.ToDate(v)
        If Not d.HasValue Then Return Nothing
        Dim x = d.Value
        Select Case Part(p)
            Case "year" : Return CLng(x.Year)
            Case "quarter" : Return CLng((x.Month - 1) \ 3 + 1)
            Case "month" : Return CLng(x.Month)
            Case "dayofyear" : Return CLng(x.DayOfYear)
            Case "day" : Return CLng(x.Day)
            Case "week" : Return CLng(CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(x, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
            ' Sunday is always 1, as under SQL Server's us_english default; SET DATEFIRST has no
            ' effect on this stub.
            Case "weekday" : Return CLng(x.DayOfWeek) + 1
            Case "hour" : Return CLng(x.Hour)
            Case "minute" : Return CLng(x.Minute)
            Case "second" : Return CLng(x.Second)
            Case "millisecond" : Return CLng(x.Millisecond)
        End Select
        ' An unknown date part gives NULL here, and DATEDIFF below does the same, while SQL Server
        ' rejects it with an error.
        Return Nothing
    End Function

    Private Function DateName(a As Object()) As Object
        Dim d = TType.ToDate(a(1))
        If Not d.HasValue Then Return Nothing
        Select Case Part(Txt(a(0)))
            Case "month" : Return d.Value.ToString("MMMM", CultureInfo.InvariantCulture)
            Case "weekday" : Return d.Value.DayOfWeek.ToString()
        End Select
        Return Txt(DatePart(Txt(a(0)), a(1)))
    End Function

    Private Function DateDiff(a As Object()) As Object
        Dim d1 = TType.ToDate(a(1)), d2 = TType.ToDate(a(2))
        If Not d1.HasValue OrElse Not d2.HasValue Then Return Nothing
        Dim x = d1.Value, y = d2.Value
        Select Case Part(Txt(a(0)))
            Case "year" : Return CLng(y.Year - x.Year)
            Case "quarter" : Return CLng((y.Year - x.Year) * 4 + ((y.Month - 1) \ 3) - ((x.Month - 1) \ 3))
            Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
            Case "day", "dayofyear", "weekday" : Return CLng((y.Date - x.Date).TotalDays)
            Case "week" : Return CLng(Math.Floor((y.Date.AddDays(-CInt(y.DayOfWeek)) - x.Date.AddDays(-CInt(x.DayOfWeek))).TotalDays / 7))
            Case "hour" : Return CLng(Math.Floor((Trunc(y, TimeSpan.TicksPerHour) - Trunc(x, TimeSpan.TicksPerHour)).TotalHours))
            Case "minute" : Return CLng(Math.Floor((Trunc(y, TimeSpan.TicksPerMinute) - Trunc(x, TimeSpan.TicksPerMinute)).TotalMinutes))
            Case "second" : Return CLng(Math.Floor((Trunc(y, TimeSpan.TicksPerSecond) - Trunc(x, TimeSpan.TicksPerSecond)).TotalSeconds))
            Case "millisecond" : Return CLng((y - x).TotalMilliseconds)
        End Select
        Return Nothing
    End Function
    Private Function Trunc(d As DateTime, unit As Long) As DateTime
        Return New DateTime(d.Ticks - d.Ticks Mod unit)
    End Function

    Private Function DateAdd(a As Object()) As Object
        Dim d = TType.ToDate(a(2))
        If Not d.HasValue OrElse IsNull(a(1)) Then Return Nothing
        ' CInt rounds a fractional count to the nearest even integer for day and larger units, and
        ' hours and smaller keep the fraction; SQL Server's DATEADD truncates the fraction, so
        ' adding 1.5 days gives 2 days here and 1 there.
        Dim n = Dbl(a(1)), x = d.Value
        Select Case Part(Txt(a(0)))
            Case "year" : x = x.AddYears(CInt(n))
            Case "quarter" : x = x.AddMonths(CInt(n) * 3)
            Case "month" : x = x.AddMonths(CInt(n))
            Case "day", "dayofyear", "weekday" : x = x.AddDays(CInt(n))
            Case "week" : x = x.AddDays(CInt(n) * 7)
            Case "hour" : x = x.AddHours(n)
            Case "minute" : x = x.AddMinutes(n)
            Case "second" : x = x.AddSeconds(n)
            Case "millisecond" : x = x.AddMilliseconds(n)
        End Select
        ' With an unknown date part no case matches and the date comes back unchanged, while SQL
        ' Server raises an error.
        Return TType.DateText(x)
    End Function

    Private Function EoMonth(a As Object()) As Object
        Dim d = TType.ToDate(a(0))
        If Not d.HasValue Then Return Nothing
        Dim x = d.Value.Date
        If a.Length > 1 AndAlso Not IsNull(a(1)) Then x = x.AddMonths(CInt(Dbl(a(1))))
        Return TType.DateText(New DateTime(x.Year, x.Month, DateTime.DaysInMonth(x.Year, x.Month)))
    End Function

    ''' <summary>FORMAT(value, format[, culture]); a 4th argument tells whether the value is a date.</summary>
    Private Function FormatFn(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
        Dim ci = Culture(If(a.Length > 2, a(2), Nothing))
        Dim fmt = Txt(a(1))
        Dim isDate = a.Length > 3 AndAlso Not IsNull(a(3)) AndAlso Dbl(a(3)) <> 0
        Try
            If isDate OrElse (TypeOf a(0) Is String AndAlso Not IsNumber(CStr(a(0)))) Then
                Dim d = TType.ToDate(a(0))
                If Not d.HasValue Then Return Nothing
                Return d.Value.ToString(fmt, ci)
            End If
            If TypeOf a(0) Is Long Then Return CLng(a(0)).ToString(fmt, ci)
            Return CDec(Dbl(a(0))).ToString(fmt, ci)
        Catch ex As FormatException
            Return Nothing
        End Try
    End Function
    Private Function IsNumber(s As String) As Boolean
        Return Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, Nothing)
    End Function

    Private ReadOnly DateStyles As New Dictionary(Of Integer, String) From {
        {1, "MM/dd/yy"}, {101, "MM/dd/yyyy"}, {2, "yy.MM.dd"}, {102, "yyyy.MM.dd"}, {3, "dd/MM/yy"}, {103, "dd/MM/yyyy"},
        {4, "dd.MM.yy"}, {104, "dd.MM.yyyy"}, {5, "dd-MM-yy"}, {105, "dd-MM-yyyy"}, {6, "dd MMM yy"}, {106, "dd MMM yyyy"},
        {7, "MMM dd, yy"}, {107, "MMM dd, yyyy"}, {8, "HH:mm:ss"}, {108, "HH:mm:ss"}, {10, "MM-dd-yy"}, {110, "MM-dd-yyyy"},
        {11, "yy/MM/dd"}, {111, "yyyy/MM/dd"}, {12, "yyMMdd"}, {112, "yyyyMMdd"}, {20, "yyyy-MM-dd HH:mm:ss"}, {120, "yyyy-MM-dd HH:mm:ss"},
        {21, "yyyy-MM-dd HH:mm:ss.fff"}, {121, "yyyy-MM-dd HH:mm:ss.fff"}, {23, "yyyy-MM-dd"}, {126, "yyyy-MM-ddTHH:mm:ss.fff"}, {127, "yyyy-MM-ddTHH:mm:ss.fff"}}

    ''' <summary>tsql_convert(value, target type, style, source type, try): CAST/CONVERT/TRY_CONVERT.</summary>
    Private Function ConvertFn(a As Object()) As Object
        Dim v = a(0)
        If IsNull(v) Then Return Nothing
        Dim target = TType.Parse(Txt(a(1)))
        If target.Kind = TKind.Str AndAlso Not Txt(a(1)).Contains("(") Then target.Length = 30
        Dim style = If(IsNull(a(2)), -1, CInt(Dbl(a(2))))
        Dim src = TType.Parse(If(Txt(a(3)), ""))
        Dim isTry = Dbl(a(4)) <> 0
        Try
            Select Case target.Kind
                Case TKind.Str
                    Dim s As String
                    If src.IsDate OrElse (style >= 0 AndAlso DateStyles.ContainsKey(style) AndAlso TypeOf v Is String AndAlso TType.ToDate(v).HasValue) Then
                        Dim d = TType.ToDate(v).Value
                        If DateStyles.ContainsKey(style) Then
                            s = d.ToString(DateStyles(style), CultureInfo.InvariantCulture)
                        ElseIf src.Kind = TKind.Date Then
                            s = d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
                        ElseIf src.Kind = TKind.DateTime2 Then
                            s = d.ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture)
                        Else
                            s = d.ToString("MMM d yyyy h:mmtt", CultureInfo.InvariantCulture)
                        End If
                    ElseIf (src.Kind = TKind.Decimal OrElse src.Kind = TKind.Money) AndAlso Not TypeOf v Is String Then
                        s = CDec(Dbl(v)).ToString("F" & src.Scale, CultureInfo.InvariantCulture)
                    ElseIf src.Kind = TKind.Bit Then
                        s = If(Dbl(v) <> 0, "1", "0")
                    Else
                        s = Txt(v)
                    End If
                    If target.Length > 0 AndAlso s.Length > target.Length Then s = s.Substring(0, target.Length)
                    Return s
                Case TKind.Bit, TKind.TinyInt, TKind.SmallInt, TKind.Int, TKind.BigInt
                    If TypeOf v Is String Then
                        Dim t = CStr(v).Trim()
                        If target.Kind = TKind.Bit AndAlso t.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
                        If target.Kind = TKind.Bit AndAlso t.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
                        If t = "" Then Return 0L ' an empty string converts to 0
                        Dim l As Long
                        If Long.TryParse(t, NumberStyles.AllowLeadingSign Or NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite, CultureInfo.InvariantCulture, l) Then
                            Return If(target.Kind = TKind.Bit, If(l <> 0, 1L, 0L), l)
                        End If
                        If src.IsDate OrElse Not IsNumber(t) Then
                            If isTry Then Return Nothing
                            Throw Fail(245, "Conversion failed when converting the nvarchar value '" & t & "' to data type " & target.Name & ".")
                        End If
                        If target.Kind <> TKind.Bit Then
                            If isTry Then Return Nothing
                            Throw Fail(245, "Conversion failed when converting the nvarchar value '" & t & "' to data type " & target.Name & ".")
                        End If
                    End If
                    Dim dv = Dbl(v)
                    If target.Kind = TKind.Bit Then Return If(dv <> 0, 1L, 0L)
                    ' No range check is made, so CAST(300 AS tinyint) gives 300 here where SQL
                    ' Server raises an arithmetic overflow error; decimals below are likewise not
                    ' checked against their precision.
                    Return CLng(Math.Truncate(dv))
                Case TKind.Decimal, TKind.Money, TKind.Float, TKind.Real
                    If TypeOf v Is String AndAlso CStr(v).Trim() = "" AndAlso (target.Kind = TKind.Float OrElse target.Kind = TKind.Real) Then Return 0.0
                    If TypeOf v Is String AndAlso Not IsNumber(CStr(v).Trim()) Then
                        If isTry Then Return Nothing
                        Throw Fail(8114, "Error converting data type nvarchar to " & target.Name & ".")
                    End If
                    Dim dv = Dbl(v)
                    If target.Kind = TKind.Float OrElse target.Kind = TKind.Real Then Return dv
                    Return Num(CDbl(Math.Round(CDec(dv), target.Scale, MidpointRounding.AwayFromZero)))
                Case TKind.Date, TKind.DateTime, TKind.DateTime2
                    Dim d As DateTime?
                    If TypeOf v Is String AndAlso style >= 0 AndAlso DateStyles.ContainsKey(style) Then
                        Dim p As DateTime
                        If DateTime.TryParseExact(CStr(v).Trim(), DateStyles(style), CultureInfo.InvariantCulture, DateTimeStyles.None, p) Then d = p
                    End If
                    If Not d.HasValue Then d = TType.ToDate(v)
                    ' This also applies to date and datetime2 targets, which SQL Server fails to
                    ' convert from an empty string; only datetime and smalldatetime give
                    ' 1900-01-01 there.
                    If Not d.HasValue AndAlso TypeOf v Is String AndAlso CStr(v).Trim() = "" Then d = New DateTime(1900, 1, 1) ' an empty string is 1900-01-01
                    If Not d.HasValue Then
                        If isTry Then Return Nothing
                        Throw Fail(241, "Conversion failed when converting date and/or time from character string.")
                    End If
                    Return TType.DateText(If(target.Kind = TKind.Date, d.Value.Date, d.Value))
                Case TKind.Time
                    Dim d = TType.ToDate(v)
                    ' Text that is not a time gives NULL here even outside TRY_CONVERT, while SQL
                    ' Server raises a conversion error.
                    Return If(d.HasValue, CObj(d.Value.ToString("HH:mm:ss", CultureInfo.InvariantCulture)), Nothing)
                Case TKind.Binary
                    If TypeOf v Is Byte() Then Return v
                    Return Encoding.Unicode.GetBytes(Txt(v))
            End Select
        Catch ex As TdsError
            Throw
        Catch ex As Exception
            If isTry Then Return Nothing
            Throw Fail(245, "Conversion failed: " & ex.Message)
        End Try
        Return v
    End Function

    ' ---- catalog ----
    ''' <summary>The object name inside a possibly qualified name: "db.dbo.[x]" gives "x".</summary>
    Public Function ObjectName(n As String) As String
        Dim parts = SplitName(n)
        Return If(parts.Count = 0, "", parts(parts.Count - 1))
    End Function
    Public Function SplitName(n As String) As List(Of String)
        Dim r As New List(Of String)
        Dim cur As New StringBuilder()
        Dim i = 0
        While i < n.Length
            Dim ch = n(i)
            If ch = "["c Then
                Dim j = n.IndexOf("]"c, i + 1)
                If j < 0 Then j = n.Length
                cur.Append(n.Substring(i + 1, j - i - 1)) : i = j
            ElseIf ch = """"c Then
                Dim j = n.IndexOf(""""c, i + 1)
                If j < 0 Then j = n.Length
                cur.Append(n.Substring(i + 1, j - i - 1)) : i = j
            ElseIf ch = "."c Then
                r.Add(cur.ToString()) : cur.Clear()
            Else
                cur.Append(ch)
            End If
            i += 1
        End While
        r.Add(cur.ToString().Trim())
        Return r
    End Function

    ''' <summary>A stable object id for a name (SQL Server ids are positive ints).</summary>
    Public Function ObjectId(name As String) As Long
        ' SQL Server assigns object ids when objects are created, but here the id is a 32-bit hash
        ' of the lowercased name, masked to 30 bits plus 1000, so it is the same on every run and
        ' two names can share an id.
        Dim h As UInteger = 2166136261UI
        For Each ch In name.ToLowerInvariant()
            h = CUInt((CULng(h Xor AscW(ch)) * 16777619UL) And &HFFFFFFFFUL)
        Next
        Return CLng(h And &H3FFFFFFFUI) + 1000
    End Function

    ''' <summary>COL_LENGTH: bytes of a declared column type.</summary>
    Private Function TypeLength(a As Object()) As Object
        If IsNull(a(0)) Then Return Nothing
        Dim t = TType.Parse(Txt(a(0)))
        Select Case t.Kind
            Case TKind.Str
                Dim unicode = t.Name.StartsWith("n")
                If t.Length < 0 Then Return -1L
                Return CLng(If(unicode, t.Length * 2, t.Length))
            Case TKind.Binary : Return CLng(If(t.Length < 0, -1, t.Length))
            Case TKind.Int : Return 4L
            Case TKind.BigInt, TKind.Float, TKind.DateTime, TKind.Money : Return 8L
            Case TKind.SmallInt : Return 2L
            Case TKind.TinyInt, TKind.Bit : Return 1L
            Case TKind.Decimal : Return CLng(If(t.Precision <= 9, 5, If(t.Precision <= 19, 9, If(t.Precision <= 28, 13, 17))))
            Case TKind.Date : Return 3L
            Case TKind.DateTime2 : Return 8L
            Case TKind.Real : Return 4L
        End Select
        ' Types without a case, time among them, give 16 here, while SQL Server's COL_LENGTH gives
        ' 5 for a time(7) column.
        Return 16L
    End Function
End Module
