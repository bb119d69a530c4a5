' Prepares the user form's grids and fills them from the database: styling on load, the permission
' list with a header row per category, and per-user checklists for projects, contact groups, bank
' books, target groups and employee categories. Each loader writes SQL into the shared Sql
' variable, reads a DataTable through a helper, clears its grid and re-adds rows by index. Column
' positions are therefore fixed, and the saving code reads the same cells. Checkbox states come
' from LEFT JOINs against the user's rows, keyed by username or by lbl_user_id. Claer_Textbox
' resets every input and grid between accounts.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class frm_user_create
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The permission grid is filled through Get_combo_permission before the styling pass. The
    ''' other grids stay empty until their own loaders or reset buttons run.
    ''' </summary>
    Private Sub frm_New_UserAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        Get_combo_permission()

        SetDataGridViewStyle(DataGridView1_project, 50)
        SetDataGridViewStyle(DataGridView2_contac, 50)
        SetDataGridViewStyle(DataGridView3_book_permiss, 50)
        SetDataGridViewStyle(DataGridView4_target_group, 50)
        SetDataGridViewStyle(DataGridView_permission, 50)
        SetDataGridViewStyle(DataGridView_em_bill_category_access, 50)

        ' Column 1 holds category_id, which is kept in the row but hidden from the user.
        DataGridView_em_bill_category_access.Columns(1).Visible = False

        ' Guards the index so that the width is set only when the designer created a second
        ' column.
        If DataGridView_permission.Columns.Count > 1 Then
            DataGridView_permission.Columns(1).Width = 100
        End If

        ' The employee name can be set only through the control's button, which opens
        ' frm_em_select.
        txt_Emproyee_Name.ReadOnly = True
    End Sub
    ''' <summary>
    ''' Gives a grid the common font, centred headers, cell selection and Fill column sizing. The
    ''' first-column width is applied only when the grid already has columns.
    ''' </summary>
    Private Sub SetDataGridViewStyle(dgv As DataGridView, Optional column0Width As Integer = 50)
        With dgv
            ' ตั้งฟอนต์ทั้งหมด
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' จัดการโหมดเลือกแถว
            .SelectionMode = DataGridViewSelectionMode.CellSelect

            ' จัดการ AutoSizeMode
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' ถ้าต้องการกำหนดความกว้างคอลัมน์แรก
            If .Columns.Count > 0 Then
                .Columns(0).Width = column0Width
            End If
        End With
    End Sub


    ''' <summary>
    ''' Resets every input to its starting state between accounts. Classified returns to its default
    ''' role text, and lbl_user_id is emptied, which is the value the settings buttons check before
    ''' allowing a save.
    ''' </summary>
    Friend Sub Claer_Textbox()

        txt_Username.Text = ""
        txt_password.Text = ""

        txt_first_name.Text = ""
        txt_Last_name.Text = ""
        txt_Remark.Text = ""

        Combo_Classified.Text = "ผู้ปฏิบัติงาน"
        Combo_supervisor.Text = ""

        ToggleSwitch1.IsOn = False
        Txt_Token_Line.Text = ""
        txt_Userid_line.Text = ""
        Combo_Brodt_Master_CEO.Text = ""
        Combo_manage.Text = ""

        lbl_user_id.Text = ""
        lbl_em_id.Text = ""

        txt_Emproyee_Name.Text = ""

        ' Rows.Clear is used here, consistent with these grids being filled through Rows.Add by
        ' the loaders.
        DataGridView1_project.Rows.Clear()
        DataGridView2_contac.Rows.Clear()
        DataGridView3_book_permiss.Rows.Clear()
        DataGridView4_target_group.Rows.Clear()
        DataGridView_permission.Rows.Clear()
        DataGridView_em_bill_category_access.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Buttons 1 to 5 each switch the navigation frame to the page with the same number.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        NavigationFrame1.SelectedPage = NavigationPage1
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        NavigationFrame1.SelectedPage = NavigationPage2
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        NavigationFrame1.SelectedPage = NavigationPage3
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        NavigationFrame1.SelectedPage = NavigationPage4
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        NavigationFrame1.SelectedPage = NavigationPage5
    End Sub

    ''' <summary>
    ''' Loads the distinct categories into the combo, appends the all-categories entry after them
    ''' and selects it, then loads the whole permission grid.
    ''' </summary>
    Friend Sub Get_combo_permission()

        Sql = "select Distinct permiss_catgory from tb_User_Permission Order by permiss_catgory ASC"
        cmd_excuteComboBoxAndListBox(Combo_catgory_permission)

        Combo_catgory_permission.Items.Add("ทั้งหมด")

        ' This exact text is what Get_data_permission reads as "no category filter".
        Combo_catgory_permission.Text = "ทั้งหมด"

        Get_data_permission()
    End Sub

    Private Sub txt_Emproyee_Name_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Emproyee_Name.ButtonClick
        With frm_em_select
            .Text = "เลือกรายชื่อพนักงาน/เชื่อมต่อกับยูเชอร์สำหรับล็อกอิน"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' ContainsFocus limits reloads to changes made by the user, so selecting the entry from code
    ''' in Get_combo_permission does not start a second load.
    ''' </summary>
    Private Sub Combo_catgory_permission_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_catgory_permission.SelectedIndexChanged
        If Combo_catgory_permission.ContainsFocus = True Then
            Get_data_permission()
        End If
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Passes the reload to StartDelayedAction with a fixed key name and a 1500 ms delay,
        ' instead of querying on every key press.
        StartDelayedAction("frm_user_account_ad_SearchControl1", 1500, Sub()
                                                                           Get_data_permission()
                                                                       End Sub)
    End Sub

    ''' <summary>
    ''' The search button reloads at once, without the delay used for typing.
    ''' </summary>
    Private Sub SearchControl1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Get_data_permission()
    End Sub

    ''' <summary>
    ''' Builds one query that returns one header row per category (permiss_rows = -1) followed by
    ''' the permissions, both under the same search and category filters. A category therefore gets
    ''' a header only if at least one of its rows matches. An empty search gives LIKE '%%', which
    ''' matches every non-null value. Sorting by category and then permiss_rows puts each header
    ''' just above its items, and the LEFT JOIN gives permiss_value 0 where the user has no access
    ''' row.
    ''' </summary>
    Private Sub Get_data_permission()

        ' เก็บคำค้นหาจาก SearchControl
        Dim searchText As String = CleanTextinput(SearchControl1.Text)

        ' เงื่อนไขการค้นหา
        Dim searchCondition As String = $"(permiss_catgory LIKE '%{searchText}%' OR permiss_name LIKE '%{searchText}%')"

        ' เงื่อนไขสำหรับ ComboBox
        Dim comboCondition As String = If(Combo_catgory_permission.Text = "ทั้งหมด", "", $" AND permiss_catgory = '{CleanTextinput(Combo_catgory_permission.Text)}'")

        ' ตั้งคำสั่ง SQL
        Sql = $"
        SELECT  
            NULL AS permiss_code,
            permiss_catgory,
            NULL AS permiss_name,
            NULL AS permiss_detail,
            NULL AS permiss_value,
            -1 AS permiss_rows,  -- ให้หัวหมวดอยู่ลำดับแรก
	        NULL AS permiss_priority
        FROM 
            tb_User_Permission
        WHERE {searchCondition} {comboCondition}
        GROUP BY 
            permiss_catgory

        UNION ALL

        SELECT 
            ps.permiss_code, 
            ps.permiss_catgory,
            ps.permiss_name,
            ps.permiss_detail,
            ISNULL(psa.permiss_value, 0) AS permiss_value,
            ps.permiss_rows,
	        ps.permiss_priority
        FROM 
            tb_User_Permission ps
        LEFT JOIN 
            tb_User_Permission_access psa
            ON ps.permiss_code = psa.permiss_code AND psa.user_id = '{lbl_user_id.Text.Replace("'", "''")}'
        WHERE {searchCondition} {comboCondition}
        ORDER BY 
            permiss_catgory,
            permiss_rows;"

        ' ดึงข้อมูลจาก SQL
        Dim tb As DataTable = cmd_excuteTeDataTable()

        ' Rows are added and then reached by index i. This works because Rows.Clear leaves the
        ' grid empty first, so row i matches table row i.
        With DataGridView_permission
            ' ล้างข้อมูลใน DataGridView ก่อน
            .Rows.Clear()

            ' The numbering counts only real permissions: a header, three items and another header
            ' give 1, 2, 3, and the next item is numbered 4.
            Dim no As Integer = 1  ' เริ่มเลขลำดับที่ 1

            ' เพิ่มแถวข้อมูลใหม่
            For i As Integer = 0 To tb.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25

                ' กรณีเป็นรายการข้อมูลจริง (permiss_code ไม่เป็นค่าว่าง)
                If Not IsDBNull(tb.Rows(i)("permiss_code")) Then
                    .Rows(i).Cells(0).Value = no  ' ใส่เลขลำดับ
                    no += 1  ' เพิ่มเลขลำดับ
                    .Rows(i).Cells(1).Value = tb.Rows(i)("permiss_code").ToString()
                    .Rows(i).Cells(2).Value = tb.Rows(i)("permiss_name").ToString()

                    ' ตรวจสอบค่าของ permiss_value สำหรับ Checkbox
                    If tb.Rows(i)("permiss_value") = 1 Then
                        ' Only a value of 1 ticks the box. A value of 0 (no access row) leaves the
                        ' new row's checkbox at its default.
                        .Rows(i).Cells(3).Value = True
                    End If
                    'ตรวจสอบหากเป็น 1 = เชื่อมไบล์
                    If tb.Rows(i)("permiss_priority") = 1 Then
                        ' Red marks priority 1. check_datagridview later selects rows by this
                        ' exact colour, so changing these colours changes which rows its buttons
                        ' tick.
                        .Rows(i).Cells(2).Style.ForeColor = Color.Red
                    Else
                        .Rows(i).Cells(2).Style.ForeColor = Color.Black
                    End If

                Else
                    ' กรณีเป็นหัวหมวด (permiss_code เป็นค่าว่าง)
                    .Rows(i).Cells(2).Value = tb.Rows(i)("permiss_catgory").ToString()

                    ' ให้เซลล์ Checkbox ว่าง และไม่สามารถเลือกได้ (Text ว่าง)
                    Dim textCell As New DataGridViewTextBoxCell()
                    textCell.Value = ""
                    ' The checkbox in column 3 is replaced with an empty text cell so that headers
                    ' show no box. Saving and bulk ticking skip headers because their code is
                    ' empty, not because of this cell type.
                    .Rows(i).Cells(3) = textCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(4)

                    ' กำหนดสีพื้นหลัง เฉพาะหัวหมวด
                    For j As Integer = 0 To .Columns.Count - 1
                        ' Every cell of a header row gets the bold blue text on grey, which sets
                        ' it apart from the permission rows below it.
                        .Rows(i).Cells(j).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(j).Style.Font = New Drawing.Font("Tahoma", 10, Drawing.FontStyle.Bold)
                        .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                    Next
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Right-clicking selects the row and stores its code in the shared permiss_code field, which
    ''' btn_edit_Name_permission reads later. permiss_code is cleared first, so right-clicking a
    ''' header (which has no code) opens no menu and leaves no stale code from an earlier click.
    ''' </summary>
    Private Sub DataGridView_permission_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView_permission.CellMouseClick
        If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            permiss_code = ""
            Try
                With DataGridView_permission

                    ' คลิกขวาแล้วเลือก
                    .ClearSelection()
                    .Rows(e.RowIndex).Selected = True
                    .CurrentCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)

                    ' ตรวจสอบค่าใน pers_code (สมมติคอลัมน์ 1 เก็บ pers_code)
                    If .Columns.Count > 1 AndAlso .Rows(e.RowIndex).Cells(1).Value IsNot Nothing Then
                        permiss_code = .Rows(e.RowIndex).Cells(1).Value.ToString()

                        ' ตรวจสอบว่า pers_code ไม่ใช่ครองว่าง
                        If permiss_code <> "" Then
                            ' เลื่อน ContextMenu ไปที่เมาส์คลิก
                            Dim menuPoint As Point = New Point(MousePosition.X, MousePosition.Y)
                            ContextMenuStrip1.Show(menuPoint)
                        End If
                    End If

                End With
            Catch ex As Exception
                ' แสดงข้อผิดพลาดถ้าเกิดขึ้น
                MessageBox.Show($"เกิดข้อผิดพลาด: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the rename dialog for the permission last right-clicked, but only after the entered
    ''' password equals the value held in this method. An empty entry is treated as cancel.
    ''' </summary>
    Private Sub btn_edit_Name_permission_Click(sender As Object, e As EventArgs) Handles btn_edit_Name_permission.Click

        Dim Sql_admin_password As String = "<ADMIN_PASSWORD>"
        Dim user_password As String = PromptPassword("ยืนยันรหัสผ่าน")

        If String.IsNullOrEmpty(user_password) Then
            MessageBox.Show("ยกเลิกการดำเนินการ")
        ElseIf user_password = Sql_admin_password Then

            If Not String.IsNullOrEmpty(permiss_code) Then

                Sql = $"SELECT 
            permiss_code, 
            permiss_catgory,
            permiss_name,
            permiss_priority
        FROM 
            tb_User_Permission WHERE permiss_code='" & permiss_code.Replace("'", "''") & "'"
                Dim tbs As DataTable = cmd_excuteTeDataTable()

                If tbs.Rows.Count > 0 Then
                    With frm_User_editNamePermission
                        .lbl_permiss_code.Text = tbs.Rows(0)("permiss_code").ToString()
                        .Txt_Old_permiss_catgory.Text = tbs.Rows(0)("permiss_catgory").ToString()
                        .Txt_Old_permiss_Name.Text = tbs.Rows(0)("permiss_name").ToString()
                        .Txt_New_permiss_Name.Text = tbs.Rows(0)("permiss_name").ToString()
                        ' CBool raises on DBNull, so a permission row with no priority value stops
                        ' here before the dialog opens.
                        .CheckBox_priority_edit.Checked = CBool(tbs.Rows(0)("permiss_priority"))
                        .ShowDialog()
                    End With
                Else
                    msg_confirm("ไม่พบ ข้อมูลนี้ !", "แจ้งเตือน")
                End If
            Else
                msg_confirm("ไม่พบ permiss_code !", "แจ้งเตือน")
            End If
        Else
            msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
        End If

    End Sub

    Private Sub Btn_reset_list_Project_Click(sender As Object, e As EventArgs) Handles Btn_reset_list_Project.Click
        Get_datagridview_project()

    End Sub

    ''' <summary>
    ''' Lists every project and ticks the ones this username has a link row for. With an empty
    ''' username nothing is queried and the grid keeps its previous rows.
    ''' </summary>
    Friend Sub Get_datagridview_project()

        If String.IsNullOrEmpty(txt_Username.Text) Then

        Else
            Sql = $"SELECT 
            pj.PJ_ID,
            pj.PJ_Name,
            CASE 
                WHEN upj.PJ_ID IS NOT NULL THEN 1
                ELSE 0
            END AS PJ_ID_set
        FROM 
            TB_Project pj
        LEFT JOIN 
            tb_User_Project upj 
            ON pj.PJ_ID = upj.PJ_ID 
            AND upj.Username='" & txt_Username.Text.Replace("'", "''") & "' Order by pj.PJ_ID"

            Dim tb As DataTable = cmd_excuteTeDataTable()

            With DataGridView1_project
                .Rows.Clear()

                ' เพิ่มแถวข้อมูลใน DataGridView
                For i As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' กำหนดค่าแต่ละคอลัมน์ในแถว
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = tb.Rows(i)("PJ_ID").ToString() ' PJ_ID
                    .Rows(i).Cells(2).Value = tb.Rows(i)("PJ_Name").ToString() ' PJ_Name
                    ' PJ_ID_set is computed as 1 or 0 in SQL, so CBool never receives a null here.
                    .Rows(i).Cells(3).Value = CBool(tb.Rows(i)("PJ_ID_set")) ' PJ_ID_set (Checkbox)

                Next
            End With

        End If

    End Sub

    Private Sub Btn_reset_list_group_contac_Click(sender As Object, e As EventArgs) Handles Btn_reset_list_group_contac.Click
        Get_datagridview_contac()
    End Sub
    ''' <summary>
    ''' Unlike the project loader, this one also runs with an empty username. In that case no user
    ''' row matches and every box comes out unticked.
    ''' </summary>
    Friend Sub Get_datagridview_contac()

        Sql = $"SELECT 
                Tcg.ct_group,  
                Tcgu.ct_username 
            FROM 
                TB_contac_group Tcg 
            LEFT JOIN 
                TB_contac_group_user Tcgu 
            ON 
                Tcg.ct_group = Tcgu.ct_group 
                AND Tcgu.ct_username = '{txt_Username.Text.Replace("'", "''")}'
            ORDER BY 
                Tcg.ct_group ASC;"

        Dim tbl As DataTable = cmd_excuteTeDataTable()

        With DataGridView2_contac
            .Rows.Clear()

            ' อัปเดตแถวข้อมูลใน DataGridView โดยใช้ข้อมูลจาก DataTable
            For i As Integer = 0 To tbl.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = tbl.Rows(i)("ct_group").ToString()
                ' แท็กเก็ต Group Name
                ' ถ้าค่าของ ct_username เป็น Null หรือว่าง ให้ตั้ง Checkbox เป็น False
                If IsDBNull(tbl.Rows(i)("ct_username")) OrElse tbl.Rows(i)("ct_username").ToString() = "" Then
                    ' A joined ct_username that is null or empty means the user has no row for
                    ' this group.
                    .Rows(i).Cells(2).Value = False ' Checkbox ไม่ถูกเลือก
                Else
                    .Rows(i).Cells(2).Value = True ' Checkbox ถูกเลือก
                End If
            Next
        End With

    End Sub

    Private Sub Btn_reset_book_permiss_Click(sender As Object, e As EventArgs) Handles Btn_reset_book_permiss.Click
        Get_datagridview_Book_Permiss()
    End Sub

    ''' <summary>
    ''' Lists every bank book, sorted by name, and ticks those that have a permission row for this
    ''' username. The checkbox is column 3, after id and name.
    ''' </summary>
    Friend Sub Get_datagridview_Book_Permiss()

        Sql = $"SELECT 
                Tb.Book_ID,  
                Tb.Book_Name,
                Tbp.User_Permiss
            FROM 
                TB_Book_Bank Tb 
            LEFT JOIN 
                TB_Book_Bank_Permiss Tbp 
            ON 
                Tb.Book_ID = Tbp.Book_ID 
                AND Tbp.User_Permiss = '{txt_Username.Text.Replace("'", "''")}'
            ORDER BY 
                Tb.Book_Name ASC;"

        Dim tbl As DataTable = cmd_excuteTeDataTable()

        With DataGridView3_book_permiss
            .Rows.Clear()

            ' ลูปเพื่ออัปเดตแถวใน DataGridView
            For i As Integer = 0 To tbl.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = tbl.Rows(i)("Book_ID").ToString()
                .Rows(i).Cells(2).Value = tbl.Rows(i)("Book_Name").ToString()
                ' ตรวจสอบค่า User_Permiss ถ้าเป็น Null หรือว่างให้ตั้ง Checkbox เป็น False
                If IsDBNull(tbl.Rows(i)("User_Permiss")) OrElse tbl.Rows(i)("User_Permiss").ToString() = "" Then
                    ' A missing join row leaves User_Permiss null, which unticks the box.
                    .Rows(i).Cells(3).Value = False ' ไม่ถูกเลือก
                Else
                    .Rows(i).Cells(3).Value = True ' ถูกเลือก
                End If
            Next
        End With
    End Sub

    Private Sub Btn_reset_taget_permiss_Click(sender As Object, e As EventArgs) Handles Btn_reset_taget_permiss.Click
        Get_datagridview_Target_group_Permiss()
    End Sub

    ''' <summary>
    ''' Lists every target group and ticks those with a permission row for this username. The group
    ''' name is the join key and the only data column, so the checkbox is column 2.
    ''' </summary>
    Friend Sub Get_datagridview_Target_group_Permiss()
        Sql = $"SELECT 
                Tg.Group_name,
                Tgp.User_Permiss
            FROM 
                TB_target_Group Tg 
            LEFT JOIN 
                TB_taget_permiss Tgp 
            ON 
                Tg.Group_name = Tgp.Group_name 
                AND Tgp.User_Permiss = '{txt_Username.Text.Replace("'", "''")}'
            ORDER BY 
                Tg.Group_name ASC;"

        Dim tbl As DataTable = cmd_excuteTeDataTable()

        With DataGridView4_target_group
            .Rows.Clear()

            ' ลูปเพื่ออัปเดตแถวใน DataGridView
            For i As Integer = 0 To tbl.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = tbl.Rows(i)("Group_name").ToString() ' ชื่อกลุ่ม
                ' ตรวจสอบค่า User_Permiss ถ้าเป็น Null หรือว่างให้ตั้ง Checkbox เป็น False
                If IsDBNull(tbl.Rows(i)("User_Permiss")) OrElse tbl.Rows(i)("User_Permiss").ToString() = "" Then
                    .Rows(i).Cells(2).Value = False ' ไม่ถูกเลือก
                Else
                    .Rows(i).Cells(2).Value = True ' ถูกเลือก
                End If
            Next
        End With
    End Sub


    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles btn_reset_em_category.Click
        Get_DataGridView_em_bill_category()
    End Sub

    ''' <summary>
    ''' Skipped until the account has a user_id. CInt requires the label to be numeric, and the
    ''' value is placed directly into a T-SQL variable. Only access rows with can_view_all = 1 count
    ''' as selected.
    ''' </summary>
    Friend Sub Get_DataGridView_em_bill_category()

        If String.IsNullOrEmpty(lbl_user_id.Text) Then

        Else
            Sql = $"
        DECLARE @current_user_id INT = {CInt(lbl_user_id.Text)};
        Select 
            cat.category_id,
            cat.category_name,
            CASE 
                WHEN EXISTS (
                    SELECT 1 
                    FROM TB_Emproyee_Category_access uc
                    WHERE uc.category_id = cat.category_id
                      AND uc.user_id = @current_user_id AND can_view_all=1
                ) THEN CAST(1 AS BIT)
                ELSE CAST(0 AS BIT)
            END AS IsSelected
        FROM TB_Emproyee_Category cat
        ORDER BY cat.category_name;"

            Dim tb As DataTable = cmd_excuteTeDataTable()

            With DataGridView_em_bill_category_access
                .Rows.Clear() ' ล้างแถวเดิมก่อน

                For i As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = tb.Rows(i)("category_id").ToString() ' category_id
                    .Rows(i).Cells(2).Value = tb.Rows(i)("category_name").ToString() ' category_name
                    ' IsSelected is always a bit value of 1 or 0 from the CASE expression, so
                    ' CBool never receives a null here.
                    .Rows(i).Cells(3).Value = CBool(tb.Rows(i)("IsSelected")) ' สถานะเลือก (Checkbox)
                Next
            End With
        End If

    End Sub

    Private Sub frm_New_UserAccount_FormClosing(sender As Object, e As FormClosingEventArgs)
        Claer_Textbox()
    End Sub
End Class
