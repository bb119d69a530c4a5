Public Class frm_contac_group
    ''' <summary>
    ''' Holds the group name from the last clicked row. It stays Nothing until a cell is clicked,
    ''' and it is not cleared when the grid reloads.
    ''' </summary>
    Private Group_name As String
    Private Sub frm_contac_group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Column 1 receives the running number and column 2 the group name in
            ' Get_Data_To_GridView1.
            .Columns(0).Width = 50
            .Columns(1).Width = 50

        End With

        txt_group_ad.Text = ""
        ' Fills the grid as soon as the form opens.
        Call Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' Sql is assigned before cmd_excuteTeDataTable is called, and that call takes no
                ' query argument. Sorting ascending makes the row numbers follow alphabetical
                ' order.
                Sql = $" SELECT ct_group FROM TB_contac_group ORDER BY ct_group ASC"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' The rows are cleared only after the query returns, so if the query throws, the
                ' grid keeps its previous rows.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then

                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Numbering is one-based: the first group shows 1 and the third shows 3.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("ct_group").ToString()

                    Next
                End If
            End With
        Catch ex As Exception
            ' The error is shown in a message, and the cursor reset below still runs afterwards.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        With DataGridView1
            Dim rcount As Integer = .Rows.Count
            ' The name is captured on a click in any column, not only the menu column.
            Group_name = .Rows(e.RowIndex).Cells(2).Value
            ' The context menu opens only for the column whose header text is "...", at the
            ' mouse's current screen position.
            If .Columns(e.ColumnIndex).HeaderText = "..." Then

                Dim Menu As New Point(MousePosition.X, MousePosition.Y)
                Me.ContextMenuStrip1.Show(Menu)
            End If

        End With
    End Sub

    Private Sub Btn_Save_ad_Click(sender As Object, e As EventArgs) Handles Btn_Save_ad.Click
        ' Names shorter than four characters are rejected. For example, "ABC" (3) fails and "ABCD"
        ' (4) passes.
        If txt_group_ad.Text.Length < 4 Then
            msg_confirm("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The duplicate check compares the text exactly as typed.
        If Execute_Scalar_Param("select count (*) from TB_contac_group where ct_group = @p0", txt_group_ad.Text) > 0 Then
            msg_confirm("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        connect()
        Sql = "insert into TB_contac_group (ct_group) values(@ct_group)"


        ' An empty setting selects Cn and any other value selects Cn2. Prepare_Param_Command uses
        ' the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("ct_group", txt_group_ad.Text)

        ' If no row was inserted, the method stops before the user link is written.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("บันทึก TB_contac_group ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If
        ' Any existing link for this group and user is removed first, so the insert below leaves
        ' exactly one link row.
        If Execute_Scalar_Param("select count (*) from TB_contac_group_user where ct_group = @p0 AND ct_username = @p1", txt_group_ad.Text, Frm_main.Lbl_Username.Text) > 0 Then
            Execute_NonQuery_Param("delete from TB_contac_group_user where ct_group = @p0 AND ct_username = @p1", txt_group_ad.Text, Frm_main.Lbl_Username.Text)
        End If

        connect()
        Sql = "insert into TB_contac_group_user (ct_group,ct_username) values(@ct_group,@ct_username)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("ct_group", txt_group_ad.Text)
        cmd.Parameters.AddWithValue("ct_username", Frm_main.Lbl_Username.Text)
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("บันทึก TB_contac_group_user ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        txt_group_ad.Text = ""

        Call Get_Data_To_GridView1()
        msg_ok("บันทึกสำเร็จ", "สำเร็จ")
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' The confirmation covers removing the group row, its contacts and its user links.
        If confirm("ลบรายการ ( " & Group_name & " ) หากมีข้อมูลการติดต่อระบบจะลบข้อมูลนั้นออกด้วย" & vbNewLine & vbNewLine & "คุนต้องการลบ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        If Execute_Scalar_Param("select count (*) from TB_contac_group where ct_group = @p0", Group_name) > 0 Then
            ' Contacts and user links are deleted only when the group row itself was removed.
            ' Otherwise a message names the group.
            If Execute_NonQuery_Param("delete from TB_contac_group where ct_group = @p0", Group_name) > 0 Then
                If Execute_Scalar_Param("select count (*) from TB_contac where ct_group = @p0", Group_name) > 0 Then
                    Execute_NonQuery_Param("delete from TB_contac where ct_group = @p0", Group_name)
                End If
                If Execute_Scalar_Param("select count (*) from TB_contac_group_user where ct_group = @p0", Group_name) > 0 Then
                    Execute_NonQuery_Param("delete from TB_contac_group_user where ct_group = @p0", Group_name)
                End If
                Call Get_Data_To_GridView1()
                msg_ok("ลบรายการสำเร็จ", "สำเร็จ")
            Else
                msg_confirm("ไม้สามารถลบลบรายการ (" & Group_name & ") ได้ !", "แจ้งเตือน")
            End If
        Else
        End If
    End Sub

    Private Sub Prepare_Param_Command(query As String, values() As Object)
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(query, Cn)
        Else
            cmd = New SqlClient.SqlCommand(query, Cn2)
        End If
        cmd.Parameters.Clear()
        For i As Integer = 0 To values.Length - 1
            ' Nothing values are sent as DBNull. Names follow position: the first value becomes
            ' @p0 and the second @p1.
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
    End Sub

    Private Function Execute_Scalar_Param(query As String, ParamArray values() As Object) As Integer
        Prepare_Param_Command(query, values)
        ' CInt turns the COUNT result into the Integer that callers compare with zero.
        Return CInt(cmd.ExecuteScalar())
    End Function

    Private Function Execute_NonQuery_Param(query As String, ParamArray values() As Object) As Integer
        Prepare_Param_Command(query, values)
        Return cmd.ExecuteNonQuery()
    End Function

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        ' The edit dialog opens modally with the old name filled in and the new name field empty.
        With frm_contac_group_Edit
            .txt_group_Old.Text = Group_name
            .txt_group_New.Text = ""
            .ShowDialog()
        End With
    End Sub
End Class
