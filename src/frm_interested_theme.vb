' Shows tracking themes in a grid and lets the user add, rename, delete or set access for a theme.
' Each grid row is one theme, with the names of its team users joined into one column. Clicking a
' cell stores that row's theme id and name in two form fields. If the clicked column is headed
' "...", a context menu also opens, and its items read those fields. Each successful insert or
' delete reloads the grid through Get_Data_To_GridView1.
Imports System.ComponentModel

Public Class frm_interested_Theme

    ''' <summary>
    ''' Only CellClick sets these fields, so they stay Nothing until a cell is clicked. The delete
    ''' paths pass If(themeid_select, "") to cover that case.
    ''' </summary>
    Dim themeid_select, themeName_select As String
    Private Sub frm_interested_Theme_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 50
            ' Column layout that the loader relies on: 1 holds the hidden ThemeID, 2 the 1-based
            ' row number, 3 the theme name and 4 the joined user names.
            .Columns(1).Visible = False
            .Columns(2).Width = 50
            .Columns(3).Width = 120
        End With
        Me.txt_theme_ad.Text = ""
        Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With Me.DataGridView1
                ' The LEFT JOINs keep themes that have no users. The IsTeam=1 condition sits in
                ' the join, so non-team links add NULL names, and STRING_AGG skips NULLs. For
                ' example, team users "A B" and "C D" give "A B , C D".
                Sql = $"SELECT  
                    tm.ThemeID,
                    tm.ThemeName,
                     STRING_AGG((us.FirstName+' '+us.LastName), ' , ') AS FullName
                FROM tb_Home_Interested_Tracking_Theme tm
                LEFT JOIN TB_Home_Interested_User_Theme tm_ac ON tm.ThemeID = tm_ac.ThemeID
                LEFT JOIN tb_User_Account us ON tm_ac.user_id = us.user_id AND tm_ac.IsTeam=1
                GROUP BY tm.ThemeID, tm.ThemeName
                ORDER BY tm.ThemeName;"
                Dim Tb As DataTable = cmd_excuteTeDataTable()
                ' The grid is cleared first, so each new row's index equals the table index i.
                .Rows.Clear()
                If Tb.Rows.Count > 0 Then
                    For i As Integer = 0 To Tb.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = Tb.Rows(i)("ThemeID").ToString()
                        .Rows(i).Cells(2).Value = (i + 1)
                        .Rows(i).Cells(3).Value = Tb.Rows(i)("ThemeName").ToString()
                        ' A theme with no team users gets a NULL FullName, and DBNull.ToString
                        ' turns it into an empty cell.
                        .Rows(i).Cells(4).Value = Tb.Rows(i)("FullName").ToString()
                    Next
                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message(), "แจ้งเตือน")
        End Try
        ' The cursor is reset after the Try block, so it also runs when loading fails.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim Total_row = .Rows.Count()

                ' The selection is stored on every cell click, not only on "..." clicks. The menu
                ' actions therefore act on the row clicked last.
                themeid_select = .Rows(e.RowIndex).Cells(1).Value
                themeName_select = .Rows(e.RowIndex).Cells(3).Value
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim p As New Point(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
                    ContextMenuStrip1.Show(p)
                End If

            End With
        End If
    End Sub
    Private Sub Btn_Save_ad_Click(sender As Object, e As EventArgs) Handles Btn_Save_ad.Click
        ' The length is checked on the raw text before CleanTextinput runs. For example, "abc" is
        ' rejected and "abcd" passes.
        If Me.txt_theme_ad.Text.Length < 4 Then
            msg_confirm("กรุณาระบุชื่อธีมติดตาม !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim theme_name As String = CleanTextinput(Me.txt_theme_ad.Text)
        connect()
        Sql = "select count (*) from tb_Home_Interested_Tracking_Theme where ThemeName = @ThemeName"
        ' This setting chooses between the Cn and Cn2 connections, and every query in this form
        ' repeats the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.AddWithValue("@ThemeName", theme_name)
        ' The duplicate check is an exact match on the cleaned name. It runs before the
        ' confirmation, so a duplicate never prompts.
        If cmd.ExecuteScalar() > 0 Then
            msg_confirm("ชื่อธีมติดตามนี้มีอยู่แล้ว !", "แจ้งเตือน")
            Return
        End If
        If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        connect()
        Sql = $"insert into tb_Home_Interested_Tracking_Theme (ThemeName) values(@ThemeName)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@ThemeName", theme_name)

        'เขียนผลลัพธ์
        Dim execute_data As Integer = cmd.ExecuteNonQuery()
        ' Zero affected rows counts as a failure. On success the textbox is cleared and the grid
        ' reloaded before the message appears.
        If execute_data = 0 Then
            msg_confirm("บันทึก tb_Home_Interested_Tracking_Theme ไม่สำเร็จ", "แจ้งเตือน")
        Else
            Me.txt_theme_ad.Text = ""
            Get_Data_To_GridView1()
            msg_ok("บันทึกสำเร็จ", "สำเร็จ")
        End If


    End Sub

    ''' <summary>
    ''' This passes the stored id and name to the access dialog. The grid is not reloaded when the
    ''' dialog closes.
    ''' </summary>
    Private Sub btn_user_access_Click(sender As Object, e As EventArgs) Handles btn_user_access.Click
        With frm_interested_user_access
            .lbl_theme_id.Text = themeid_select
            .txt_theme_name.Text = themeName_select
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        With frm_interested_edit_name
            ' This form's grid is not reloaded after the rename dialog closes either, so a new
            ' name appears only after the next reload.
            .lbl_theme_id.Text = themeid_select
            .txt_Name_Old.Text = themeName_select
            .txt_Name_New.Text = ""
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        If confirm($"ลบรายการ ( {themeName_select} )
คุนต้องการลบ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        connect()
        ' The delete matches on ThemeID only.
        Sql = "DELETE FROM tb_Home_Interested_Tracking_Theme where ThemeID = @ThemeID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.AddWithValue("@ThemeID", If(themeid_select, ""))
        If cmd.ExecuteNonQuery() > 0 Then
            Get_Data_To_GridView1()
            msg_ok("ลบรายการสำเร็จ", "สำเร็จ")
        Else
            msg_confirm($"ไม่สามารถลบรายการ ({themeName_select}) ได้ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Each time the menu opens, both items are reset to disabled with their restricted labels.
        ' They are enabled again only if the permission checks below pass.
        btn_Edit.Enabled = False
        btn_delete.Enabled = False
        btn_Edit.Text = "2. แก้ไขชื่อ(จำกัดสิทธิ์)"
        btn_delete.Text = "3. ลบออก(จำกัดสิทธิ์)"
        If HasPermission("chk_64") = True Then
            'เข้าถึง
            btn_Edit.Enabled = True
            btn_Edit.Text = "2. แก้ไขชื่อ"
        End If

        If HasPermission("chk_65") = True Then
            'เข้าถึง
            connect()
            ' Delete stays disabled while any TB_Home_Interested row references the selected
            ' theme, so themes in use cannot be removed from this menu.
            Sql = "select count (*) from TB_Home_Interested where ThemeID=@ThemeID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@ThemeID", If(themeid_select, ""))
            If cmd.ExecuteScalar() > 0 Then
                btn_delete.Text = "3. ลบออก(ไม่สามารถลบได้ เนื่องจากมีการนำไปใช้งานติดตามแล้ว !)"
            Else
                btn_delete.Enabled = True
                btn_delete.Text = "3. ลบออก"
            End If
        End If
    End Sub

End Class
