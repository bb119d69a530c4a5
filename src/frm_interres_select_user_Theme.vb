''' <summary>
''' Lets the user pick a staff member and then one of that person's themes, and passes the chosen
''' user id, theme id and full name back to another form. Loading sets up both grids and calls
''' Reset, which sets a default division, clears the search box and fills the first grid with users
''' who have theme assignments. The division combo and the search box refill that grid. Clicking a
''' user stores their id in useridSelect and lists their team themes in the second grid. Pressing
''' the select button there writes the result into the form that matches this form's caption, then
''' closes.
''' </summary>
Public Class frm_interres_select_user_Theme
    Dim useridSelect As String
    Dim themeidSelect As String
    Private Sub frm_interres_select_user_transferNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Column layout used by Get_Data_To_GridView1: 0 holds the row number, 1 the division,
            ' 2 the hidden user id read on row click, and 3 the full name.
            .Columns(0).Width = 40  'ลำดับ
            .Columns(1).Width = 80 'ฝ่าย/แผนก
            .Columns(2).Visible = False 'user_id
        End With
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 40  'ลำดับ
            ' Column 1 holds the hidden ThemeID, which DataGridView2_CellContentClick reads.
            .Columns(1).Visible = False 'ThemeID
        End With
        Reset()
    End Sub
    Private Sub ComboEdit_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEdit_Division.SelectedIndexChanged
        ' Only reacts to a change the user makes in the combo, so setting the text inside Reset
        ' does not run the query a second time before Reset runs it itself.
        If ComboEdit_Division.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Reset()
    End Sub
    Private Sub Reset()
        ComboEdit_Division.Text = "ฝ่ายขาย"
        Text_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub
    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Text_Search.KeyUp
        ' Each key press hands the refresh to M_gn.StartDelayedAction with the form name and 1000,
        ' instead of running the query at once.
        M_gn.StartDelayedAction(Me.Name, 1000, Sub()
                                                    Get_Data_To_GridView1()
                                                End Sub)
    End Sub
    Friend Sub Get_Data_To_GridView1()
        ' Any themes listed for a previously selected user are cleared, because the user list is
        ' about to change.
        DataGridView2.Rows.Clear()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim SearchString As String = M_gn.CleanTextinput(Text_Search.Text)
            ' Doubling single quotes keeps a typed name inside the SQL string literal; for example
            ' O'Neil becomes O''Neil. A Nothing result from CleanTextinput becomes an empty
            ' pattern, so LIKE '%%' matches every name.
            SearchString = If(SearchString, "").Replace("'", "''")
            Dim Searchsql As String = String.Format("(us.FirstName LIKE '%{0}%' OR us.LastName LIKE '%{0}%')", SearchString)
            Dim Division As String = ""
            ' A blank division or the all-divisions entry adds no division condition. Any other
            ' value restricts the rows to that exact division.
            If String.IsNullOrEmpty(ComboEdit_Division.Text) = False AndAlso ComboEdit_Division.Text <> "ทั้งหมด" Then
                Division = "AND us.Division ='" & ComboEdit_Division.Text.Replace("'", "''") & "'"
            End If

            ' The joins keep only users with at least one theme row. GROUP BY then turns a user
            ' who has three themes into a single row.
            M_cd.Sql = String.Format("SELECT 
                us.Division,
                tmu.user_id,
                (us.FirstName+' '+us.LastName) AS FullName
                FROM tb_Home_Interested_Tracking_Theme tm
                INNER JOIN TB_Home_Interested_User_Theme tmu ON tm.ThemeID=tmu.ThemeID
                INNER JOIN tb_User_Account us ON tmu.user_id=us.user_id
                    WHERE {0} {1} 
            	GROUP BY us.FirstName,us.LastName,tmu.user_id,us.Division
                ORDER BY us.FirstName ASC", Searchsql, Division)

            Dim dt As DataTable
            dt = M_cd.cmd_excuteTeDataTable()
            With DataGridView1.Rows
                .Clear()
                ' The grid is cleared first, so the row added on pass i is Item(i), and its number
                ' is i + 1.
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Add()
                    .Item(i).Height = 25
                    .Item(i).Cells(0).Value = i + 1
                    .Item(i).Cells(1).Value = dt.Rows(i).Item("Division").ToString
                    .Item(i).Cells(2).Value = dt.Rows(i).Item("user_id").ToString
                    .Item(i).Cells(3).Value = dt.Rows(i).Item("FullName").ToString
                Next
            End With
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            M_cd.msg_confirm("รายการผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' The theme grid is emptied before the checks below, so a click on the header row also
        ' leaves it empty.
        DataGridView2.Rows.Clear()
        Try
            If e.RowIndex < 0 Then Exit Sub
            useridSelect = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            If String.IsNullOrEmpty(useridSelect) = False Then
                M_cd.Sql = String.Format("SELECT tmu.user_id,(us.FirstName+' '+us.LastName) AS FullName,tmu.ThemeID,tm.ThemeName
                FROM tb_Home_Interested_Tracking_Theme tm
                INNER JOIN TB_Home_Interested_User_Theme tmu ON tm.ThemeID=tmu.ThemeID
                INNER JOIN tb_User_Account us ON tmu.user_id=us.user_id
                    WHERE tmu.user_id ='" & useridSelect.Replace("'", "''") & "' AND tmu.IsTeam=1
                ORDER BY ThemeName ASC")
                Dim dt As DataTable
                dt = M_cd.cmd_excuteTeDataTable()
                With DataGridView2.Rows
                    .Clear()
                    ' FullName is the same on every row because all rows belong to one user, so
                    ' row 0 supplies the label.
                    If dt.Rows.Count > 0 Then
                        txt_em_Name.Text = dt.Rows(0).Item("FullName").ToString
                        txt_em_Name.ForeColor = Color.Blue
                        For i As Integer = 0 To dt.Rows.Count - 1
                            .Add()
                            .Item(i).Height = 25
                            .Item(i).Cells(0).Value = i + 1
                            .Item(i).Cells(1).Value = dt.Rows(i).Item("ThemeID").ToString
                            .Item(i).Cells(2).Value = dt.Rows(i).Item("ThemeName").ToString
                        Next
                    Else
                        txt_em_Name.Text = "**พนง.ชื่อนี้ยังไม่ได้เข้าร่วมทีม**"
                        txt_em_Name.ForeColor = Color.Red
                    End If
                End With
            End If
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        Try
            With DataGridView2
                ' Only a click in the column headed with the select caption, on a data row, picks
                ' a theme. Clicks in other cells do nothing.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" AndAlso e.RowIndex >= 0 Then
                    themeidSelect = DataGridView2.Rows(e.RowIndex).Cells(1).Value
                    M_cd.Sql = String.Format("SELECT 
                    tmu.user_id,(us.FirstName+' '+us.LastName) AS FullName,
                    tmu.ThemeID,tm.ThemeName
                    FROM tb_Home_Interested_Tracking_Theme tm
                    INNER JOIN TB_Home_Interested_User_Theme tmu ON tm.ThemeID=tmu.ThemeID
                    INNER JOIN tb_User_Account us ON tmu.user_id=us.user_id
                        WHERE tmu.user_id ='" & useridSelect.Replace("'", "''") & "' AND tmu.ThemeID ='" & themeidSelect.Replace("'", "''") & "'
                    ORDER BY ThemeName ASC")
                    Dim dt As DataTable
                    dt = M_cd.cmd_excuteTeDataTable()

                    ' The caller is identified by this form's caption, which it must set before
                    ' showing the form. With any other caption, no form is filled but the form
                    ' still closes.
                    If Text = "เลือกรายชื่อพนักงาน-ขายเพื่อรับโอนผู้ติดตาม" Then
                        With frm_interested_Transfer_EM
                            ' Takes the first row of the result; the query matches on both the
                            ' user id and the theme id.
                            .Lbl_user_id_new.Text = dt.Rows(0).Item("user_id").ToString
                            .lbl_Theme_id_New.Text = dt.Rows(0).Item("ThemeID").ToString
                            .Txt_user_name_New.Text = dt.Rows(0).Item("FullName").ToString
                        End With
                    ElseIf Text = "เลือกรายชื่อพนักงาน-ขายสร้างผู้สนใจบ้าน" Then
                        With frm_interested_in_Home_ad
                            .Lbl_user_id.Text = dt.Rows(0).Item("user_id").ToString
                            .lbl_Theme_id.Text = dt.Rows(0).Item("ThemeID").ToString
                            .Txt_user_name.Text = dt.Rows(0).Item("FullName").ToString
                        End With
                    End If
                    Me.Close()
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
