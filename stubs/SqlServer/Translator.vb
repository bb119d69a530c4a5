' Stand-in for Microsoft SQL Server: rewrites parsed T-SQL (ScriptDom) into SQLite SQL, construct by construct.
Imports System.Reflection

''' <summary>Columns of one table source in scope: name, type, in order.</summary>
Public Class Scope
    Public ReadOnly Tables As New Dictionary(Of String, List(Of ResultColumn))(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Order As New List(Of String)
End Class

Public Class Translator
    Private ReadOnly S As Session
    Private ReadOnly Scopes As New List(Of Scope)
    Private ReadOnly Ctes As New Dictionary(Of String, List(Of ResultColumn))(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Set while emitting OUTPUT/SET targets: column qualifiers are dropped.</summary>
    Private StripQualifier As Boolean

    Public Sub New(session As Session)
        S = session
    End Sub

    Public Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function
    Public Shared Function Lit(v As String) As String
        Return "'" & v.Replace("'", "''") & "'"
    End Function

    ' ================= generic emission =================
    Private Shared ReadOnly ChildProps As New Dictionary(Of Type, PropertyInfo())

    Private Shared Function Children(f As TSqlFragment) As List(Of TSqlFragment)
        Dim props As PropertyInfo() = Nothing
        SyncLock ChildProps
            If Not ChildProps.TryGetValue(f.GetType(), props) Then
                props = f.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance).
                    Where(Function(p) p.GetIndexParameters().Length = 0 AndAlso p.Name <> "ScriptTokenStream" AndAlso
                              (GetType(TSqlFragment).IsAssignableFrom(p.PropertyType) OrElse
                               (p.PropertyType.IsGenericType AndAlso p.PropertyType.GetGenericArguments().Length = 1 AndAlso GetType(TSqlFragment).IsAssignableFrom(p.PropertyType.GetGenericArguments()(0))))).ToArray()
                ChildProps(f.GetType()) = props
            End If
        End SyncLock
        Dim r As New List(Of TSqlFragment)
        For Each p In props
            Dim v = p.GetValue(f)
            If TypeOf v Is TSqlFragment Then
                r.Add(CType(v, TSqlFragment))
            ElseIf TypeOf v Is System.Collections.IEnumerable Then
                For Each x In CType(v, System.Collections.IEnumerable)
                    If TypeOf x Is TSqlFragment Then r.Add(CType(x, TSqlFragment))
                Next
            End If
        Next
        Return r.Where(Function(c) c.FirstTokenIndex >= 0).OrderBy(Function(c) c.FirstTokenIndex).ToList()
    End Function

    Private Function Generic(f As TSqlFragment) As String
        Dim sb As New StringBuilder()
        Dim i = f.FirstTokenIndex
        For Each c In Children(f)
            If c.FirstTokenIndex < i OrElse c.LastTokenIndex > f.LastTokenIndex Then Continue For
            Tokens(f, i, c.FirstTokenIndex - 1, sb)
            sb.Append(" ").Append(Gen(c)).Append(" ")
            i = c.LastTokenIndex + 1
        Next
        Tokens(f, i, f.LastTokenIndex, sb)
        Return sb.ToString()
    End Function

    Private Sub Tokens(f As TSqlFragment, a As Integer, b As Integer, sb As StringBuilder)
        Dim collate = False
        For k = a To b
            Dim t = f.ScriptTokenStream(k)
            Select Case t.TokenType
                Case TSqlTokenType.SingleLineComment : sb.Append(vbLf)
                Case TSqlTokenType.MultilineComment : sb.Append(" ")
                Case TSqlTokenType.QuotedIdentifier : sb.Append(Q(Unquote(t.Text)))
                Case TSqlTokenType.UnicodeStringLiteral : sb.Append(t.Text.Substring(1))
                Case TSqlTokenType.Variable : sb.Append(t.Text.ToLowerInvariant())
                Case TSqlTokenType.Semicolon
                Case TSqlTokenType.Identifier
                    ' Whatever collation name follows COLLATE becomes NOCASE, so case-sensitive
                    ' collations compare without regard to case in this stub, unlike SQL Server,
                    ' which compares by the named collation.
                    sb.Append(If(collate, "NOCASE", t.Text))
                    collate = False
                Case Else
                    If t.TokenType = TSqlTokenType.Collate Then collate = True
                    sb.Append(t.Text)
            End Select
        Next
    End Sub

    Private Shared Function Unquote(t As String) As String
        If t.StartsWith("[") Then Return t.Substring(1, t.Length - 2).Replace("]]", "]")
        If t.StartsWith("""") Then Return t.Substring(1, t.Length - 2).Replace("""""", """")
        Return t
    End Function

    ' ================= dispatcher =================
    Public Function Gen(f As TSqlFragment) As String
        If f Is Nothing Then Return ""
        Select Case True
            Case TypeOf f Is Identifier : Return Q(CType(f, Identifier).Value)
            Case TypeOf f Is StringLiteral : Return Lit(CType(f, StringLiteral).Value)
            Case TypeOf f Is BinaryLiteral : Return "X'" & CType(f, BinaryLiteral).Value.Substring(2) & "'"
            Case TypeOf f Is MoneyLiteral : Return CType(f, MoneyLiteral).Value.TrimStart("$"c)
            Case TypeOf f Is VariableReference : Return CType(f, VariableReference).Name.ToLowerInvariant()
            Case TypeOf f Is GlobalVariableExpression : Return GlobalVar(CType(f, GlobalVariableExpression).Name)
            Case TypeOf f Is ColumnReferenceExpression : Return Column(CType(f, ColumnReferenceExpression))
            Case TypeOf f Is FunctionCall : Return Func(CType(f, FunctionCall))
            Case TypeOf f Is CastCall : Dim c = CType(f, CastCall) : Return ConvertSql(c.Parameter, c.DataType, Nothing, False)
            Case TypeOf f Is ConvertCall : Dim c = CType(f, ConvertCall) : Return ConvertSql(c.Parameter, c.DataType, c.Style, False)
            Case TypeOf f Is TryCastCall : Dim c = CType(f, TryCastCall) : Return ConvertSql(c.Parameter, c.DataType, Nothing, True)
            Case TypeOf f Is TryConvertCall : Dim c = CType(f, TryConvertCall) : Return ConvertSql(c.Parameter, c.DataType, c.Style, True)
            ' The culture given in PARSE ... USING is not passed on to tsql_convert, whereas SQL
            ' Server parses the string by that culture's number and date formats.
            Case TypeOf f Is ParseCall : Dim c = CType(f, ParseCall) : Return ConvertSql(c.StringValue, c.DataType, Nothing, False)
            Case TypeOf f Is TryParseCall : Dim c = CType(f, TryParseCall) : Return ConvertSql(c.StringValue, c.DataType, Nothing, True)
            Case TypeOf f Is IIfCall
                Dim c = CType(f, IIfCall)
                Return "(CASE WHEN " & Gen(c.Predicate) & " THEN " & Gen(c.ThenExpression) & " ELSE " & Gen(c.ElseExpression) & " END)"
            Case TypeOf f Is LeftFunctionCall
                Dim c = CType(f, LeftFunctionCall)
                ' A negative length gives an empty string here through max(..., 0), while SQL
                ' Server's LEFT raises an invalid-length error for it.
                Return "substr(" & Gen(c.Parameters(0)) & ", 1, max(" & Gen(c.Parameters(1)) & ", 0))"
            Case TypeOf f Is RightFunctionCall
                Dim c = CType(f, RightFunctionCall)
                Return "tsql_right(" & Gen(c.Parameters(0)) & ", " & Gen(c.Parameters(1)) & ")"
            Case TypeOf f Is ParameterlessCall
                Dim c = CType(f, ParameterlessCall)
                ' Every parameterless call other than CURRENT_TIMESTAMP, such as CURRENT_USER,
                ' SESSION_USER, SYSTEM_USER and USER, yields the fixed 'dbo' here, whereas SQL
                ' Server returns the actual login or database user name.
                Return If(c.ParameterlessCallType = ParameterlessCallType.CurrentTimestamp, "tsql_getdate()", "'dbo'")
            Case TypeOf f Is BinaryExpression : Return Binary(CType(f, BinaryExpression))
            Case TypeOf f Is BooleanComparisonExpression
                ' text compares ignore case (SQL Server's default collation), also between expressions
                Dim b = CType(f, BooleanComparisonExpression)
                If TypeOfExpr(b.FirstExpression).Kind = TKind.Str OrElse TypeOfExpr(b.SecondExpression).Kind = TKind.Str Then
                    Return "(" & Gen(b.FirstExpression) & " COLLATE NOCASE " & Operator_(b.ComparisonType) & " " & Gen(b.SecondExpression) & ")"
                End If
                Return "(" & Gen(b.FirstExpression) & " " & Operator_(b.ComparisonType) & " " & Gen(b.SecondExpression) & ")"
            Case TypeOf f Is ScalarSubquery : Return "(" & Gen(CType(f, ScalarSubquery).QueryExpression) & ")"
            Case TypeOf f Is QuerySpecification : Return QuerySpec(CType(f, QuerySpecification))
            Case TypeOf f Is BinaryQueryExpression : Return BinaryQuery(CType(f, BinaryQueryExpression))
            Case TypeOf f Is QueryParenthesisExpression : Return Gen(CType(f, QueryParenthesisExpression).QueryExpression)
            Case TypeOf f Is SelectStatement : Return SelectSql(CType(f, SelectStatement))
            Case TypeOf f Is NamedTableReference : Return NamedTable(CType(f, NamedTableReference))
            Case TypeOf f Is QueryDerivedTable
                Dim d = CType(f, QueryDerivedTable)
                Return "(" & Gen(d.QueryExpression) & ") AS " & Q(d.Alias.Value)
            Case TypeOf f Is InlineDerivedTable : Return InlineTable(CType(f, InlineDerivedTable))
            Case TypeOf f Is VariableTableReference
                Dim v = CType(f, VariableTableReference)
                Return Q(v.Variable.Name) & If(v.Alias Is Nothing, "", " AS " & Q(v.Alias.Value))
            Case TypeOf f Is UnqualifiedJoin : Return Unqualified(CType(f, UnqualifiedJoin))
            Case TypeOf f Is QualifiedJoin
                ' a join nested without parentheses (A JOIN B JOIN C ON .. ON ..) gets them
                Dim j = CType(f, QualifiedJoin)
                Dim second = Gen(j.SecondTableReference)
                If TypeOf j.SecondTableReference Is JoinTableReference Then second = "(" & second & ")"
                Return Gen(j.FirstTableReference) & " " & JoinWord(j.QualifiedJoinType) & " " & second & " ON " & Gen(j.SearchCondition)
            Case TypeOf f Is PivotedTableReference : Return Pivot(CType(f, PivotedTableReference))
            Case TypeOf f Is SelectStarExpression
                Dim st = CType(f, SelectStarExpression)
                Return If(st.Qualifier Is Nothing, "*", Q(st.Qualifier.Identifiers.Last().Value) & ".*")
            ' Table and query hints emit no text, so NOLOCK, HOLDLOCK, index and join hints have
            ' no effect in this stub, while SQL Server applies them to locking and plan choice.
            Case TypeOf f Is OptimizerHint, TypeOf f Is TableHint : Return ""
        End Select
        Return Generic(f)
    End Function

    Private Shared Function Operator_(t As BooleanComparisonType) As String
        Select Case t
            Case BooleanComparisonType.Equals : Return "="
            Case BooleanComparisonType.NotEqualToBrackets, BooleanComparisonType.NotEqualToExclamation : Return "<>"
            Case BooleanComparisonType.GreaterThan : Return ">"
            Case BooleanComparisonType.LessThan : Return "<"
            Case BooleanComparisonType.GreaterThanOrEqualTo, BooleanComparisonType.NotLessThan : Return ">="
            Case BooleanComparisonType.LessThanOrEqualTo, BooleanComparisonType.NotGreaterThan : Return "<="
        End Select
        Return "="
    End Function

    Private Function GlobalVar(n As String) As String
        Select Case n.ToUpperInvariant()
            Case "@@IDENTITY" : Return "last_insert_rowid()"
            Case "@@VERSION" : Return "'Microsoft SQL Server 2019 (stand-in on SQLite)'"
            ' @@SPID is the fixed 51 here and @@VERSION and @@SERVERNAME are fixed text, whereas
            ' SQL Server reports the session's own id and the real version and server name.
            Case "@@SPID" : Return "51"
            Case "@@SERVERNAME" : Return "'ELVO'"
        End Select
        Return "@__" & n.Substring(2).ToLowerInvariant()
    End Function

    Private Function Column(c As ColumnReferenceExpression) As String
        If c.ColumnType = ColumnType.Wildcard Then
            If c.MultiPartIdentifier Is Nothing Then Return "*"
            Return Q(c.MultiPartIdentifier.Identifiers.Last().Value) & ".*"
        End If
        If c.MultiPartIdentifier Is Nothing Then Return "NULL"
        Dim ids = c.MultiPartIdentifier.Identifiers
        Dim col = Q(ids.Last().Value)
        Dim r = If(ids.Count >= 2 AndAlso Not StripQualifier, Q(ids(ids.Count - 2).Value) & "." & col, col)
        ' As in Tokens, any explicit collation on a column becomes NOCASE, whatever case
        ' sensitivity the named collation has in SQL Server.
        If c.Collation IsNot Nothing Then r &= " COLLATE NOCASE"
        Return r
    End Function

    ' ================= functions =================
    Private Shared ReadOnly Renamed As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"ISNULL", "ifnull"}, {"SUBSTRING", "substr"}, {"COUNT_BIG", "count"}, {"ASCII", "unicode"}, {"NCHAR", "char"},
        {"GETDATE", "tsql_getdate"}, {"SYSDATETIME", "tsql_getdate"}, {"CURRENT_TIMESTAMP", "tsql_getdate"}, {"SYSDATETIMEOFFSET", "tsql_getdate"},
        {"GETUTCDATE", "tsql_getutcdate"}, {"SYSUTCDATETIME", "tsql_getutcdate"}, {"SCOPE_IDENTITY", "last_insert_rowid"},
        {"SESSION_CONTEXT", "tsql_session_context"}, {"LOWER", "lower"}, {"UPPER", "upper"}}
    Private Shared ReadOnly Prefixed As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "LEN", "DATALENGTH", "CHARINDEX", "STUFF", "REPLICATE", "SPACE", "REVERSE", "QUOTENAME", "CONCAT", "CONCAT_WS", "ISNUMERIC", "ISDATE",
        "PATINDEX", "ROUND", "CEILING", "FLOOR", "POWER", "SQRT", "SIGN", "NEWID", "CHOOSE", "YEAR", "MONTH", "DAY", "EOMONTH", "DATEFROMPARTS"}

    Private Function Args(ps As IList(Of ScalarExpression)) As String
        Return String.Join(", ", ps.Select(Function(p) Gen(p)))
    End Function

    Private Function Func(c As FunctionCall) As String
        Dim name = c.FunctionName.Value.ToUpperInvariant()
        If TypeOf c.CallTarget Is ExpressionCallTarget Then
            ' The XML value() method returns the object expression unchanged, ignoring the XQuery
            ' path and the target type, while SQL Server evaluates the path against the XML and
            ' converts the result; other XML methods raise an error here.
            If name = "VALUE" Then Return Gen(CType(c.CallTarget, ExpressionCallTarget).Expression)
            Throw New TdsError(4121, "XML method " & c.FunctionName.Value & " is not supported by the stand-in.")
        End If
        Dim ps = c.Parameters
        Select Case name
            Case "DATEDIFF", "DATEDIFF_BIG", "DATEADD", "DATEPART", "DATENAME"
                Dim fn = If(name = "DATEDIFF_BIG", "datediff", name.ToLowerInvariant())
                Return "tsql_" & fn & "(" & Lit(PartName(ps(0))) & ", " & Args(ps.Skip(1).ToList()) & ")"
            Case "FORMAT"
                Dim isDate = TypeOfExpr(ps(0)).IsDate
                Return "tsql_format(" & Gen(ps(0)) & ", " & Gen(ps(1)) & ", " & If(ps.Count > 2, Gen(ps(2)), "NULL") & ", " & If(isDate, "1", "0") & ")"
            Case "STRING_AGG"
                Dim order = If(c.WithinGroupClause?.OrderByClause Is Nothing, "", " " & Gen(c.WithinGroupClause.OrderByClause))
                Return "group_concat(" & Gen(ps(0)) & ", " & Gen(ps(1)) & order & ")" & Over(c)
            Case "AVG"
                Dim t = TypeOfExpr(ps(0))
                Dim inner = "avg(" & If(c.UniqueRowFilter = UniqueRowFilter.Distinct, "DISTINCT ", "") & Gen(ps(0)) & ")" & Over(c)
                Return If(t.IsInteger, "CAST(" & inner & " AS INTEGER)", inner)
            Case "OBJECT_ID"
                Dim types = ""
                If ps.Count > 1 AndAlso TypeOf ps(1) Is StringLiteral Then
                    Select Case CType(ps(1), StringLiteral).Value.Trim().ToUpperInvariant()
                        Case "U" : types = " AND type = 'table'"
                        Case "V" : types = " AND type = 'view'"
                        ' Only the type codes U and V are recognised; any other code such as P or
                        ' FN matches nothing here, whereas SQL Server finds procedures, functions
                        ' and other object types by their code.
                        Case Else : types = " AND 0"
                    End Select
                End If
                ' a literal three-part name looks in that database's catalog
                Dim parts = If(TypeOf ps(0) Is StringLiteral, Functions.SplitName(CType(ps(0), StringLiteral).Value), New List(Of String))
                Dim master = If(parts.Count >= 3 AndAlso S.DbPrefix(parts(0)) <> "", S.DbPrefix(parts(0)) & "sqlite_master", "sqlite_master")
                Return "(SELECT tsql_objid(name) FROM (SELECT name, type FROM " & master & " UNION ALL SELECT name, type FROM sqlite_temp_master) WHERE type IN ('table','view') AND name = tsql_objname(" & Gen(ps(0)) & ") COLLATE NOCASE" & types & ")"
            Case "OBJECT_NAME"
                Return "(SELECT name FROM sqlite_master WHERE tsql_objid(name) = " & Gen(ps(0)) & ")"
            Case "COL_LENGTH"
                Return "(SELECT tsql_typelen(type) FROM pragma_table_info(tsql_objname(" & Gen(ps(0)) & ")) WHERE name = " & Gen(ps(1)) & " COLLATE NOCASE)"
            Case "COLUMNPROPERTY"
                Dim tbl = If(TypeOf ps(0) Is FunctionCall AndAlso CType(ps(0), FunctionCall).FunctionName.Value.ToUpperInvariant() = "OBJECT_ID", Gen(CType(ps(0), FunctionCall).Parameters(0)), "(SELECT name FROM sqlite_master WHERE tsql_objid(name) = " & Gen(ps(0)) & ")")
                ' Only the IsIdentity and AllowsNull properties are answered and every other
                ' property gives NULL, unlike SQL Server, which supports many more, such as
                ' Precision and Scale.
                Return "(SELECT CASE WHEN lower(" & Gen(ps(2)) & ") = 'isidentity' THEN (pk = 1 AND type = 'INTEGER') WHEN lower(" & Gen(ps(2)) & ") = 'allowsnull' THEN 1 - ""notnull"" ELSE NULL END FROM pragma_table_info(tsql_objname(" & tbl & ")) WHERE name = " & Gen(ps(1)) & " COLLATE NOCASE)"
            Case "OBJECTPROPERTY"
                ' Only TableHasIdentity, IsUserTable and IsView are answered and any other
                ' property gives NULL, whereas SQL Server supports a much longer list of object
                ' properties.
                Return "(SELECT CASE lower(" & Gen(ps(1)) & ") WHEN 'tablehasidentity' THEN EXISTS (SELECT 1 FROM pragma_table_info(m.name) WHERE pk = 1 AND type = 'INTEGER') WHEN 'isusertable' THEN m.type = 'table' WHEN 'isview' THEN m.type = 'view' END FROM sqlite_master m WHERE tsql_objid(m.name) = " & Gen(ps(0)) & ")"
            Case "IDENT_CURRENT"
                Return "(SELECT seq FROM sqlite_sequence WHERE name = tsql_objname(" & Gen(ps(0)) & ") COLLATE NOCASE)"
            ' DB_NAME ignores any database id argument and always names the session's current
            ' catalog, and DB_ID is always 5, whereas SQL Server looks up the database the
            ' argument names.
            Case "DB_NAME" : Return Lit(S.Catalog)
            Case "DB_ID" : Return "5"
            ' These all give 'dbo' here, whereas SQL Server returns the session's login name or
            ' database user name.
            Case "SUSER_SNAME", "SUSER_NAME", "USER_NAME", "CURRENT_USER" : Return "'dbo'"
            ' HOST_NAME gives this stub's own machine name, while SQL Server returns the
            ' workstation name the client sent at login.
            Case "HOST_NAME" : Return Lit(Environment.MachineName)
            ' APP_NAME is always empty here, unlike SQL Server, which returns the application name
            ' supplied in the connection's login.
            Case "APP_NAME" : Return "''"
            Case "ERROR_MESSAGE", "ERROR_NUMBER", "ERROR_SEVERITY", "ERROR_STATE", "ERROR_LINE", "ERROR_PROCEDURE", "XACT_STATE"
                Return "@__" & name.ToLowerInvariant()
        End Select
        If TypeOf c.CallTarget Is MultiPartIdentifierCallTarget Then
            ' Any schema-qualified call, such as dbo.fn(x), is rejected here, while SQL Server
            ' calls the user-defined scalar function of that name.
            Throw New TdsError(4121, "Cannot find either column ""dbo"" or the user-defined function or aggregate """ & c.FunctionName.Value & """, or the name is ambiguous.")
        End If
        Dim fname As String = Nothing
        If Not Renamed.TryGetValue(name, fname) Then fname = If(Prefixed.Contains(name), "tsql_" & name.ToLowerInvariant(), name.ToLowerInvariant())
        Dim distinct = If(c.UniqueRowFilter = UniqueRowFilter.Distinct, "DISTINCT ", "")
        Dim body = If(ps.Count = 1 AndAlso TypeOf ps(0) Is ColumnReferenceExpression AndAlso CType(ps(0), ColumnReferenceExpression).ColumnType = ColumnType.Wildcard, "*", Args(ps))
        Return fname & "(" & distinct & body & ")" & Over(c)
    End Function

    Private Function Over(c As FunctionCall) As String
        Return If(c.OverClause Is Nothing, "", " " & Generic(c.OverClause))
    End Function

    Private Shared Function PartName(e As ScalarExpression) As String
        If TypeOf e Is ColumnReferenceExpression Then Return CType(e, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
        If TypeOf e Is StringLiteral Then Return CType(e, StringLiteral).Value
        Return String.Join("", Enumerable.Range(e.FirstTokenIndex, e.LastTokenIndex - e.FirstTokenIndex + 1).Select(Function(k) e.ScriptTokenStream(k).Text))
    End Function

    Public Shared Function TypeText(d As DataTypeReference) As String
        Dim sb As New StringBuilder()
        For k = d.FirstTokenIndex To d.LastTokenIndex
            Dim t = d.ScriptTokenStream(k)
            If t.TokenType = TSqlTokenType.WhiteSpace Then Continue For
            sb.Append(Unquote(t.Text))
        Next
        Dim r = sb.ToString()
        If r.ToLowerInvariant().StartsWith("sys.") Then r = r.Substring(4)
        If r.ToLowerInvariant().StartsWith("dbo.") Then r = r.Substring(4)
        Return r
    End Function

    Private Function ConvertSql(value As ScalarExpression, dt As DataTypeReference, style As ScalarExpression, isTry As Boolean) As String
        Dim src = TypeOfExpr(value)
        Return "tsql_convert(" & Gen(value) & ", " & Lit(TypeText(dt)) & ", " & If(style Is Nothing, "NULL", Gen(style)) & ", " &
            Lit(TypeName(src)) & ", " & If(isTry, "1", "0") & ")"
    End Function

    Private Shared Function TypeName(t As TType) As String
        Select Case t.Kind
            Case TKind.Decimal, TKind.Money : Return "decimal(38," & t.Scale & ")"
            Case TKind.Unknown : Return ""
        End Select
        Return t.Kind.ToString().ToLowerInvariant().Replace("str", "nvarchar")
    End Function

    ' ================= operators =================
    Private Function Binary(b As BinaryExpression) As String
        Dim l = Gen(b.FirstExpression), r = Gen(b.SecondExpression)
        Dim lt = TypeOfExpr(b.FirstExpression), rt = TypeOfExpr(b.SecondExpression)
        Select Case b.BinaryExpressionType
            Case BinaryExpressionType.Add
                If lt.Kind = TKind.Str AndAlso rt.Kind = TKind.Str Then Return "(" & l & " || " & r & ")"
                If lt.IsDate AndAlso rt.IsNumeric Then Return "tsql_dateadd('day', " & r & ", " & l & ")"
                If rt.IsDate AndAlso lt.IsNumeric Then Return "tsql_dateadd('day', " & l & ", " & r & ")"
                If lt.IsNumeric AndAlso rt.IsNumeric Then Return "(" & l & " + " & r & ")"
                Return "tsql_add(" & l & ", " & r & ")"
            Case BinaryExpressionType.Subtract
                If lt.IsDate AndAlso rt.IsNumeric Then Return "tsql_dateadd('day', -(" & r & "), " & l & ")"
                Return "(" & l & " - " & r & ")"
            Case BinaryExpressionType.Multiply : Return "(" & l & " * " & r & ")"
            Case BinaryExpressionType.Divide
                If lt.IsInteger AndAlso rt.IsInteger Then Return "tsql_div(" & l & ", " & r & ")"
                If (lt.IsNumeric AndAlso Not lt.IsInteger) OrElse (rt.IsNumeric AndAlso Not rt.IsInteger) Then Return "tsql_div(CAST(" & l & " AS REAL), " & r & ")"
                Return "tsql_div(" & l & ", " & r & ")"
            Case BinaryExpressionType.Modulo : Return "(" & l & " % " & r & ")"
            Case BinaryExpressionType.BitwiseAnd : Return "(" & l & " & " & r & ")"
            Case BinaryExpressionType.BitwiseOr : Return "(" & l & " | " & r & ")"
        End Select
        Return "((" & l & " | " & r & ") - (" & l & " & " & r & "))"
    End Function

    ' ================= queries =================
    Private Function SelectSql(st As SelectStatement) As String
        Dim w = WithClause(st.WithCtesAndXmlNamespaces)
        Return w & Gen(st.QueryExpression)
    End Function

    Public Function WithClause(w As WithCtesAndXmlNamespaces) As String
        If w Is Nothing OrElse w.CommonTableExpressions.Count = 0 Then Return ""
        Dim parts As New List(Of String)
        For Each cte In w.CommonTableExpressions
            Dim cols = cte.Columns.Select(Function(c) c.Value).ToList()
            Dim name = cte.ExpressionName.Value
            ' recursive CTEs refer to themselves: register a first guess before emitting
            If Not Ctes.ContainsKey(name) Then Ctes(name) = New List(Of ResultColumn)
            Dim body = Gen(cte.QueryExpression)
            Dim inferred = QueryColumns(cte.QueryExpression)
            If cols.Count > 0 Then
                For i = 0 To Math.Min(cols.Count, inferred.Count) - 1
                    inferred(i).Name = cols(i)
                Next
            End If
            Ctes(name) = inferred
            parts.Add(Q(name) & If(cols.Count > 0, "(" & String.Join(", ", cols.Select(AddressOf Q)) & ")", "") & " AS (" & body & ")")
        Next
        Return "WITH RECURSIVE " & String.Join(", ", parts) & " "
    End Function

    Private Function QuerySpec(qs As QuerySpecification) As String
        Dim scope = PushFrom(qs.FromClause)
        Try
            Dim sb As New StringBuilder("SELECT ")
            If qs.UniqueRowFilter = UniqueRowFilter.Distinct Then sb.Append("DISTINCT ")
            Dim xml = qs.ForClause IsNot Nothing AndAlso TypeOf qs.ForClause Is XmlForClause
            Dim elems As New List(Of String)
            For Each e In qs.SelectElements
                If TypeOf e Is SelectScalarExpression Then
                    Dim se = CType(e, SelectScalarExpression)
                    Dim alias_ = If(se.ColumnName Is Nothing OrElse xml, "", " AS " & Q(se.ColumnName.Value))
                    elems.Add(Gen(se.Expression) & alias_)
                ElseIf TypeOf e Is SelectSetVariable Then
                    elems.Add(Gen(CType(e, SelectSetVariable).Expression))
                Else
                    elems.Add(Gen(e))
                End If
            Next
            Dim fromSql = If(qs.FromClause Is Nothing, "", " " & Gen(qs.FromClause))
            Dim order = If(qs.OrderByClause Is Nothing, "", OrderBy(qs))
            Dim raw = xml AndAlso CType(qs.ForClause, XmlForClause).Options.Any(Function(o) o.OptionKind = XmlForClauseOptions.Raw OrElse o.OptionKind = XmlForClauseOptions.Auto)
            If raw Then
                ' FOR XML RAW/AUTO: one <row col="value"/> element per row
                Dim attrs As New List(Of String)
                For Each e In qs.SelectElements
                    If TypeOf e Is SelectStarExpression Then
                        Dim st = CType(e, SelectStarExpression)
                        Dim keys = If(st.Qualifier Is Nothing, scope.Order, New List(Of String) From {st.Qualifier.Identifiers.Last().Value})
                        For Each k In keys
                            For Each c In scope.Tables(k)
                                attrs.Add(XmlAttr(c.Name, Q(k) & "." & Q(c.Name)))
                            Next
                        Next
                    ElseIf TypeOf e Is SelectScalarExpression Then
                        Dim se = CType(e, SelectScalarExpression)
                        Dim nm = If(se.ColumnName?.Value, If(TypeOf se.Expression Is ColumnReferenceExpression, CType(se.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value, "col"))
                        attrs.Add(XmlAttr(nm, Gen(se.Expression)))
                    End If
                Next
                sb.Append("group_concat('<row' || " & String.Join(" || ", attrs) & " || '/>', ''" & If(order = "", "", " " & order) & ")")
                order = ""
            ElseIf xml Then
                ' Without RAW or AUTO the selected values are simply joined with no element tags,
                ' and the column aliases are dropped; SQL Server's FOR XML PATH wraps each row in
                ' a row element and each named column in its own element, unless the path and the
                ' names are empty.
                sb.Append("group_concat(" & String.Join(" || ", elems.Select(Function(x) "ifnull(" & x & ", '')")) & ", ''" & If(order = "", "", " " & order) & ")")
                order = ""
            Else
                sb.Append(String.Join(", ", elems))
            End If
            sb.Append(fromSql)
            If qs.WhereClause IsNot Nothing Then sb.Append(" ").Append(Gen(qs.WhereClause))
            If qs.GroupByClause IsNot Nothing Then
                sb.Append(" GROUP BY ").Append(String.Join(", ", qs.GroupByClause.GroupingSpecifications.Select(Function(g) GroupItem(g))))
            End If
            If qs.HavingClause IsNot Nothing Then sb.Append(" ").Append(Gen(qs.HavingClause))
            If order <> "" Then sb.Append(" ").Append(order)
            sb.Append(Limit(qs.TopRowFilter, qs.OffsetClause))
            Return If(ApplyColumns.Count > 0, ApplyRewrite(sb.ToString()), sb.ToString())
        Finally
            Scopes.Remove(scope)
        End Try
    End Function

    ''' <summary>ORDER BY of a query: a bare name means the select list's column of that name first (as SQL Server resolves it).</summary>
    Private Function OrderBy(qs As QuerySpecification) As String
        Dim items As New List(Of String)
        For Each o In qs.OrderByClause.OrderByElements
            Dim e = Gen(o.Expression)
            Dim c = TryCast(o.Expression, ColumnReferenceExpression)
            If c IsNot Nothing AndAlso c.MultiPartIdentifier IsNot Nothing AndAlso c.MultiPartIdentifier.Identifiers.Count = 1 Then
                Dim name = c.MultiPartIdentifier.Identifiers(0).Value
                Dim aliased = qs.SelectElements.OfType(Of SelectScalarExpression)().Any(Function(x) String.Equals(x.ColumnName?.Value, name, StringComparison.OrdinalIgnoreCase))
                Dim same = qs.SelectElements.OfType(Of SelectScalarExpression)().Where(Function(x) x.ColumnName Is Nothing AndAlso TypeOf x.Expression Is ColumnReferenceExpression AndAlso
                    CType(x.Expression, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing AndAlso
                    String.Equals(CType(x.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value, name, StringComparison.OrdinalIgnoreCase)).ToList()
                If Not aliased AndAlso same.Count = 1 Then e = Gen(same(0).Expression)
            End If
            items.Add(e & If(o.SortOrder = SortOrder.Descending, " DESC", ""))
        Next
        Return "ORDER BY " & String.Join(", ", items)
    End Function

    Private Shared Function XmlAttr(name As String, expr As String) As String
        Return "ifnull(' " & name & "=""' || replace(replace(replace(CAST(" & expr & " AS TEXT), '&', '&amp;'), '<', '&lt;'), '""', '&quot;') || '""', '')"
    End Function

    Private Function GroupItem(g As GroupingSpecification) As String
        If TypeOf g Is ExpressionGroupingSpecification Then Return Gen(CType(g, ExpressionGroupingSpecification).Expression)
        ' ROLLUP is flattened into a plain GROUP BY list, so no subtotal or grand-total rows
        ' appear, whereas SQL Server adds a row for each rollup level.
        If TypeOf g Is RollupGroupingSpecification Then Return String.Join(", ", CType(g, RollupGroupingSpecification).Arguments.Select(Function(a) GroupItem(a)))
        If TypeOf g Is CompositeGroupingSpecification Then Return String.Join(", ", CType(g, CompositeGroupingSpecification).Items.Select(Function(a) GroupItem(a)))
        Return Generic(g)
    End Function

    Private Function Limit(top As TopRowFilter, off As OffsetClause) As String
        If off IsNot Nothing Then
            Return " LIMIT " & If(off.FetchExpression Is Nothing, "-1", "(" & Gen(off.FetchExpression) & ")") & " OFFSET (" & Gen(off.OffsetExpression) & ")"
        End If
        ' TOP ... PERCENT emits no limit and returns every row, and WITH TIES is not considered,
        ' whereas SQL Server returns that share of the rows and includes rows tied on the last
        ' ORDER BY value.
        If top IsNot Nothing AndAlso Not top.Percent Then Return " LIMIT (" & Gen(top.Expression) & ")"
        Return ""
    End Function

    Private Function BinaryQuery(b As BinaryQueryExpression) As String
        Dim op = SetOp(b)
        Dim sb As New StringBuilder()
        sb.Append(Member(b.FirstQueryExpression)).Append(op).Append(Member(b.SecondQueryExpression))
        If b.OrderByClause IsNot Nothing Then
            ' ORDER BY of a compound query may only name result columns
            Dim first = QueryColumns(b)
            sb.Append(" ORDER BY ").Append(String.Join(", ", b.OrderByClause.OrderByElements.Select(Function(o) CompoundOrder(o, first))))
        End If
        sb.Append(Limit(Nothing, b.OffsetClause))
        Return sb.ToString()
    End Function

    Private Function CompoundOrder(o As ExpressionWithSortOrder, cols As List(Of ResultColumn)) As String
        Dim e = Gen(o.Expression)
        If TypeOf o.Expression Is ColumnReferenceExpression Then e = Q(CType(o.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value)
        Return e & If(o.SortOrder = SortOrder.Descending, " DESC", "")
    End Function

    Private Shared Function SetOp(b As BinaryQueryExpression) As String
        Dim op = b.BinaryQueryExpressionType.ToString().ToUpperInvariant()
        Return " " & op & If(b.All, " ALL", "") & " "
    End Function

    Private Function Member(q As QueryExpression) As String
        Dim inner = If(TypeOf q Is QueryParenthesisExpression, CType(q, QueryParenthesisExpression).QueryExpression, q)
        Dim needsWrap = TypeOf q Is QueryParenthesisExpression OrElse q.OrderByClause IsNot Nothing OrElse q.OffsetClause IsNot Nothing OrElse
            (TypeOf q Is QuerySpecification AndAlso CType(q, QuerySpecification).TopRowFilter IsNot Nothing)
        If TypeOf inner Is BinaryQueryExpression AndAlso Not needsWrap Then Return Gen(inner)
        Return If(needsWrap, "SELECT * FROM (" & Gen(inner) & ")", Gen(inner))
    End Function

    ' ================= table sources =================
    Private Function PushFrom(from As FromClause) As Scope
        Dim sc As New Scope()
        Scopes.Add(sc)
        If from IsNot Nothing Then
            For Each t In from.TableReferences
                Collect(t, sc)
            Next
        End If
        Return sc
    End Function

    Private Sub Collect(t As TableReference, sc As Scope)
        If TypeOf t Is NamedTableReference Then
            Dim n = CType(t, NamedTableReference)
            Dim name = n.SchemaObject.BaseIdentifier.Value
            Dim key = If(n.Alias?.Value, name)
            Dim cols As List(Of ResultColumn) = Nothing
            If Not Ctes.TryGetValue(name, cols) Then cols = If(Catalog.IsView(n.SchemaObject), Catalog.ViewColumns(n.SchemaObject), S.TableColumns(name, n.SchemaObject.DatabaseIdentifier?.Value))
            sc.Tables(key) = cols : sc.Order.Add(key)
        ElseIf TypeOf t Is VariableTableReference Then
            Dim v = CType(t, VariableTableReference)
            Dim key = If(v.Alias?.Value, v.Variable.Name)
            sc.Tables(key) = S.TableColumns(v.Variable.Name) : sc.Order.Add(key)
        ElseIf TypeOf t Is QueryDerivedTable Then
            Dim d = CType(t, QueryDerivedTable)
            Dim cols = QueryColumns(d.QueryExpression)
            For i = 0 To Math.Min(d.Columns.Count, cols.Count) - 1
                cols(i).Name = d.Columns(i).Value
            Next
            sc.Tables(d.Alias.Value) = cols : sc.Order.Add(d.Alias.Value)
        ElseIf TypeOf t Is PivotedTableReference Then
            Dim p = CType(t, PivotedTableReference)
            sc.Tables(p.Alias.Value) = PivotColumns(p, Nothing) : sc.Order.Add(p.Alias.Value)
        ElseIf TypeOf t Is InlineDerivedTable Then
            Dim d = CType(t, InlineDerivedTable)
            Dim cols = d.Columns.Select(Function(c, i) New ResultColumn With {.Name = c.Value, .Type = If(d.RowValues.Count > 0 AndAlso i < d.RowValues(0).ColumnValues.Count, TypeOfExpr(d.RowValues(0).ColumnValues(i)), TType.Unknown)}).ToList()
            sc.Tables(d.Alias.Value) = cols : sc.Order.Add(d.Alias.Value)
        ElseIf TypeOf t Is JoinTableReference Then
            Dim j = CType(t, JoinTableReference)
            Collect(j.FirstTableReference, sc)
            Collect(j.SecondTableReference, sc)
        ElseIf TypeOf t Is JoinParenthesisTableReference Then
            Collect(CType(t, JoinParenthesisTableReference).Join, sc)
        End If
    End Sub

    ''' <summary>PIVOT's columns: the source's other columns (the grouping), then one per listed value.</summary>
    Private Function PivotColumns(p As PivotedTableReference, ByRef groupCols As List(Of ResultColumn)) As List(Of ResultColumn)
        Dim sc As New Scope()
        Collect(p.TableReference, sc)
        Dim src = If(sc.Order.Count > 0, sc.Tables(sc.Order(0)), New List(Of ResultColumn))
        Dim pivotCol = p.PivotColumn.MultiPartIdentifier.Identifiers.Last().Value
        Dim values = p.ValueColumns.Select(Function(v) v.MultiPartIdentifier.Identifiers.Last().Value).ToList()
        groupCols = src.Where(Function(c) Not c.Name.Equals(pivotCol, StringComparison.OrdinalIgnoreCase) AndAlso Not values.Contains(c.Name, StringComparer.OrdinalIgnoreCase)).ToList()
        Dim vt = If(p.AggregateFunctionIdentifier.Identifiers.Last().Value.ToUpperInvariant().StartsWith("COUNT"), TType.Of(TKind.Int),
                    If(src.FirstOrDefault(Function(c) values.Count > 0 AndAlso c.Name.Equals(values(0), StringComparison.OrdinalIgnoreCase))?.Type, TType.Unknown))
        Dim r = groupCols.Select(Function(c) New ResultColumn With {.Name = c.Name, .Type = c.Type}).ToList()
        r.AddRange(p.InColumns.Select(Function(v) New ResultColumn With {.Name = v.Value, .Type = vt}))
        Return r
    End Function

    Private Function Pivot(p As PivotedTableReference) As String
        Dim groupCols As List(Of ResultColumn) = Nothing
        PivotColumns(p, groupCols)
        Dim agg = p.AggregateFunctionIdentifier.Identifiers.Last().Value.ToLowerInvariant()
        Dim valueCol = Q(p.ValueColumns(0).MultiPartIdentifier.Identifiers.Last().Value)
        Dim pivotCol = Q(p.PivotColumn.MultiPartIdentifier.Identifiers.Last().Value)
        Dim items = groupCols.Select(Function(c) Q(c.Name)).ToList()
        Dim groupBy = String.Join(", ", items)
        For Each v In p.InColumns
            items.Add(agg & "(CASE WHEN " & pivotCol & " = " & Lit(v.Value) & " THEN " & valueCol & " END) AS " & Q(v.Value))
        Next
        Return "(SELECT " & String.Join(", ", items) & " FROM " & Gen(p.TableReference) & If(groupBy = "", "", " GROUP BY " & groupBy) & ") AS " & Q(p.Alias.Value)
    End Function

    Private Function NamedTable(n As NamedTableReference) As String
        Dim alias_ = If(n.Alias Is Nothing, "", " AS " & Q(n.Alias.Value))
        If Catalog.IsView(n.SchemaObject) Then
            Return "(" & Catalog.ViewSql(n.SchemaObject, S) & ")" & If(alias_ = "", " AS " & Q(n.SchemaObject.BaseIdentifier.Value), alias_)
        End If
        Return S.DbPrefix(n.SchemaObject.DatabaseIdentifier?.Value) & Q(n.SchemaObject.BaseIdentifier.Value) & alias_
    End Function

    Private Function InlineTable(d As InlineDerivedTable) As String
        Dim rows = d.RowValues.Select(Function(r) "(" & String.Join(", ", r.ColumnValues.Select(Function(v) Gen(v))) & ")")
        Dim cols = d.Columns.Select(Function(c, i) "column" & (i + 1) & " AS " & Q(c.Value))
        Return "(SELECT " & String.Join(", ", cols) & " FROM (VALUES " & String.Join(", ", rows) & ")) AS " & Q(d.Alias.Value)
    End Function

    ''' <summary>CROSS JOIN, and CROSS/OUTER APPLY of a derived query: correlated conditions become the join condition.</summary>
    Private Function Unqualified(j As UnqualifiedJoin) As String
        Dim left = Gen(j.FirstTableReference)
        If j.UnqualifiedJoinType = UnqualifiedJoinType.CrossJoin Then Return left & " CROSS JOIN " & Gen(j.SecondTableReference)
        If TypeOf j.SecondTableReference Is NamedTableReference Then
            ' APPLY of a table or CTE by name: nothing is correlated, so it is a plain join
            Return left & If(j.UnqualifiedJoinType = UnqualifiedJoinType.OuterApply, " LEFT JOIN " & Gen(j.SecondTableReference) & " ON 1", " CROSS JOIN " & Gen(j.SecondTableReference))
        End If
        Dim d = TryCast(j.SecondTableReference, QueryDerivedTable)
        Dim qs = If(d Is Nothing, Nothing, TryCast(d.QueryExpression, QuerySpecification))
        If qs Is Nothing Then Throw New TdsError(102, "APPLY with this table source is not supported by the stand-in.")
        Dim kind = If(j.UnqualifiedJoinType = UnqualifiedJoinType.OuterApply, " LEFT JOIN ", " JOIN ")
        ' The applied query runs once per outer row: each output column becomes a correlated scalar subquery.
        Dim cols = QueryColumns(qs)
        Dim names = cols.Select(Function(c) c.Name).ToList()
        Dim single_ = qs.TopRowFilter IsNot Nothing OrElse qs.FromClause Is Nothing OrElse qs.GroupByClause Is Nothing AndAlso qs.SelectElements.OfType(Of SelectScalarExpression)().Any(Function(e) IsAggregate(e.Expression))
        ' This join is not correlated, so each outer row meets every row of the derived query,
        ' while SQL Server evaluates the applied query once per outer row with that row's values.
        If Not single_ Then
            ' a multi-row apply: LATERAL is not available; join the derived rows on a key-free match
            Return left & kind & Gen(d) & " ON 1"
        End If
        Dim parts As New List(Of String)
        For i = 0 To qs.SelectElements.Count - 1
            Dim e = TryCast(qs.SelectElements(i), SelectScalarExpression)
            If e Is Nothing Then Continue For
            Dim one = New QuerySpecification() With {.TopRowFilter = qs.TopRowFilter, .FromClause = qs.FromClause, .WhereClause = qs.WhereClause, .GroupByClause = qs.GroupByClause, .HavingClause = qs.HavingClause, .OrderByClause = qs.OrderByClause, .UniqueRowFilter = qs.UniqueRowFilter}
            one.SelectElements.Add(New SelectScalarExpression() With {.Expression = e.Expression})
            parts.Add(Gen(one))
        Next
        ' Emit as a lateral-free form: a derived table of correlated subqueries is not allowed in SQLite,
        ' so the apply is rewritten by the caller through ApplyColumns.
        ApplyColumns(d.Alias.Value) = parts.Select(Function(p, i) New KeyValuePair(Of String, String)(names(i), "(" & p & ")")).ToList()
        Return left
    End Function

    Private ReadOnly ApplyColumns As New Dictionary(Of String, List(Of KeyValuePair(Of String, String)))(StringComparer.OrdinalIgnoreCase)

    Private Shared Function IsAggregate(e As ScalarExpression) As Boolean
        Dim f = TryCast(e, FunctionCall)
        If f Is Nothing Then Return False
        Return {"SUM", "COUNT", "MIN", "MAX", "AVG", "STRING_AGG", "COUNT_BIG"}.Contains(f.FunctionName.Value.ToUpperInvariant()) AndAlso f.OverClause Is Nothing
    End Function

    ' ================= type inference =================
    ''' <summary>Result columns of a query with their static types (stars expanded from the tables in scope).</summary>
    Public Function QueryColumns(q As QueryExpression) As List(Of ResultColumn)
        If TypeOf q Is QueryParenthesisExpression Then Return QueryColumns(CType(q, QueryParenthesisExpression).QueryExpression)
        If TypeOf q Is BinaryQueryExpression Then
            Dim b = CType(q, BinaryQueryExpression)
            Dim a = QueryColumns(b.FirstQueryExpression), c = QueryColumns(b.SecondQueryExpression)
            For i = 0 To Math.Min(a.Count, c.Count) - 1
                a(i).Type = TType.Higher(a(i).Type, c(i).Type)
            Next
            Return a
        End If
        Dim qs = CType(q, QuerySpecification)
        If qs.ForClause IsNot Nothing Then Return New List(Of ResultColumn) From {New ResultColumn With {.Name = "", .Type = TType.Str(-1)}}
        Dim scope = PushFrom(qs.FromClause)
        Try
            Dim r As New List(Of ResultColumn)
            For Each e In qs.SelectElements
                If TypeOf e Is SelectStarExpression Then
                    Dim st = CType(e, SelectStarExpression)
                    Dim keys = If(st.Qualifier Is Nothing, scope.Order, New List(Of String) From {st.Qualifier.Identifiers.Last().Value})
                    For Each k In keys
                        Dim cols As List(Of ResultColumn) = Nothing
                        If scope.Tables.TryGetValue(k, cols) Then r.AddRange(cols.Select(Function(c) New ResultColumn With {.Name = c.Name, .Type = c.Type}))
                    Next
                ElseIf TypeOf e Is SelectScalarExpression Then
                    Dim se = CType(e, SelectScalarExpression)
                    Dim name = If(se.ColumnName?.Value, If(TypeOf se.Expression Is ColumnReferenceExpression AndAlso CType(se.Expression, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing, CType(se.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value, ""))
                    Dim t = TypeOfExpr(se.Expression)
                    r.Add(New ResultColumn With {.Name = name, .Type = t})
                ElseIf TypeOf e Is SelectSetVariable Then
                    r.Add(New ResultColumn With {.Name = CType(e, SelectSetVariable).Variable.Name, .Type = TypeOfExpr(CType(e, SelectSetVariable).Expression)})
                End If
            Next
            Return r
        Finally
            Scopes.Remove(scope)
        End Try
    End Function

    Private Function ResolveColumn(c As ColumnReferenceExpression) As TType
        If c.MultiPartIdentifier Is Nothing Then Return TType.Unknown
        Dim ids = c.MultiPartIdentifier.Identifiers
        Dim col = ids.Last().Value
        For k = Scopes.Count - 1 To 0 Step -1
            Dim sc = Scopes(k)
            If ids.Count >= 2 Then
                Dim cols As List(Of ResultColumn) = Nothing
                If sc.Tables.TryGetValue(ids(ids.Count - 2).Value, cols) Then
                    Dim m = cols.FirstOrDefault(Function(x) String.Equals(x.Name, col, StringComparison.OrdinalIgnoreCase))
                    Return If(m?.Type, TType.Unknown)
                End If
            Else
                For Each key In sc.Order
                    Dim m = sc.Tables(key).FirstOrDefault(Function(x) String.Equals(x.Name, col, StringComparison.OrdinalIgnoreCase))
                    If m IsNot Nothing Then Return m.Type
                Next
            End If
        Next
        Return TType.Unknown
    End Function

    Public Function TypeOfExpr(e As ScalarExpression) As TType
        Try
            Return Infer(e)
        Catch ex As Exception
            Return TType.Unknown
        End Try
    End Function

    Private Function Infer(e As ScalarExpression) As TType
        Select Case True
            Case e Is Nothing : Return TType.Unknown
            Case TypeOf e Is IntegerLiteral
                Dim v As Long
                Long.TryParse(CType(e, IntegerLiteral).Value, v)
                ' An integer literal above the int range is typed bigint here, whereas SQL Server
                ' types such a constant as numeric with scale 0.
                Return TType.Of(If(v > Integer.MaxValue, TKind.BigInt, TKind.Int))
            Case TypeOf e Is NumericLiteral
                Dim v = CType(e, NumericLiteral).Value
                Dim dot = v.IndexOf("."c)
                Return TType.Dec(38, If(dot < 0, 0, v.Length - dot - 1))
            Case TypeOf e Is RealLiteral : Return TType.Of(TKind.Float)
            Case TypeOf e Is MoneyLiteral : Return TType.Dec(19, 4)
            Case TypeOf e Is StringLiteral : Return TType.Str(Math.Max(1, CType(e, StringLiteral).Value.Length))
            Case TypeOf e Is BinaryLiteral : Return TType.Bin(-1)
            Case TypeOf e Is NullLiteral : Return TType.Unknown
            Case TypeOf e Is VariableReference : Return S.VarType(CType(e, VariableReference).Name)
            Case TypeOf e Is GlobalVariableExpression
                Return If(CType(e, GlobalVariableExpression).Name.ToUpperInvariant() = "@@IDENTITY", TType.Dec(38, 0), TType.Of(TKind.Int))
            Case TypeOf e Is ColumnReferenceExpression : Return ResolveColumn(CType(e, ColumnReferenceExpression))
            Case TypeOf e Is ParenthesisExpression : Return Infer(CType(e, ParenthesisExpression).Expression)
            Case TypeOf e Is UnaryExpression : Return Infer(CType(e, UnaryExpression).Expression)
            Case TypeOf e Is CastCall : Return TType.Parse(TypeText(CType(e, CastCall).DataType))
            Case TypeOf e Is ConvertCall : Return TType.Parse(TypeText(CType(e, ConvertCall).DataType))
            Case TypeOf e Is TryCastCall : Return TType.Parse(TypeText(CType(e, TryCastCall).DataType))
            Case TypeOf e Is TryConvertCall : Return TType.Parse(TypeText(CType(e, TryConvertCall).DataType))
            Case TypeOf e Is ParseCall : Return TType.Parse(TypeText(CType(e, ParseCall).DataType))
            Case TypeOf e Is TryParseCall : Return TType.Parse(TypeText(CType(e, TryParseCall).DataType))
            Case TypeOf e Is LeftFunctionCall, TypeOf e Is RightFunctionCall : Return TType.Str(4000)
            Case TypeOf e Is ParameterlessCall
                Return If(CType(e, ParameterlessCall).ParameterlessCallType = ParameterlessCallType.CurrentTimestamp, TType.Of(TKind.DateTime), TType.Str(128))
            Case TypeOf e Is ScalarSubquery
                Dim cols = QueryColumns(CType(e, ScalarSubquery).QueryExpression)
                Return If(cols.Count > 0, cols(0).Type, TType.Unknown)
            Case TypeOf e Is IIfCall
                Dim c = CType(e, IIfCall)
                Return TType.Higher(Infer(c.ThenExpression), Infer(c.ElseExpression))
            Case TypeOf e Is CoalesceExpression
                Dim t = TType.Unknown
                For Each x In CType(e, CoalesceExpression).Expressions
                    t = TType.Higher(t, Infer(x))
                Next
                Return t
            Case TypeOf e Is NullIfExpression : Return Infer(CType(e, NullIfExpression).FirstExpression)
            Case TypeOf e Is SearchedCaseExpression
                Dim c = CType(e, SearchedCaseExpression)
                Dim t = Infer(c.ElseExpression)
                For Each w In c.WhenClauses
                    t = TType.Higher(t, Infer(w.ThenExpression))
                Next
                Return t
            Case TypeOf e Is SimpleCaseExpression
                Dim c = CType(e, SimpleCaseExpression)
                Dim t = Infer(c.ElseExpression)
                For Each w In c.WhenClauses
                    t = TType.Higher(t, Infer(w.ThenExpression))
                Next
                Return t
            Case TypeOf e Is BinaryExpression
                Dim b = CType(e, BinaryExpression)
                Dim l = Infer(b.FirstExpression), r = Infer(b.SecondExpression)
                If b.BinaryExpressionType = BinaryExpressionType.Add AndAlso l.Kind = TKind.Str AndAlso r.Kind = TKind.Str Then
                    Return If(l.IsMax OrElse r.IsMax, TType.Str(-1), TType.Str(Math.Min(4000, l.Length + r.Length)))
                End If
                If (l.Kind = TKind.Str AndAlso r.Kind = TKind.Unknown) OrElse (r.Kind = TKind.Str AndAlso l.Kind = TKind.Unknown) Then Return TType.Unknown
                Dim h = TType.Higher(l, r)
                If h.Kind = TKind.Decimal AndAlso l.Kind = TKind.Decimal AndAlso r.Kind = TKind.Decimal Then
                    Select Case b.BinaryExpressionType
                        ' For decimal times decimal, the result scale here is the sum of both
                        ' scales capped at 12; SQL Server keeps the summed scale and lowers it, to
                        ' no less than 6, only when the precision would pass 38.
                        Case BinaryExpressionType.Multiply : Return TType.Dec(38, Math.Min(l.Scale + r.Scale, 12))
                        ' For decimal division the scale here is the larger of 6 and the
                        ' dividend's scale, while SQL Server derives it as max(6, s1 + p2 + 1),
                        ' reduced only on precision overflow.
                        Case BinaryExpressionType.Divide : Return TType.Dec(38, Math.Max(6, l.Scale))
                    End Select
                End If
                If h.Kind = TKind.Decimal AndAlso b.BinaryExpressionType = BinaryExpressionType.Divide Then Return TType.Dec(38, Math.Max(6, h.Scale))
                If h.Kind = TKind.Bit Then Return TType.Of(TKind.Int)
                Return h
            Case TypeOf e Is FunctionCall : Return InferFunc(CType(e, FunctionCall))
        End Select
        Return TType.Unknown
    End Function

    Private Function InferFunc(c As FunctionCall) As TType
        Dim ps = c.Parameters
        Dim a0 = Function() If(ps.Count > 0, Infer(ps(0)), TType.Unknown)
        Select Case c.FunctionName.Value.ToUpperInvariant()
            Case "COUNT", "LEN", "CHARINDEX", "PATINDEX", "DATEDIFF", "DATEPART", "YEAR", "MONTH", "DAY", "OBJECT_ID", "ISNUMERIC", "ISDATE",
                 "DATALENGTH", "COL_LENGTH", "ERROR_NUMBER", "ERROR_SEVERITY", "ERROR_STATE", "ERROR_LINE", "DB_ID", "COLUMNPROPERTY", "ASCII", "UNICODE", "SIGN", "XACT_STATE"
                Return TType.Of(TKind.Int)
            Case "COUNT_BIG", "ROW_NUMBER", "RANK", "DENSE_RANK", "NTILE", "DATEDIFF_BIG" : Return TType.Of(TKind.BigInt)
            Case "SUM"
                Dim t = a0()
                If t.Kind = TKind.Decimal OrElse t.Kind = TKind.Money Then Return TType.Dec(38, t.Scale)
                If t.IsInteger Then Return TType.Of(If(t.Kind = TKind.BigInt, TKind.BigInt, TKind.Int))
                Return t
            Case "AVG"
                Dim t = a0()
                If t.Kind = TKind.Decimal OrElse t.Kind = TKind.Money Then Return TType.Dec(38, Math.Max(6, t.Scale))
                ' AVG over any integer type is typed int here, including bigint, whereas SQL
                ' Server's AVG of a bigint returns bigint.
                If t.IsInteger Then Return TType.Of(TKind.Int)
                Return t
            Case "MIN", "MAX", "ABS", "ROUND", "CEILING", "FLOOR", "ISNULL", "NULLIF", "FIRST_VALUE", "LAST_VALUE", "LAG", "LEAD"
                Dim t = a0()
                If t.Kind = TKind.Unknown AndAlso ps.Count > 1 AndAlso c.FunctionName.Value.ToUpperInvariant() = "ISNULL" Then t = Infer(ps(1))
                Return t
            Case "COALESCE"
                Dim t = TType.Unknown
                For Each x In ps
                    t = TType.Higher(t, Infer(x))
                Next
                Return t
            Case "GETDATE", "GETUTCDATE", "CURRENT_TIMESTAMP", "DATEADD" : Return If(c.FunctionName.Value.ToUpperInvariant() = "DATEADD" AndAlso ps.Count > 2 AndAlso Infer(ps(2)).IsDate, Infer(ps(2)), TType.Of(TKind.DateTime))
            Case "SYSDATETIME", "SYSUTCDATETIME", "SYSDATETIMEOFFSET" : Return TType.Of(TKind.DateTime2)
            Case "EOMONTH", "DATEFROMPARTS" : Return TType.Of(TKind.Date)
            Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return TType.Dec(38, 0)
            Case "FLOAT", "POWER", "SQRT", "RAND", "EXP", "LOG", "LOG10", "PI"
                Return TType.Of(TKind.Float)
            Case "FORMAT", "DATENAME", "CONCAT", "CONCAT_WS", "REPLACE", "STUFF", "SUBSTRING", "UPPER", "LOWER", "LTRIM", "RTRIM", "TRIM",
                 "REPLICATE", "SPACE", "REVERSE", "QUOTENAME", "DB_NAME", "OBJECT_NAME", "ERROR_MESSAGE", "ERROR_PROCEDURE", "SUSER_SNAME",
                 "USER_NAME", "HOST_NAME", "APP_NAME", "CHAR", "NCHAR", "STR", "NEWID"
                Dim t = a0()
                Return If(t.Kind = TKind.Str AndAlso t.IsMax, TType.Str(-1), TType.Str(4000))
            Case "STRING_AGG" : Return TType.Str(-1)
            Case "CHOOSE" : Return If(ps.Count > 1, Infer(ps(1)), TType.Unknown)
            Case "VALUE" : Return TType.Str(-1)
        End Select
        Return TType.Unknown
    End Function

    ' ================= statements =================
    ''' <summary>The table an INSERT/UPDATE/DELETE writes: a named table or a table variable.</summary>
    Private Shared Function TableOf(t As TableReference) As String
        If TypeOf t Is NamedTableReference Then Return CType(t, NamedTableReference).SchemaObject.BaseIdentifier.Value
        If TypeOf t Is VariableTableReference Then Return CType(t, VariableTableReference).Variable.Name
        Throw New TdsError(102, "This target table form is not supported by the stand-in.")
    End Function

    ''' <summary>The database a three-part target name names (Nothing: the current one).</summary>
    Private Shared Function DbOf(t As TableReference) As String
        Return TryCast(t, NamedTableReference)?.SchemaObject.DatabaseIdentifier?.Value
    End Function

    Public Function InsertSql(ins As InsertSpecification) As String
        Dim table = TableOf(ins.Target)
        Dim tcols = S.TableColumns(table, DbOf(ins.Target))
        Dim cols As List(Of String)
        If ins.Columns.Count > 0 Then
            cols = ins.Columns.Select(Function(c) c.MultiPartIdentifier.Identifiers.Last().Value).ToList()
        Else
            ' no column list: the values fill the first insertable columns in order, the rest keep their defaults
            cols = tcols.Where(Function(c) Not c.NotInsertable).Select(Function(c) c.Name).ToList()
            Dim given = -1
            If TypeOf ins.InsertSource Is ValuesInsertSource AndAlso CType(ins.InsertSource, ValuesInsertSource).RowValues.Count > 0 Then
                given = CType(ins.InsertSource, ValuesInsertSource).RowValues(0).ColumnValues.Count
            ElseIf TypeOf ins.InsertSource Is SelectInsertSource Then
                given = QueryColumns(CType(ins.InsertSource, SelectInsertSource).Select).Count
            End If
            If given > 0 AndAlso given < cols.Count Then cols = cols.Take(given).ToList()
        End If
        Dim sb As New StringBuilder("INSERT INTO " & S.DbPrefix(DbOf(ins.Target)) & Q(table))
        Dim src = ins.InsertSource
        If TypeOf src Is ValuesInsertSource AndAlso CType(src, ValuesInsertSource).IsDefaultValues Then
            sb.Append(" DEFAULT VALUES")
        Else
            sb.Append(" (" & String.Join(", ", cols.Select(AddressOf Q)) & ") ")
            If TypeOf src Is ValuesInsertSource Then
                Dim rows As New List(Of String)
                For Each r In CType(src, ValuesInsertSource).RowValues
                    Dim vals As New List(Of String)
                    For i = 0 To r.ColumnValues.Count - 1
                        Dim colName = If(i < cols.Count, cols(i), Nothing)
                        Dim ct = tcols.FirstOrDefault(Function(c) String.Equals(c.Name, colName, StringComparison.OrdinalIgnoreCase))?.Type
                        vals.Add(StoreAs(ct, r.ColumnValues(i)))
                    Next
                    rows.Add("(" & String.Join(", ", vals) & ")")
                Next
                sb.Append("VALUES ").Append(String.Join(", ", rows))
            ElseIf TypeOf src Is SelectInsertSource Then
                sb.Append(Gen(CType(src, SelectInsertSource).Select))
            Else
                Throw New TdsError(102, "INSERT ... EXEC is not supported by the stand-in.")
            End If
        End If
        sb.Append(Returning(ins.OutputClause))
        Return sb.ToString()
    End Function

    ''' <summary>A value written into a typed column: dates are normalised to the stored text form, bits to 0/1.</summary>
    Private Function StoreAs(t As TType, v As ScalarExpression) As String
        Dim g = Gen(v)
        If t Is Nothing OrElse TypeOf v Is NullLiteral Then Return g
        If t.IsDate Then Return "tsql_todate(" & g & ")"
        If t.Kind = TKind.Bit AndAlso Not TypeOf v Is IntegerLiteral Then Return "tsql_convert(" & g & ", 'bit', NULL, '', 0)"
        Return g
    End Function

    Private Function Returning(o As OutputClause) As String
        If o Is Nothing Then Return ""
        ' With qualifiers dropped, inserted.x and deleted.x both become x in RETURNING, which
        ' reports the row after the change; SQL Server's deleted.x in an UPDATE gives the value
        ' from before it.
        StripQualifier = True
        Try
            Return " RETURNING " & String.Join(", ", o.SelectColumns.Select(Function(c) Gen(c) & If(TypeOf c Is SelectScalarExpression AndAlso CType(c, SelectScalarExpression).ColumnName IsNot Nothing, " AS " & Q(CType(c, SelectScalarExpression).ColumnName.Value), "")))
        Finally
            StripQualifier = False
        End Try
    End Function

    Public Function UpdateSql(u As UpdateSpecification) As String
        Dim targetName = TableOf(u.Target)
        Dim table = targetName, alias_ As String = Nothing
        Dim fromSql = "", extraWhere As New List(Of String)
        Dim scope = PushFrom(u.FromClause)
        Try
            If u.FromClause IsNot Nothing Then
                ' T-SQL names the target by its alias in FROM; SQLite wants it out of FROM.
                Dim rest As New List(Of String)
                For Each r In u.FromClause.TableReferences
                    rest.Add(RemoveTarget(r, targetName, table, alias_, extraWhere))
                Next
                rest = rest.Where(Function(x) x <> "").ToList()
                If rest.Count > 0 Then fromSql = " FROM " & String.Join(", ", rest)
            Else
                scope.Tables(table) = S.TableColumns(table) : scope.Order.Add(table)
            End If
            Dim tcols = S.TableColumns(table)
            Dim sets As New List(Of String)
            For Each sc In u.SetClauses
                Dim a = TryCast(sc, AssignmentSetClause)
                If a Is Nothing OrElse a.Column Is Nothing Then Throw New TdsError(102, "This SET form is not supported by the stand-in.")
                Dim col = a.Column.MultiPartIdentifier.Identifiers.Last().Value
                Dim ct = tcols.FirstOrDefault(Function(c) String.Equals(c.Name, col, StringComparison.OrdinalIgnoreCase))?.Type
                Dim v = StoreAs(ct, a.NewValue)
                ' Only +=, -=, *= and /= combine with the column; %=, &=, |= and ^= fall through
                ' and store the right-hand value alone, whereas SQL Server applies the operator to
                ' the column's current value.
                Select Case a.AssignmentKind
                    Case AssignmentKind.AddEquals : v = "tsql_add(" & Q(col) & ", " & v & ")"
                    Case AssignmentKind.SubtractEquals : v = "(" & Q(col) & " - " & v & ")"
                    Case AssignmentKind.MultiplyEquals : v = "(" & Q(col) & " * " & v & ")"
                    Case AssignmentKind.DivideEquals : v = "(" & Q(col) & " / " & v & ")"
                End Select
                sets.Add(Q(col) & " = " & v)
            Next
            Dim where = If(u.WhereClause Is Nothing, New List(Of String), New List(Of String) From {"(" & Gen(u.WhereClause.SearchCondition) & ")"})
            where.AddRange(extraWhere)
            Return "UPDATE " & S.DbPrefix(DbOf(u.Target)) & Q(table) & If(alias_ Is Nothing, "", " AS " & Q(alias_)) & " SET " & String.Join(", ", sets) & fromSql &
                If(where.Count > 0, " WHERE " & String.Join(" AND ", where), "") & Returning(u.OutputClause)
        Finally
            Scopes.Remove(scope)
        End Try
    End Function

    ''' <summary>Emits a FROM item without the UPDATE/DELETE target; an inner join's condition on it moves to WHERE.</summary>
    Private Function RemoveTarget(r As TableReference, targetName As String, ByRef table As String, ByRef alias_ As String, where As List(Of String)) As String
        Dim n = TryCast(r, NamedTableReference)
        If n IsNot Nothing AndAlso (String.Equals(n.Alias?.Value, targetName, StringComparison.OrdinalIgnoreCase) OrElse
                                    (n.Alias Is Nothing AndAlso String.Equals(n.SchemaObject.BaseIdentifier.Value, targetName, StringComparison.OrdinalIgnoreCase))) Then
            table = n.SchemaObject.BaseIdentifier.Value
            alias_ = n.Alias?.Value
            Return ""
        End If
        Dim j = TryCast(r, QualifiedJoin)
        If j IsNot Nothing Then
            Dim left = RemoveTarget(j.FirstTableReference, targetName, table, alias_, where)
            If left = "" Then
                If j.QualifiedJoinType = QualifiedJoinType.Inner Then where.Add("(" & Gen(j.SearchCondition) & ")")
                Return Gen(j.SecondTableReference)
            End If
            Return left & " " & JoinWord(j.QualifiedJoinType) & " " & Gen(j.SecondTableReference) & " ON " & Gen(j.SearchCondition)
        End If
        Return Gen(r)
    End Function

    Private Shared Function JoinWord(t As QualifiedJoinType) As String
        Select Case t
            Case QualifiedJoinType.LeftOuter : Return "LEFT JOIN"
            Case QualifiedJoinType.RightOuter : Return "RIGHT JOIN"
            Case QualifiedJoinType.FullOuter : Return "FULL JOIN"
        End Select
        Return "JOIN"
    End Function

    Public Function DeleteSql(d As DeleteSpecification) As String
        Dim targetName = TableOf(d.Target)
        Dim table = targetName, alias_ As String = Nothing
        Dim where As New List(Of String)
        Dim scope = PushFrom(d.FromClause)
        Try
            Dim fromSql = ""
            If d.FromClause IsNot Nothing Then
                Dim rest As New List(Of String)
                For Each r In d.FromClause.TableReferences
                    rest.Add(RemoveTarget(r, targetName, table, alias_, where))
                Next
                rest = rest.Where(Function(x) x <> "").ToList()
                If rest.Count > 0 Then fromSql = String.Join(", ", rest)
            Else
                scope.Tables(table) = S.TableColumns(table) : scope.Order.Add(table)
            End If
            If d.WhereClause IsNot Nothing Then where.Insert(0, "(" & Gen(d.WhereClause.SearchCondition) & ")")
            Dim cond = String.Join(" AND ", where)
            If fromSql <> "" Then
                ' DELETE t FROM t JOIN x ...: keep rows of t that have a match
                Dim me_ = If(alias_, table)
                cond = "rowid IN (SELECT " & Q(me_) & ".rowid FROM " & Q(table) & If(alias_ Is Nothing, "", " AS " & Q(alias_)) & ", " & fromSql & If(cond = "", "", " WHERE " & cond) & ")"
                alias_ = Nothing
            End If
            Return "DELETE FROM " & S.DbPrefix(DbOf(d.Target)) & Q(table) & If(alias_ Is Nothing, "", " AS " & Q(alias_)) & If(cond = "", "", " WHERE " & cond) & Returning(d.OutputClause)
        Finally
            Scopes.Remove(scope)
        End Try
    End Function

    ''' <summary>A column definition for CREATE TABLE / ALTER TABLE ADD.</summary>
    Public Function ColumnDef(c As ColumnDefinition, forAlter As Boolean, ByRef isIdentity As Boolean, ByRef seed As Long, Optional siblings As List(Of ResultColumn) = Nothing) As String
        Dim name = c.ColumnIdentifier.Value
        If c.ComputedColumnExpression IsNot Nothing Then
            ' a computed column: a generated column typed by its expression over the table's other columns
            Dim sc As New Scope()
            sc.Tables("") = If(siblings, New List(Of ResultColumn)) : sc.Order.Add("")
            Scopes.Add(sc)
            Try
                Return Q(name) & " " & StoredType(Session.TypeSql(TypeOfExpr(c.ComputedColumnExpression))) & " GENERATED ALWAYS AS (" & Gen(c.ComputedColumnExpression) & ") VIRTUAL"
            Finally
                Scopes.Remove(sc)
            End Try
        End If
        Dim declared = If(c.DataType Is Nothing, "", TypeText(c.DataType))
        Dim t = TType.Parse(declared)
        isIdentity = c.IdentityOptions IsNot Nothing
        If isIdentity Then
            seed = 1
            If c.IdentityOptions.IdentitySeed IsNot Nothing Then Long.TryParse(Gen(c.IdentityOptions.IdentitySeed).Trim(), seed)
            ' Any identity column becomes this rowid alias whatever its declared type, and only
            ' the seed is read, with the increment ignored; SQL Server keeps the declared type,
            ' honours the increment and does not make the column a primary key.
            Return Q(name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        End If
        Dim sb As New StringBuilder(Q(name) & " " & StoredType(declared))
        For Each k In c.Constraints
            If TypeOf k Is NullableConstraintDefinition AndAlso Not CType(k, NullableConstraintDefinition).Nullable Then sb.Append(" NOT NULL")
            ' When adding a column with ALTER TABLE, its UNIQUE or PRIMARY KEY constraint is left
            ' out here, while SQL Server creates and enforces it.
            If TypeOf k Is UniqueConstraintDefinition AndAlso Not forAlter Then sb.Append(If(CType(k, UniqueConstraintDefinition).IsPrimaryKey, " PRIMARY KEY", " UNIQUE"))
        Next
        If c.DefaultConstraint IsNot Nothing Then sb.Append(" DEFAULT " & DefaultSql(c.DefaultConstraint.Expression, forAlter))
        If t.Kind = TKind.Str OrElse t.Kind = TKind.Guid Then sb.Append(" COLLATE NOCASE")
        Return sb.ToString()
    End Function

    ''' <summary>The declared type kept in SQLite: T-SQL's own name (so results keep their types); decimals keep REAL affinity.</summary>
    Public Shared Function StoredType(typeText As String) As String
        Dim t = typeText.Replace(" ", "")
        t = System.Text.RegularExpressions.Regex.Replace(t, "\(\s*max\s*\)", "(-1)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Dim p = t.IndexOf("("c)
        Dim name = If(p < 0, t, t.Substring(0, p)).ToLowerInvariant()
        If name = "decimal" OrElse name = "numeric" OrElse name = "money" OrElse name = "smallmoney" Then
            t = name & "_real" & If(p < 0, "", t.Substring(p))
        End If
        If t = "" Then t = "sql_variant"
        Return t
    End Function

    ''' <summary>A DEFAULT expression: constants stay bare (ALTER TABLE ADD needs that), others in parentheses.</summary>
    Public Function DefaultSql(e As ScalarExpression, forAlter As Boolean) As String
        Dim x = e
        While TypeOf x Is ParenthesisExpression
            x = CType(x, ParenthesisExpression).Expression
        End While
        If TypeOf x Is Literal Then Return Gen(x).Trim()
        If TypeOf x Is UnaryExpression AndAlso TypeOf CType(x, UnaryExpression).Expression Is Literal Then Return "-" & Gen(CType(x, UnaryExpression).Expression).Trim()
        Return "(" & Gen(x) & ")"
    End Function

    ''' <summary>Emits an expression whose APPLY columns (if any) are replaced by their correlated subqueries.</summary>
    Public Function ApplyRewrite(sql As String) As String
        Dim scope = Scopes.LastOrDefault()
        For Each kv In ApplyColumns
            For Each col In kv.Value
                Dim rx = System.Text.RegularExpressions.Regex.Escape(Q(kv.Key) & "." & Q(col.Key))
                sql = System.Text.RegularExpressions.Regex.Replace(sql, rx, col.Value.Replace("$", "$$"), System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                Dim elsewhere = scope IsNot Nothing AndAlso scope.Tables.Any(Function(t) Not t.Key.Equals(kv.Key, StringComparison.OrdinalIgnoreCase) AndAlso t.Value.Any(Function(c) c.Name.Equals(col.Key, StringComparison.OrdinalIgnoreCase)))
                If Not elsewhere Then
                    sql = System.Text.RegularExpressions.Regex.Replace(sql, "(?<![.\w""])(?<!\bAS\s+)" & System.Text.RegularExpressions.Regex.Escape(Q(col.Key)) & "(?!\s*\.)(?!\s*=\s*\()", col.Value.Replace("$", "$$"), System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                End If
            Next
        Next
        Return sql
    End Function
End Class
