' Lists projects in a grid, filtered by a search text and a project-owner combo, and opens the
' add, edit, add-home and delete actions from a context menu. Load fills the owner combo, formats
' the grid and calls Get_Data_To_GridView1, and the search button and the Enter key call it again.
' A cell click stores the row's project ID and name in form fields, and the add-home, edit and
' delete handlers read those fields. Every query goes through the shared M_cd object: a handler
' sets M_cd.Sql and then calls one of its execute methods.
Imports System.ComponentModel

Public Class frm_Project_List
    ''' <summary>
    ''' The initializer runs once, when the form instance is created, so a later change to
    ''' M_permiss.Division is not picked up. Users in one of the three listed divisions see every
    ''' category, and all others see only the categories of projects linked to their username.
    ''' </summary>
    Private isAdmin As Boolean = M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้จัดการ" OrElse M_permiss.Division = "Admin"
    ''' <summary>
    ''' Both fields stay Nothing until a data row is clicked, because only DataGridView1_CellClick
    ''' assigns them.
    ''' </summary>
    Private PJ_ID, PJ_Name As String
    Private Sub frm_Project_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        'โหลดข้อมูลชื่อเจ้าของโครงการ
        Txt_Floman_Name.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select Distinct PJ_FM_Name from TB_Project Order by PJ_FM_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Floman_Name)
        ' The all-owners entry is added after the query, so it sits at the end of the list.
        ' Get_Data_To_GridView1 compares against this exact text to skip the owner filter.
        Txt_Floman_Name.Items.Add("ทั้งหมด")
        Txt_Floman_Name.Text = "ทั้งหมด"
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells 'HEADER จะกินพื้นที่ทั้งหมดเนื่องจากเป็น DisplayedCells ซึ่งจะรวมค่า headier ด้วย
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 stay visible while the user scrolls sideways. Column 1 holds the
            ' running row number written by Get_Data_To_GridView1.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Project_ad

            ' This shares the default frm_Project_ad instance with the edit handler. That is why
            ' the ID box is enabled again below, since the edit handler disables it.
            .genarate_ID_Auto()

            ' โหลดข้อมูลสมุดธนาคาร
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            ' โหลดข้อมูลประเภท
            If isAdmin Then
                ' TOP(500) caps the list at 500 distinct categories.
                M_cd.Sql = "SELECT Distinct TOP(500) PJ_Category FROM TB_Project ORDER BY PJ_Category"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_category)
            Else
                ' This joins tb_User_Project so a non-admin sees only categories of projects
                ' assigned to their login. Quotes in the username are doubled so they stay inside
                ' the SQL literal.
                M_cd.Sql =
                $"SELECT Distinct TOP(500) 
            pj.PJ_Category
            FROM tb_project pj 
            INNER JOIN tb_User_Project a ON pj.PJ_ID = a.PJ_ID
			WHERE a.username='{Replace(M_permiss.Login_username, "'", "''")}' ORDER BY pj.PJ_Category"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_category)
            End If
            .Txt_Project_ID.Enabled = True
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub


    ''' <summary>
    ''' The condition is inserted verbatim after WHERE, so it must be a complete boolean expression.
    ''' FORMAT with the 'TH' culture returns the start and end dates as Thai-formatted text, so the
    ''' grid receives strings rather than dates.
    ''' </summary>
    Private Function GetSqlQuery(condition As String) As String
        ' ใช้ FORMAT เพื่อแสดงผลในภาษาไทย
        Dim sql As String = String.Format("
        SELECT 
	        PJ_ID, PJ_Name, PJ_Add, 
	        PJ_FM_Name, PJ_FM_Add, 
	        PJ_FM_PS, PJ_FM_Phone, PJ_FM_Email, 
	        PJ_BookID, 
	        FORMAT(PJ_Date_Start,'dd MMM yy','TH')AS PJ_Date_StartTH, 
	        FORMAT(PJ_Date_End,'dd MMM yy','TH')AS PJ_Date_EndTH,
	        PJ_Money1, PJ_Money2, PJ_Remark, 
	        PJ_Category, PJ_Status, PJ_Date_Success
        FROM TB_Project
        WHERE {0}
        ", condition)
        Return sql
    End Function

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim dataGridView = DataGridView1
            ' An empty search gives LIKE '%%' on all three columns. That matches any row where at
            ' least one of ID, name or address is not NULL.
            Dim searchTerm As String = M_gn.CleanTextinput(txt_Search.Text)

            ' สร้าง condition สำหรับ SQL Query
            Dim condition As String = $" 
                    (PJ_ID LIKE '%{searchTerm}%' OR 
                    PJ_Name LIKE '%{searchTerm}%' OR 
                    PJ_Add LIKE '%{searchTerm}%')"

            ' เพิ่มเงื่อนไขเพิ่มเติมถ้า Txt_Floman_Name ไม่ใช่ "ทั้งหมด"
            If Txt_Floman_Name.Text <> "ทั้งหมด" Then
                ' Quotes are doubled so an owner name containing an apostrophe still matches.
                condition &= $" AND PJ_FM_Name = '{Txt_Floman_Name.Text.Replace("'", "''")}'"
            End If

            ' สร้าง SQL Query โดยใช้ GetSqlQuery
            M_cd.Sql = GetSqlQuery(condition)

            ' ดึงข้อมูลจากฐานข้อมูล
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            ' ล้างข้อมูลใน DataGridView
            dataGridView.Rows.Clear()

            ' เพิ่มข้อมูลใน DataGridView
            For i As Integer = 0 To dt.Rows.Count - 1
                ' The grid was just cleared, so row i is the row that was just added. Cell 0 is
                ' never written here.
                dataGridView.Rows.Add()
                dataGridView.Rows(i).Height = 28
                ' The numbering is one-based: the third result shows 3.
                dataGridView.Rows(i).Cells(1).Value = i + 1
                dataGridView.Rows(i).Cells(2).Value = dt.Rows(i)("PJ_ID").ToString()
                dataGridView.Rows(i).Cells(3).Value = dt.Rows(i)("PJ_Name").ToString()
                dataGridView.Rows(i).Cells(4).Value = dt.Rows(i)("PJ_Add").ToString()
                dataGridView.Rows(i).Cells(5).Value = dt.Rows(i)("PJ_FM_Name").ToString()
                dataGridView.Rows(i).Cells(6).Value = dt.Rows(i)("PJ_FM_Add").ToString()
                dataGridView.Rows(i).Cells(7).Value = dt.Rows(i)("PJ_Date_StartTH").ToString()
                dataGridView.Rows(i).Cells(8).Value = dt.Rows(i)("PJ_Date_EndTH").ToString()
                dataGridView.Rows(i).Cells(9).Value = dt.Rows(i)("PJ_Remark").ToString()
            Next
        Catch ex As Exception
            ' Rows added before a failure stay in the grid. The cursor reset below still runs
            ' because it sits outside the Try.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A header click has RowIndex -1, so the previously selected project is kept.
        If (e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0) Then
            PJ_ID = CType(DataGridView1.Rows.Item(e.RowIndex).Cells.Item(2).Value, String)
            PJ_Name = CType(DataGridView1.Rows.Item(e.RowIndex).Cells.Item(3).Value, String)
        End If

        Try
            ' A row-header click gives ColumnIndex -1. Columns(-1) then throws, and the empty
            ' Catch ignores it, so no menu appears.
            If Me.DataGridView1.Columns(e.ColumnIndex).HeaderText = "..." Then
                ContextMenuStrip1.Show()
                ' The menu is shown first and then moved to the mouse position.
                ContextMenuStrip1.Location = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This passes the stored project ID and name to frm_Home_ad. If no row was clicked, both text
    ''' boxes receive Nothing.
    ''' </summary>
    Private Sub Btn_Open1_Click(sender As Object, e As EventArgs) Handles Btn_ad.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Home_ad
            .genarate_ID_Auto() 'Genarate ID Auto
            .Txt_Project_ID.Text = PJ_ID
            .Txt_Project_Name.Text = PJ_Name
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Open2_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Project_ad

            'อ่านข้อมูลจาก Project list
            M_cd.Sql = "SELECT 
                T1.PJ_ID,
                T1.PJ_Name,
                T1.PJ_Add,
                T1.PJ_FM_Name,
                T1.PJ_FM_Add,
                T1.PJ_FM_PS,
                T1.PJ_FM_Phone,
                T1.PJ_FM_Email,
                T1.PJ_FM_LineID,
                T1.PJ_BookID,
                T1.PJ_Date_Start,
                T1.PJ_Date_End,
                DATEDIFF(DAY, T1.PJ_Date_Start, T1.PJ_Date_End) AS Datediff_end,
                T1.PJ_Money1,
                T1.PJ_Money2,
                T1.PJ_Remark,
                T1.PJ_Category,
                T1.PJ_Status,
                T2.Book_Name,
                T2.Book_Bank_Name,
                T2.Book_Loca,
                T2.Book_Type,
                T2.Book_Status,
                T2.Book_Remark
            FROM 
                dbo.TB_Project AS T1
            LEFT OUTER JOIN 
                dbo.TB_Book_Bank AS T2 ON T1.PJ_BookID = T2.Book_ID
             Where T1.PJ_ID='" & Replace(PJ_ID, "'", "''") & "'"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ' Nothing to edit when no row was selected or the project no longer exists.
            If dt.Rows.Count = 0 Then Exit Sub
            .Txt_Project_ID.Text = dt.Rows(0)("PJ_ID").ToString
            .Txt_Project_Name.Text = dt.Rows(0)("PJ_Name").ToString
            .Txt_Project_Address.Text = dt.Rows(0)("PJ_Add").ToString
            .Txt_Floman_Name.Text = dt.Rows(0)("PJ_FM_Name").ToString
            .Txt_Floman_Address.Text = dt.Rows(0)("PJ_FM_Add").ToString
            .Txt_Floman_PS.Text = dt.Rows(0)("PJ_FM_PS").ToString
            .Txt_Floman_Phone.Text = dt.Rows(0)("PJ_FM_Phone").ToString
            .Txt_Floman_Email.Text = dt.Rows(0)("PJ_FM_Email").ToString
            .Txt_Floman_LineID.Text = dt.Rows(0)("PJ_FM_LineID").ToString
            .Combo_Book_Name.Text = dt.Rows(0)("Book_Name").ToString
            ' โหลดข้อมูลสมุดธนาคาร
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Order by Book_Name ASC"
            ' The bank-book list is loaded here, after the first text assignment. The next line
            ' then sets the combo to "name location", matching the format of the list items built
            ' by this query.
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
            .Combo_Book_Name.Text = dt.Rows(0)("Book_Name").ToString & " " & dt.Rows(0)("Book_Loca").ToString
            .Txt_Project_BookID.Text = dt.Rows(0)("PJ_BookID").ToString

            .DateTimePicker1_Start.Value = CDate(dt.Rows(0)("PJ_Date_Start").ToString)
            .DateTimePicker2_End.Value = CDate(dt.Rows(0)("PJ_Date_End").ToString)
            .Txt_Amont_Day.Text = dt.Rows(0)("Datediff_end").ToString
            ' "#,##0.00" shows 1234567.5 as "1,234,567.50".
            .Txt_Project_Money1.Text = CDbl(dt.Rows(0)("PJ_Money1")).ToString("#,##0.00")
            .Txt_Project_Money2.Text = CDbl(dt.Rows(0)("PJ_Money2")).ToString("#,##0.00")
            .Txt_Project_Remark.Text = dt.Rows(0)("PJ_Remark").ToString
            'Load Combo_category ประเภท
            If isAdmin Then
                M_cd.Sql = "SELECT Distinct TOP(500) PJ_Category FROM TB_Project ORDER BY PJ_Category"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_category)
            Else
                M_cd.Sql =
                $"SELECT Distinct TOP(500) 
            pj.PJ_Category
            FROM tb_project pj 
            INNER JOIN tb_User_Project a ON pj.PJ_ID = a.PJ_ID
			WHERE a.username='{Replace(M_permiss.Login_username, "'", "''")}' ORDER BY pj.PJ_Category"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_category)
            End If
            ' The category is set after its list is loaded, in the same order used for the book
            ' combo.
            .Combo_category.Text = dt.Rows(0)("PJ_Category").ToString
            ' The project ID is the key used by the WHERE clause, so it is locked while editing.
            ' Btn_Open_Click unlocks it on the same form instance.
            .Txt_Project_ID.Enabled = False
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With

    End Sub
    Private Sub Btn_Open3_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' A project that any TB_Home row refers to cannot be deleted, and this check runs before
        ' the confirmation prompt.
        M_cd.Sql = "select count (*) from TB_Home where PJ_ID='" & Replace(PJ_ID, "'", "''") & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้แล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
        Else
            If M_cd.confirm("คุณต้องการลบข้อมูล Project-ID   " & PJ_ID & " 

 ชื่อ   " & PJ_Name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            'ลบซ้ำซ้อน
            M_cd.Sql = $"select count (*) from tbl_plan_project_phase WHERE project_id = '{Replace(PJ_ID, "'", "''")}'"
            If M_cd.cmd_excuteScalar() > 0 Then
                M_cd.Sql = $"delete from tbl_plan_project_phase WHERE project_id = '{Replace(PJ_ID, "'", "''")}'"
                M_cd.cmd_excuteNonquery()
            End If
            'ลบจริง
            M_cd.Sql = "delete from TB_Project where PJ_ID = '" & Replace(PJ_ID, "'", "''") & "'"
            ' cmd_excuteNonquery's result is compared with 0. Zero means no TB_Project row matched
            ' the stored ID, for example when no row was selected.
            If M_cd.cmd_excuteNonquery() = 0 Then
                M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Else
                M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
                ' The grid is reloaded so the deleted project disappears. PJ_ID still holds the
                ' deleted ID until another row is clicked.
                Get_Data_To_GridView1()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every time the menu opens, edit and delete are reset to disabled with their restricted
    ''' labels. Each one is then re-enabled on its own permission key: chk_64 for edit and chk_65
    ''' for delete. Btn_ad is not gated here.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Edit.Text = "2. แก้ไขข้อมูลโครงการ(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบข้อมูลโครงการ(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Enabled = True
            Btn_Edit.Text = "2. แก้ไขข้อมูลโครงการ"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบข้อมูลโครงการ"
        End If
    End Sub
End Class
