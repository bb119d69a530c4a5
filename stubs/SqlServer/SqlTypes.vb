' Stand-in for Microsoft SQL Server: SQL Server data types, their precedence and value conversions.
Public Enum TKind
    Unknown = 0
    Binary = 1
    Str = 2
    Guid = 3
    Bit = 4
    TinyInt = 5
    SmallInt = 6
    Int = 7
    BigInt = 8
    Money = 9
    [Decimal] = 10
    Real = 11
    Float = 12
    Time = 13
    [Date] = 14
    DateTime = 15
    DateTime2 = 16
End Enum

''' <summary>A column or expression type: kind plus length (-1 = max), precision and scale.</summary>
Public Class TType
    Public Kind As TKind
    Public Length As Integer
    Public Precision As Integer = 18
    Public Scale As Integer
    Public Name As String = ""

    Public ReadOnly Property IsMax As Boolean
        Get
            Return Length < 0 OrElse Length > 4000
        End Get
    End Property
    Public ReadOnly Property IsNumeric As Boolean
        Get
            Return Kind >= TKind.Bit AndAlso Kind <= TKind.Float
        End Get
    End Property
    Public ReadOnly Property IsInteger As Boolean
        Get
            Return Kind >= TKind.Bit AndAlso Kind <= TKind.BigInt
        End Get
    End Property
    Public ReadOnly Property IsDate As Boolean
        Get
            Return Kind >= TKind.Date
        End Get
    End Property

    Public Shared Function [Of](k As TKind) As TType
        Return New TType With {.Kind = k, .Name = k.ToString().ToLowerInvariant()}
    End Function
    Public Shared Function Str(len As Integer) As TType
        Return New TType With {.Kind = TKind.Str, .Length = len, .Name = "nvarchar"}
    End Function
    Public Shared Function Bin(len As Integer) As TType
        Return New TType With {.Kind = TKind.Binary, .Length = len, .Name = "varbinary"}
    End Function
    Public Shared Function Dec(p As Integer, s As Integer) As TType
        Return New TType With {.Kind = TKind.Decimal, .Precision = p, .Scale = s, .Name = "decimal"}
    End Function
    Public Shared ReadOnly Unknown As New TType With {.Kind = TKind.Unknown}

    ''' <summary>Parses a T-SQL type name such as "nvarchar(50)", "decimal(18,2)", "INTEGER".</summary>
    Public Shared Function Parse(text As String) As TType
        If String.IsNullOrWhiteSpace(text) Then Return Unknown
        Dim t = text.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
        t = t.Replace("_real", "") ' decimal columns are declared decimal_real(p,s) so SQLite keeps REAL affinity
        Dim args As String() = {}
        Dim p = t.IndexOf("("c)
        Dim name = t
        If p >= 0 Then
            name = t.Substring(0, p).Trim()
            args = t.Substring(p + 1).TrimEnd(")"c, " "c).Split(","c).Select(Function(a) a.Trim()).ToArray()
        End If
        Dim num = Function(i As Integer, def As Integer) As Integer
                      If args.Length <= i Then Return def
                      If args(i) = "max" Then Return -1
                      Dim v As Integer
                      Return If(Integer.TryParse(args(i), v), v, def)
                  End Function
        Dim r As TType
        Select Case name
            Case "int", "integer" : r = [Of](TKind.Int) : r.Name = "int" : Return r
            Case "bigint" : r = [Of](TKind.BigInt)
            Case "smallint" : r = [Of](TKind.SmallInt)
            Case "tinyint" : r = [Of](TKind.TinyInt)
            Case "bit" : r = [Of](TKind.Bit)
            Case "float", "double" : r = [Of](TKind.Float)
            Case "real" : r = [Of](TKind.Real)
            Case "decimal", "numeric", "dec" : r = Dec(num(0, 18), num(1, 0))
            Case "money" : r = Dec(19, 4) : r.Kind = TKind.Money
            Case "smallmoney" : r = Dec(10, 4) : r.Kind = TKind.Money
            Case "datetime", "smalldatetime" : r = [Of](TKind.DateTime)
            Case "datetime2", "datetimeoffset" : r = [Of](TKind.DateTime2)
            Case "date" : r = [Of](TKind.Date)
            Case "time" : r = [Of](TKind.Time)
            Case "nvarchar", "varchar", "nchar", "char", "sysname", "character"
                r = Str(num(0, If(name.EndsWith("char") AndAlso args.Length = 0 AndAlso name <> "sysname", 1, 128)))
            Case "uniqueidentifier" : r = [Of](TKind.Guid)
            ' These types all become nvarchar(max) here, while SQL Server keeps text, ntext, xml,
            ' sql_variant and hierarchyid as types of their own.
            Case "text", "ntext", "xml", "sql_variant", "hierarchyid"
                r = Str(-1)
            ' Binary types declared without a length get 8 bytes here, whereas SQL Server gives
            ' binary and varbinary declared without a length a length of 1.
            Case "varbinary", "binary", "rowversion", "timestamp" : r = Bin(num(0, 8))
            Case "image" : r = Bin(-1)
            Case Else
                ' Unrecognized names fall back by substring here, so a name containing "int"
                ' becomes int, where SQL Server rejects a type name it cannot resolve.
                If name.Contains("int") Then Return [Of](TKind.Int)
                If name.Contains("char") OrElse name.Contains("text") Then Return Str(-1)
                If name.Contains("real") OrElse name.Contains("floa") OrElse name.Contains("doub") Then Return [Of](TKind.Float)
                If name.Contains("num") Then Return Dec(38, 6)
                Return Unknown
        End Select
        r.Name = name
        Return r
    End Function

    ''' <summary>The result type of combining two types (SQL Server's data type precedence).</summary>
    Public Shared Function Higher(a As TType, b As TType) As TType
        If a Is Nothing OrElse a.Kind = TKind.Unknown Then Return If(b, Unknown)
        If b Is Nothing OrElse b.Kind = TKind.Unknown Then Return a
        If a.Kind = TKind.Str AndAlso b.Kind = TKind.Str Then Return If(a.IsMax OrElse b.IsMax, Str(-1), Str(Math.Max(a.Length, b.Length)))
        ' Two decimals always give precision 38 here, keeping only the larger scale, while SQL
        ' Server derives the result precision from both operands' precision and scale, capped at
        ' 38.
        If a.Kind = TKind.Decimal AndAlso b.Kind = TKind.Decimal Then Return Dec(38, Math.Max(a.Scale, b.Scale))
        Return If(a.Kind >= b.Kind, a, b)
    End Function

    ''' <summary>The SQL Server name as INFORMATION_SCHEMA shows it.</summary>
    Public Overrides Function ToString() As String
        Return Name
    End Function

    ' ---- values ----

    ''' <summary>Converts a value read from SQLite to the .NET value TDS sends for this type.</summary>
    Public Function ToWire(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        Try
            Select Case Kind
                Case TKind.TinyInt, TKind.SmallInt, TKind.Int, TKind.BigInt
                    If TypeOf v Is String Then
                        Dim dv As Double
                        If Not Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, dv) Then Return Nothing
                        Return CLng(Math.Truncate(dv))
                    End If
                    If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
                    Return Convert.ToInt64(v)
                Case TKind.Bit
                    If TypeOf v Is String Then
                        Dim s = CStr(v).Trim().ToLowerInvariant()
                        Return s = "true" OrElse (s <> "false" AndAlso s <> "0" AndAlso s <> "")
                    End If
                    Return Convert.ToDouble(v) <> 0
                Case TKind.Float, TKind.Real
                    Return Convert.ToDouble(If(TypeOf v Is String, ParseDouble(CStr(v)), v))
                Case TKind.Decimal, TKind.Money
                    Dim dv = If(TypeOf v Is String, ParseDouble(CStr(v)), Convert.ToDouble(v))
                    If TypeOf v Is Long Then Return CDec(v)
                    Return CDec(dv)
                Case TKind.Date, TKind.DateTime, TKind.DateTime2
                    Dim d = ToDate(v)
                    If d Is Nothing Then Return Nothing
                    Return If(Kind = TKind.Date, CDate(d).Date, CDate(d))
                Case TKind.Time
                    Dim d = ToDate(v)
                    If d Is Nothing Then Return Nothing
                    Return CDate(d).TimeOfDay
                Case TKind.Guid
                    If TypeOf v Is Byte() AndAlso CType(v, Byte()).Length = 16 Then Return New Guid(CType(v, Byte()))
                    Dim g As Guid
                    Return If(System.Guid.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), g), CObj(g), Nothing)
                Case TKind.Binary
                    If TypeOf v Is Byte() Then Return v
                    Return Encoding.UTF8.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
                Case Else
                    Return ToText(v)
            End Select
        Catch ex As Exception
            ' Any failed conversion gives Nothing here, where SQL Server's CAST and CONVERT raise
            ' a conversion error.
            Return Nothing
        End Try
    End Function

    Private Shared Function ParseDouble(s As String) As Double
        Dim d As Double
        Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d)
        Return d
    End Function

    ''' <summary>Text of a stored value as SQL Server would convert it to nvarchar.</summary>
    Public Shared Function ToText(v As Object) As String
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        ' Floats print here with up to 15 decimals and no exponent, while SQL Server's default
        ' float-to-nvarchar conversion keeps at most 6 significant digits and can switch to
        ' scientific notation.
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.###############", CultureInfo.InvariantCulture)
        If TypeOf v Is Decimal Then Return CDec(v).ToString(CultureInfo.InvariantCulture)
        If TypeOf v Is Byte() Then Return "0x" & BitConverter.ToString(CType(v, Byte())).Replace("-", "")
        ' Dates print in DateText's yyyy-MM-dd form here, while SQL Server's default
        ' datetime-to-nvarchar style has the form "mon dd yyyy hh:miAM".
        If TypeOf v Is DateTime Then Return DateText(CDate(v))
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared ReadOnly DateFormats As String() = {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
        "yyyy-MM-dd HH:mm", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFFK", "HH:mm:ss", "HH:mm", "HH:mm:ss.FFFFFFF"}

    ''' <summary>A date value from SQLite text (the stand-in's canonical form and other common forms).</summary>
    Public Shared Function ToDate(v As Object) As DateTime?
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer Then Return New DateTime(1900, 1, 1).AddDays(Convert.ToDouble(v))
        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
        Dim d As DateTime
        If DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.NoCurrentDateDefault, d) Then
            If d.Year = 1 AndAlso s.Length <= 16 AndAlso s.Contains(":") AndAlso Not s.Contains("-") Then d = New DateTime(1900, 1, 1).Add(d.TimeOfDay)
            Return d
        End If
        If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParse(s, New CultureInfo("en-GB"), DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Return Nothing
    End Function

    ''' <summary>The stand-in's stored form of a date: shortest of yyyy-MM-dd[ HH:mm:ss[.fff]], so text compares order dates.</summary>
    Public Shared Function DateText(d As DateTime) As String
        If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        If d.Millisecond = 0 AndAlso d.Ticks Mod TimeSpan.TicksPerSecond = 0 Then Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A .NET value (from a parameter) as SQLite stores it.</summary>
    Public Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return DateText(CDate(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then
            Dim dv = CDec(v)
            If dv = Decimal.Truncate(dv) AndAlso Math.Abs(dv) < 1.0E+18D Then Return CLng(dv)
            Return CDbl(dv)
        End If
        If TypeOf v Is Guid Then Return v.ToString()
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan).ToString("hh\:mm\:ss")
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
        If TypeOf v Is Single Then Return CDbl(v)
        Return v
    End Function

    ''' <summary>Type of a value whose static type is unknown.</summary>
    Public Shared Function FromValue(v As Object) As TType
        If TypeOf v Is Long Then
            Dim l = CLng(v)
            Return [Of](If(l > Integer.MaxValue OrElse l < Integer.MinValue, TKind.BigInt, TKind.Int))
        End If
        If TypeOf v Is Double Then Return [Of](TKind.Float)
        If TypeOf v Is Byte() Then Return Bin(-1)
        If TypeOf v Is String Then Return Str(If(CStr(v).Length > 4000, -1, 4000))
        Return Unknown
    End Function
End Class
