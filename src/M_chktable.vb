''' <summary>
''' Brings the database schema in line with the application at startup and reads a few settings from
''' tbl_setting. chk_table first adds setting columns to tbl_setting. When the stored DB_Version is
''' null or differs from the text of frm_Login.LBL_V_Date, it converts the listed quantity columns
''' to FLOAT, writes the new version, reports what changed and calls chk_pipe_table. The private
''' helpers check INFORMATION_SCHEMA before adding a table or column, so repeated runs change
''' nothing. Most steps share the module-level Sql string, so each one sets Sql just before it runs.
''' </summary>
Module M_chktable
    Friend Sub chk_table()
        ' The wait cursor stays for the whole check, since nothing in this method resets it.
        Cursor.Current = Cursors.WaitCursor

        Try
            ' These columns are added before the version check, so they exist even when the
            ' version already matches and the upgrade block is skipped.
            EnsureDefaultVatSettingColumns()
            EnsurePipeFactoryGeneralSettingColumns()

            ' --- ตรวจสอบฐานข้อมูลเวอร์ชั่น ---
            Sql = "SELECT DB_Version FROM tbl_setting"
            ' Only the first row of tbl_setting is read; if the table has no rows, no upgrade
            ' runs.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            If dt.Rows.Count > 0 Then
                ' A null version or any difference from the label text starts the upgrade. Once
                ' the UPDATE below stores that text, later starts skip this block until the label
                ' changes.
                If IsDBNull(dt.Rows(0)("DB_Version")) OrElse dt.Rows(0)("DB_Version") <> frm_Login.LBL_V_Date.Text Then

                    ' --- Update Database จากที่ Featur นี้เพิ่มเติม ---
                    Dim columnsToCheck As New List(Of (TableName As String, ColumnName As String))
                    ' Each pair names a table and column that must be FLOAT; add pairs here to
                    ' convert further columns.
                    columnsToCheck.Add(("tbl_GRN_Item", "qty_received"))
                    columnsToCheck.Add(("tbl_PO_item", "quantity"))
                    columnsToCheck.Add(("tbl_invoice_item_ap", "quantity"))
                    columnsToCheck.Add(("tbl_cash_item", "quantity"))

                    Dim updatedTables As New List(Of String)

                    For Each colDef In columnsToCheck
                        ' Each column has its own Try, so a failing lookup or ALTER is logged and
                        ' the loop moves on. The version is still written after the loop.
                        Try
                            connect()

                            ' ExecuteScalar returns Nothing when the table or column is missing,
                            ' so that case also falls to the Skip branch.
                            Sql = "SELECT DATA_TYPE FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = @Table AND COLUMN_NAME = @Column"
                            Dim cmd As SqlClient.SqlCommand
                            ' An empty setting selects Cn and any other value selects Cn2. Every
                            ' command in this module makes the same choice, so they all run on one
                            ' connection.
                            If My.Settings.Swicht_ConnectionString_Control = "" Then
                                cmd = New SqlClient.SqlCommand(Sql, Cn)
                            Else
                                cmd = New SqlClient.SqlCommand(Sql, Cn2)
                            End If

                            cmd.Parameters.AddWithValue("@Table", colDef.TableName)
                            cmd.Parameters.AddWithValue("@Column", colDef.ColumnName)

                            Dim result = cmd.ExecuteScalar()

                            ' The check ignores case: "decimal" or "int" leads to an ALTER, while
                            ' "float" or "FLOAT" is skipped.
                            If result IsNot Nothing AndAlso result.ToString().ToLower() <> "float" Then
                                ' ถ้าไม่ใช่ float → อัพเดต
                                Sql = $"ALTER TABLE {colDef.TableName} ALTER COLUMN {colDef.ColumnName} FLOAT NULL"
                                Dim cmd4 As SqlClient.SqlCommand

                                If My.Settings.Swicht_ConnectionString_Control = "" Then
                                    cmd4 = New SqlClient.SqlCommand(Sql, Cn)
                                Else
                                    cmd4 = New SqlClient.SqlCommand(Sql, Cn2)
                                End If

                                cmd4.ExecuteNonQuery()

                                ' Only columns that were altered are recorded, for the message
                                ' shown after the loop.
                                updatedTables.Add($"{colDef.TableName}.{colDef.ColumnName}")
                                Console.WriteLine($"Updated {colDef.TableName}.{colDef.ColumnName} → FLOAT")

                            Else
                                Console.WriteLine($"Skip {colDef.TableName}.{colDef.ColumnName} (already FLOAT)")
                            End If

                        Catch ex As Exception
                            Console.WriteLine($"Error {colDef.TableName}.{colDef.ColumnName}: {ex.Message}")
                        End Try

                    Next


                    ' --- อัพเดต DB_Version ---
                    Sql = "UPDATE tbl_setting SET DB_Version=@DB_Version"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                    End If

                    cmd.Parameters.Clear()

                    cmd.Parameters.AddWithValue("DB_Version", frm_Login.LBL_V_Date.Text)

                    cmd.ExecuteNonQuery()

                    ' แสดง MessageBox หลังทำ update ทั้งหมดเสร็จ
                    If updatedTables.Count > 0 Then
                        ' For example, if two columns changed, the message lists
                        ' "tbl_PO_item.quantity" and "tbl_cash_item.quantity" on separate lines.
                        Dim msg As String = "มีการอัพเดตตารางฐานข้อมูลสำเร็จดังนี้:" & vbCrLf & String.Join(vbCrLf, updatedTables)
                        MessageBox.Show(msg, "Database Updated", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                    ' chk_pipe_table runs only on the upgrade path, after the version has been
                    ' stored.
                    chk_pipe_table()
                End If
            End If

        Catch ex As Exception
            ' A failure outside the per-column Try, such as in the version query or the UPDATE,
            ' ends the whole check with this one message.
            MessageBox.Show("Database update failed: " & ex.Message)
        End Try



    End Sub

    ' ตรวจสอบ Table มีอยู่หรือไม่
    Private Function TableExists(ByVal tableName As String) As Boolean
        Dim dt As DataTable

        Sql = "
            SELECT COUNT(*) 
            FROM INFORMATION_SCHEMA.TABLES 
            WHERE TABLE_NAME = '" & tableName & "'
        "
        dt = cmd_excuteTeDataTable()

        ' COUNT(*) always returns exactly one row, so Rows(0) is present. Tables are matched by
        ' TABLE_NAME only, in any schema.
        Return CInt(dt.Rows(0)(0)) > 0
    End Function

    ' สร้าง Table
    Private Function CreateNew_Table(ByVal tableName As String, ByVal createSql As String) As Boolean
        Try
            ' When the table already exists, Exit Function returns False, the Boolean default,
            ' just as a failure does.
            If TableExists(tableName) Then Exit Function ' มีอยู่แล้ว 

            Sql = createSql
            If cmd_excuteNonquery() = 0 Then
                msg_error("สร้างตาราง " & tableName & " ไม่สำเร็จ", "ผิดพลาด")
                Return False
            End If

            Return True

        Catch ex As Exception
            msg_error("สร้างตาราง " & tableName & " ผิดพลาด: " & ex.Message, "ผิดพลาด")
            Return False
        End Try

    End Function

    ' -----------------------------
    ' ตรวจสอบ Column มีอยู่หรือไม่
    Private Function ColumnExists(ByVal tableName As String, ByVal columnName As String) As Boolean
        Dim dt As DataTable

        Sql = "
            SELECT COUNT(*)
            FROM INFORMATION_SCHEMA.COLUMNS
            WHERE TABLE_NAME = '" & tableName & "'
            AND COLUMN_NAME = '" & columnName & "'
        "
        dt = cmd_excuteTeDataTable()

        Return CInt(dt.Rows(0)(0)) > 0
    End Function

    ' สร้าง Column
    Private Sub CreateNew_Column(tableName As String,
                           columnName As String,
                           columnDefinition As String,
                           Optional defaultUpdateValue As String = Nothing)

        Try
            ' The existence check makes repeated calls do nothing once the column is present.
            If ColumnExists(tableName, columnName) Then Exit Sub ' มีอยู่แล้ว

            ' columnDefinition is appended as raw SQL, for example "BIT NULL DEFAULT(0)".
            Sql = "ALTER TABLE " & tableName & " ADD " & columnName & " " & columnDefinition
            If cmd_excuteNonquery() = 0 Then
                msg_error("เพิ่ม Column " & tableName & "." & columnName & " ไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If

            ' SQL Server fills existing rows of a new nullable column with NULL, not the DEFAULT,
            ' so this UPDATE backfills them. For example, default_vat_percent becomes 7 on every
            ' existing row. The value is placed in the SQL text as a literal.
            If defaultUpdateValue IsNot Nothing Then ' ถ้าต้องอัปเดตค่าเริ่มต้น
                Sql = "UPDATE " & tableName & " SET " & columnName & " = " & defaultUpdateValue & " WHERE " & columnName & " IS NULL"
                cmd_excuteNonquery()
            End If

        Catch ex As Exception
            msg_error("เพิ่ม Column " & tableName & "." & columnName & " ผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    Friend Sub EnsureDefaultVatSettingColumns()
        ' Each call runs one INFORMATION_SCHEMA query per column, even after the columns exist.
        CreateNew_Column("tbl_setting", "default_vat_type_include", "BIT NULL DEFAULT(0)", "0")
        CreateNew_Column("tbl_setting", "default_vat_percent", "FLOAT NULL DEFAULT(7)", "7")
    End Sub

    Friend Sub EnsurePipeFactoryGeneralSettingColumns()
        CreateNew_Column("tbl_setting", "pipe_allow_negative_stock", "BIT NULL DEFAULT(0)", "0")
        CreateNew_Column("tbl_setting", "pipe_allow_process_mismatch", "BIT NULL DEFAULT(0)", "0")
    End Sub

    Friend Function GetDefaultVatTypeInclude() As Boolean
        Dim dt As DataTable

        EnsureDefaultVatSettingColumns()

        ' ISNULL already turns a null into 0, so the IsDBNull test mainly covers the case where
        ' tbl_setting has no rows.
        Sql = "SELECT TOP 1 ISNULL(default_vat_type_include, 0) AS default_vat_type_include FROM tbl_setting"
        dt = cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)("default_vat_type_include")) Then Return False

        Return CBool(dt.Rows(0)("default_vat_type_include"))
    End Function

    Friend Function GetDefaultVatPercent() As Decimal
        Dim dt As DataTable

        EnsureDefaultVatSettingColumns()

        ' A null setting becomes 7 in SQL, and an empty tbl_setting also gives 7 through the
        ' branch below.
        Sql = "SELECT TOP 1 ISNULL(default_vat_percent, 7) AS default_vat_percent FROM tbl_setting"
        dt = cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)("default_vat_percent")) Then
            Return 7D
        End If

        Dim result As Decimal = 7D
        ' The value is parsed from its string form, so a stored 7.5 returns 7.5D.
        Decimal.TryParse(dt.Rows(0)("default_vat_percent").ToString(), result)
        Return result
    End Function

    Friend Function GetPipeAllowNegativeStock() As Boolean
        Dim dt As DataTable

        EnsurePipeFactoryGeneralSettingColumns()

        ' A null or missing row reads as 0 and returns False.
        Sql = "SELECT TOP 1 ISNULL(pipe_allow_negative_stock, 0) AS pipe_allow_negative_stock FROM tbl_setting"
        dt = cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)("pipe_allow_negative_stock")) Then Return False

        Return CBool(dt.Rows(0)("pipe_allow_negative_stock"))
    End Function

    Friend Function GetPipeAllowProcessMismatch() As Boolean
        Dim dt As DataTable

        EnsurePipeFactoryGeneralSettingColumns()

        ' This follows the same pattern: a null or missing setting returns False.
        Sql = "SELECT TOP 1 ISNULL(pipe_allow_process_mismatch, 0) AS pipe_allow_process_mismatch FROM tbl_setting"
        dt = cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)("pipe_allow_process_mismatch")) Then Return False

        Return CBool(dt.Rows(0)("pipe_allow_process_mismatch"))
    End Function

    Friend Sub ApplyDefaultVatSetting(chkVatTypeInclude As DevExpress.XtraEditors.CheckEdit, txtVatPercent As TextBox)
        chkVatTypeInclude.Checked = GetDefaultVatTypeInclude()
        ' The "0.##" format keeps up to two decimals without trailing zeros, so 7 shows as "7 %"
        ' and 10.25 as "10.25 %".
        txtVatPercent.Text = GetDefaultVatPercent().ToString("0.##") & " %"
    End Sub

End Module
