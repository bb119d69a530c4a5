' Stand-in for Microsoft SQL Server: one client session; runs T-SQL batches statement by statement on SQLite.
Public Class Variable
    Public Type As TType
    Public Value As Object
End Class

''' <summary>Ends the batch or procedure (RETURN), or a loop (BREAK/CONTINUE).</summary>
Public Class FlowSignal
    Inherits Exception
    Public ReadOnly Kind As String
    Public Sub New(kind As String)
        Me.Kind = kind
    End Sub
End Class

Public Class Session
    Public ReadOnly Server As ServerInfo
    Public Catalog As String = "master"
    Public LoginCatalog As String = "master"
    Private Conn As SqliteConnection
    Private Db As IntPtr
    Private Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Context As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Cursors As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly ColCache As New Dictionary(Of String, List(Of ResultColumn))(StringComparer.OrdinalIgnoreCase)
    Public TranCount As Integer
    Private TranId As Long
    Private RowCount As Long
    Private NoCount As Boolean
    Private XactAbort As Boolean
    Private FetchStatus As Integer = -1
    Private CaughtError As TdsError
    Public Out As New TdsWriter()
    Private InProc As Boolean
    Private CurrentStatement As TSqlStatement

    Public Sub New(server As ServerInfo)
        Me.Server = server
    End Sub

    ' ================= connection =================
    Public Sub Open(catalogName As String)
        If String.IsNullOrWhiteSpace(catalogName) Then catalogName = "master"
        Dim file = CatalogFile(catalogName)
        Conn?.Dispose()
        ColCache.Clear()
        Attached.Clear()
        SyncLock Server
            Dim isNew = Not IO.File.Exists(file)
            Conn = New SqliteConnection("Data Source=" & file & ";Pooling=False")
            Conn.Open()
            Db = Conn.Handle.DangerousGetHandle()
            Functions.Register(Conn, Me)
            Run("PRAGMA busy_timeout = 10000")
            Run("PRAGMA journal_mode = WAL")
            Catalog = catalogName
            If isNew AndAlso Not catalogName.Equals("master", StringComparison.OrdinalIgnoreCase) AndAlso IO.File.Exists(Server.SchemaPath) Then
                Console.Error.WriteLine("creating catalog " & catalogName & " from " & Server.SchemaPath)
                RunScript(IO.File.ReadAllText(Server.SchemaPath))
            End If
        End SyncLock
    End Sub

    Public Function CatalogFile(catalogName As String) As String
        Return Path.Combine(Server.DataDir, String.Concat(catalogName.Split(Path.GetInvalidFileNameChars())) & ".db")
    End Function

    ''' <summary>The SQLite schema prefix for a database named in a three-part name: none for the current catalog,
    ''' else the other catalog's file, attached under its own name.</summary>
    Public Function DbPrefix(db As String) As String
        If String.IsNullOrEmpty(db) OrElse db.Equals(Catalog, StringComparison.OrdinalIgnoreCase) Then Return ""
        If db.Equals("tempdb", StringComparison.OrdinalIgnoreCase) Then Return "temp."
        If Not Attached.Contains(db) Then
            If Not IO.File.Exists(CatalogFile(db)) Then Throw New TdsError(911, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
            Run("ATTACH DATABASE " & Translator.Lit(CatalogFile(db)) & " AS " & Translator.Q(db))
            Attached.Add(db)
        End If
        Return Translator.Q(db) & "."
    End Function

    ''' <summary>The client has gone: an open transaction is rolled back with the connection.</summary>
    Public Sub Close()
        Conn?.Dispose()
        Conn = Nothing
    End Sub

    ''' <summary>sp_reset_connection: a pooled connection starts over (variables, temp tables, open transaction).</summary>
    Public Sub Reset(keepTransaction As Boolean)
        If keepTransaction AndAlso TranCount > 0 Then
            Vars.Clear() : Context.Clear()
            Return
        End If
        TranCount = 0
        Vars.Clear() : Context.Clear() : Cursors.Clear()
        NoCount = False : XactAbort = False
        Open(LoginCatalog)
    End Sub

    ''' <summary>Runs a script (GO-separated batches) without a client, e.g. the schema of a new catalog.</summary>
    Public Sub RunScript(text As String)
        Dim saved = Out
        Out = New TdsWriter()
        Dim script = Parse(text)
        For Each b In script.Batches
            Vars.Clear()
            For Each st In b.Statements
                Try
                    Exec(st)
                Catch ex As Exception
                    Console.Error.WriteLine("schema: " & ex.Message & " in: " & StatementText(st).Split(ChrW(10))(0))
                End Try
            Next
        Next
        Out = saved
    End Sub

    Public Function SessionContext(key As String) As Object
        Dim v As Object = Nothing
        Context.TryGetValue(If(key, ""), v)
        Return v
    End Function

    ' ================= SQLite access =================
    Public Function Run(sql As String) As Native.StepResult
        Return Native.Run(Db, sql, AddressOf ParamValue)
    End Function

    Private Function ParamValue(name As String) As Object
        Dim n = name.ToLowerInvariant()
        Select Case n
            Case "@__rowcount" : Return RowCount
            Case "@__trancount" : Return CLng(TranCount)
            ' @@ERROR is non-zero only while a CATCH block runs, and it keeps that value across
            ' the statements in the block. In SQL Server, @@ERROR is reset by each statement that
            ' follows.
            Case "@__error" : Return CLng(If(CaughtError?.Number, 0))
            Case "@__fetch_status" : Return CLng(FetchStatus)
            Case "@__error_number" : Return If(CaughtError Is Nothing, Nothing, CObj(CLng(CaughtError.Number)))
            Case "@__error_message" : Return CaughtError?.Message
            ' ERROR_SEVERITY() always gives 16 while an error is caught, whatever severity was
            ' raised, unlike SQL Server, which returns the error's actual severity.
            Case "@__error_severity" : Return If(CaughtError Is Nothing, Nothing, CObj(16L))
            ' ERROR_STATE() and ERROR_LINE() always give 1 here, unlike SQL Server, which returns
            ' the raised state and the line where the error occurred.
            Case "@__error_state", "@__error_line" : Return If(CaughtError Is Nothing, Nothing, CObj(1L))
            ' ERROR_PROCEDURE() is always null here, even when the error came from inside a
            ' procedure.
            Case "@__error_procedure" : Return Nothing
            ' XACT_STATE() gives only 1 or 0 here, unlike SQL Server, which returns -1 when the
            ' open transaction has become uncommittable.
            Case "@__xact_state" : Return If(TranCount > 0, 1L, 0L)
            ' @@NESTLEVEL is always 0 here, also inside EXEC and sp_executesql, unlike SQL Server,
            ' where the nesting level rises with each nested call.
            Case "@__nestlevel" : Return 0L
        End Select
        Dim v As Variable = Nothing
        If Vars.TryGetValue(n, v) Then Return v.Value
        Throw New TdsError(137, "Must declare the scalar variable """ & name & """.")
    End Function

    Public Function VarType(name As String) As TType
        Dim v As Variable = Nothing
        If Vars.TryGetValue(name.ToLowerInvariant(), v) Then Return v.Type
        Return TType.Unknown
    End Function

    Public Function TableColumns(table As String, Optional db As String = Nothing) As List(Of ResultColumn)
        Dim cols As List(Of ResultColumn) = Nothing
        Dim prefix = DbPrefix(db)
        If ColCache.TryGetValue(prefix & table, cols) Then Return cols
        cols = New List(Of ResultColumn)
        Dim schema = If(prefix = "", "", If(prefix = "temp.", ", 'temp'", ", " & Translator.Lit(db)))
        For Each r In Run("SELECT name, type, pk, hidden FROM pragma_table_xinfo(" & Translator.Lit(table) & schema & ")").Rows
            Dim isId = CLng(r(2)) = 1 AndAlso CStr(r(1)) = "INTEGER"
            cols.Add(New ResultColumn With {.Name = CStr(r(0)), .Type = TType.Parse(CStr(r(1))), .Identity = isId, .NotInsertable = isId OrElse CLng(r(3)) <> 0})
        Next
        ColCache(prefix & table) = cols
        Return cols
    End Function

    ' ================= requests =================
    Private Shared Function Parse(text As String) As TSqlScript
        Dim parser As New TSql160Parser(True)
        Dim errs As IList(Of ParseError) = Nothing
        Dim f = parser.Parse(New StringReader(text), errs)
        If errs IsNot Nothing AndAlso errs.Count > 0 Then
            Dim e = errs(0)
            Throw New TdsError(102, e.Message & " (line " & e.Line & ")")
        End If
        Return CType(f, TSqlScript)
    End Function

    ''' <summary>A SQL batch, or the statement of sp_executesql with its parameters (RPC).</summary>
    Public Sub Execute(text As String, params As List(Of KeyValuePair(Of String, Variable)), rpc As Boolean)
        InProc = rpc
        Dim failed = False
        Dim saved = Vars
        If params IsNot Nothing Then
            Vars = New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
            For Each p In params
                Vars(p.Key.ToLowerInvariant()) = p.Value
            Next
        End If
        Try
            Dim script = Parse(text)
            For Each b In script.Batches
                For Each st In b.Statements
                    Exec(st)
                Next
            Next
        Catch ex As FlowSignal
        Catch ex As Exception
            failed = True
            ReportError(ex)
        Finally
            If params IsNot Nothing Then Vars = saved
        End Try
        Finish(failed)
    End Sub

    Private Sub ReportError(ex As Exception)
        Dim e = ToTds(ex)
        Dim line = If(CurrentStatement Is Nothing, 1, CurrentStatement.StartLine)
        Console.Error.WriteLine("error " & e.Number & ": " & e.Message & If(CurrentStatement Is Nothing, "", " | " & StatementText(CurrentStatement).Replace(vbLf, " ").Replace(vbCr, " ")))
        ' Every reported error is sent with severity 16, unlike SQL Server, which sends the
        ' error's own severity, for example the one given to RAISERROR.
        Out.Message(True, e.Number, 16, e.Message, line)
        Out.Done(If(InProc, &HFF, &HFD), TdsWriter.DoneError Or TdsWriter.DoneMore, 0, 0)
        If XactAbort AndAlso TranCount > 0 Then RollbackAll()
    End Sub

    Public Shared Function ToTds(ex As Exception) As TdsError
        If TypeOf ex Is TdsError Then Return CType(ex, TdsError)
        If TypeOf ex Is SqliteException Then Return Errors.FromSqlite(ex.Message, "")
        If TypeOf ex Is Reflection.TargetInvocationException AndAlso ex.InnerException IsNot Nothing Then Return ToTds(ex.InnerException)
        Return New TdsError(50000, ex.Message)
    End Function

    Private Sub Finish(failed As Boolean)
        Dim st = If(failed, TdsWriter.DoneError, 0) Or If(TranCount > 0, TdsWriter.DoneInXact, 0)
        If InProc Then
            ' The return status sent is always 0, unlike SQL Server, which sends the value a
            ' procedure gives to RETURN.
            Out.ReturnStatus(0)
            Out.Done(&HFE, st, &HE0, 0)
        Else
            Out.Done(&HFD, st, 0, 0)
        End If
    End Sub

    ''' <summary>A named procedure called by RPC (CommandType.StoredProcedure) or EXEC.</summary>
    Public Sub ExecuteProcedure(name As String, params As List(Of KeyValuePair(Of String, Variable)))
        InProc = True
        CurrentStatement = Nothing
        Dim failed = False
        Try
            CallProcedure(name, params)
        Catch ex As Exception
            failed = True
            ReportError(ex)
        End Try
        Finish(failed)
    End Sub

    Private Function StatementText(st As TSqlFragment) As String
        Dim sb As New StringBuilder()
        For k = st.FirstTokenIndex To st.LastTokenIndex
            sb.Append(st.ScriptTokenStream(k).Text)
        Next
        Return sb.ToString()
    End Function

    ' ================= results =================
    Private Sub Done(curCmd As Integer, count As Long, withCount As Boolean)
        Dim st = TdsWriter.DoneMore Or If(withCount AndAlso Not NoCount, TdsWriter.DoneCount, 0) Or If(TranCount > 0, TdsWriter.DoneInXact, 0)
        Out.Done(If(InProc, &HFF, &HFD), st, curCmd, count)
    End Sub

    Private Sub SendRows(r As Native.StepResult, cols As List(Of ResultColumn))
        Dim n = r.Names.Count
        Dim meta As New List(Of ResultColumn)
        Dim byPos = cols IsNot Nothing AndAlso cols.Count = n
        For i = 0 To n - 1
            Dim t As TType = If(r.DeclTypes(i) Is Nothing, TType.Unknown, TType.Parse(r.DeclTypes(i)))
            If t.Kind = TKind.Unknown AndAlso byPos Then t = cols(i).Type
            If t.Kind = TKind.Unknown Then
                For Each row In r.Rows
                    If row(i) Is Nothing Then Continue For
                    t = TType.Higher(t, TType.FromValue(row(i)))
                Next
                If t.Kind = TKind.Unknown Then t = TType.Of(TKind.Int)
            End If
            Dim name = If(byPos, cols(i).Name, r.Names(i))
            meta.Add(New ResultColumn With {.Name = name, .Type = t})
        Next
        Dim rows As New List(Of Object())
        For Each row In r.Rows
            Dim vals(n - 1) As Object
            For i = 0 To n - 1
                vals(i) = meta(i).Type.ToWire(row(i))
                If meta(i).Type.Kind = TKind.Str AndAlso vals(i) IsNot Nothing AndAlso CStr(vals(i)).Length > 4000 AndAlso Not meta(i).Type.IsMax Then
                    meta(i).Type = TType.Str(-1)
                End If
            Next
            rows.Add(vals)
        Next
        For Each m In meta
            If m.Type.Kind = TKind.Binary AndAlso m.Type.Length > 0 AndAlso m.Type.Length <= 8000 Then m.Type = TType.Bin(-1)
        Next
        Out.ColMetadata(meta)
        For Each v In rows
            Out.Row(meta, v)
        Next
    End Sub

    ' ================= statements =================
    Private Sub ExecList(list As IEnumerable(Of TSqlStatement))
        For Each st In list
            Exec(st)
        Next
    End Sub

    Private Sub Exec(st As TSqlStatement)
        CurrentStatement = st
        Dim tr As New Translator(Me)
        Select Case True
            Case TypeOf st Is SelectStatement : ExecSelect(CType(st, SelectStatement), tr)
            Case TypeOf st Is InsertStatement
                Dim i = CType(st, InsertStatement)
                Dml(tr.WithClause(i.WithCtesAndXmlNamespaces) & tr.InsertSql(i.InsertSpecification), &HC3, i.InsertSpecification.OutputClause IsNot Nothing)
            Case TypeOf st Is UpdateStatement
                Dim u = CType(st, UpdateStatement)
                Dml(tr.WithClause(u.WithCtesAndXmlNamespaces) & tr.UpdateSql(u.UpdateSpecification), &HC5, u.UpdateSpecification.OutputClause IsNot Nothing)
            Case TypeOf st Is DeleteStatement
                Dim d = CType(st, DeleteStatement)
                Dml(tr.WithClause(d.WithCtesAndXmlNamespaces) & tr.DeleteSql(d.DeleteSpecification), &HC4, d.DeleteSpecification.OutputClause IsNot Nothing)
            Case TypeOf st Is CreateTableStatement : CreateTable(CType(st, CreateTableStatement), tr)
            Case TypeOf st Is AlterTableAddTableElementStatement : AlterAdd(CType(st, AlterTableAddTableElementStatement), tr)
            Case TypeOf st Is AlterTableAlterColumnStatement
                Dim a = CType(st, AlterTableAlterColumnStatement)
                Dim notNull = StatementText(a).ToUpperInvariant().Contains("NOT NULL")
                Rebuild(a.SchemaObjectName.BaseIdentifier.Value, Sub(cols)
                                                                     Dim c = cols.FirstOrDefault(Function(x) x.Name.Equals(a.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase))
                                                                     If c Is Nothing Then Throw New TdsError(4924, "ALTER TABLE ALTER COLUMN failed because column '" & a.ColumnIdentifier.Value & "' does not exist.")
                                                                     If a.DataType IsNot Nothing Then c.Type = Translator.StoredType(Translator.TypeText(a.DataType))
                                                                     c.NotNull = notNull
                                                                 End Sub)
            Case TypeOf st Is AlterTableDropTableElementStatement
                Dim a = CType(st, AlterTableDropTableElementStatement)
                For Each el In a.AlterTableDropTableElements
                    If el.TableElementType = TableElementType.Column OrElse el.TableElementType = TableElementType.NotSpecified AndAlso TableColumns(a.SchemaObjectName.BaseIdentifier.Value).Any(Function(c) c.Name.Equals(el.Name.Value, StringComparison.OrdinalIgnoreCase)) Then
                        Dim colName = el.Name.Value
                        Rebuild(a.SchemaObjectName.BaseIdentifier.Value, Sub(cols) cols.RemoveAll(Function(x) x.Name.Equals(colName, StringComparison.OrdinalIgnoreCase)))
                    End If
                Next
            Case TypeOf st Is DropTableStatement
                Dim d = CType(st, DropTableStatement)
                For Each o In d.Objects
                    Run("DROP TABLE " & If(d.IsIfExists, "IF EXISTS ", "") & DbPrefix(o.DatabaseIdentifier?.Value) & Translator.Q(o.BaseIdentifier.Value))
                Next
                ColCache.Clear()
            Case TypeOf st Is CreateIndexStatement
                Dim c = CType(st, CreateIndexStatement)
                Dim cols = String.Join(", ", c.Columns.Select(Function(x) Translator.Q(x.Column.MultiPartIdentifier.Identifiers.Last().Value) & If(x.SortOrder = SortOrder.Descending, " DESC", "")))
                Run("CREATE " & If(c.Unique, "UNIQUE ", "") & "INDEX " & Translator.Q(c.Name.Value) & " ON " & Translator.Q(c.OnName.BaseIdentifier.Value) & " (" & cols & ")" &
                    If(c.FilterPredicate Is Nothing, "", " WHERE " & tr.Gen(c.FilterPredicate)))
            Case TypeOf st Is DropIndexStatement
                For Each c In CType(st, DropIndexStatement).DropIndexClauses.OfType(Of DropIndexClause)()
                    ' IF EXISTS is always applied, so dropping an index that does not exist
                    ' succeeds silently, unlike SQL Server, which raises an error unless DROP
                    ' INDEX IF EXISTS was written.
                    Run("DROP INDEX IF EXISTS " & Translator.Q(c.Index.Value))
                Next
            Case TypeOf st Is ViewStatementBody
                Dim v = CType(st, ViewStatementBody)
                If Not TypeOf st Is CreateViewStatement OrElse TypeOf st Is CreateOrAlterViewStatement Then Run("DROP VIEW IF EXISTS " & Translator.Q(v.SchemaObjectName.BaseIdentifier.Value))
                Dim cols = If(v.Columns.Count > 0, "(" & String.Join(", ", v.Columns.Select(Function(c) Translator.Q(c.Value))) & ")", "")
                Run("CREATE VIEW " & Translator.Q(v.SchemaObjectName.BaseIdentifier.Value) & cols & " AS " & tr.Gen(v.SelectStatement))
            Case TypeOf st Is DropViewStatement
                For Each o In CType(st, DropViewStatement).Objects
                    Run("DROP VIEW " & If(CType(st, DropViewStatement).IsIfExists, "IF EXISTS ", "") & Translator.Q(o.BaseIdentifier.Value))
                Next
            Case TypeOf st Is TruncateTableStatement
                Dim t = CType(st, TruncateTableStatement).TableName.BaseIdentifier.Value
                Run("DELETE FROM " & Translator.Q(t))
                Run("DELETE FROM sqlite_sequence WHERE name = " & Translator.Lit(t))
            Case TypeOf st Is IfStatement
                Dim i = CType(st, IfStatement)
                If Test(i.Predicate, tr) Then
                    Exec(i.ThenStatement)
                ElseIf i.ElseStatement IsNot Nothing Then
                    Exec(i.ElseStatement)
                End If
            Case TypeOf st Is WhileStatement
                Dim w = CType(st, WhileStatement)
                While Test(w.Predicate, New Translator(Me))
                    Try
                        Exec(w.Statement)
                    Catch ex As FlowSignal When ex.Kind = "break"
                        Exit While
                    Catch ex As FlowSignal When ex.Kind = "continue"
                    End Try
                End While
            Case TypeOf st Is BreakStatement : Throw New FlowSignal("break")
            Case TypeOf st Is ContinueStatement : Throw New FlowSignal("continue")
            ' A value given to RETURN is ignored, and callers of a procedure always receive 0.
            Case TypeOf st Is ReturnStatement : Throw New FlowSignal("return")
            Case TypeOf st Is BeginEndBlockStatement : ExecList(CType(st, BeginEndBlockStatement).StatementList.Statements)
            Case TypeOf st Is DeclareVariableStatement
                For Each d In CType(st, DeclareVariableStatement).Declarations
                    Dim t = TType.Parse(Translator.TypeText(d.DataType))
                    Vars(d.VariableName.Value.ToLowerInvariant()) = New Variable With {.Type = t, .Value = If(d.Value Is Nothing, Nothing, Coerce(t, Eval(d.Value, tr)))}
                Next
            Case TypeOf st Is SetVariableStatement
                Dim s = CType(st, SetVariableStatement)
                Dim name = s.Variable.Name.ToLowerInvariant()
                Dim v As Variable = Nothing
                If Not Vars.TryGetValue(name, v) Then Throw New TdsError(137, "Must declare the scalar variable """ & s.Variable.Name & """.")
                Dim value As Object
                Select Case s.AssignmentKind
                    Case AssignmentKind.AddEquals : value = Run("SELECT tsql_add(" & name & ", " & tr.Gen(s.Expression) & ")").Rows(0)(0)
                    Case AssignmentKind.SubtractEquals : value = Run("SELECT " & name & " - (" & tr.Gen(s.Expression) & ")").Rows(0)(0)
                    Case Else : value = Eval(s.Expression, tr)
                End Select
                v.Value = Coerce(v.Type, value)
            Case TypeOf st Is DeclareTableVariableStatement
                Dim d = CType(st, DeclareTableVariableStatement).Body
                Run("DROP TABLE IF EXISTS temp." & Translator.Q(d.VariableName.Value))
                Run("CREATE TEMP TABLE " & Translator.Q(d.VariableName.Value) & " (" & String.Join(", ", d.Definition.ColumnDefinitions.Select(Function(c) ColumnSql(c, tr, False))) & ")")
            Case TypeOf st Is TryCatchStatement
                Dim t = CType(st, TryCatchStatement)
                Try
                    ExecList(t.TryStatements.Statements)
                Catch ex As FlowSignal
                    Throw
                Catch ex As Exception
                    Dim prev = CaughtError
                    CaughtError = ToTds(ex)
                    Try
                        ExecList(t.CatchStatements.Statements)
                    Finally
                        CaughtError = prev
                    End Try
                End Try
            Case TypeOf st Is ThrowStatement
                Dim t = CType(st, ThrowStatement)
                If t.ErrorNumber Is Nothing Then
                    If CaughtError IsNot Nothing Then Throw CaughtError
                    Throw New TdsError(10704, "To rethrow an error, a THROW statement must be used inside a CATCH block.")
                End If
                Throw New TdsError(CInt(Convert.ToInt64(Eval(t.ErrorNumber, tr))), TType.ToText(Eval(t.Message, tr)))
            Case TypeOf st Is RaiseErrorStatement
                Dim r = CType(st, RaiseErrorStatement)
                ' Only the message text is used, and the state and substitution arguments are
                ' ignored. SQL Server formats placeholders such as %s and %d in the message with
                ' the extra arguments.
                Dim msg = TType.ToText(Eval(r.FirstParameter, tr))
                Dim sev = CInt(Convert.ToInt64(Eval(r.SecondParameter, tr)))
                If sev > 10 Then Throw New TdsError(50000, msg)
                Out.Message(False, 50000, sev, msg, st.StartLine)
            Case TypeOf st Is PrintStatement
                Out.Message(False, 0, 0, TType.ToText(Eval(CType(st, PrintStatement).Expression, tr)), st.StartLine)
            Case TypeOf st Is BeginTransactionStatement : BeginTran()
            Case TypeOf st Is CommitTransactionStatement : CommitTran()
            ' Every ROLLBACK ends the whole transaction, including ROLLBACK TRANSACTION to a
            ' savepoint name, unlike SQL Server, which rolls back only to the savepoint and leaves
            ' @@TRANCOUNT as it is.
            Case TypeOf st Is RollbackTransactionStatement : RollbackAll()
            ' SAVE TRANSACTION does nothing here, so no savepoint exists for a later rollback to
            ' return to.
            Case TypeOf st Is SaveTransactionStatement
            Case TypeOf st Is ExecuteStatement : ExecStatement(CType(st, ExecuteStatement), tr)
            Case TypeOf st Is PredicateSetStatement
                Dim p = CType(st, PredicateSetStatement)
                If p.Options.HasFlag(SetOptions.NoCount) Then NoCount = p.IsOn
                If p.Options.HasFlag(SetOptions.XactAbort) Then XactAbort = p.IsOn
            Case TypeOf st Is UseStatement
                Dim old = Catalog
                Open(CType(st, UseStatement).DatabaseName.Value)
                Out.EnvChangeText(1, Catalog, old)
            Case TypeOf st Is CreateDatabaseStatement
                Dim name = CType(st, CreateDatabaseStatement).DatabaseName.Value
                Dim file = CatalogFile(name)
                If IO.File.Exists(file) Then Throw New TdsError(1801, "Database '" & name & "' already exists. Choose a different database name.")
                Using c As New SqliteConnection("Data Source=" & file)
                    c.Open()
                    Using cmd = c.CreateCommand()
                        cmd.CommandText = "PRAGMA user_version = 1"
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            Case TypeOf st Is DbccStatement : Dbcc(CType(st, DbccStatement), tr)
            Case TypeOf st Is DeclareCursorStatement
                Dim c = CType(st, DeclareCursorStatement)
                Cursors(c.Name.Value) = c.CursorDefinition.Select
            Case TypeOf st Is OpenCursorStatement
                Dim name = CType(st, OpenCursorStatement).Cursor.Name.Value
                Dim sel = CType(Cursors(name), SelectStatement)
                ' OPEN runs the cursor's query once and keeps a snapshot of all rows, and every
                ' FETCH dequeues the next row whatever its direction. FETCH PRIOR, FIRST, LAST and
                ' ABSOLUTE therefore behave like FETCH NEXT, unlike SQL Server.
                Cursors(name & "#rows") = New Queue(Of Object())(Run(tr.Gen(sel)).Rows)
            Case TypeOf st Is FetchCursorStatement
                Dim f = CType(st, FetchCursorStatement)
                Dim q = CType(Cursors(f.Cursor.Name.Value & "#rows"), Queue(Of Object()))
                If q.Count = 0 Then
                    FetchStatus = -1
                Else
                    Dim row = q.Dequeue()
                    FetchStatus = 0
                    ' If the INTO list and the row have different lengths, only the shorter count
                    ' of values is assigned. SQL Server instead raises an error when the number of
                    ' variables does not match the number of columns.
                    For i = 0 To Math.Min(row.Length, f.IntoVariables.Count) - 1
                        Dim v = Vars(f.IntoVariables(i).Name.ToLowerInvariant())
                        v.Value = Coerce(v.Type, row(i))
                    Next
                End If
            ' CLOSE and DEALLOCATE do nothing, so the cursor's rows stay available and FETCH still
            ' works after CLOSE, unlike SQL Server, which raises an error.
            Case TypeOf st Is CloseCursorStatement, TypeOf st Is DeallocateCursorStatement
            ' Every other SET option, CHECKPOINT, WAITFOR and these ALTER TABLE forms are accepted
            ' without effect. WAITFOR DELAY returns at once instead of pausing as in SQL Server.
            Case st.GetType().Name.StartsWith("Set"), TypeOf st Is CheckpointStatement, TypeOf st Is WaitForStatement,
                 TypeOf st Is AlterTableConstraintModificationStatement, TypeOf st Is AlterTableSetStatement, TypeOf st Is AlterTableTriggerModificationStatement
            Case Else
                Throw New TdsError(102, "The stand-in does not support " & st.GetType().Name & ".")
        End Select
    End Sub

    Private Function Test(p As BooleanExpression, tr As Translator) As Boolean
        Dim r = Run("SELECT CASE WHEN " & tr.Gen(p) & " THEN 1 ELSE 0 END")
        Return Convert.ToInt64(r.Rows(0)(0)) = 1
    End Function

    Private Function Eval(e As ScalarExpression, tr As Translator) As Object
        If e Is Nothing Then Return Nothing
        Return Run("SELECT " & tr.Gen(e)).Rows(0)(0)
    End Function

    Private Shared Function Coerce(t As TType, v As Object) As Object
        If t Is Nothing OrElse t.Kind = TKind.Unknown Then Return v
        Return TType.ToSqlite(t.ToWire(v))
    End Function

    Private Sub ExecSelect(st As SelectStatement, tr As Translator)
        Dim qs = TryCast(st.QueryExpression, QuerySpecification)
        Dim sql = tr.Gen(st)
        If qs IsNot Nothing AndAlso qs.SelectElements.OfType(Of SelectSetVariable)().Any() Then
            Dim r = Run(sql)
            RowCount = r.Rows.Count
            If r.Rows.Count > 0 Then
                Dim row = r.Rows.Last()
                For i = 0 To qs.SelectElements.Count - 1
                    Dim sv = TryCast(qs.SelectElements(i), SelectSetVariable)
                    If sv Is Nothing Then Continue For
                    Dim v As Variable = Nothing
                    If Not Vars.TryGetValue(sv.Variable.Name.ToLowerInvariant(), v) Then Throw New TdsError(137, "Must declare the scalar variable """ & sv.Variable.Name & """.")
                    v.Value = Coerce(v.Type, row(i))
                Next
            End If
            Return
        End If
        Dim cols = tr.QueryColumns(st.QueryExpression)
        If st.Into IsNot Nothing Then
            Dim name = DbPrefix(st.Into.DatabaseIdentifier?.Value) & Translator.Q(st.Into.BaseIdentifier.Value)
            ' the source table's IDENTITY column stays an identity column (single table, no grouping)
            Dim src = If(qs IsNot Nothing AndAlso qs.GroupByClause Is Nothing AndAlso qs.FromClause IsNot Nothing AndAlso qs.FromClause.TableReferences.Count = 1, TryCast(qs.FromClause.TableReferences(0), NamedTableReference), Nothing)
            Dim ids = If(src Is Nothing OrElse Global.SqlServerStandIn.Catalog.IsView(src.SchemaObject), New List(Of String), TableColumns(src.SchemaObject.BaseIdentifier.Value, src.SchemaObject.DatabaseIdentifier?.Value).Where(Function(c) c.Identity).Select(Function(c) c.Name).ToList())
            Dim defs = cols.Select(Function(c) Translator.Q(c.Name) & " " & If(ids.Contains(c.Name, StringComparer.OrdinalIgnoreCase), "INTEGER PRIMARY KEY AUTOINCREMENT",
                Translator.StoredType(TypeSql(c.Type)) & If(c.Type.Kind = TKind.Str, " COLLATE NOCASE", "")))
            Run("CREATE " & If(st.Into.BaseIdentifier.Value.StartsWith("#"), "TEMP ", "") & "TABLE " & name & " (" & String.Join(", ", defs) & ")")
            ColCache.Clear()
            Dim r = Run("INSERT INTO " & name & " " & sql)
            RowCount = r.Changes
            Done(&HC3, r.Changes, True)
            Return
        End If
        Dim res = Run(sql)
        RowCount = res.Rows.Count
        SendRows(res, cols)
        Done(&HC1, res.Rows.Count, True)
    End Sub

    Public Shared Function TypeSql(t As TType) As String
        Select Case t.Kind
            Case TKind.Str : Return If(t.IsMax, "nvarchar(max)", "nvarchar(" & Math.Max(1, t.Length) & ")")
            Case TKind.Decimal, TKind.Money : Return "decimal(38," & t.Scale & ")"
            Case TKind.Binary : Return "varbinary(max)"
            Case TKind.Unknown : Return "sql_variant"
        End Select
        Return t.Kind.ToString().ToLowerInvariant()
    End Function

    Private Sub Dml(sql As String, curCmd As Integer, hasOutput As Boolean)
        Dim r = Run(sql)
        RowCount = r.Changes
        If hasOutput Then SendRows(r, Nothing)
        Done(curCmd, r.Changes, True)
    End Sub

    ' ================= DDL =================
    Private Function ColumnSql(c As ColumnDefinition, tr As Translator, hasIdentity As Boolean) As String
        Dim isId As Boolean, seed As Long
        Dim sql = tr.ColumnDef(c, False, isId, seed)
        If hasIdentity AndAlso Not isId Then sql = sql.Replace(" PRIMARY KEY", " UNIQUE")
        Return sql
    End Function

    Private Sub CreateTable(ct As CreateTableStatement, tr As Translator)
        Dim name = ct.SchemaObjectName.BaseIdentifier.Value
        Dim defs As New List(Of String)
        Dim idCol As String = Nothing, seed As Long = 1
        Dim hasId = ct.Definition.ColumnDefinitions.Any(Function(c) c.IdentityOptions IsNot Nothing)
        Dim siblings = ct.Definition.ColumnDefinitions.Where(Function(c) c.DataType IsNot Nothing).Select(Function(c) New ResultColumn With {.Name = c.ColumnIdentifier.Value, .Type = TType.Parse(Translator.TypeText(c.DataType))}).ToList()
        For Each c In ct.Definition.ColumnDefinitions
            Dim isId As Boolean, s As Long
            Dim sql = tr.ColumnDef(c, False, isId, s, siblings)
            If isId Then idCol = c.ColumnIdentifier.Value : seed = s
            If hasId AndAlso Not isId Then sql = sql.Replace(" PRIMARY KEY", " UNIQUE")
            defs.Add(sql)
        Next
        For Each k In ct.Definition.TableConstraints.OfType(Of UniqueConstraintDefinition)()
            Dim cols = k.Columns.Select(Function(x) x.Column.MultiPartIdentifier.Identifiers.Last().Value).ToList()
            If k.IsPrimaryKey AndAlso idCol IsNot Nothing AndAlso cols.Count = 1 AndAlso cols(0).Equals(idCol, StringComparison.OrdinalIgnoreCase) Then Continue For
            defs.Add(If(k.IsPrimaryKey AndAlso idCol Is Nothing, "PRIMARY KEY", "UNIQUE") & " (" & String.Join(", ", cols.Select(AddressOf Translator.Q)) & ")")
        Next
        Run("CREATE " & If(name.StartsWith("#"), "TEMP ", "") & "TABLE " & Translator.Q(name) & " (" & String.Join(", ", defs) & ")")
        ColCache.Remove(name)
        If idCol IsNot Nothing AndAlso seed <> 1 Then Run("INSERT INTO sqlite_sequence (name, seq) VALUES (" & Translator.Lit(name) & ", " & (seed - 1) & ")")
        For Each ix In ct.Definition.Indexes
            Dim cols = String.Join(", ", ix.Columns.Select(Function(x) Translator.Q(x.Column.MultiPartIdentifier.Identifiers.Last().Value)))
            Run("CREATE " & If(ix.Unique, "UNIQUE ", "") & "INDEX " & Translator.Q(ix.Name.Value) & " ON " & Translator.Q(name) & " (" & cols & ")")
        Next
    End Sub

    Private Sub AlterAdd(a As AlterTableAddTableElementStatement, tr As Translator)
        Dim table = a.SchemaObjectName.BaseIdentifier.Value
        If TableColumns(table).Count = 0 Then Throw New TdsError(4902, "Cannot find the object """ & table & """ because it does not exist or you do not have permissions.")
        For Each c In a.Definition.ColumnDefinitions
            Dim isId As Boolean, seed As Long
            Dim def = tr.ColumnDef(c, True, isId, seed, TableColumns(table))
            Dim hard = isId OrElse c.Constraints.OfType(Of UniqueConstraintDefinition)().Any() OrElse def.Contains(" DEFAULT (") OrElse
                (def.Contains(" NOT NULL") AndAlso c.DefaultConstraint Is Nothing)
            If TableColumns(table).Any(Function(x) x.Name.Equals(c.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase)) Then
                Throw New TdsError(2705, "Column names in each table must be unique. Column name '" & c.ColumnIdentifier.Value & "' in table '" & table & "' is specified more than once.")
            End If
            If hard Then
                Dim full = tr.ColumnDef(c, False, isId, seed, TableColumns(table))
                Rebuild(table, Sub(cols) cols.Add(New ColInfo With {.Name = c.ColumnIdentifier.Value, .Raw = full}))
            Else
                Run("ALTER TABLE " & Translator.Q(table) & " ADD COLUMN " & def)
            End If
            ColCache.Remove(table)
        Next
        For Each k In a.Definition.TableConstraints
            If TypeOf k Is DefaultConstraintDefinition Then
                Dim d = CType(k, DefaultConstraintDefinition)
                Dim expr = tr.DefaultSql(d.Expression, False)
                Rebuild(table, Sub(cols)
                                   Dim c = cols.FirstOrDefault(Function(x) x.Name.Equals(d.Column.Value, StringComparison.OrdinalIgnoreCase))
                                   If c Is Nothing Then Throw New TdsError(1752, "Column '" & d.Column.Value & "' in table '" & table & "' is invalid for creating a default constraint.")
                                   c.DefaultSql = expr
                               End Sub)
            ElseIf TypeOf k Is UniqueConstraintDefinition Then
                Dim u = CType(k, UniqueConstraintDefinition)
                Dim cols = String.Join(", ", u.Columns.Select(Function(x) Translator.Q(x.Column.MultiPartIdentifier.Identifiers.Last().Value)))
                Dim ixName = If(u.ConstraintIdentifier?.Value, "UQ_" & table & "_" & Guid.NewGuid().ToString("N").Substring(0, 8))
                Run("CREATE UNIQUE INDEX IF NOT EXISTS " & Translator.Q(ixName) & " ON " & Translator.Q(table) & " (" & cols & ")")
            End If
        Next
    End Sub

    Private Class ColInfo
        Public Name As String
        Public Type As String
        Public NotNull As Boolean
        Public DefaultSql As String
        Public Pk As Integer
        Public Raw As String
        Public Computed As Boolean
    End Class

    ''' <summary>Changes a table SQLite cannot alter in place: builds the new shape, copies the rows, swaps the tables.</summary>
    Private Sub Rebuild(table As String, change As Action(Of List(Of ColInfo)))
        Dim cols As New List(Of ColInfo)
        Dim createSql = CStr(If(Run("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = " & Translator.Lit(table) & " COLLATE NOCASE").Rows.FirstOrDefault()?(0), ""))
        For Each r In Run("SELECT name, type, ""notnull"", dflt_value, pk, hidden FROM pragma_table_xinfo(" & Translator.Lit(table) & ")").Rows
            Dim c = New ColInfo With {.Name = CStr(r(0)), .Type = CStr(r(1)), .NotNull = CLng(r(2)) <> 0, .DefaultSql = If(r(3) Is Nothing, Nothing, CStr(r(3))), .Pk = CInt(r(4))}
            If CLng(r(5)) <> 0 Then
                ' a generated (computed) column keeps its definition and is not copied
                c.Raw = System.Text.RegularExpressions.Regex.Match(createSql, System.Text.RegularExpressions.Regex.Escape(Translator.Q(c.Name)) & " [^""]*? GENERATED ALWAYS AS \(.*?\) (VIRTUAL|STORED)").Value
                c.Computed = True
            End If
            cols.Add(c)
        Next
        If cols.Count = 0 Then Throw New TdsError(4902, "Cannot find the object """ & table & """ because it does not exist or you do not have permissions.")
        Dim before = cols.Select(Function(c) c.Name).ToList()
        Dim uniques As New List(Of String)
        For Each ix In Run("SELECT name, origin FROM pragma_index_list(" & Translator.Lit(table) & ") WHERE origin IN ('u','pk')").Rows
            Dim ixCols = Run("SELECT name FROM pragma_index_info(" & Translator.Lit(CStr(ix(0))) & ")").Rows.Select(Function(x) CStr(x(0))).ToList()
            uniques.Add(If(CStr(ix(1)) = "pk", "PRIMARY KEY", "UNIQUE") & "|" & String.Join(",", ixCols))
        Next
        Dim indexes = Run("SELECT sql FROM sqlite_master WHERE type = 'index' AND tbl_name = " & Translator.Lit(table) & " AND sql IS NOT NULL").Rows.Select(Function(x) CStr(x(0))).ToList()
        change(cols)
        Dim defs As New List(Of String)
        For Each c In cols
            If c.Raw IsNot Nothing Then defs.Add(c.Raw) : Continue For
            If c.Pk = 1 AndAlso c.Type = "INTEGER" Then defs.Add(Translator.Q(c.Name) & " INTEGER PRIMARY KEY AUTOINCREMENT") : Continue For
            Dim t = TType.Parse(c.Type)
            defs.Add(Translator.Q(c.Name) & " " & c.Type & If(c.NotNull, " NOT NULL", "") & If(c.DefaultSql Is Nothing, "", " DEFAULT (" & c.DefaultSql & ")") &
                     If(t.Kind = TKind.Str OrElse t.Kind = TKind.Guid, " COLLATE NOCASE", ""))
        Next
        For Each u In uniques
            Dim parts = u.Split("|"c)
            Dim ucols = parts(1).Split(","c).Where(Function(x) cols.Any(Function(c) c.Name.Equals(x, StringComparison.OrdinalIgnoreCase))).ToList()
            If ucols.Count = 0 OrElse (parts(0) = "PRIMARY KEY" AndAlso cols.Any(Function(c) c.Pk = 1 AndAlso c.Type = "INTEGER")) Then Continue For
            If parts(0) = "PRIMARY KEY" AndAlso defs.Any(Function(d) d.Contains(" PRIMARY KEY")) Then parts(0) = "UNIQUE"
            defs.Add(parts(0) & " (" & String.Join(", ", ucols.Select(AddressOf Translator.Q)) & ")")
        Next
        Dim common = cols.Where(Function(c) Not c.Computed AndAlso before.Contains(c.Name, StringComparer.OrdinalIgnoreCase)).Select(Function(c) Translator.Q(c.Name)).ToList()
        Dim tmp = Translator.Q("__rebuild_" & table)
        Run("SAVEPOINT rebuild")
        Try
            Run("PRAGMA legacy_alter_table = ON")
            Run("CREATE TABLE " & tmp & " (" & String.Join(", ", defs) & ")")
            Run("INSERT INTO " & tmp & " (" & String.Join(", ", common) & ") SELECT " & String.Join(", ", common) & " FROM " & Translator.Q(table))
            Run("DROP TABLE " & Translator.Q(table))
            Run("ALTER TABLE " & tmp & " RENAME TO " & Translator.Q(table))
            For Each ix In indexes
                Try
                    Run(ix)
                Catch ex As TdsError
                End Try
            Next
            Run("RELEASE rebuild")
        Catch
            Run("ROLLBACK TO rebuild")
            Run("RELEASE rebuild")
            Throw
        Finally
            Run("PRAGMA legacy_alter_table = OFF")
            ColCache.Clear()
        End Try
    End Sub

    Private Sub Dbcc(d As DbccStatement, tr As Translator)
        ' DBCC commands other than CHECKIDENT do nothing. CHECKIDENT without a reseed value also
        ' does nothing, unlike SQL Server, which reports the current identity value and corrects
        ' it when needed.
        If d.Command <> DbccCommand.CheckIdent OrElse d.Literals.Count = 0 Then Return
        Dim table = Functions.ObjectName(TType.ToText(Eval(d.Literals(0).Value, tr)))
        If d.Literals.Count < 3 Then Return
        Dim seed = Convert.ToInt64(Eval(d.Literals(2).Value, tr))
        Run("DELETE FROM sqlite_sequence WHERE name = " & Translator.Lit(table) & " COLLATE NOCASE")
        Run("INSERT INTO sqlite_sequence (name, seq) VALUES (" & Translator.Lit(table) & ", " & seed & ")")
    End Sub

    ' ================= transactions =================
    Public Sub BeginTran()
        If TranCount = 0 Then
            Run("BEGIN")
            TranId += 1
            Out.EnvTran(8, TranId)
        End If
        TranCount += 1
    End Sub

    Public Sub CommitTran()
        If TranCount = 0 Then Throw New TdsError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount -= 1
        If TranCount = 0 Then
            Run("COMMIT")
            Out.EnvTran(9, TranId)
        End If
    End Sub

    Public Sub RollbackAll()
        If TranCount = 0 Then Throw New TdsError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount = 0
        Run("ROLLBACK")
        Out.EnvTran(10, TranId)
    End Sub

    ' ================= procedures =================
    Private Sub ExecStatement(st As ExecuteStatement, tr As Translator)
        Dim spec = st.ExecuteSpecification
        If TypeOf spec.ExecutableEntity Is ExecutableStringList Then
            Dim sql = String.Concat(CType(spec.ExecutableEntity, ExecutableStringList).Strings.Select(Function(s) TType.ToText(Eval(s, tr))))
            Nested(sql, New List(Of KeyValuePair(Of String, Variable)))
            Return
        End If
        Dim pr = CType(spec.ExecutableEntity, ExecutableProcedureReference)
        Dim name = pr.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value
        Dim ps As New List(Of KeyValuePair(Of String, Variable))
        For Each p In pr.Parameters
            Dim v = Eval(p.ParameterValue, tr)
            ps.Add(New KeyValuePair(Of String, Variable)(If(p.Variable?.Name, ""), New Variable With {.Type = tr.TypeOfExpr(p.ParameterValue), .Value = v}))
        Next
        Dim rc = CallProcedure(name, ps)
        If spec.Variable IsNot Nothing Then
            Dim v As Variable = Nothing
            If Vars.TryGetValue(spec.Variable.Name.ToLowerInvariant(), v) Then v.Value = Coerce(v.Type, rc)
        End If
    End Sub

    ''' <summary>Runs dynamic SQL in its own variable scope (EXEC(@sql), sp_executesql).</summary>
    Private Sub Nested(sql As String, params As List(Of KeyValuePair(Of String, Variable)))
        Dim saved = Vars
        Vars = New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
        For Each p In params
            Vars(p.Key.ToLowerInvariant()) = p.Value
        Next
        Try
            For Each b In Parse(sql).Batches
                For Each s In b.Statements
                    Exec(s)
                Next
            Next
        Catch ex As FlowSignal When ex.Kind = "return"
        Finally
            Vars = saved
        End Try
    End Sub

    Private Function CallProcedure(name As String, ps As List(Of KeyValuePair(Of String, Variable))) As Long
        Dim arg = Function(i As Integer, key As String) As Object
                      Dim named = ps.FirstOrDefault(Function(p) p.Key.Equals(key, StringComparison.OrdinalIgnoreCase))
                      If named.Value IsNot Nothing Then Return named.Value.Value
                      If i < ps.Count AndAlso ps(i).Key = "" Then Return ps(i).Value.Value
                      Return Nothing
                  End Function
        Select Case Functions.ObjectName(name).ToLowerInvariant()
            Case "sp_executesql"
                Dim sql = TType.ToText(arg(0, "@stmt"))
                If sql Is Nothing Then Return 0
                ' arguments by position take the names and types the parameter list declares
                Dim decl = System.Text.RegularExpressions.Regex.Matches(If(TType.ToText(arg(1, "@params")), ""), "(@\w+)\s+(\w+(\s*\([^)]*\))?)")
                Dim given As New List(Of KeyValuePair(Of String, Variable))
                For i = 2 To ps.Count - 1
                    Dim d = If(ps(i).Key = "", If(i - 2 < decl.Count, decl(i - 2), Nothing), decl.Cast(Of System.Text.RegularExpressions.Match)().FirstOrDefault(Function(m) m.Groups(1).Value.Equals(ps(i).Key, StringComparison.OrdinalIgnoreCase)))
                    Dim pname = If(ps(i).Key <> "", ps(i).Key, d?.Groups(1).Value)
                    If pname Is Nothing Then Continue For
                    Dim t = If(d Is Nothing, ps(i).Value.Type, TType.Parse(d.Groups(2).Value))
                    given.Add(New KeyValuePair(Of String, Variable)(pname, New Variable With {.Type = t, .Value = Coerce(t, ps(i).Value.Value)}))
                Next
                Nested(sql, given)
            ' Application locks are never acquired or released, and the result is always 0
            ' (granted), so sessions here do not block each other as they would in SQL Server.
            Case "sp_getapplock", "sp_releaseapplock"
                Return 0
            Case "sp_set_session_context"
                ' The read_only argument is ignored, so a key can always be overwritten, unlike
                ' SQL Server, which rejects changes to a key that was set read-only.
                Context(TType.ToText(arg(0, "@key"))) = arg(1, "@value")
            Case "sp_rename"
                Dim objName = TType.ToText(arg(0, "@objname")), newName = TType.ToText(arg(1, "@newname"))
                Dim kind = If(TType.ToText(arg(2, "@objtype")), "").ToUpperInvariant()
                Dim parts = Functions.SplitName(objName)
                If kind = "COLUMN" Then
                    Run("ALTER TABLE " & Translator.Q(parts(parts.Count - 2)) & " RENAME COLUMN " & Translator.Q(parts.Last()) & " TO " & Translator.Q(newName))
                Else
                    ' Any object type other than COLUMN, INDEX included, is renamed as a table,
                    ' unlike SQL Server, where sp_rename with INDEX renames an index.
                    Run("ALTER TABLE " & Translator.Q(parts.Last()) & " RENAME TO " & Translator.Q(newName))
                End If
                ColCache.Clear()
            Case "sp_reset_connection"
                Reset(False)
            Case Else
                ' Only the system procedures listed above can be called. There is no CREATE
                ' PROCEDURE, so any other name raises error 2812.
                Throw New TdsError(2812, "Could not find stored procedure '" & name & "'.")
        End Select
        Return 0
    End Function
End Class
