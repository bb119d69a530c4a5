' A Windows form that adds or edits a row in tbl_account and sets that account's entries in
' tbl_account_permiss_access. The first tab checks the text boxes and then inserts or updates the
' account, choosing the operation from the save button's caption. The second tab lists permissions
' from tbl_account_permiss, grouped under category header rows, with a checkbox column showing the
' current access of the user in user_id. Saving writes one access row per checked item. Several
' steps share the module-level Sql string and cmd object, so Sql must be assigned just before each
' helper that reads it.
Imports System.Data.SqlClient
Public Class frm_User_Account_Ad
    ''' <summary>
    ''' Set by the caller before the form is used; 0 means no saved account, which blocks saving
    ''' permissions, and any other value selects whose access rows are read and written.
    ''' </summary>
    Public user_id As Integer
    ''' <summary>
    ''' Holds the code of the item row last right-clicked in the grid; it is reset to empty on each
    ''' right-click, so a header row leaves it empty.
    ''' </summary>
    Dim permiss_code As String

    Private Sub frm_New_UserAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Fills the category combo and the grid before the styling below, so the fixed widths
        ' apply to columns that already exist.
        Get_combo_permission()

        With DataGridView_permission
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 0 holds the running number and column 1 the permission code; Fill mode
            ' spreads the remaining width over the other columns.
            .Columns(0).Width = 40
            .Columns(1).Width = 60
            For Each column As DataGridViewColumn In .Columns
                ' Sorting is turned off so each category header row stays above its items in the
                ' order the query returns.
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

    End Sub

    Private Sub Claer_Textbox()
        txt_Username.Text = ""
        txt_password.Text = ""
        txt_first_name.Text = ""
        txt_Last_name.Text = ""
        txt_Remark.Text = ""
        ' Empties the permission grid as well as the account fields.
        DataGridView_permission.Rows.Clear()
    End Sub

    ''' <summary>
    ''' The text boxes are checked in order, and the first empty one shows its error, takes focus
    ''' and stops the save. The password must also pass IsNumeric.
    ''' </summary>
    Private Sub btn_Save_CheckedChanged(sender As Object, e As EventArgs) Handles btn_Save.CheckedChanged
        Call PlaySoundEffect_Click()
        If txt_Username.Text = "" Then
            Call msg_error("กรุณา ใส่ข้อมูล username !", "ผิดพลาด") : txt_Username.Focus() : Exit Sub
        ElseIf txt_password.Text = "" Then
            Call msg_error("กรุณา ใส่ข้อมูล Password !", "ผิดพลาด") : txt_password.Focus() : Exit Sub
        ElseIf txt_first_name.Text = "" Then
            Call msg_error("กรุณา ใส่ข้อมูล FirstName !", "ผิดพลาด") : txt_first_name.Focus() : Exit Sub
        ElseIf txt_Last_name.Text = "" Then
            Call msg_error("กรุณา ใส่ข้อมูล Lastname !", "ผิดพลาด") : txt_Last_name.Focus() : Exit Sub
        ElseIf Txt_Status.Text = "" Then
            Call msg_error("กรุณา ใส่สถานะ !", "ผิดพลาด") : Txt_Status.Focus() : Exit Sub
        ElseIf Not IsNumeric(txt_password.Text) Then
            Call msg_error("รหัสผ่าน ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด") : txt_password.Focus() : Exit Sub
        Else
            '// เพิ่มข้อมูล //
            If btn_Save.Text = "บันทึกข้อมูล" Then
                '// เช็คว่าเพิ่ม Username ซ้ำหรือไม่ //
                connect()
                Sql = "select count (*) from tbl_account where username=@username"
                ' An empty connection-switch setting uses Cn, otherwise Cn2; the same choice is
                ' repeated before every parameterised command in this form.
                If My.Settings.Swicht_ConnectionString_Control = "" Then cmd = New SqlCommand(Sql, Cn) Else cmd = New SqlCommand(Sql, Cn2)
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("username", txt_Username.Text)
                ' A count above zero means the username already exists, so the insert is refused
                ' before any confirmation is asked.
                If cmd.ExecuteScalar() > 0 Then Call msg_error("username นี้มีอยู่แล้ว คุณไม่สามารถเพิ่ม username ซ้ำกันได้ !", "ผิดพลาด") : txt_Username.Select() : Exit Sub
                If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Insert_into_tbl_account()
                ' แก้ไขข้อมูล //
            Else
                If confirm("คุณต้องการแก้ใขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Update_username_Account()
            End If
            ' Reached after insert or update whether or not the write succeeded; choosing No at a
            ' confirmation exits earlier and leaves the form open.
            Me.Close()
        End If
    End Sub
    Private Sub Insert_into_tbl_account()
        connect()
        ' With no column list, the eight values are matched to the table's columns by position, so
        ' their order here must follow the table's column order.
        Sql = "insert into tbl_account values(@Date_Uac,@username,@Password,@Shop_ID,@FirstName,@LastName,@Status,@Remark)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then cmd = New SqlCommand(Sql, Cn) Else cmd = New SqlCommand(Sql, Cn2)
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Date_Uac", GetdateStart(Today))
        cmd.Parameters.AddWithValue("username", txt_Username.Text)
        cmd.Parameters.AddWithValue("Password", txt_password.Text)
        ' Every account inserted from this form gets the fixed shop id S01.
        cmd.Parameters.AddWithValue("Shop_ID", "S01")
        cmd.Parameters.AddWithValue("FirstName", txt_first_name.Text)
        cmd.Parameters.AddWithValue("LastName", txt_Last_name.Text)
        cmd.Parameters.AddWithValue("Status", Txt_Status.Text)
        cmd.Parameters.AddWithValue("Remark", txt_Remark.Text)
        ' The affected-row count is compared with False, which converts to 0. So zero rows shows
        ' the error, and any positive count takes the success path.
        If cmd.ExecuteNonQuery = False Then
            Call msg_error("เพิ่มข้อมูลผู้ใช้งาน ไม่สำเร็จ !", "ผิดพลาด")
        Else
            ' Refreshes the list on the account list form so the new row shows there.
            frm_User_Account.Reset_Listview_UserAccount()
            Call msg_ok("เพิ่มข้อมูลและกำหนดสิทธิ์ผู้ใช้งาน สำเร็จ", "สำเร็จ")
            Call Claer_Textbox()
        End If
    End Sub

    Private Sub frm_New_UserAccount_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clears the fields and grid on every close, including the close that follows a successful
        ' save.
        Call Claer_Textbox()
    End Sub

    Private Sub Update_username_Account()
        connect()
        ' The username is both the new value and the key, so the row updated is the one whose
        ' username equals the text box. A username typed differently matches no row and shows the
        ' failure message.
        Sql = "update tbl_account set username=@username, Password=@Password, Firstname=@FirstName, Lastname=@LastName,Status=@Status, remark=@Remark where username=@username"
        If My.Settings.Swicht_ConnectionString_Control = "" Then cmd = New SqlCommand(Sql, Cn) Else cmd = New SqlCommand(Sql, Cn2)
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("username", txt_Username.Text)
        cmd.Parameters.AddWithValue("Password", txt_password.Text)
        cmd.Parameters.AddWithValue("FirstName", txt_first_name.Text)
        cmd.Parameters.AddWithValue("LastName", txt_Last_name.Text)
        cmd.Parameters.AddWithValue("Status", Txt_Status.Text)
        cmd.Parameters.AddWithValue("Remark", txt_Remark.Text)
        If cmd.ExecuteNonQuery = False Then
            Call msg_error("แก้ไข ข้อมูลผู้ใช้งาน ไม่สำเร็จ !", "ผิดพลาด")
        Else
            frm_User_Account.Reset_Listview_UserAccount()
            Call msg_ok("แก้ไขข้อมูลผู้ใช้งาน สำเร็จ", "สำเร็จ")
            Call Claer_Textbox()
        End If
    End Sub

    '========== Tab 2 ==========
    Friend Sub Get_combo_permission()
        ' ตั้งค่า SQL command สำหรับดึงข้อมูล
        Sql = "select Distinct permiss_catgory from tbl_account_permiss Order by permiss_catgory ASC"
        ' ใช้ cmd_excuteComboBoxAndListBox สำหรับดึงข้อมูลจากฐานข้อมูล และเติม ComboBox
        cmd_excuteComboBoxAndListBox(Combo_catgory_permission)
        ' เพิ่มตัวเลือก "ทั้งหมด"
        Combo_catgory_permission.Items.Add("ทั้งหมด")
        Combo_catgory_permission.Text = "ทั้งหมด"
        ' Setting the combo text does not reload the grid, because the change handler only acts
        ' while the combo has focus. The grid is loaded explicitly here instead.
        Get_data_permission()
    End Sub

    Private Sub Combo_catgory_permission_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_catgory_permission.SelectedIndexChanged
        ' เช็คว่าผู้ใช้เลือก ComboBox นี้จริง ก่อนดึงข้อมูล
        If Combo_catgory_permission.ContainsFocus Then
            ' The focus check skips reloads triggered by code, such as the initial selection
            ' above.
            Get_data_permission()
        End If
    End Sub
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Each key release passes the same key string, the value 1500 and a grid-reload callback
        ' to StartDelayedAction; the button click below reloads at once.
        StartDelayedAction("frm_user_account_ad_SearchControl1", 1500, Sub() Get_data_permission())
    End Sub
    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Get_data_permission()
    End Sub
    Private Sub Get_data_permission()
        Dim searchText As String = CleanTextinput(SearchControl1.Text)

        ' An empty search gives LIKE '%%', which matches every non-null category and name, so the
        ' filter then has no effect.
        Dim whereSearch As String = $"(permiss_catgory LIKE '%{searchText}%' OR permiss_name LIKE '%{searchText}%')"
        ' The appended item (the text compared here) removes the category condition; any other
        ' selection adds an equality filter on the cleaned category text.
        Dim whereCatgory As String = If(Combo_catgory_permission.Text = "ทั้งหมด", "", $" AND permiss_catgory = '{CleanTextinput(Combo_catgory_permission.Text)}'")

        ' The first SELECT makes one header row per matching category, with NULL code and
        ' permiss_rows -1. The second returns the item rows, with permiss_value taken from this
        ' user's access row or 0 when there is none. ORDER BY covers the whole union, so a
        ' category with items at rows 1 and 2 comes out as header (-1), item 1, item 2.
        Sql = $"
        SELECT  
            NULL AS permiss_code,
            permiss_catgory,
            NULL AS permiss_name,
            NULL AS permiss_detail,
            NULL AS permiss_value,
            -1 AS permiss_rows,  -- ให้หัวหมวดอยู่ลำดับแรก
	        NULL AS permiss_priority
        FROM tbl_account_permiss
        WHERE {whereSearch} {whereCatgory}
        GROUP BY permiss_catgory

        UNION ALL

        SELECT 
            ps.permiss_code, 
            ps.permiss_catgory,
            ps.permiss_name,
            ps.permiss_detail,
            ISNULL(psa.permiss_value, 0) AS permiss_value,
            ps.permiss_rows,
	        ps.permiss_priority
        FROM tbl_account_permiss ps
        LEFT JOIN tbl_account_permiss_access psa ON ps.permiss_code = psa.permiss_code AND psa.user_id = '{user_id}'
        WHERE {whereSearch} {whereCatgory}
        ORDER BY 
            permiss_catgory,
            permiss_rows;"

        Dim dt As DataTable = cmd_excuteTeDataTable()

        With DataGridView_permission
            ' Clearing first keeps grid row index r in step with DataTable row r in the loop.
            .Rows.Clear()
            Dim num As Integer = 1
            For r As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(r).Height = 25

                If Not IsDBNull(dt.Rows(r)("permiss_code")) Then
                    ' The number counts item rows only and runs across categories. For example:
                    ' header, 1, 2, header, 3.
                    .Rows(r).Cells(0).Value = num
                    num += 1
                    .Rows(r).Cells(1).Value = dt.Rows(r)("permiss_code").ToString()
                    .Rows(r).Cells(2).Value = dt.Rows(r)("permiss_name").ToString()

                    ' Only a stored value of 1 ticks the box; items with no access row come back
                    ' as 0 and stay unticked.
                    If dt.Rows(r)("permiss_value") = 1 Then
                        .Rows(r).Cells(3).Value = True
                    End If
                    ' The name colour marks priority 1 items in red. check_datagridview later
                    ' reads this colour back to choose which rows to tick.
                    If dt.Rows(r)("permiss_priority") = 1 Then
                        .Rows(r).Cells(2).Style.ForeColor = Color.Red
                    Else
                        .Rows(r).Cells(2).Style.ForeColor = Color.Black
                    End If
                Else
                    ' แถวหมวดหมู่
                    .Rows(r).Cells(2).Value = dt.Rows(r)("permiss_catgory").ToString()
                    ' ✅ ทำให้ cell[3] ว่าง (ไม่เป็น null, ไม่ readonly)
                    Dim emptyCell As New DataGridViewTextBoxCell()
                    emptyCell.Value = ""
                    ' Replacing the checkbox cell with an empty text cell stops a header row from
                    ' showing a tickable box. If the row then reports more cells than the grid has
                    ' columns, the cell at index 4 is removed.
                    .Rows(r).Cells(3) = emptyCell : If .Rows(r).Cells.Count > .Rows(r).DataGridView.ColumnCount Then .Rows(r).Cells.RemoveAt(4)

                    For j As Integer = 0 To .Columns.Count - 1
                        .Rows(r).Cells(j).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                        .Rows(r).Cells(j).Style.BackColor = Color.LightGray
                    Next
                End If
            Next
        End With
    End Sub

    Private Sub DataGridView_permission_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView_permission.CellMouseClick
        ' ตรวจสอบว่าเป็นการคลิกปุ่มเมาส์ขวา
        If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ' รีเซ็ตตัวแปร
            permiss_code = ""

            ' ใช้ Try-Catch เพื่อป้องกันความล้มเหลว
            Try
                With DataGridView_permission
                    ' ยกเลิกการเลือกแถวทั้งหมด (ถ้าจำเป็น)
                    .ClearSelection()
                    .Rows(e.RowIndex).Selected = True
                    ' Selecting the row and moving the current cell makes the clicked row visibly
                    ' the one the menu acts on.
                    .CurrentCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)

                    ' ตรวจสอบคอลัมน์และค่าในคอลัมน์ permiss_code
                    If .Columns.Count > 1 AndAlso .Rows(e.RowIndex).Cells(1).Value IsNot Nothing Then
                        ' Header rows have Nothing in cell 1, so permiss_code stays empty and no
                        ' menu appears for them.
                        permiss_code = .Rows(e.RowIndex).Cells(1).Value.ToString()

                        ' แสดงเมนูสำหรับทุกค่าที่ไม่ใช่ค่าว่าง
                        If permiss_code = "" Then
                            'ไม่ทำอะไร
                        Else
                            ' แปลงตำแหน่งเมาส์เป็น Point
                            Dim mousePosition As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)

                            ' แสดง ContextMenuStrip
                            ContextMenuStrip1.Show(mousePosition)

                        End If

                    End If
                End With
            Catch ex As Exception
                ' แสดงข้อความข้อผิดพลาด
                MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub Btn_save_permission_Click(sender As Object, e As EventArgs) Handles Btn_save_permission.Click
        ' Permissions are keyed by user_id, so they cannot be stored until the account has an id.
        If user_id = 0 Then
            msg_confirm("ยังไม่พร้องการตั้งค่า กรุณาบันทึกยูเชอร์ผู้ใช้งานก่อน !", "แจ้งเตือน") : Exit Sub
        Else
            If confirm("คุณต้องการบันทึกสิทธิ์การใชงาน ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            save_permission()
        End If
    End Sub

    ''' <summary>
    ''' For each item row now in the grid, the user's access row for that code is deleted, and a new
    ''' one with value 1 is inserted if the box is ticked. An unticked item is left with no row,
    ''' which the grid query reads as 0. Rows hidden by the current search or category filter are
    ''' not touched.
    ''' </summary>
    Private Sub save_permission()
        Dim d As Integer = 0
        With DataGridView_permission
            ' เริ่มการทำงานเมื่อผู้ใช้คลิกบันทึก
            For r As Integer = 0 To .Rows.Count - 1
                ' อ่าน permiss_code ของแต่ละแถว
                Dim permissCode As String = .Rows(r).Cells(1).Value

                ' ถ้าไม่มี permiss_code จะไม่ทำการบันทึกค่า
                If Not String.IsNullOrEmpty(permissCode) Then
                    ' The delete runs through the shared cmd_excuteNonquery, which reads the Sql
                    ' just assigned, before any insert for the same code.
                    Sql = "delete from tbl_account_permiss_access where user_id = '" & user_id & "' AND permiss_code='" & permissCode & "'"
                    cmd_excuteNonquery()
                    ' ตรวจสอบค่าของ DataGridViewCheckBoxColumn
                    If .Rows(r).Cells(3).Value = True Then
                        connect()
                        Sql = "insert into tbl_account_permiss_access (user_id,permiss_code,permiss_value) values(@user_id,@permiss_code,@permiss_value)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then cmd = New SqlCommand(Sql, Cn) Else cmd = New SqlCommand(Sql, Cn2)
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@user_id", user_id)
                        cmd.Parameters.AddWithValue("@permiss_code", permissCode)
                        cmd.Parameters.AddWithValue("@permiss_value", 1)
                        ' A failed insert leaves the method at once. Later rows are not processed,
                        ' no message is shown, and neither the session permissions nor the grid
                        ' are reloaded.
                        If cmd.ExecuteNonQuery = False Then
                            d = 0 : Exit Sub
                        Else
                            d += 1
                        End If
                    End If
                End If
            Next
            ' Reloads permissions for the user and shop shown on the main form, so changes to the
            ' signed-in account take effect without signing in again.
            Call LoadUserPermissions(frm_main.Lbl_ShopID.Text, frm_main.Lbl_Username.Text)
            ' d counts inserted rows, so saving with nothing ticked takes the second message,
            ' which reports the removal of access.
            If d > 0 Then
                msg_ok("บันทึกการตั้งค่าสิทธิ์การใช้งานสำเร็จ", "สำเร็จ")
            Else
                msg_ok("ยกเลิกสิทธิ์การใช้งานสำเร็จ", "สำเร็จ")
            End If
        End With
        ' Rebuilds the grid from the database so it shows what was actually stored.
        Call Get_data_permission()
    End Sub

    Private Sub btn_edit_Name_permission_Click(sender As Object, e As EventArgs) Handles btn_edit_Name_permission.Click
        '========================================
        ' กำหนดรหัสผ่าน
        Dim correctPassword As String = "<ADMIN_PASSWORD>"

        ' ขอรหัสผ่านจากผู้ใช้
        Dim userPassword As String = PromptPassword("ยืนยันรหัสผ่าน")

        ' ตรวจสอบรหัสผ่าน
        If String.IsNullOrEmpty(userPassword) Then
            ' An empty or cancelled entry stops here without checking it against the expected
            ' value.
            MessageBox.Show("ยกเลิกการดำเนินการ")
            Exit Sub
        ElseIf userPassword <> correctPassword Then
            msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
            Exit Sub
        End If
        '========================================

        If String.IsNullOrEmpty(permiss_code) Then
            msg_confirm("ไม่พบ permiss_code !", "แจ้งเตือน") : Exit Sub
        Else
            Sql = $"SELECT 
            permiss_code, 
            permiss_catgory,
            permiss_name,
            permiss_priority
        FROM 
            tbl_account_permiss WHERE permiss_code='" & permiss_code & "'"

            Dim dt As DataTable = cmd_excuteTeDataTable()

            If dt.Rows.Count > 0 Then
                ' Fills the edit form with the stored values; old and new name both start as the
                ' current name.
                With frm_User_editNamePermission
                    ' ส่งข้อมูลจากแถวที่คลิกไปยังฟอร์มแก้ไข
                    .lbl_permiss_code.Text = dt.Rows(0)("permiss_code").ToString()
                    .Txt_Old_permiss_catgory.Text = dt.Rows(0)("permiss_catgory").ToString()
                    .Txt_Old_permiss_Name.Text = dt.Rows(0)("permiss_name").ToString()
                    .Txt_New_permiss_Name.Text = dt.Rows(0)("permiss_name").ToString()
                    ' The stored priority is converted to a Boolean for the checkbox, so 1 ticks
                    ' it and 0 leaves it clear.
                    .CheckBox_priority_edit.Checked = dt.Rows(0)("permiss_priority")
                    ' แสดงฟอร์มแก้ไข
                    .ShowDialog()
                End With
            Else
                msg_confirm("ไม่พบ ข้อมูลนี้ !", "แจ้งเตือน")
            End If
        End If
    End Sub

    Private Sub btn_check_normal_Click(sender As Object, e As EventArgs) Handles btn_check_colorBlack.Click
        check_datagridview("checkBlack")
    End Sub

    Private Sub btn_check_colorRed_Click(sender As Object, e As EventArgs) Handles btn_check_colorRed.Click
        check_datagridview("checkRed")
    End Sub
    Private Sub btn_check_All_Click_1(sender As Object, e As EventArgs) Handles btn_check_All.Click
        check_datagridview("checkAll")
    End Sub
    ''' <summary>
    ''' Only changes the ticks in the grid; nothing is written until the permissions are saved. Each
    ''' item row is first unticked, then ticked if it fits the mode. For example, a red row and a
    ''' black row under checkRed end up True and False. An unknown mode leaves every row unticked.
    ''' </summary>
    Private Sub check_datagridview(checkType As String)
        With DataGridView_permission
            For r As Integer = 0 To .Rows.Count - 1
                Dim permissCode As String = ""
                If .Rows(r).Cells(1).Value IsNot Nothing Then
                    permissCode = .Rows(r).Cells(1).Value.ToString()
                End If

                If Not String.IsNullOrEmpty(permissCode) Then
                    Dim checkCol As Integer = 3
                    .Rows(r).Cells(checkCol).Value = False

                    ' The colour set by Get_data_permission is the only priority information the
                    ' grid holds, so this depends on that method's Red and Black assignments.
                    Dim fontColor As Color = .Rows(r).Cells(2).Style.ForeColor

                    If checkType = "checkBlack" AndAlso fontColor = Color.Black Then
                        .Rows(r).Cells(checkCol).Value = True
                    ElseIf checkType = "checkRed" AndAlso fontColor = Color.Red Then
                        .Rows(r).Cells(checkCol).Value = True
                    ElseIf checkType = "checkAll" Then
                        .Rows(r).Cells(checkCol).Value = True
                    End If
                End If
            Next
        End With
    End Sub

End Class
