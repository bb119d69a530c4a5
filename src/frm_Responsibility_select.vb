''' <summary>
''' Lets a user tick responsibilities for the employee whose id is in lbl_em_id, and stores each
''' tick as an em_id/Responsi_id link row. Loading fills the grid from the responsibility list,
''' filtered by Combo_Division, and pre-ticks rows already linked to that employee. Saving replaces
''' the link for each shown row: it deletes any existing link, then inserts it again only if the row
''' is ticked. On success it asks frm_em_Responsibility to reload its list and then closes.
''' </summary>
Public Class frm_Responsibility_select
    Private Sub frm_Responsibility_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Column 0 shows the running number, and column 1 keeps the hidden Rows_id that every
            ' later query matches against Responsi_id.
            .Columns(0).Width = 50
            .Columns(1).Visible = False
        End With

        Get_datagridview()
    End Sub
    Friend Sub Get_datagridview()

        ' The all-divisions entry skips the Division filter; any other text is matched exactly,
        ' with single quotes doubled.
        If Combo_Division.Text = "ทั้งหมด" Then
            M_cd.Sql = String.Format("select * FROM TB_Emproyee_Responsi Order by Detail")
        Else
            M_cd.Sql = String.Format("select * FROM TB_Emproyee_Responsi WHERE Division='" & Replace(Combo_Division.Text, "'", "''") & "' Order by Detail")
        End If

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Rows are rebuilt from scratch, so index2 points to both the DataTable row and the grid
        ' row being filled.
        DataGridView1.Rows.Clear()
        For index2 = 0 To dt.Rows.Count - 1
            With DataGridView1
                .Rows.Add()
                .Rows(index2).Height = 28
                .Rows(index2).Cells(0).Value = index2 + 1
                .Rows(index2).Cells(1).Value = dt.Rows(index2)("Rows_id").ToString
                .Rows(index2).Cells(2).Value = dt.Rows(index2)("Division").ToString
                .Rows(index2).Cells(3).Value = dt.Rows(index2)("Detail").ToString
            End With
        Next

        ' Runs one count query per grid row; a count above zero ticks column 4, and otherwise the
        ' tick is left empty.
        For index3 = 0 To DataGridView1.Rows.Count - 1
            With DataGridView1
                'เช็ค List เลือกไว้
                M_cd.Sql = "select count (*) from TB_Emproyee_Responsi_s Where em_id='" & Replace(lbl_em_id.Text, "'", "''") & "' AND Responsi_id='" & Replace(CStr(.Rows(index3).Cells(1).Value), "'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    .Rows(index3).Cells(4).Value = True
                End If
            End With
        Next

    End Sub

    Private Sub Combo_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division.SelectedIndexChanged
        ' Only a change the user makes through the focused combo reloads the grid, so setting the
        ' value in code does not rebuild it.
        If Combo_Division.Focused = True Then
            Get_datagridview()
        End If
    End Sub

    Private Sub Btn_save_Click(sender As Object, e As EventArgs) Handles Btn_save.Click
        Dim count_row As Integer = 0

        With DataGridView1
            ' With an empty grid the tick check is skipped and the save goes straight to the
            ' confirmation.
            If .Rows.Count > 0 Then
                For index = 0 To .Rows.Count - 1
                    If .Rows(index).Cells(4).Value = True Then
                        count_row += 1
                    End If
                Next

                If count_row < 1 Then
                    M_cd.msg_confirm("กรุณาเช็คเลือกรายการ !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
        End With

        'เช็คยืนยัน
        If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        count_row = 0

        With DataGridView1
            ' Only the rows currently shown are touched, so links to responsibilities in other
            ' divisions stay in place. For example, if row A is ticked and row B is unticked but
            ' already linked, B's link is deleted and not added back, while A's link is deleted if
            ' present and then inserted once.
            For index2 = 0 To .Rows.Count - 1
                'เช็ค List เลือกไว้
                M_cd.Sql = "select count (*) from TB_Emproyee_Responsi_s Where em_id='" & Replace(lbl_em_id.Text, "'", "''") & "' AND Responsi_id='" & Replace(CStr(.Rows(index2).Cells(1).Value), "'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    Try
                        'ลบ List เดิมออก
                        M_cd.Sql = "delete from TB_Emproyee_Responsi_s Where em_id='" & Replace(lbl_em_id.Text, "'", "''") & "' AND Responsi_id='" & Replace(CStr(.Rows(index2).Cells(1).Value), "'", "''") & "'"
                        M_cd.cmd_excuteNonquery()
                    Catch ex As Exception

                    End Try
                End If
                'ใส่รายการ List เลือกไว้
                If .Rows(index2).Cells(4).Value = True Then
                    ' The insert runs on Cn when the connection switch setting is empty, and on
                    ' Cn2 otherwise.
                    M_cd.connect()
                    M_cd.Sql = "insert into TB_Emproyee_Responsi_s (em_id,Responsi_id) values(@em_id,@Responsi_id)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()

                    M_cd.cmd.Parameters.AddWithValue("em_id", lbl_em_id.Text)
                    M_cd.cmd.Parameters.AddWithValue("Responsi_id", .Rows(index2).Cells(1).Value)
                    If M_cd.cmd.ExecuteNonQuery > 0 Then
                        count_row += 1
                    End If
                End If
            Next
        End With

        ' Success is judged by whether the employee has any link at all afterwards, not by how
        ' many inserts succeeded.
        M_cd.Sql = "select count (*) from TB_Emproyee_Responsi_s Where em_id='" & Replace(lbl_em_id.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            frm_em_Responsibility.Get_Responsi()
            M_cd.msg_ok("บันทึกสำเร็จ", "สำเร็จ")
            Me.Close()
        Else
            M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        count_row = 0
    End Sub
End Class
