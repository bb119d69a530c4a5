' Stand-in for Telerik Reporting: the expression language of item values ("=Fields.X", SUM(), PageNumber ...).
Imports System.Globalization

Namespace Telerik.Reporting.Processing

    ''' <summary>Where an expression is evaluated: the current row, the rows of the scope, page numbers.</summary>
    Friend Class Ctx
        Public Row As DataRow
        Public Rows As IList(Of DataRow) = New DataRow() {}
        Public RowNumber As Integer
        Public PageNumber As Integer
        Public PageCount As Integer

        Public Function WithRows(rows As IList(Of DataRow), row As DataRow, rowNumber As Integer) As Ctx
            Return New Ctx With {.Rows = rows, .Row = row, .RowNumber = rowNumber}
        End Function
    End Class

    Friend Class Node
        Public Kind As Char   ' L literal, F field, G global, C call, B binary, U unary minus
        Public Value As Object
        Public Args As New List(Of Node)
    End Class

    Friend Class ExpressionException
        Inherits Exception
        Public Sub New(msg As String)
            MyBase.New(msg)
        End Sub
    End Class

    ''' <summary>
    ''' Parses and evaluates expressions: literals ("..." '...' numbers True False), Fields.X or a bare field name,
    ''' PageNumber, PageCount, + - * / = &lt;&gt; &lt; &gt;, SUM COUNT MAX FIRST (over the rows of the scope),
    ''' RowNumber NOW IsNull Trim IIf Format; names are case-insensitive.
    ''' </summary>
    Friend Class Expr
        Private Shared ReadOnly Cache As New Dictionary(Of String, Node)
        Private ReadOnly _t As New List(Of String)
        Private _p As Integer

        Public Shared Function IsExpression(s As String) As Boolean
            Return s IsNot Nothing AndAlso s.TrimStart().StartsWith("=")
        End Function

        ''' <summary>Evaluates "=..." text; any other text is its own value.</summary>
        Public Shared Function Eval(text As String, c As Ctx, culture As CultureInfo) As Object
            If Not IsExpression(text) Then Return text
            Return Evaluate(Parse(text.TrimStart().Substring(1)), c, culture)
        End Function

        Public Shared Function Parse(src As String) As Node
            Dim n As Node = Nothing
            SyncLock Cache
                If Cache.TryGetValue(src, n) Then Return n
            End SyncLock
            Dim e As New Expr
            e.Tokenize(src)
            n = e.ParseCompare()
            If e._p < e._t.Count Then Throw New ExpressionException("Unexpected '" & e._t(e._p) & "' in expression: " & src)
            SyncLock Cache
                Cache(src) = n
            End SyncLock
            Return n
        End Function

        Private Sub Tokenize(s As String)
            Dim i = 0
            While i < s.Length
                Dim ch = s(i)
                If Char.IsWhiteSpace(ch) Then
                    i += 1
                ElseIf ch = """"c OrElse ch = "'"c Then
                    Dim j = i + 1, sb As New Text.StringBuilder
                    While j < s.Length
                        If s(j) = ch Then
                            If j + 1 < s.Length AndAlso s(j + 1) = ch Then sb.Append(ch) : j += 2 : Continue While
                            Exit While
                        End If
                        sb.Append(s(j)) : j += 1
                    End While
                    _t.Add(ChrW(1) & sb.ToString) ' string literal marker
                    i = j + 1
                ElseIf Char.IsDigit(ch) OrElse (ch = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    _t.Add(s.Substring(i, j - i)) : i = j
                ElseIf Char.IsLetter(ch) OrElse ch = "_"c Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "."c)
                        j += 1
                    End While
                    _t.Add(s.Substring(i, j - i)) : i = j
                ElseIf i + 1 < s.Length AndAlso {"<>", "<=", ">="}.Contains(s.Substring(i, 2)) Then
                    _t.Add(s.Substring(i, 2)) : i += 2
                Else
                    _t.Add(ch.ToString) : i += 1
                End If
            End While
        End Sub

        Private Function Peek() As String
            Return If(_p < _t.Count, _t(_p), Nothing)
        End Function

        Private Function Accept(ParamArray ops As String()) As String
            Dim t = Peek()
            If t IsNot Nothing AndAlso ops.Any(Function(o) String.Equals(o, t, StringComparison.OrdinalIgnoreCase)) Then _p += 1 : Return t
            Return Nothing
        End Function

        Private Shared Function Bin(op As String, a As Node, b As Node) As Node
            Dim n As New Node With {.Kind = "B"c, .Value = op.ToUpperInvariant}
            n.Args.Add(a) : n.Args.Add(b)
            Return n
        End Function

        ''' <summary>
        ''' Only comparison, additive and multiplicative operators are parsed here. Telerik's
        ''' expression language also has the logical operators And, Or and Not. In this stub those
        ''' words are read as field names, so an expression that uses them makes Parse throw an
        ''' "Unexpected" error.
        ''' </summary>
        Private Function ParseCompare() As Node
            Dim a = ParseAdd()
            Dim op = Accept("=", "<>", "<", ">", "<=", ">=")
            While op IsNot Nothing
                a = Bin(op, a, ParseAdd()) : op = Accept("=", "<>", "<", ">", "<=", ">=")
            End While
            Return a
        End Function

        Private Function ParseAdd() As Node
            Dim a = ParseMul()
            Dim op = Accept("+", "-", "&")
            While op IsNot Nothing
                a = Bin(op, a, ParseMul()) : op = Accept("+", "-", "&")
            End While
            Return a
        End Function

        Private Function ParseMul() As Node
            Dim a = ParseUnary()
            Dim op = Accept("*", "/")
            While op IsNot Nothing
                a = Bin(op, a, ParseUnary()) : op = Accept("*", "/")
            End While
            Return a
        End Function

        Private Function ParseUnary() As Node
            If Accept("-") IsNot Nothing Then
                Dim n As New Node With {.Kind = "U"c}
                n.Args.Add(ParseUnary())
                Return n
            End If
            Accept("+")
            Return ParsePrimary()
        End Function

        Private Function ParsePrimary() As Node
            Dim t = Peek()
            If t Is Nothing Then Throw New ExpressionException("Incomplete expression")
            _p += 1
            If t = "(" Then
                Dim n = ParseCompare()
                If Accept(")") Is Nothing Then Throw New ExpressionException("Missing ')'")
                Return n
            End If
            If t(0) = ChrW(1) Then Return New Node With {.Kind = "L"c, .Value = t.Substring(1)}
            If Char.IsDigit(t(0)) OrElse t(0) = "."c Then
                Return New Node With {.Kind = "L"c, .Value = Decimal.Parse(t, CultureInfo.InvariantCulture)}
            End If
            If Not (Char.IsLetter(t(0)) OrElse t(0) = "_"c) Then Throw New ExpressionException("Unexpected '" & t & "'")
            If Accept("(") IsNot Nothing Then
                Dim n As New Node With {.Kind = "C"c, .Value = t.ToUpperInvariant}
                If Accept(")") Is Nothing Then
                    Do
                        n.Args.Add(ParseCompare())
                    Loop While Accept(",") IsNot Nothing
                    If Accept(")") Is Nothing Then Throw New ExpressionException("Missing ')' after arguments of " & t)
                End If
                Return n
            End If
            Select Case t.ToUpperInvariant
                Case "TRUE" : Return New Node With {.Kind = "L"c, .Value = True}
                Case "FALSE" : Return New Node With {.Kind = "L"c, .Value = False}
                Case "NULL", "NOTHING" : Return New Node With {.Kind = "L"c, .Value = Nothing}
                Case "PAGENUMBER", "PAGECOUNT" : Return New Node With {.Kind = "G"c, .Value = t.ToUpperInvariant}
            End Select
            If t.StartsWith("Fields.", StringComparison.OrdinalIgnoreCase) Then t = t.Substring(7)
            Return New Node With {.Kind = "F"c, .Value = t}
        End Function

        ' ---- evaluation ----

        Private Shared Function Field(c As Ctx, name As String) As Object
            If c.Row Is Nothing Then Return Nothing
            Dim col = c.Row.Table.Columns(name)
            If col Is Nothing Then Throw New ExpressionException("The expression contains object '" & name & "' that is not defined in the current context.")
            Dim v = c.Row(col)
            Return If(IsDBNull(v), Nothing, v)
        End Function

        Private Shared Function IsNum(v As Object) As Boolean
            Return TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse
                TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte
        End Function

        Private Shared Function Num(a As Object, b As Object, f As Func(Of Decimal, Decimal, Decimal), g As Func(Of Double, Double, Double)) As Object
            If TypeOf a Is Double OrElse TypeOf a Is Single OrElse TypeOf b Is Double OrElse TypeOf b Is Single Then Return g(CDbl(a), CDbl(b))
            Return f(CDec(a), CDec(b))
        End Function

        Friend Shared Function Str(v As Object, culture As CultureInfo) As String
            If v Is Nothing Then Return ""
            Return Convert.ToString(v, culture)
        End Function

        Private Shared Function Compare(a As Object, b As Object, culture As CultureInfo) As Integer
            If IsNum(a) AndAlso IsNum(b) Then Return CDec(a).CompareTo(CDec(b))
            If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return CDate(a).CompareTo(CDate(b))
            If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a).CompareTo(CBool(b))
            Return String.Compare(Str(a, culture), Str(b, culture), StringComparison.CurrentCulture)
        End Function

        Friend Shared Function Truth(v As Object) As Boolean
            If v Is Nothing Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            If IsNum(v) Then Return CDec(v) <> 0
            Dim s = v.ToString.Trim
            Dim b As Boolean
            If Boolean.TryParse(s, b) Then Return b
            Dim d As Decimal
            If Decimal.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d <> 0
            Return s <> ""
        End Function

        Public Shared Function Evaluate(n As Node, c As Ctx, culture As CultureInfo) As Object
            Select Case n.Kind
                Case "L"c : Return n.Value
                Case "F"c : Return Field(c, CStr(n.Value))
                Case "G"c : Return If(CStr(n.Value) = "PAGENUMBER", c.PageNumber, c.PageCount)
                Case "U"c
                    Dim v = Evaluate(n.Args(0), c, culture)
                    If v Is Nothing Then Return Nothing
                    Return If(TypeOf v Is Double, -CDbl(v), CObj(-CDec(v)))
                Case "C"c : Return CallFunction(n, c, culture)
            End Select
            Dim op = CStr(n.Value)
            Dim a = Evaluate(n.Args(0), c, culture), b = Evaluate(n.Args(1), c, culture)
            Select Case op
                Case "+"
                    If IsNum(a) AndAlso IsNum(b) Then Return Num(a, b, Function(x, y) x + y, Function(x, y) x + y)
                    If TypeOf a Is String OrElse TypeOf b Is String OrElse a Is Nothing OrElse b Is Nothing Then Return Str(a, culture) & Str(b, culture)
                    If TypeOf a Is Date AndAlso TypeOf b Is TimeSpan Then Return CDate(a).Add(CType(b, TimeSpan))
                    Return Str(a, culture) & Str(b, culture)
                Case "&" : Return Str(a, culture) & Str(b, culture)
            End Select
            If op = "=" OrElse op = "<>" OrElse op = "<" OrElse op = ">" OrElse op = "<=" OrElse op = ">=" Then
                If a Is Nothing AndAlso b Is Nothing Then Return op = "=" OrElse op = "<=" OrElse op = ">="
                Dim r = Compare(a, b, culture)
                Select Case op
                    Case "=" : Return r = 0
                    Case "<>" : Return r <> 0
                    Case "<" : Return r < 0
                    Case ">" : Return r > 0
                    Case "<=" : Return r <= 0
                    Case Else : Return r >= 0
                End Select
            End If
            If a Is Nothing OrElse b Is Nothing Then Return Nothing
            a = ToNum(a, culture) : b = ToNum(b, culture)
            Select Case op
                Case "-"
                    If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return CDate(a) - CDate(b)
                    Return Num(a, b, Function(x, y) x - y, Function(x, y) x - y)
                Case "*" : Return Num(a, b, Function(x, y) x * y, Function(x, y) x * y)
                Case Else : Return CDbl(a) / CDbl(b)
            End Select
        End Function

        Private Shared Function ToNum(v As Object, culture As CultureInfo) As Object
            If IsNum(v) OrElse TypeOf v Is Date Then Return v
            Dim d As Decimal
            If Decimal.TryParse(Str(v, culture), NumberStyles.Any, culture, d) Then Return d
            Throw New ExpressionException("'" & Str(v, culture) & "' is not a number")
        End Function

        Private Shared Function Aggregate(n As Node, c As Ctx, culture As CultureInfo) As List(Of Object)
            Dim vals As New List(Of Object)
            For Each r In c.Rows
                If n.Args.Count = 0 Then vals.Add(r) : Continue For
                Dim v = Evaluate(n.Args(0), c.WithRows(c.Rows, r, 0), culture)
                If v IsNot Nothing Then vals.Add(v)
            Next
            Return vals
        End Function

        Private Shared Function CallFunction(n As Node, c As Ctx, culture As CultureInfo) As Object
            Dim name = CStr(n.Value)
            Select Case name
                ' Only these four aggregates are computed in this stub. Telerik also has
                ' aggregates such as Min, Avg and Last. Here those names reach the
                ' undefined-function error at the end of this method.
                Case "SUM", "MAX", "COUNT", "FIRST"
                    Dim vals = Aggregate(n, c, culture)
                    Select Case name
                        Case "COUNT" : Return vals.Count
                        Case "FIRST" : Return vals.FirstOrDefault
                        Case "MAX"
                            Dim best As Object = Nothing
                            For Each v In vals
                                If best Is Nothing OrElse Compare(v, best, culture) > 0 Then best = v
                            Next
                            Return best
                    End Select
                    Dim total As Object = 0D
                    For Each v In vals
                        total = Num(total, ToNum(v, culture), Function(x, y) x + y, Function(x, y) x + y)
                    Next
                    Return total
                Case "ROWNUMBER" : Return c.RowNumber
                Case "NOW" : Return Date.Now
            End Select
            Dim args = n.Args.Select(Function(a) Evaluate(a, c, culture)).ToList
            Select Case name
                Case "ISNULL" : Return If(args(0), args(1))
                Case "TRIM" : Return Str(args(0), culture).Trim
                Case "IIF" : Return If(Truth(args(0)), args(1), args(2))
                Case "FORMAT" : Return String.Format(culture, Str(args(0), culture), args.Skip(1).ToArray)
            End Select
            Throw New ExpressionException("The expression contains undefined function call " & name & "().")
        End Function

        ''' <summary>Applies a text box Format: composite ("{0:N2}") or a bare format ("N2", "dd/MM/yyyy").</summary>
        Public Shared Function FormatValue(v As Object, fmt As String, culture As CultureInfo) As String
            If v Is Nothing Then Return ""
            If String.IsNullOrEmpty(fmt) Then Return Str(v, culture)
            If fmt.Contains("{") Then Return String.Format(culture, fmt, v)
            Dim f = TryCast(v, IFormattable)
            Return If(f IsNot Nothing, f.ToString(fmt, culture), Str(v, culture))
        End Function
    End Class

End Namespace
