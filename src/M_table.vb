' Brings the database schema up to what this build expects. chk_table runs the warranty schema
' script, then compares DB_Version with the login form's version text and, only when they differ,
' adds missing columns, fills their NULLs, widens Prd_Detail and finally stores the new version.
' EnsureColumnExists and UpdateDefaultValue work as a pair: the first reports whether a column is
' present or was added, and the second then sets a default in rows still NULL.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Threading

Module M_table
    Friend Sub chk_table()

        ' ตรวจสอบ schema เสริมสำหรับ feature ใบเสร็จรับประกัน
        EnsureWarrantySchema()

        ' The warranty schema call above runs on every call; everything below runs only when the
        ' stored DB_Version is NULL or differs from the version text.
        Sql = "select DB_Version from tb_Program_Setting"
        Dim d_r As DataTable = cmd_excuteTeDataTable()
        If (IsDBNull(d_r.Rows(0)("DB_Version")) OrElse d_r.Rows(0)("DB_Version") <> frm_Login.LBL_V_Date.Text) Then

            ' ตรวจสอบแต่ละคอลัมน์และเพิ่มถ้าไม่มี

            Try
                ' ลองดึงข้อมูลจากคอลัมน์ Userid_Line
                Sql = "select Userid_Line from tb_Program_Setting"
                ' This select only probes for Userid_Line: if the column is missing it throws, and
                ' the Catch adds it.
                Dim d_r_t As DataTable = cmd_excuteTeDataTable()
            Catch ex As Exception
                ' ถ้าดึงข้อมูลไม่ได้ แสดงว่าคอลัมน์ยังไม่มี
                Sql = "ALTER TABLE tb_Program_Setting ADD Userid_Line nvarchar(100) null"
                ' On failure, Exit Sub skips the version update, so the whole check repeats next
                ' time.
                If cmd_excuteNonquery() = 0 Then
                    msg_error("ระบบ ปรับปรุงสร้าง Userid_Line ผิดพลาด !", "ผิดพลาด")
                    Exit Sub
                End If

                ' Token is widened only in the run that also adds Userid_Line.
                Sql = "ALTER TABLE [dbo].[tb_Program_Setting] ALTER COLUMN [Token] NVARCHAR(200) NULL"
                cmd_excuteNonquery()

            End Try

            ' Each pair adds the column if absent, then fills NULLs; for example user rows with a
            ' NULL Chk_15 get '0', while rows already holding a value keep it.
            If EnsureColumnExists("tb_User_Account", "Chk_15", "varchar(10)") Then
                System.Threading.Thread.Sleep(100) ' เพิ่ม delay
                UpdateDefaultValue("tb_User_Account", "Chk_15", "0")
            End If

            If EnsureColumnExists("tb_User_Account", "Chk_16", "varchar(10)") Then
                UpdateDefaultValue("tb_User_Account", "Chk_16", "0")
            End If

            If EnsureColumnExists("tb_User_Account", "Chk_17", "varchar(10)") Then
                UpdateDefaultValue("tb_User_Account", "Chk_17", "0")
            End If

            ' The Integer 0 here binds as an Int parameter, while the string "0" above binds as
            ' NVarChar.
            If EnsureColumnExists("tb_Shop", "Shop_persen_profit", "float") Then
                UpdateDefaultValue("tb_Shop", "Shop_persen_profit", 0)
            End If

            If EnsureColumnExists("tb_Sale", "persen_profit", "float") Then
                UpdateDefaultValue("tb_Sale", "persen_profit", 0)
            End If
            If EnsureColumnExists("tb_Dealer", "DL_Vat", "varchar(50)") Then
                UpdateDefaultValue("tb_Dealer", "DL_Vat", "3")
            End If

            ' Reads the declared length of Prd_Detail; no row leaves 0, so the column is altered.
            ' A length of 255 is widened to 500, while 500 or more is left alone.
            Dim detailSql = "SELECT CHARACTER_MAXIMUM_LENGTH 
                          FROM INFORMATION_SCHEMA.COLUMNS 
                          WHERE TABLE_NAME = 'tb_Product' 
                          AND COLUMN_NAME = 'Prd_Detail'"
            Dim detailLength = 0
            Dim detailCommand = New SqlClient.SqlCommand(detailSql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            Dim detailLengthObject = detailCommand.ExecuteScalar()
            If detailLengthObject IsNot Nothing Then detailLength = Convert.ToInt32(detailLengthObject)
            If detailLength < 500 Then
                Sql = "ALTER TABLE dbo.tb_Product ALTER COLUMN Prd_Detail NVARCHAR(500) NULL;"
                cmd_excuteNonquery()
            End If

            ' The version is stored last, after the steps above; any error here is ignored, so the
            ' stored version still differs and the check reruns on the next call.
            Try
                ' อัปเดตเวอร์ชันในฐานข้อมูล
                Sql = "UPDATE tb_Program_Setting SET DB_Version = @DB_Version"
                cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@DB_Version", frm_Login.LBL_V_Date.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Brackets a name and doubles any closing bracket, so "a]b" becomes "[a]]b]".
    ''' </summary>
    Private Function QuoteIdentifier(name As String) As String
        Return "[" & Replace(name, "]", "]]") & "]"
    End Function

    ''' <summary>
    ''' Returns True when the column already exists or was added, and False after showing a message
    ''' when the add or the lookup fails. The lookup matches by table and column name only, with no
    ''' schema.
    ''' </summary>
    Friend Function EnsureColumnExists(tableName As String, columnName As String, columnType As String) As Boolean
        Try
            Sql = $"SELECT COUNT(*) FROM INFORMATION_SCHEMA.COLUMNS 
               WHERE TABLE_NAME = @TableName AND COLUMN_NAME = @ColumnName"
            Dim cmd_check As SqlClient.SqlCommand
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd_check = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd_check = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd_check.Parameters.Clear()
            cmd_check.Parameters.Add("@TableName", SqlDbType.NVarChar).Value = tableName
            cmd_check.Parameters.Add("@ColumnName", SqlDbType.NVarChar).Value = columnName
            Dim columnExists As Integer = CInt(cmd_check.ExecuteScalar())

            If columnExists = 0 Then
                Sql = $"ALTER TABLE {QuoteIdentifier(tableName)} ADD {QuoteIdentifier(columnName)} {columnType} NULL"
                If cmd_excuteNonquery() = 0 Then
                    msg_error($"ไม่สามารถสร้างคอลัมน์ {columnName} ใน {tableName} ได้!", "ผิดพลาด")
                    Return False
                End If
                Return True
            Else
                Return True
            End If
        Catch ex As Exception
            msg_error("เกิดข้อผิดพลาด: " & ex.Message, "ผิดพลาด")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets the default only where the column is NULL, so values already present stay; errors are
    ''' shown, not thrown.
    ''' </summary>
    Friend Sub UpdateDefaultValue(tableName As String, columnName As String, defaultValue As Object)
        Try
            Sql = $"UPDATE {QuoteIdentifier(tableName)} SET {QuoteIdentifier(columnName)} = @DefaultValue WHERE {QuoteIdentifier(columnName)} IS NULL"
            Dim cmd_update As SqlClient.SqlCommand
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd_update = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd_update = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd_update.Parameters.Clear()

            ' The parameter type follows the runtime type: Integer binds as Int, Double or Decimal
            ' as Float, and anything else as its string.
            If TypeOf defaultValue Is Integer Then
                cmd_update.Parameters.Add("@DefaultValue", SqlDbType.Int).Value = CInt(defaultValue)
            ElseIf TypeOf defaultValue Is Double OrElse TypeOf defaultValue Is Decimal Then
                cmd_update.Parameters.Add("@DefaultValue", SqlDbType.Float).Value = CDbl(defaultValue)
            Else
                cmd_update.Parameters.Add("@DefaultValue", SqlDbType.NVarChar).Value = defaultValue.ToString()
            End If

            cmd_update.ExecuteNonQuery()
        Catch ex As Exception
            msg_error("เกิดข้อผิดพลาด (UpdateDefaultValue): " & ex.Message, "ผิดพลาด")
        End Try
    End Sub


End Module
