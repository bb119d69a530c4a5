' Stand-in for Microsoft SQL Server: the catalog views (sys.*, INFORMATION_SCHEMA.*) over SQLite's own catalog.
Public Module Catalog
    Private Const Tables_ = "(SELECT name, type, tbl_name FROM sqlite_master UNION ALL SELECT name, type, tbl_name FROM sqlite_temp_master)"
    Private Const TypeIds = "(VALUES ('bit',104),('tinyint',48),('smallint',52),('int',56),('bigint',127),('decimal',106),('numeric',108),('money',60),('smallmoney',122),('float',62),('real',59),('date',40),('time',41),('datetime2',42),('datetimeoffset',43),('smalldatetime',58),('datetime',61),('char',175),('varchar',167),('nchar',239),('nvarchar',231),('text',35),('ntext',99),('binary',173),('varbinary',165),('image',34),('uniqueidentifier',36),('sql_variant',98),('xml',241))"
    Private Const UserTables = " m.type IN ('table','view') AND m.name NOT LIKE 'sqlite!_%' ESCAPE '!' "

    ''' <summary>
    ''' The views for key, foreign key, default and check constraints, triggers, procedures, index
    ''' columns and modules return no rows even where SQLite has such objects, and TABLE_SCHEMA is
    ''' always dbo, whereas SQL Server lists these objects under their own schema. sys.indexes shows
    ''' every index as type 2 nonclustered, while SQL Server reports a clustered index, by default
    ''' the primary key's, as type 1.
    ''' </summary>
    Private ReadOnly Views As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"information_schema.tables", "SELECT {cat} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, CASE m.type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM sqlite_master m WHERE" & UserTables},
        {"information_schema.columns", "SELECT {cat} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, p.name COLLATE NOCASE AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.dflt_value AS COLUMN_DEFAULT, CASE WHEN p.""notnull"" OR p.pk THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, tsql_typename(p.type) AS DATA_TYPE, CASE WHEN tsql_typename(p.type) LIKE '%char%' OR tsql_typename(p.type) LIKE '%text' THEN tsql_typelen(p.type) / (CASE WHEN tsql_typename(p.type) LIKE 'n%' THEN 2 ELSE 1 END) END AS CHARACTER_MAXIMUM_LENGTH, NULL AS NUMERIC_PRECISION, NULL AS NUMERIC_SCALE, NULL AS COLLATION_NAME FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE" & UserTables},
        {"information_schema.views", "SELECT {cat} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, m.sql AS VIEW_DEFINITION FROM sqlite_master m WHERE m.type = 'view'"},
        {"sys.tables", "SELECT m.name COLLATE NOCASE AS name, tsql_objid(m.name) AS object_id, 1 AS schema_id, 'U' AS type, 'USER_TABLE' AS type_desc, 0 AS parent_object_id, 0 AS is_ms_shipped FROM sqlite_master m WHERE m.type = 'table' AND m.name NOT LIKE 'sqlite!_%' ESCAPE '!'"},
        {"sys.views", "SELECT m.name COLLATE NOCASE AS name, tsql_objid(m.name) AS object_id, 1 AS schema_id, 'V' AS type, 'VIEW' AS type_desc, 0 AS parent_object_id, 0 AS is_ms_shipped FROM sqlite_master m WHERE m.type = 'view'"},
        {"sys.objects", "SELECT m.name COLLATE NOCASE AS name, tsql_objid(m.name) AS object_id, 1 AS schema_id, CASE m.type WHEN 'view' THEN 'V' ELSE 'U' END AS type, CASE m.type WHEN 'view' THEN 'VIEW' ELSE 'USER_TABLE' END AS type_desc, 0 AS parent_object_id, 0 AS is_ms_shipped FROM " & Tables_ & " m WHERE" & UserTables},
        {"sys.columns", "SELECT tsql_objid(m.name) AS object_id, p.name COLLATE NOCASE AS name, p.cid + 1 AS column_id, CASE WHEN p.""notnull"" OR p.pk THEN 0 ELSE 1 END AS is_nullable, CASE WHEN p.pk = 1 AND p.type = 'INTEGER' THEN 1 ELSE 0 END AS is_identity, tsql_typelen(p.type) AS max_length, CASE WHEN p.hidden <> 0 THEN 1 ELSE 0 END AS is_computed, (select column2 from " & TypeIds & " where column1 = tsql_typename(p.type)) AS system_type_id, (select column2 from " & TypeIds & " where column1 = tsql_typename(p.type)) AS user_type_id, 0 AS precision, 0 AS scale, 0 AS default_object_id FROM " & Tables_ & " m JOIN pragma_table_xinfo(m.name) p WHERE" & UserTables},
        {"sys.types", "SELECT column1 AS name, column2 AS system_type_id, column2 AS user_type_id, 1 AS schema_id, 0 AS is_user_defined FROM " & TypeIds},
        {"sys.identity_columns", "SELECT tsql_objid(m.name) AS object_id, p.name COLLATE NOCASE AS name, p.cid + 1 AS column_id, 1 AS is_identity, 1 AS seed_value, 1 AS increment_value, (SELECT seq FROM sqlite_sequence WHERE name = m.name) AS last_value FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table' AND p.pk = 1 AND p.type = 'INTEGER'"},
        {"sys.indexes", "SELECT tsql_objid(m.name) AS object_id, il.name COLLATE NOCASE AS name, il.""unique"" AS is_unique, CASE WHEN il.origin = 'pk' THEN 1 ELSE 0 END AS is_primary_key, CASE WHEN il.origin = 'u' THEN 1 ELSE 0 END AS is_unique_constraint, il.partial AS has_filter, NULL AS filter_definition, 2 AS type, 'NONCLUSTERED' AS type_desc, il.seq + 1 AS index_id FROM sqlite_master m JOIN pragma_index_list(m.name) il WHERE m.type = 'table'"},
        {"sys.schemas", "SELECT 'dbo' AS name, 1 AS schema_id, 1 AS principal_id"},
        {"sys.key_constraints", "SELECT NULL AS name, NULL AS object_id, NULL AS parent_object_id, NULL AS type, NULL AS unique_index_id WHERE 0"},
        {"sys.foreign_keys", "SELECT NULL AS name, NULL AS object_id, NULL AS parent_object_id, NULL AS referenced_object_id WHERE 0"},
        {"sys.default_constraints", "SELECT NULL AS name, NULL AS object_id, NULL AS parent_object_id, NULL AS parent_column_id, NULL AS definition WHERE 0"},
        {"sys.check_constraints", "SELECT NULL AS name, NULL AS object_id, NULL AS parent_object_id, NULL AS definition WHERE 0"},
        {"sys.triggers", "SELECT NULL AS name, NULL AS object_id, NULL AS parent_id, 0 AS is_disabled WHERE 0"},
        {"sys.procedures", "SELECT NULL AS name, NULL AS object_id WHERE 0"},
        {"sys.index_columns", "SELECT NULL AS object_id, NULL AS index_id, NULL AS column_id, NULL AS key_ordinal WHERE 0"},
        {"sys.sql_modules", "SELECT NULL AS object_id, NULL AS definition WHERE 0"}}

    Private Function Key(n As SchemaObjectName) As String
        Dim schema = If(n.SchemaIdentifier?.Value, "")
        Return (schema & "." & n.BaseIdentifier.Value).ToLowerInvariant()
    End Function

    Public Function IsView(n As SchemaObjectName) As Boolean
        Dim k = Key(n)
        Return Views.ContainsKey(k) OrElse k = "sys.databases"
    End Function

    Public Function ViewSql(n As SchemaObjectName, s As Session) As String
        Dim k = Key(n)
        If k = "sys.databases" Then
            Dim names = New List(Of String) From {"master", "tempdb", "model", "msdb"}
            names.AddRange(Directory.GetFiles(s.Server.DataDir, "*.db").Select(Function(f) Path.GetFileNameWithoutExtension(f)).
                           Where(Function(f) Not names.Contains(f, StringComparer.OrdinalIgnoreCase)).OrderBy(Function(f) f))
            ' Database ids follow sorted name order after the four system databases, and every
            ' database reports the fixed collation Thai_CI_AS; SQL Server assigns ids when
            ' databases are created and reports each database's own collation.
            Return String.Join(" UNION ALL ", names.Select(Function(x, i) "SELECT " & Translator.Lit(x) & " COLLATE NOCASE AS name, " & (i + 1) & " AS database_id, 'Thai_CI_AS' AS collation_name, 0 AS state, 'ONLINE' AS state_desc, 0 AS snapshot_isolation_state, 0 AS is_read_committed_snapshot_on"))
        End If
        Return Views(k).Replace("{cat}", Translator.Lit(s.Catalog))
    End Function

    Public Function ViewColumns(n As SchemaObjectName) As List(Of ResultColumn)
        Dim k = Key(n)
        Dim sql = If(k = "sys.databases", "SELECT x AS name, 1 AS database_id, 0 AS snapshot_isolation_state, 0 AS is_read_committed_snapshot_on", Views(k))
        ' names after AS in the outer select list; types: ids and flags int, the rest nvarchar
        Dim r As New List(Of ResultColumn)
        For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(sql.Substring(0, sql.IndexOf(" FROM ") + If(sql.Contains(" FROM "), 0, sql.Length)), " AS (""?\w+""?)")
            Dim name = m.Groups(1).Value.Trim(""""c)
            Dim isInt = name.EndsWith("_id") OrElse name.StartsWith("is_") OrElse name.StartsWith("has_") OrElse name.EndsWith("_POSITION") OrElse name = "max_length" OrElse name = "CHARACTER_MAXIMUM_LENGTH"
            r.Add(New ResultColumn With {.Name = name, .Type = If(isInt, TType.Of(TKind.Int), TType.Str(128))})
        Next
        Return r
    End Function
End Module
