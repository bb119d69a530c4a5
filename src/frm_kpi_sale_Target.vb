' Lets a user view and edit two sets of KPI sales targets held in SQL Server and write them back.
' On load, both grids are styled and then filled. The Interested grid lists every follow-up status
' found in the detail table, joined to its saved target if it has one. The Reservation grid lists
' the stored default targets. Saving validates both grids, asks for confirmation, then replaces
' each target table by deleting all its rows and inserting one row per grid row that has a status;
' the Reservation table is rewritten, and the form closed, only after every Interested row was
' inserted.
Imports System.Data.SqlClient

Public Class frm_kpi_sale_Target

    ''' <summary>
    ''' Both grids are set up by column index, matching how the fill methods use them: column 0
    ''' holds the row number, 1 the status or id, 2 the detail, 3 the value, and 4, in the
    ''' Interested grid only, the on/off check box.
    ''' </summary>
    Private Sub frm_kpi_sale_setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1_Interested
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns(0).Width = 50
            ' The detail column is hidden here, yet its value is still read back and saved as
            ' target_detail.
            .Columns(2).Visible = False
        End With

        With DataGridView2_Reservation
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns(0).Width = 50
            .Columns(2).Width = 400
        End With

        Get_datagridview_Interested()
        Get_datagridview_Reservation()
    End Sub

    Private Sub Get_datagridview_Interested()
        Cursor.Current = Cursors.WaitCursor

        ' The CTE yields each status from the detail table once. The left join keeps statuses that
        ' have no saved target, and their target columns come back as NULL. For example, a status
        ' that appears in the detail table but has no target row shows value 0 and an unticked
        ' box.
        M_cd.Sql = $"
          WITH CTE_Target AS(
            SELECT Distinct Follo_Status FROM TB_Home_Interested_Detail  GROUP BY Follo_Status)
            SELECT 
	            CTg.Follo_Status,
	            Tg.target_detail,
	            Tg.target_value,
	            Tg.target_on_off

            FROM CTE_Target CTg 
	            LEFT JOIN TB_Home_Interested_target Tg 
            ON CTg.Follo_Status=Tg.target_id 
            ORDER BY CTg.Follo_Status;"

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        With DataGridView1_Interested
            ' Clearing first means the grid is rebuilt rather than appended to.
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                Try
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i).Item("Follo_Status").ToString
                        .Rows(i).Cells(2).Value = dt.Rows(i).Item("target_detail").ToString
                        ' A NULL value turns into empty text through ToString, so a missing target
                        ' shows 0 instead of a blank, and 0 passes the numeric check on save.
                        If Not String.IsNullOrEmpty(dt.Rows(i).Item("target_value").ToString) Then
                            .Rows(i).Cells(3).Value = dt.Rows(i).Item("target_value").ToString
                        Else
                            .Rows(i).Cells(3).Value = 0
                        End If
                        ' Only the exact text "1" ticks the box; any other text, including the
                        ' empty text from NULL, leaves it unticked.
                        If dt.Rows(i).Item("target_on_off").ToString = "1" Then
                            .Rows(i).Cells(4).Value = True
                        Else
                            .Rows(i).Cells(4).Value = False
                        End If

                        .Rows(i).Cells(1).Style.BackColor = Color.LightGray
                    Next
                Catch ex As Exception
                    ' If a row fails partway through, the rows added so far stay in the grid and
                    ' the error text is shown.
                    M_cd.msg_confirm("รีเซ็ตรายการ Interested ผิดพลาด! " & ex.Message,
                    "แจ้งเตือน")
                End Try

            End If
        End With
    End Sub

    Private Sub Get_datagridview_Reservation()
        Cursor.Current = Cursors.WaitCursor
        ' Reads its own table with no join, so only targets already saved appear here.
        M_cd.Sql = $"
          SELECT target_id,target_detail,target_value FROM TB_Grand_Default_target;"

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        With DataGridView2_Reservation
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                Try
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i).Item("target_id").ToString
                        .Rows(i).Cells(2).Value = dt.Rows(i).Item("target_detail").ToString
                        ' Unlike the Interested grid, a NULL value is shown as an empty cell, and
                        ' the save check then rejects that row if it has an id.
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("target_value").ToString
                        .Rows(i).Cells(1).Style.BackColor = Color.LightGray
                    Next
                Catch ex As Exception
                    M_cd.msg_confirm("รีเซ็ตรายการ Reservation ผิดพลาด! " & ex.Message,
                    "แจ้งเตือน")
                End Try

            End If
        End With
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        ' Counts ticked Interested rows; at least one is required, and the count is shown in the
        ' confirmation prompt.
        Dim count_on As Integer = 0
        With DataGridView1_Interested
            If .Rows.Count > 0 Then
                For x As Integer = 0 To .Rows.Count - 1
                    ' Every row with a status is checked for a number, whether switched on or off.
                    If .Rows(x).Cells(4).Value = True Then
                        count_on += 1
                    End If
                    ' Rows with an empty status are skipped. A status with value "abc" stops the
                    ' save before anything is written, while "12.5" passes.
                    If Not String.IsNullOrEmpty(.Rows(x).Cells(1).Value) AndAlso IsNumeric(.Rows(x).Cells(3).Value) = False Then
                        M_cd.msg_confirm("ค่าของเป้าหมายต้องใส่เป็นตัวเลข !", "แจ้งเตือน")
                        Return
                    End If
                Next
                If count_on < 1 Then
                    M_cd.msg_confirm("กรุณาเช็คเลือกรายการที่ต้องการเปิดแสดง kpi !", "แจ้งเตือน")
                    Return
                End If
            Else
                M_cd.msg_confirm("ไม่มีรายการ !", "แจ้งเตือน")
                Return
            End If
        End With

        With DataGridView2_Reservation
            For x As Integer = 0 To .Rows.Count - 1
                ' The same numeric rule applies to the Reservation grid, still before any database
                ' change.
                If Not String.IsNullOrEmpty(.Rows(x).Cells(1).Value) AndAlso IsNumeric(.Rows(x).Cells(3).Value) = False Then
                    M_cd.msg_confirm("ค่าของเป้าหมายต้องใส่เป็นตัวเลข !", "แจ้งเตือน")
                    Return
                End If
            Next
        End With

        ' Answering No returns before anything is deleted.
        If M_cd.confirm("มีจำนวนรายการ (" & count_on & ")" & vbCrLf & " คุณต้องการบันทึกอัพเดทข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Return
        End If

        Cursor.Current = Cursors.WaitCursor
        '--- Case Delete Detail ---
        M_cd.Sql = "select count (*) from TB_Home_Interested_target"
        ' The table is emptied before rows are reinserted, so what is saved is exactly the grid's
        ' rows. If an insert fails afterwards, that row is simply missing from the table.
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from TB_Home_Interested_target"
            M_cd.cmd_excuteNonquery()
        End If

        Dim count_insert As Integer = 0
        M_cd.connect()
        Try
            With DataGridView1_Interested
                For x As Integer = 0 To .Rows.Count - 1
                    If Not String.IsNullOrEmpty(.Rows(x).Cells(1).Value) Then
                        '-- Insert Detail --
                        M_cd.Sql = "insert into TB_Home_Interested_target " &
                   "(target_id, target_detail, target_value, target_on_off) values(@target_id, @target_detail, @target_value, @target_on_off)"

                        ' Each row gets a new command, bound to Cn when the setting is empty and
                        ' to Cn2 otherwise.
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("target_id", .Rows(x).Cells(1).Value)
                        M_cd.cmd.Parameters.AddWithValue("target_detail", .Rows(x).Cells(2).Value)
                        ' The cell already passed IsNumeric above, so CDbl turns text such as
                        ' "12.5" into 12.5.
                        M_cd.cmd.Parameters.AddWithValue("target_value", CDbl(.Rows(x).Cells(3).Value))
                        M_cd.cmd.Parameters.AddWithValue("target_on_off", .Rows(x).Cells(4).Value)
                        Try
                            If M_cd.cmd.ExecuteNonQuery() > 0 Then
                                count_insert += 1
                            End If
                        Catch ex As Exception
                            ' A failed row is reported by its 1-based number and is not counted,
                            ' and the loop goes on with the next row.
                            M_cd.msg_confirm("เกิดข้อผิดพลาดในการบันทึกแถวที่ " & (x + 1).ToString() & ": " & ex.Message, "แจ้งเตือน")
                        End Try
                    End If
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm(ex.Message & "", "แจ้งเตือน")
        End Try

        With DataGridView1_Interested
            ' This compares against every grid row. For example, 5 rows with 5 inserts rewrites
            ' the Reservation targets and closes the form; 4 of 5 shows a partial count, keeps the
            ' form open, and leaves the Reservation table untouched.
            If count_insert = .Rows.Count Then
                insert_Reservation_target()
                M_cd.msg_ok("บันทึกข้อมูลสำเร็จ (" & count_insert.ToString() & " รายการ)", "สำเร็จ")
                Close()
            Else
                M_cd.msg_confirm("บันทึกข้อมูลบางส่วนสำเร็จ (" & count_insert.ToString() & "/" & .Rows.Count.ToString() & " รายการ)", "แจ้งเตือน")
            End If
        End With
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Uses the same delete-then-insert as the Interested save, but for the Reservation table. It
    ''' is called only after a full Interested save. There is no handler here, so an insert error
    ''' ends the method at that row.
    ''' </summary>
    Private Sub insert_Reservation_target()
        M_cd.Sql = "select count (*) from TB_Grand_Default_target"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from TB_Grand_Default_target"
            M_cd.cmd_excuteNonquery()
        End If

        ' Called before the ExecuteNonQuery calls below, which run on the command directly and not
        ' through the helper.
        M_cd.connect()
        With DataGridView2_Reservation
            For x As Integer = 0 To .Rows.Count - 1
                If Not String.IsNullOrEmpty(.Rows(x).Cells(1).Value) Then
                    '-- Insert Detail --
                    M_cd.Sql = "insert into TB_Grand_Default_target " &
                "(target_id, target_detail, target_value) values(@target_id, @target_detail, @target_value)"

                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("target_id", .Rows(x).Cells(1).Value)
                    M_cd.cmd.Parameters.AddWithValue("target_detail", .Rows(x).Cells(2).Value)
                    ' The value was checked by IsNumeric during validation before it reaches this
                    ' conversion.
                    M_cd.cmd.Parameters.AddWithValue("target_value", CDbl(.Rows(x).Cells(3).Value))
                    M_cd.cmd.ExecuteNonQuery()
                End If
            Next
        End With
    End Sub

End Class
