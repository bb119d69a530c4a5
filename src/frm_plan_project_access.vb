' Lets a user grant or revoke one project's access for each user account. On load the division
' combo is filled and Get_Data_To_GridView1 builds the grid. That grid lists accounts matching the
' name search and division filter, and it ticks column 4 when an account already has a
' tb_User_Project row for the project id held in lbl_project_id. Saving walks every grid row,
' deletes that account's stored row for the project, and reinserts it only when the row is ticked,
' so the grid's ticks replace what was stored.
Imports Telerik.Reporting.Processing
Imports DevExpress.XtraEditors.TextEdit
Imports System.Runtime.CompilerServices

Public Class frm_plan_project_access
    Private Sub frm_plan_project_access_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        ' The distinct divisions fill the combo, and the extra item added after them is the
        ' sentinel that Get_Data_To_GridView1 treats as no filter; selecting it first makes the
        ' first load show every division.
        M_cd.Sql = "select Distinct Division from tb_User_Account Order by Division ASC"
        Call M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboEdit_Division)
        ComboEdit_Division.Properties.Items.Add("ทั้งหมด")
        ComboEdit_Division.Text = "ทั้งหมด"

        '======================Datagrid Project================================
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Column 0 holds the 1-based row counter written by Get_Data_To_GridView1.
            .Columns(0).Width = 40
        End With
        '========================================================================

        Get_Data_To_GridView1()


    End Sub
    Private Sub frm_plan_project_access_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Clearing the id on close keeps a later open of the form from reusing the previous
        ' project.
        lbl_project_id.Text = ""
    End Sub
    Private Sub ComboEdit_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEdit_Division.SelectedIndexChanged
        ' Focus tries to move focus and returns whether it worked, so a reload happens only when
        ' the combo can take focus.
        If ComboEdit_Division.Focus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click

        Text_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub
    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Text_Search.KeyUp

        ' Each key press hands M_gn a 1000 ms delayed reload keyed on this form's name, so the
        ' query is not run directly from the key event.
        M_gn.StartDelayedAction(Me.Name, 1000, Sub() Get_Data_To_GridView1())

    End Sub
    Friend Sub Get_Data_To_GridView1()
        ' Single quotes are doubled because these values are pasted into SQL string literals
        ' below.
        Dim serach_acc As String = M_gn.CleanTextinput(Text_Search.Text).Replace("'", "''")
        Dim pj_id As String = lbl_project_id.Text.Replace("'", "''")

        Dim pj_whereClause As String = "PJ_ID = '" & pj_id & "'"
        Dim acc_whereClause As String = "(FirstName LIKE '%" & serach_acc & "%' OR LastName LIKE '%" & serach_acc & "%')"
        Dim division_whereClause As String = ""
        ' Empty text or the sentinel item leaves out the division condition, so accounts from
        ' every division match.
        If Not String.IsNullOrEmpty(ComboEdit_Division.Text) AndAlso ComboEdit_Division.Text <> "ทั้งหมด" Then
            division_whereClause = "AND Division ='" & ComboEdit_Division.Text.Replace("'", "''") & "'"
        End If

        ' Accounts are filtered first, then left-joined to this project's grouped permission rows,
        ' so PJ_ID is NULL for accounts without access. For example, if only one matched account
        ' has a row for the project, that account gets the project id and every other matched
        ' account gets NULL. Grouping keeps duplicate permission rows from repeating an account.
        M_cd.Sql = $"WITH UserName AS (
	        SELECT username,Division,FirstName,LastName 
	        from tb_User_Account
	        WHERE {acc_whereClause} {division_whereClause}
        ),
        Permiss_access AS (
	        SELECT PJ_ID,Username 
	        FROM tb_User_Project 
	        WHERE {pj_whereClause}
	        GROUP BY PJ_ID,Username  
        )
        SELECT 
            us.username,
            us.Division,
            us.FirstName,
            us.LastName,
            pa.PJ_ID 
            FROM userName us 
        LEFT JOIN Permiss_access pa ON us.username=pa.username"

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        With DataGridView1
            ' Rows are rebuilt from scratch, so grid row i always lines up with DataTable row i.
            .Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()

                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i)("Division").ToString()
                .Rows(i).Cells(2).Value = dt.Rows(i)("username").ToString()
                .Rows(i).Cells(3).Value = dt.Rows(i)("FirstName").ToString() & " " & dt.Rows(i)("LastName").ToString()
                ' A NULL PJ_ID from the left join means no access, so the box is left unticked.
                If IsDBNull(dt.Rows(i)("PJ_ID")) Then
                    .Rows(i).Cells(4).Value = False
                Else
                    .Rows(i).Cells(4).Value = True
                End If

            Next
        End With
        Cursor.Current = Cursors.Default

    End Sub
    Private Sub Btn_ad_name_access_Click(sender As Object, e As EventArgs) Handles Btn_ad_name_access.Click

        ' Answering no exits before any row is touched.
        If M_cd.confirm($"คุณต้องการบันทึกการเข้าถึง ({Lbl_Title.Text}) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Dim check_acc_default As Integer = 0
        Dim _project_id As String = lbl_project_id.Text

        With Me.DataGridView1
            ' Every grid row is processed, ticked or not, so unticked rows have their stored
            ' access removed.
            For Row_access = 0 To .Rows.Count - 1

                Dim username As String = .Rows(Row_access).Cells(2).Value


                '================ลบชื่อในเดตาเบสออก================'
                M_cd.Sql = "select count (*) from tb_User_Project where Username='" & Replace(username, "'", "''") & "' AND PJ_ID ='" & Replace(_project_id, "'", "''") & "'"
                ' The delete runs before the insert, so a ticked account ends with exactly one row
                ' for the project and an unticked one ends with none.
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.Sql = "delete from tb_User_Project where Username='" & Replace(username, "'", "''") & "' AND PJ_ID ='" & Replace(_project_id, "'", "''") & "'"
                    M_cd.cmd_excuteNonquery()
                End If


                '================Insert ค่า ณ ตอนนั้น================'
                If .Rows(Row_access).Cells(4).Value = True Then
                    ' The insert is parameterised and bound to Cn or Cn2, depending on whether the
                    ' connection-switch setting is empty.
                    M_cd.connect()

                    M_cd.Sql = "insert into tb_User_Project (PJ_ID,Username) values(@PJ_ID,@Username)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If

                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("PJ_ID", _project_id)
                    M_cd.cmd.Parameters.AddWithValue("Username", username)
                    ' If zero rows are affected, the save stops at once, and rows handled earlier
                    ' in the loop keep their changes.
                    If M_cd.cmd.ExecuteNonQuery = 0 Then
                        check_acc_default = 0
                        M_cd.msg_confirm("การตั้งค่าผิดพลาด !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    check_acc_default = check_acc_default + 1
                End If

            Next
        End With

        ' The counter holds the number of inserts; zero means every account's access was removed,
        ' so a different message is shown and the grid is not reloaded.
        If check_acc_default > 0 Then
            M_cd.msg_ok($"บันทึกการเข้าถึง ({Lbl_Title.Text}) สำเร็จ", "สำเร็จ")
            Get_Data_To_GridView1()
        Else
            M_cd.msg_ok($"ปิดการเข้าถึง ({Lbl_Title.Text}) สำเร็จ", "สำเร็จ")
        End If


    End Sub
End Class
