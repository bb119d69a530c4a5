''' <summary>
''' Keeps the list of names for one group in TB_Home_Interested_dataDefault, where the group is
''' derived from the caption of Lbl_Title, which must be set before the form loads. Loading styles
''' the grid and fills it through Get_Data_To_GridView1. Clicking a row stores its id and name in
''' idSelect and nameSelect, and clicking the "..." column opens a context menu. btn_delete removes
''' the stored id, and saving inserts a new unique name. After either change, the grid reloads and
''' frm_interested_Follo.comboDefault_select refreshes that form's choices.
''' </summary>
Public Class frm_interrested_dataDfault_select
    Dim idSelect As String
    Dim nameSelect As String
    Private Sub frm_interrested_dataDfault_select_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon

        With DataGridView1

            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Column 1 holds the row id; it is hidden but is still read back by the cell click
            ' handler.
            .Columns(1).Visible = False
        End With

        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Save_ad_Click(sender As Object, e As EventArgs) Handles Btn_Save_ad.Click
        ' Names shorter than four characters stop here before any database work, so a three-letter
        ' entry is rejected.
        If txt_home_type.Text.Length < 4 Then
            msg_confirm("กรุณาระบุชื่อ !", "แจ้งเตือน")
            Exit Sub
        End If


        Dim group_name As String = ""
        ' Each of the three captions maps to one stored group name; any other caption leaves
        ' group_name empty.
        If Lbl_Title.Text = "รายชื่อประเภทบ้าน" Then
            group_name = "ประเภทบ้าน"
        ElseIf Lbl_Title.Text = "รายชื่ออาชีพ" Then
            group_name = "อาชีพ"
        ElseIf Lbl_Title.Text = "รายชื่อนัดหมาย" Then
            group_name = "นัดหมาย"
        End If


        ' The same cleaned text feeds both the duplicate check and the insert, so they compare the
        ' value that is stored.
        Dim txt = M_gn.CleanTextinput(Me.txt_home_type.Text)

        ' Single quotes are doubled so a name such as O'Neil is matched as literal text.
        Sql = "select count (*) from TB_Home_Interested_dataDefault where group_name='" & group_name & "' and name_select = '" & txt.Replace("'", "''") & "'"
        ' Any existing row with this group and name blocks the insert, keeping each name unique
        ' within its group.
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ชื่อนี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim chk = confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
        If chk = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The command runs on Cn when the switch setting is empty, otherwise on Cn2.
        connect()

        Sql = "insert into TB_Home_Interested_dataDefault (group_name,name_select) values(@group_name,@name_select)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("group_name", group_name)
        cmd.Parameters.AddWithValue("name_select", txt)

        ' A zero affected-row count counts as failure, and the typed text is kept.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึก TB_Home_Interested_dataDefault ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        ' The input is cleared only after a successful insert.
        txt_home_type.Text = ""
        Get_Data_To_GridView1()
        frm_interested_Follo.comboDefault_select()
        msg_ok("บันทึกสำเร็จ", "สำเร็จ")

    End Sub

    Friend Sub Get_Data_To_GridView1()

        Dim group_name As String = ""
        If Lbl_Title.Text = "รายชื่อประเภทบ้าน" Then
            group_name = "ประเภทบ้าน"
        ElseIf Lbl_Title.Text = "รายชื่ออาชีพ" Then
            group_name = "อาชีพ"
        ElseIf Lbl_Title.Text = "รายชื่อนัดหมาย" Then
            group_name = "นัดหมาย"
        End If


        Try

            Cursor.Current = Cursors.WaitCursor

            With DataGridView1

                ' Rows are sorted by name, and grid column 2 shows a running number, not the
                ' stored id.
                Sql = String.Format("select * from TB_Home_Interested_dataDefault where group_name='" & group_name & "' order by name_select")
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Clearing first keeps grid row r aligned with table row r and avoids duplicates
                ' on reload; with no rows the grid stays empty.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then

                    For r = 0 To dt.Rows.Count - 1

                        .Rows.Add()
                        .Rows(r).Height = 28
                        .Rows(r).Cells(1).Value = dt.Rows(r).Item("id").ToString
                        ' The third row, for example, shows 3.
                        .Rows(r).Cells(2).Value = r + 1
                        .Rows(r).Cells(3).Value = dt.Rows(r).Item("name_select").ToString

                    Next

                End If

            End With

        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is reset after the Try block, so it returns to normal after an error too.
        Cursor.Current = Cursors.Default


    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Header clicks report index -1 and are ignored so the cell lookups below stay in range.
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex < 0 Then Exit Sub

        With DataGridView1
            Dim Rows As Integer = .Rows.Count

            ' Any cell click records the row, so delete acts on the last row clicked even outside
            ' the "..." column.
            idSelect = .Rows(e.RowIndex).Cells(1).Value
            nameSelect = .Rows(e.RowIndex).Cells(3).Value

            If .Columns.Item(e.ColumnIndex).HeaderText = "..." Then

                Dim location As Point = New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(location)

            End If

        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        If confirm("คุณต้องการลบข้อมูล   " & nameSelect & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        connect()

        Sql = "delete from TB_Home_Interested_dataDefault where id=@id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' The delete matches by id only, so an equal name in another group is untouched.
        cmd.Parameters.AddWithValue("id", idSelect)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("ลบ TB_Home_Interested_dataDefault ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        Get_Data_To_GridView1()
        ' Reloads the follow-up screen's choices so the deleted name is gone there too.
        frm_interested_Follo.comboDefault_select()
        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub
End Class
