' A Windows Forms screen that lists employee categories together with the users granted view-all
' access to each, and lets the user add, rename, delete or assign access to a category. Loading
' sets up the grid and calls Get_Data_To_GridView1, which rebuilds every row from one grouped
' query. Clicking a cell stores that row's id and name in two shared fields, and clicking the
' "..." column opens the context menu. The menu's Opening handler decides which actions are
' allowed, and the menu buttons then act on the stored id and name, either through SQL here or by
' handing them to another dialog.
Imports DevExpress.XtraEditors

Public Class frm_em_category
    Private Sub frm_Emproyee_category_access_biil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column indexes are fixed: 1 holds the hidden category_id, 2 the running number, 3
            ' the name and 4 the user names. Get_Data_To_GridView1 and the CellClick handler rely
            ' on the same indexes.
            .Columns(0).Width = 50
            .Columns(1).Visible = False
            .Columns(2).Width = 50
        End With

        txt_group_ad.Text = ""
        Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' The LEFT JOINs keep categories that have no access rows. The can_view_all=1 test
                ' sits in the ON clause, so such categories still appear with a NULL FullName. For
                ' example, two qualifying users give "Ann Lee , Bob Kim".
                Sql = String.Format("SELECT  
                    cat.category_id,
                    cat.category_name,
                    STRING_AGG((us.FirstName+' '+us.LastName), ' , ') AS FullName
                FROM TB_Emproyee_Category cat
                LEFT JOIN TB_Emproyee_Category_access cat_ac ON cat.category_id = cat_ac.category_id
                LEFT JOIN tb_User_Account us ON cat_ac.user_id = us.user_id AND cat_ac.can_view_all=1
                GROUP BY cat.category_id, cat.category_name
                ORDER BY cat.category_name;")

                ' The query reaches cmd_excuteTeDataTable through the shared Sql variable that was
                ' set just above, since the call takes no arguments.
                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' Clearing first stops repeated reloads after an insert or delete from appending
                ' duplicate rows.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For r As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        ' Index r is the row just added, because the grid was emptied and rows are
                        ' added in order.
                        .Rows(r).Height = 28
                        .Rows(r).Cells(1).Value = dt.Rows(r)("category_id").ToString
                        ' This is the 1-based display position, not the id: the third category
                        ' alphabetically shows 3.
                        .Rows(r).Cells(2).Value = r + 1
                        .Rows(r).Cells(3).Value = dt.Rows(r)("category_name").ToString
                        .Rows(r).Cells(4).Value = dt.Rows(r)("FullName").ToString
                    Next
                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is reset after the Try block, so it is restored even when the query fails.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' These fields are shared by CellClick and the menu handlers. They stay Nothing until a row is
    ''' clicked and keep their last values across reloads.
    ''' </summary>
    Dim categoryid_select As String
    Dim categoryName_select As String
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the header row or the row-header column report -1 and are ignored.
        If (e.RowIndex < 0) Then
            Exit Sub
        End If

        If (e.ColumnIndex < 0) Then
            Exit Sub
        End If

        With DataGridView1
            Dim index As Integer = .Rows.Count
            categoryid_select = .Rows(e.RowIndex).Cells(1).Value
            categoryName_select = .Rows(e.RowIndex).Cells(3).Value
            ' Any valid click updates the stored selection, but only the column headed "..." opens
            ' the menu, shown at the mouse's screen position.
            If (.Columns(e.ColumnIndex).HeaderText = "...") Then
                Dim p As Point = New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(p)
            End If
        End With
    End Sub

    Private Sub Btn_Save_ad_Click(sender As Object, e As EventArgs) Handles Btn_Save_ad.Click
        ' Names shorter than 4 characters are rejected, measured before CleanTextinput runs.
        If txt_group_ad.Text.Length < 4 Then
            msg_confirm("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The cleaned name is used for both the duplicate check and the insert, so the two steps
        ' compare the same value.
        Dim category_name As String = CleanTextinput(txt_group_ad.Text)
        connect()
        Sql = "select count (*) from TB_Emproyee_Category where category_name = @category_name"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("category_name", category_name)
        ' ExecuteScalar returns an Object, so this comparison with 0 relies on late binding.
        If cmd.ExecuteScalar() > 0 Then
            msg_confirm("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Confirmation comes after the duplicate check, so the user is never asked to confirm a
        ' name that would be refused.
        If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        connect()

        Sql = "insert into TB_Emproyee_Category (category_name) values(@category_name)"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("category_name", category_name)

        ' Zero affected rows counts as failure; the input box is cleared and the grid reloaded
        ' only on success.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึก TB_Emproyee_Category ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else
            txt_group_ad.Text = ""
            Get_Data_To_GridView1()
            msg_ok("บันทึกสำเร็จ", "สำเร็จ")
        End If

    End Sub

    Private Sub btn_user_access_Click(sender As Object, e As EventArgs) Handles btn_user_access.Click
        With frm_em_category_access
            ' The default form instance receives the stored id and name as text before it is shown
            ' modally.
            .lbl_category_id.Text = categoryid_select
            .txt_category_name.Text = categoryName_select
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        With frm_em_category_access_Edit
            .lbl_category_id.Text = categoryid_select
            .txt_group_Old.Text = categoryName_select
            ' The new-name box is emptied on each opening because the default instance keeps its
            ' previous text.
            .txt_group_New.Text = ""
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        If confirm("ลบรายการ ( " & categoryName_select & " )
คุนต้องการลบ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        connect()
        Sql = "DELETE FROM TB_Emproyee_Category where category_id = @category_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("category_id", categoryid_select)
        ' If no row matches the stored id, zero rows are affected and the failure message is shown
        ' instead of reloading.
        If cmd.ExecuteNonQuery() > 0 Then
            Get_Data_To_GridView1()
            msg_ok("ลบรายการสำเร็จ", "สำเร็จ")
        Else
            msg_confirm("ไม่สามารถลบรายการ (" & categoryName_select & ") ได้ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items are reset to disabled with restricted labels on every opening, so permissions
        ' and usage are re-evaluated for the currently selected row.
        btn_Edit.Enabled = False
        btn_delete.Enabled = False

        btn_Edit.Text = "2. แก้ไขชื่อ(จำกัดสิทธิ์)"
        btn_delete.Text = "3. ลบออก(จำกัดสิทธิ์)"

        If HasPermission("chk_64") = True Then '64 แก้ไขชื่อ กลู่ม/หมวดหมู่/ตำแหน่ง/ฝ่าย พนง.
            btn_Edit.Enabled = True
            btn_Edit.Text = "2. แก้ไขชื่อ"
        End If

        ' Delete needs permission chk_65 and no employee using the category. For example, 3
        ' employees in it leave the item disabled with the in-use label.
        If HasPermission("chk_65") = True Then '65 ลบ กลู่ม/หมวดหมู่/ตำแหน่ง/ฝ่าย พนง.
            connect()
            Sql = "select count (*) from TB_Emproyee where category_id = @category_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("category_id", categoryid_select)
            If cmd.ExecuteScalar() > 0 Then
                btn_delete.Text = "3. ลบออก(ไม่สามารถลบได้ เนื่องจากมีการนำไปใช้กับ พนง.แล้ว !)"
            Else
                btn_delete.Enabled = True
                btn_delete.Text = "3. ลบออก"
            End If
        End If
    End Sub

End Class
