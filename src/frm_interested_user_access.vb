' Lets a user set, for the theme ID held in lbl_theme_id, which user accounts are team members and
' team leaders. Load fills the division filter, formats the grid and calls Get_Data_To_GridView1,
' which loads users who match the name search and division and joins them to their saved flags for
' that theme. The two check columns are toggled in code so that a leader is always also a member.
' Saving rewrites one row per grid user for the theme, refreshes frm_interested_Theme's grid and
' closes the form.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask.MaskSettings
Imports DevExpress.XtraExport.Helpers
Public Class frm_interested_user_access

    Private Sub frm_interested_user_access_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        '----- Combobox Division ------------- 
        M_cd.Sql = "select Distinct Division from tb_User_Account Order by Division ASC"
        M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboEdit_Division)
        ' The all item is added after the fill, so it comes last, and it is selected as the
        ' default; Get_Data_To_GridView1 treats it as no division filter.
        ComboEdit_Division.Properties.Items.Add("ทั้งหมด")
        ComboEdit_Division.Text = "ทั้งหมด"

        '----- Design DataGridView ------------- 
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 40
            ' Column 2 holds user_id; it is hidden, but the save loop reads it back.
            .Columns(2).Visible = False
        End With

        Get_Data_To_GridView1()

    End Sub
    '----- MouseClick CheckButtom ----
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1
                ' Only column 4 (IsTeam) and column 5 (IsTeamLeader) respond; header clicks have
                ' RowIndex -1 and are ignored.
                If e.RowIndex >= 0 AndAlso (e.ColumnIndex = 4 OrElse e.ColumnIndex = 5) Then
                    ' Convert.ToBoolean turns a Nothing cell into False, so a blank cell toggles
                    ' to True.
                    Dim currentValue As Boolean = Convert.ToBoolean(.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                    Dim newValue As Boolean = Not currentValue
                    .Rows(e.RowIndex).Cells(e.ColumnIndex).Value = newValue

                    ' Leader implies member. Starting from False/False, clicking column 5 sets 5
                    ' and 4 to True; clicking column 4 after that sets both back to False.
                    If e.ColumnIndex = 5 Then
                        'คอลัมน์ 5 ปิดGroup : ถูก 4 ถูก เก็บ 
                        If newValue = True Then
                            .Rows(e.RowIndex).Cells(4).Value = True
                        End If

                    ElseIf e.ColumnIndex = 4 Then
                        'คอลัมน์ 4 ปิดGroup : ถูก / ทับเก่า 5 ไม่ถูก / ละเลย5
                        If newValue = False Then
                            .Rows(e.RowIndex).Cells(5).Value = False
                        End If
                    End If

                    ' Commits the edit so the grid holds the new values before any save.
                    .CommitEdit(DataGridViewDataErrorContexts.Commit)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message)
        End Try
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Text_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub

    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Text_Search.KeyUp
        ' Each key release passes a 1000 ms delay and the reload to M_gn.StartDelayedAction under
        ' a fixed key, instead of querying directly.
        M_gn.StartDelayedAction("frm_interested_user_access_Text_Search", 1000, Sub() Get_Data_To_GridView1())
    End Sub

    Friend Sub Get_Data_To_GridView1()

        ' Quotes are doubled because these values are joined straight into the SQL text.
        Dim search As String = M_gn.CleanTextinput(Text_Search.Text).Replace("'", "''")
        Dim Theme_id As String = lbl_theme_id.Text.Replace("'", "''")

        Dim Qr_Theme_id As String = "ThemeID='" & Theme_id & "'"
        ' For example, the search "an" gives (FirstName LIKE '%an%' OR LastName LIKE '%an%'); an
        ' empty search matches every name.
        Dim Qr_input_name As String = "(FirstName LIKE '%" & search & "%' OR LastName LIKE '%" & search & "%')"

        '----- value Combobox Division-------------
        Dim selectedDivision As String = ""
        ' An empty combo or the all item leaves selectedDivision empty, so no division condition
        ' is added.
        If Not String.IsNullOrEmpty(ComboEdit_Division.Text) AndAlso ComboEdit_Division.Text <> "ทั้งหมด" Then
            selectedDivision = "AND Division ='" & ComboEdit_Division.Text.Replace("'", "''") & "'"
        End If

        ' {0} filters the saved flags to this theme; {1} and {2} filter the users. Through the
        ' LEFT JOIN, users with no saved row for the theme get 0 for both flags.
        M_cd.Sql = String.Format(
            "WITH UserName AS ( 
            SELECT 
                user_id,
                username,
                Division,
                FirstName,
                LastName
            FROM tb_User_Account
	        WHERE {1} {2}
        ),
        Permiss_access AS (
            SELECT 
                user_id,
				IsTeam,
				IsTeamLeader
            FROM TB_Home_Interested_User_Theme
            WHERE {0}
            GROUP BY user_id,IsTeam,IsTeamLeader
        )
        SELECT 
            us.user_id,
            us.Division,
            us.FirstName,
            us.LastName,
            CASE 
                WHEN pa.user_id IS NOT NULL AND pa.IsTeam=1 THEN 1 --อยู่ในทีม
                ELSE 0 
            END AS IsTeam,
			CASE 
                WHEN pa.user_id IS NOT NULL AND pa.IsTeamLeader=1 THEN 1 --หัวหน้าทีม
                ELSE 0 
            END AS IsTeamLeader
        FROM UserName us 
        LEFT JOIN Permiss_access pa ON us.user_id = pa.user_id
        ORDER BY us.Division,us.FirstName;", Qr_Theme_id, Qr_input_name, selectedDivision)

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        With DataGridView1
            ' The grid is cleared and rebuilt, so any unsaved ticks are lost on every reload.
            .Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                ' This is a 1-based row number, not a database value.
                .Rows(i).Cells(0).Value = i + 1 ' AutoNumber เลขลำดับ
                .Rows(i).Cells(1).Value = dt.Rows(i)("Division").ToString
                .Rows(i).Cells(2).Value = dt.Rows(i)("user_id").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i)("FirstName").ToString & " " & dt.Rows(i)("LastName").ToString
                ' The CASE expressions return 0 or 1, which CBool turns into unchecked or checked.
                .Rows(i).Cells(4).Value = CBool(dt.Rows(i)("IsTeam"))
                .Rows(i).Cells(5).Value = CBool(dt.Rows(i)("IsTeamLeader"))
            Next
        End With
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ComboEdit_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEdit_Division.SelectedIndexChanged
        ' The reload runs only when Focus returns True, that is, when the combo could take focus.
        If ComboEdit_Division.Focus Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub frm_em_category_access_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clearing the ID means a later save without a newly set ID stops at the empty check in
        ' Btn_ad_name_access_Click.
        lbl_theme_id.Text = ""
    End Sub

    Private Sub Btn_ad_name_access_Click(sender As Object, e As EventArgs) Handles Btn_ad_name_access.Click
        If String.IsNullOrEmpty(lbl_theme_id.Text) Then
            M_cd.msg_confirm("ไม่พบข้อมูลเลข themeid !", "แจ้งเตือน")
            Exit Sub
        End If

        If M_cd.confirm("คุณต้องการบันทึกการเข้าถึง (" & Lbl_Title.Text & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim count As Integer = 0
        Dim themeid As String = lbl_theme_id.Text

        ' Every grid row is rewritten, not only changed ones; users hidden by the current filter
        ' keep their stored flags.
        For I As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim user_id As String = DataGridView1.Rows(I).Cells(2).Value
            Dim chCol4 As Object = DataGridView1.Rows(I).Cells(4).Value
            Dim chCol5 As Object = DataGridView1.Rows(I).Cells(5).Value

            Dim isTeam As Boolean = If(chCol4 IsNot DBNull.Value, CBool(chCol4), False)
            Dim isTeamLeader As Boolean = If(chCol5 IsNot DBNull.Value, CBool(chCol5), False)

            'ลบ
            M_cd.Sql = "delete from TB_Home_Interested_User_Theme where ThemeID='" & Replace(themeid, "'", "''") & "' AND user_id='" & Replace(user_id, "'", "''") & "'"
            ' Deleting first lets the insert below replace any earlier flags for this user and
            ' theme.
            M_cd.cmd_excuteNonquery()
            ''บันทึก
            M_cd.connect()
            M_cd.Sql = "insert into TB_Home_Interested_User_Theme (user_id,ThemeID,IsTeam,IsTeamLeader) values(@user_id,@ThemeID,@IsTeam,@IsTeamLeader)"

            ' An empty setting selects Cn; any other value selects Cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@user_id", user_id)
            M_cd.cmd.Parameters.AddWithValue("@ThemeID", themeid)
            M_cd.cmd.Parameters.AddWithValue("@IsTeam", isTeam)
            M_cd.cmd.Parameters.AddWithValue("@IsTeamLeader", isTeamLeader)

            ' If an insert affects no rows, the loop stops with a message, and rows already
            ' processed stay saved.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                count = 0
                M_cd.msg_confirm("การตั้งค่าผิดพลาด !", "แจ้งเตือน")
                Exit Sub
            End If
            count += 1
        Next

        ' count stays 0 only when the grid had no rows, which shows the second message.
        If count > 0 Then
            M_cd.msg_ok("บันทึกการเข้าถึง (" & Lbl_Title.Text & ") สำเร็จ", "สำเร็จ")
        Else
            M_cd.msg_ok("ปิดการเข้าถึง (" & Lbl_Title.Text & ") สำเร็จ", "สำเร็จ")
        End If
        ' Refreshes the theme list form's grid before this form closes.
        frm_interested_Theme.Get_Data_To_GridView1()
        Me.Close()
    End Sub

End Class
