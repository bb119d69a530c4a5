' Stand-in for Microsoft SQL Server: SQLite failures reported as SQL Server errors (numbers the program tests).
Imports System.Text.RegularExpressions

Public Module Errors
    Public Function FromSqlite(msg As String, sql As String) As TdsError
        Dim m As Match
        m = Regex.Match(msg, "no such table: (?:\w+\.)?(.+)$")
        If m.Success Then Return New TdsError(208, "Invalid object name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "no such column: ""?([^""]+?)""?( - should this.*)?$")
        If m.Success Then Return New TdsError(207, "Invalid column name '" & m.Groups(1).Value.Split("."c).Last() & "'.")
        m = Regex.Match(msg, "(?:table|view) ""?([^""]+)""? already exists")
        If m.Success Then Return New TdsError(2714, "There is already an object named '" & m.Groups(1).Value & "' in the database.")
        m = Regex.Match(msg, "index ""?([^""]+)""? already exists")
        If m.Success Then Return New TdsError(1913, "The operation failed because an index or statistics with name '" & m.Groups(1).Value & "' already exists.")
        m = Regex.Match(msg, "UNIQUE constraint failed: (\w+)\.")
        ' Every SQLite UNIQUE failure, including one on a primary key or a unique index, becomes
        ' 2627 naming a UNIQUE KEY constraint; SQL Server gives 2601 for a unique index and names
        ' the violated constraint.
        If m.Success Then Return New TdsError(2627, "Violation of UNIQUE KEY constraint. Cannot insert duplicate key in object 'dbo." & m.Groups(1).Value & "'. (" & msg & ")")
        m = Regex.Match(msg, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If m.Success Then Return New TdsError(515, "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table 'dbo." & m.Groups(1).Value & "'; column does not allow nulls.")
        m = Regex.Match(msg, "duplicate column name: (.+)$")
        If m.Success Then Return New TdsError(2705, "Column names in each table must be unique. Column name '" & m.Groups(1).Value & "' is specified more than once.")
        m = Regex.Match(msg, "no such function: (.+)$")
        If m.Success Then Return New TdsError(195, "'" & m.Groups(1).Value & "' is not a recognized built-in function name.")
        m = Regex.Match(msg, "near ""(.*)"": syntax error")
        If m.Success Then Return New TdsError(102, "Incorrect syntax near '" & m.Groups(1).Value & "'.")
        If msg.Contains("database is locked") OrElse msg.Contains("database table is locked") Then Return New TdsError(1222, "Lock request time out period exceeded.")
        If msg.Contains("Divide by zero") Then Return New TdsError(8134, "Divide by zero error encountered.")
        If msg.Contains("Conversion failed") Then Return New TdsError(245, msg)
        Return New TdsError(50000, msg)
    End Function
End Module
