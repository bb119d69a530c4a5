' Lists user accounts, optionally narrowed by division and by a name search, and shows whether
' each has can_view_all access to the category id held in lbl_category_id. Load, division change,
' reset and delayed typing all rebuild the grid through Get_Data_To_GridView1. Saving writes one
' access row per grid row back to TB_Emproyee_Category_access, refreshes the grid on
' frm_em_category and closes this form.
Imports DevExpress.XtraEditors
Public Class frm_em_category_access
    Private Sub frm_em_category_access_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        M_cd.Sql = "select Distinct Division from tb_User_Account Order by Division ASC"
        M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboEdit_Division)
        With ComboEdit_Division
            ' The "all" entry goes after the loaded divisions and is selected by default, so the
            ' first load applies no division filter.
            .Properties.Items.Add("ทั้งหมด")
            .Text = "ทั้งหมด"
        End With

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Column layout used by both loading and saving: 0 row number, 1 division, 2 user_id
            ' (hidden), 3 full name, 4 access checkbox.
            .Columns(0).Width = 40
            .Columns(2).Visible = False
        End With

        Get_Data_To_GridView1()
    End Sub


    Private Sub frm_em_category_access_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing the id here means a later opening shows no category unless the id is set again
        ' before the form is used.
        lbl_category_id.Text = ""
    End Sub

    Private Sub ComboEdit_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEdit_Division.SelectedIndexChanged
        ' Focus returns whether the combo could take focus, and the grid reloads only when it
        ' does.
        If ComboEdit_Division.Focus Then Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Text_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub

    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Text_Search.KeyUp
        ' Each key release hands the reload to M_gn.StartDelayedAction under a name specific to
        ' this form's search box, with a 1000 ms delay.
        M_gn.StartDelayedAction("frm_em_category_access_Text_Search", 1000, Sub()
                                                                                Get_Data_To_GridView1()
                                                                            End Sub)
    End Sub

    Friend Sub Get_Data_To_GridView1()

        Dim txtFindName = M_gn.CleanTextinput(Text_Search.Text).Replace("'", "''")
        Dim idcate = lbl_category_id.Text.Replace("'", "''")
        ' findCate fills {0} in the access query, while findName and findDivision fill {1} and {2}
        ' in the user query; findDivision starts with AND so it extends the name condition, e.g.
        ' Division "HR" gives "(FirstName LIKE '%a%' OR LastName LIKE '%a%') AND Division ='HR'".
        ' An empty search yields LIKE '%%', which matches every non-null name.
        Dim findCate = $"category_id='{idcate}'"
        Dim findName = $"(FirstName LIKE '%{txtFindName}%' OR LastName LIKE '%{txtFindName}%')"
        Dim findDivision = ""
        If Not String.IsNullOrEmpty(ComboEdit_Division.Text) AndAlso ComboEdit_Division.Text <> "ทั้งหมด" Then
            findDivision = $"AND Division ='{ComboEdit_Division.Text.Replace("'", "''")}'"
        End If
        ' The LEFT JOIN keeps every matching user; AllowAccessCategory is 1 only when an access
        ' row exists for this category with can_view_all = 1, otherwise 0.
        M_cd.Sql = String.Format("WITH UserName AS ( 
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
				can_view_all
            FROM TB_Emproyee_Category_access
            WHERE {0}
            GROUP BY user_id,can_view_all
        )
        SELECT 
            us.user_id,
            us.Division,
            us.FirstName,
            us.LastName,
            CASE 
                WHEN pa.user_id IS NOT NULL AND pa.can_view_all=1 THEN 1 -- มีสิทธิ์
                ELSE 0 -- ไม่มีสิทธิ์
            END AS AllowAccessCategory
        FROM UserName us 
        LEFT JOIN Permiss_access pa ON us.user_id = pa.user_id
        ORDER BY us.Division,us.FirstName;", findCate, findName, findDivision)

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        With DataGridView1
            ' Rows are cleared and rebuilt, so the row numbers in column 0 restart at 1 after
            ' every filter change.
            .Rows.Clear()
            For i = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i).Item("Division").ToString
                .Rows(i).Cells(2).Value = dt.Rows(i).Item("user_id").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i).Item("FirstName").ToString & " " & dt.Rows(i).Item("LastName").ToString
                .Rows(i).Cells(4).Value = CBool(dt.Rows(i).Item("AllowAccessCategory"))
            Next
        End With
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Btn_ad_name_access_Click(sender As Object, e As EventArgs) Handles Btn_ad_name_access.Click
        If String.IsNullOrEmpty(lbl_category_id.Text) Then
            M_cd.msg_confirm("ไม่พบข้อมูลเลข categoryid !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim ck_quest = M_cd.confirm("คุณต้องการบันทึกการเข้าถึง (" & Lbl_Title.Text & ") ใช่หรือไม่ ?", "ยืนยัน")
        If ck_quest = vbNo Then Exit Sub

        Dim i As Integer = 0

        Dim categoryid = lbl_category_id.Text

        With DataGridView1
            ' Every visible row is written, checked or not, so an unchecked user ends up with a
            ' can_view_all 0 row rather than no row.
            For row = 0 To .Rows.Count - 1

                Dim userId As String = .Rows(row).Cells(2).Value

                Dim canViewAll As Boolean = False
                If Not IsDBNull(.Rows(row).Cells(4).Value) Then canViewAll = Convert.ToBoolean(.Rows(row).Cells(4).Value)

                Dim status_access As Boolean = If(canViewAll = True, 1, 0)

                ' The existing row for this category and user is deleted first, so the insert
                ' below leaves one row per pair.
                M_cd.Sql = "delete from TB_Emproyee_Category_access where category_id='" & categoryid.Replace("'", "''") & "' AND user_id='" & If(userId, "").Replace("'", "''") & "'"
                M_cd.cmd_excuteNonquery()

                M_cd.connect()
                M_cd.Sql = "insert into TB_Emproyee_Category_access (user_id,category_id,can_view_all) values(@user_id,@category_id,@can_view_all)"
                ' An empty Swicht_ConnectionString_Control setting sends the insert over Cn; any
                ' other value uses Cn2.
                Select Case My.Settings.Swicht_ConnectionString_Control
                    Case Is = ""
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Case Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End Select
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@user_id", userId)
                M_cd.cmd.Parameters.AddWithValue("@category_id", categoryid)
                M_cd.cmd.Parameters.AddWithValue("@can_view_all", status_access)

                ' The first insert that affects no rows stops the loop; rows already saved before
                ' it stay saved.
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    i = 0
                    M_cd.msg_confirm("การตั้งค่าผิดพลาด !", "แจ้งเตือน")
                    Exit Sub
                Else
                    i += 1
                End If
            Next
        End With
        ' i stays 0 only when the grid had no rows, which picks the second message.
        If i > 0 Then
            M_cd.msg_ok("บันทึกการเข้าถึง (" & Lbl_Title.Text & ") สำเร็จ", "สำเร็จ")
        Else
            M_cd.msg_ok("ปิดการเข้าถึง (" & Lbl_Title.Text & ") สำเร็จ", "สำเร็จ")
        End If
        frm_em_category.Get_Data_To_GridView1()
        Me.Close()
    End Sub

End Class
