' Lists every dbo table with its row count in a grid, ticks all tables except a fixed keep list,
' and lets the user empty the ticked ones. get_table fills the grid on load and on reset, and the
' checkbox column drives row colours through the dirty-state and value-changed handlers. A delete
' goes from GetSelectedTables through a password check, a yes/no prompt, ClearTables and a stock
' reset, all on one transaction that is committed only after every step succeeds and rolled back
' when any step throws.
Imports System.Data.SqlClient

Public Class frm_Clear_data_newStart
    ''' <summary>
    ''' Tables listed here are shown unticked, read-only and yellow, and GetSelectedTables filters
    ''' them out again; names are compared case-insensitively.
    ''' </summary>
    Private ReadOnly tablesToKeep() As String = {
    "tb_User_Account",
    "tb_Shop",
    "tb_Program_Setting",
    "tb_Product",
    "tb_Gruop_Product",
    "tb_Customer_Group",
    "tb_Unit"}

    ''' <summary>
    ''' get_table writes five cells per row by index, so the grid's columns must already exist
    ''' before it is called here.
    ''' </summary>
    Private Sub frm_Clear_data_newStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            With .ColumnHeadersDefaultCellStyle
                .Font = New Font("Tahoma", 10, FontStyle.Regular)
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' ปรับขนาดคอลัมน์ Checkbox ให้แคบลง (ถ้าต้องการ)
            .Columns(0).Width = 60 ' ลดขนาดคอลัมน์แรกให้แคบลง
            .Columns(1).Width = 60
        End With

        ' โหลดข้อมูล
        get_table()
    End Sub


    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        get_table()
    End Sub

    ' ฟังก์ชันสำหรับอัปเดตสีแถว
    Private Sub UpdateRowColor(row As DataGridViewRow)
        ' An empty checkbox cell counts as unticked; ticked rows turn red and unticked rows dark
        ' green, with the selection colour set as well so the colour stays visible on a selected
        ' row.
        Dim isChecked As Boolean = False

        ' ตรวจสอบค่าของ Checkbox
        If row.Cells(0).Value IsNot Nothing Then
            isChecked = CBool(row.Cells(0).Value)
        End If

        ' เปลี่ยนสีข้อความตามสถานะ
        If isChecked Then
            row.DefaultCellStyle.ForeColor = Color.Red
            row.DefaultCellStyle.SelectionForeColor = Color.Red
        Else
            row.DefaultCellStyle.ForeColor = Color.DarkGreen
            row.DefaultCellStyle.SelectionForeColor = Color.DarkGreen
        End If
    End Sub

    ' ฟังก์ชันสำหรับโหลดข้อมูล
    Private Sub get_table()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Rows are summed only from the heap (index_id 0) or clustered index (1) partitions,
            ' so nonclustered indexes don't multiply the count; a table with three partitions of
            ' 10 rows shows 30.
            Sql =
        "
            SELECT 
                s.name AS SchemaName,
                t.name AS TableName,
                SUM(p.rows) AS TotalRows
            FROM sys.tables t
            INNER JOIN sys.schemas s ON t.schema_id = s.schema_id
            INNER JOIN sys.partitions p ON t.object_id = p.object_id
            WHERE p.index_id IN (0,1) AND s.name = 'dbo'
            GROUP BY s.name, t.name
            ORDER BY t.name;
        "

            Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
            ' Clear existing rows
            DataGridView1.Rows.Clear()

            ' Add new rows based on your data
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim tableName As String = dt.Rows(i)("TableName").ToString()
                ' This one flag sets the default tick, the status text, the background colour and
                ' the read-only checkbox for the row.
                Dim isKeepTable As Boolean = tablesToKeep.Contains(tableName, StringComparer.OrdinalIgnoreCase)

                ' Add empty row
                DataGridView1.Rows.Add()

                ' Rows(i) matches dt row i because the grid was cleared above and exactly one row
                ' is added per loop pass.
                With DataGridView1.Rows(i)
                    ' ตั้งความสูงของแถว
                    .Height = 28

                    ' Column 0: Checkbox
                    .Cells(0).Value = Not isKeepTable

                    ' Column 1: ลำดับ
                    .Cells(1).Value = i + 1

                    ' Column 2: ชื่อตาราง
                    .Cells(2).Value = tableName

                    ' Column 3: จำนวนแถว
                    .Cells(3).Value = CDbl(dt.Rows(i)("TotalRows")).ToString("#,##0")

                    ' Column 4: สถานะ
                    .Cells(4).Value = If(isKeepTable, "เก็บไว้", "รอลบ")

                    ' ตั้งค่าสีพื้นหลังและเปิดการใช้งาน/ปิดการใช้งานสำหรับตารางที่ต้องเก็บไว้
                    If isKeepTable Then
                        .DefaultCellStyle.BackColor = Color.LightYellow
                        ' A kept table cannot be ticked from the grid, and GetSelectedTables
                        ' checks the keep list a second time anyway.
                        .Cells(0).ReadOnly = True
                    End If

                    ' Called after Cells(0) is set, so the first colour matches the preset tick.
                    UpdateRowColor(DataGridView1.Rows(i))

                End With
            Next

            ' แสดงสถานะการทำงาน
            TextBox1.Text = "ระบบจะล้างข้อมูลที่ถูกติ๊กเลือก ยกเว้นตารางที่กำหนดให้เก็บไว้"

        Catch ex As Exception
            ' A failed load leaves whatever rows were already added and reports the error only in
            ' TextBox1.
            TextBox1.Text = "เรียกข้อมูลผิดพลาด ! " & ex.Message
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ' Event handler สำหรับการเปลี่ยนแปลงค่าใน checkbox
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Changes in the header row arrive with RowIndex -1 and have no row to colour.
        If e.RowIndex < 0 Then Return

        ' จัดการเฉพาะเมื่อคอลัมน์ Checkbox เปลี่ยน
        If e.ColumnIndex = 0 Then
            UpdateRowColor(DataGridView1.Rows(e.RowIndex))
        End If
    End Sub

    ' Event handler เพื่อให้การคลิกที่เซลล์ Checkbox มีผลโดยตรง
    Private Sub DataGridView1_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        ' A checkbox edit is normally committed only when the cell loses focus; committing while
        ' dirty makes CellValueChanged fire at once, so the row colour changes on the click
        ' itself.
        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' Returns the names of ticked rows in grid order, skipping the new-row placeholder and
    ''' treating a Nothing value as unticked.
    ''' </summary>
    Private Function GetSelectedTables() As String()
        Dim selectedTables As New List(Of String)
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' ตรวจสอบว่าเป็น Row ใหม่หรือไม่
            If row.IsNewRow Then
                ' ถ้าใช่ ให้ข้ามไป
                Continue For
            End If
            ' ตรวจสอบ checkbox
            Dim isChecked As Boolean = False
            If row.Cells(0).Value IsNot Nothing Then
                isChecked = Convert.ToBoolean(row.Cells(0).Value)
            End If
            ' ถ้าถูกเลือก และไม่ใช่ตารางที่ต้องเก็บไว้
            If isChecked Then
                Dim tableName As String = row.Cells(2).Value.ToString()
                ' ตรวจสอบอีกครั้งว่าไม่ใช่ตารางที่ต้องเก็บไว้
                If Not tablesToKeep.Contains(tableName, StringComparer.OrdinalIgnoreCase) Then
                    selectedTables.Add(tableName)
                End If
            End If
        Next
        Return selectedTables.ToArray()
    End Function
    ''' <summary>
    ''' Each table is counted first and only non-empty ones are deleted, so the result holds just
    ''' those; ticking 5 tables of which 2 are empty returns (3, three names). Every command runs on
    ''' the caller's connection and transaction, and any exception propagates to the caller.
    ''' </summary>
    Private Function ClearTables(tablesToClear As String(), connection As SqlConnection, transaction As SqlTransaction) As (Integer, List(Of String))
        Dim deletedTablesCount As Integer = 0
        Dim deletedTablesList As New List(Of String)

        For Each tableName In tablesToClear
            ' Brackets quote the name and any "]" inside is doubled, so a]b becomes [a]]b]; the
            ' schema is always dbo, the only schema get_table lists.
            Dim quotedName As String = "[" & tableName.Replace("]", "]]") & "]"

            ' ตรวจสอบก่อนว่าตารางนี้มีข้อมูลหรือไม่
            Using checkCmd As New SqlCommand($"Select COUNT(*) FROM dbo.{quotedName}", connection, transaction)
                Dim rowCount As Integer = Convert.ToInt32(checkCmd.ExecuteScalar())

                ' ทำการลบข้อมูลถ้าตารางไม่ว่าง
                If rowCount > 0 Then
                    ' If another table's foreign key still references these rows, this statement
                    ' raises an error that ends the loop and reaches the caller's rollback.
                    Using deleteCmd As New SqlCommand($"DELETE FROM dbo.{quotedName}", connection, transaction)
                        deleteCmd.ExecuteNonQuery()
                    End Using
                    deletedTablesCount += 1
                    deletedTablesList.Add(tableName)

                    ' รีเซ็ต Identity
                    Using resetCmd As New SqlCommand("Select COUNT(*) 
                     FROM sys.columns 
                     WHERE object_id = OBJECT_ID(@ObjectName) 
                     AND is_identity = 1", connection, transaction)
                        ' OBJECT_ID gets the same bracketed two-part name; an unknown name yields
                        ' NULL, the count is 0 and no reseed runs.
                        resetCmd.Parameters.AddWithValue("@ObjectName", "dbo." & quotedName)

                        If Convert.ToInt32(resetCmd.ExecuteScalar()) > 0 Then
                            ' The name goes inside a quoted string literal, so single quotes are
                            ' doubled as well.
                            Dim literalName As String = ("dbo." & quotedName).Replace("'", "''")
                            ' After a DELETE on a table that has held rows, RESEED 0 makes the
                            ' next inserted identity 0 plus the increment, for example 1.
                            Using identityCmd As New SqlCommand($"DBCC CHECKIDENT ('{literalName}', RESEED, 0)", connection, transaction)
                                identityCmd.ExecuteNonQuery()
                            End Using
                        End If
                    End Using
                End If
            End Using
        Next

        Return (deletedTablesCount, deletedTablesList)
    End Function
    Private Sub btn_confrim_delete_Click(sender As Object, e As EventArgs) Handles btn_confrim_delete.Click
        Dim selectedTables As String() = GetSelectedTables()

        ' Nothing is opened or prompted when no table is ticked.
        If selectedTables.Length = 0 Then
            msg_confirm("กรุณาเลือกรายการตารางที่ต้องการลบ", "แจ้งเตือน")
            Return
        End If

        ' An empty or cancelled entry ends the click before any connection or transaction is
        ' created.
        Dim mypasword As String = PromptPassword("ยืนยันล้างข้อมูล")

        If String.IsNullOrEmpty(mypasword) Then Return

        connect()

        ' connect() runs first because BeginTransaction needs an open connection.
        Dim myCn As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
        Dim transaction As SqlTransaction = myCn.BeginTransaction()

        Try
            ' ตรวจสอบรหัสผ่าน
            Using checkCmd As New SqlCommand("SELECT COUNT(*) FROM tb_User_Account WHERE Username=@Username AND Password=@Password AND Shop_ID=@Shop_ID", myCn, transaction)
                checkCmd.Parameters.AddWithValue("@Username", frm_Main.StatusLabel_Username.Text)
                checkCmd.Parameters.AddWithValue("@Password", mypasword)
                checkCmd.Parameters.AddWithValue("@Shop_ID", frm_Main.StatusLbl_Shop_ID.Text)
                Dim userExists As Integer = Convert.ToInt32(checkCmd.ExecuteScalar())
                If userExists = 0 Then Throw New Exception("รหัสผ่านไม่ถูกต้อง")
            End Using

            Dim msg As String = "คุณต้องการล้างข้อมูลบิลเอกสาร-เริ่มใหม่:" & vbNewLine & "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"
            ' Answering No returns from inside the Try, so the Finally block still calls
            ' CloseConnect.
            If MsgBox(msg, vbQuestion + vbYesNo, "ยืนยันการลบข้อมูล") = vbNo Then Return

            Cursor.Current = Cursors.WaitCursor

            ' ใช้ function ใหม่ในการลบข้อมูล
            Dim result As (Integer, List(Of String)) = ClearTables(selectedTables, myCn, transaction)
            Dim deletedCount As Integer = result.Item1
            Dim deletedTables As List(Of String) = result.Item2
            Dim selectedCount As Integer = selectedTables.Length

            ' อัปเดต Stock 
            Using cmd_update_stock As New SqlCommand("UPDATE tb_Product SET Prd_Qty = 0", myCn, transaction)
                ' Every product's quantity is set to zero whichever tables were ticked, even when
                ' none of them had rows.
                cmd_update_stock.ExecuteNonQuery()
            End Using

            ' ยืนยันการทำงาน
            transaction.Commit()

            ' แสดงสถานะผลการทำงาน
            If deletedCount > 0 Then
                ' The grid is reloaded only when something was deleted, so it shows the new row
                ' counts.
                get_table()
                msg_ok("เลือกล้างทั้งหมด " & selectedCount & " ตาราง" & vbNewLine &
                  "มีข้อมูลและถูกลบจริง " & deletedCount & " ตาราง" & vbNewLine &
                  "รายการที่ลบ: " & String.Join(", ", deletedTables),
                  "สำเร็จ")
            Else
                msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
            End If

        Catch ex As Exception
            Try
                ' A failing rollback is swallowed so that the original error message is the one
                ' shown.
                transaction.Rollback()
            Catch
            End Try
            msg_error("ไม่สามารถล้างข้อมูลได้: " & ex.Message, "ผิดพลาด")
        Finally
            ' Runs on every path out of the Try, including the early return on No.
            CloseConnect()
        End Try
    End Sub

End Class
