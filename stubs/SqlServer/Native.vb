' Stand-in for Microsoft SQL Server: direct calls into SQLite for statements (declared column types, row counts).
Imports System.Runtime.InteropServices

Public Module Native
    Private Const Lib_ = "e_sqlite3"
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_prepare16_v2(db As IntPtr, <MarshalAs(UnmanagedType.LPWStr)> sql As String, nBytes As Integer, ByRef stmt As IntPtr, ByRef tail As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_finalize(stmt As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_step(stmt As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_changes(db As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Public Function sqlite3_last_insert_rowid(db As IntPtr) As Long
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_errmsg16(db As IntPtr) As IntPtr
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_stmt_readonly(stmt As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_bind_parameter_count(stmt As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_bind_parameter_name(stmt As IntPtr, i As Integer) As IntPtr
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_bind_int64(stmt As IntPtr, i As Integer, v As Long) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_bind_double(stmt As IntPtr, i As Integer, v As Double) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_bind_text16(stmt As IntPtr, i As Integer, <MarshalAs(UnmanagedType.LPWStr)> v As String, n As Integer, destructor As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_bind_blob(stmt As IntPtr, i As Integer, v As Byte(), n As Integer, destructor As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_bind_null(stmt As IntPtr, i As Integer) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_count(stmt As IntPtr) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_name16(stmt As IntPtr, i As Integer) As IntPtr
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_decltype16(stmt As IntPtr, i As Integer) As IntPtr
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_type(stmt As IntPtr, i As Integer) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_int64(stmt As IntPtr, i As Integer) As Long
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_double(stmt As IntPtr, i As Integer) As Double
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_text16(stmt As IntPtr, i As Integer) As IntPtr
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_bytes16(stmt As IntPtr, i As Integer) As Integer
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_blob(stmt As IntPtr, i As Integer) As IntPtr
    End Function
    <DllImport(Lib_, CallingConvention:=CallingConvention.Cdecl)> Private Function sqlite3_column_bytes(stmt As IntPtr, i As Integer) As Integer
    End Function

    ''' <summary>Rows and column descriptions of one executed statement.</summary>
    Public Class StepResult
        Public Names As New List(Of String)
        Public DeclTypes As New List(Of String)
        Public Rows As New List(Of Object())
        Public Changes As Long
        Public IsQuery As Boolean
    End Class

    ''' <summary>Runs one SQLite statement with named parameters taken from the lookup.</summary>
    Public Function Run(db As IntPtr, sql As String, param As Func(Of String, Object)) As StepResult
        Dim stmt As IntPtr, tail As IntPtr
        Functions_PendingError = Nothing
        ' Only the first statement in sql is prepared and run, because the tail pointer is never
        ' used and any text after that statement is dropped; SQL Server runs every statement in a
        ' batch.
        Dim rc = sqlite3_prepare16_v2(db, sql, -1, stmt, tail)
        If rc <> 0 Then Throw SqliteFailure(db, rc, sql)
        If stmt = IntPtr.Zero Then Return New StepResult()
        Try
            For i = 1 To sqlite3_bind_parameter_count(stmt)
                Dim name = Marshal.PtrToStringUTF8(sqlite3_bind_parameter_name(stmt, i))
                Dim v = param(name)
                If v Is Nothing OrElse TypeOf v Is DBNull Then
                    sqlite3_bind_null(stmt, i)
                ElseIf TypeOf v Is Long Then
                    sqlite3_bind_int64(stmt, i, CLng(v))
                ElseIf TypeOf v Is Double Then
                    sqlite3_bind_double(stmt, i, CDbl(v))
                ElseIf TypeOf v Is Byte() Then
                    Dim b = CType(v, Byte())
                    sqlite3_bind_blob(stmt, i, b, b.Length, New IntPtr(-1))
                Else
                    ' Any other value, such as an Integer, Decimal, Boolean or Date, goes through
                    ' CStr and is stored as text, whereas SQL Server would keep the parameter's
                    ' own type.
                    Dim s = CStr(v)
                    sqlite3_bind_text16(stmt, i, s, s.Length * 2, New IntPtr(-1))
                End If
            Next
            Dim r As New StepResult()
            Dim n = sqlite3_column_count(stmt)
            r.IsQuery = n > 0
            For i = 0 To n - 1
                r.Names.Add(Marshal.PtrToStringUni(sqlite3_column_name16(stmt, i)))
                Dim dt = sqlite3_column_decltype16(stmt, i)
                r.DeclTypes.Add(If(dt = IntPtr.Zero, Nothing, Marshal.PtrToStringUni(dt)))
            Next
            Do
                rc = sqlite3_step(stmt)
                If rc = 101 Then Exit Do
                If rc <> 100 Then Throw SqliteFailure(db, rc, sql)
                Dim row(n - 1) As Object
                For i = 0 To n - 1
                    Select Case sqlite3_column_type(stmt, i)
                        Case 1 : row(i) = sqlite3_column_int64(stmt, i)
                        Case 2 : row(i) = sqlite3_column_double(stmt, i)
                        Case 3
                            Dim p = sqlite3_column_text16(stmt, i)
                            row(i) = Marshal.PtrToStringUni(p, sqlite3_column_bytes16(stmt, i) \ 2)
                        Case 4
                            Dim len = sqlite3_column_bytes(stmt, i)
                            Dim b(len - 1) As Byte
                            If len > 0 Then Marshal.Copy(sqlite3_column_blob(stmt, i), b, 0, len)
                            row(i) = b
                        Case Else : row(i) = Nothing
                    End Select
                Next
                r.Rows.Add(row)
            Loop
            r.Changes = If(sqlite3_stmt_readonly(stmt) <> 0, 0, sqlite3_changes(db))
            Return r
        Finally
            sqlite3_finalize(stmt)
        End Try
    End Function

    <ThreadStatic> Public Functions_PendingError As TdsError

    Private Function SqliteFailure(db As IntPtr, rc As Integer, sql As String) As Exception
        If Functions_PendingError IsNot Nothing Then Return Functions_PendingError
        Dim msg = Marshal.PtrToStringUni(sqlite3_errmsg16(db))
        Console.Error.WriteLine("sqlite: " & msg & " | " & sql.Replace(vbLf, " "))
        Return Errors.FromSqlite(msg, sql)
    End Function
End Module
