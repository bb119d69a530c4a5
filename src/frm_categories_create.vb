''' <summary>
''' Form that adds a row to tbl_expense_category or edits an existing one. The caption of
''' btn_Confirm decides the mode: the save caption inserts a row, and the edit caption updates the
''' row whose key is held in category_id. Both paths validate the name and ask for confirmation.
''' They then run a parameterized command on the connection chosen by the setting, refresh any
''' visible list forms, reset the fields and close the form.
''' </summary>
Public Class frm_categories_create
    ''' <summary>
    ''' Key of the row being edited; Update_table is refused while it is zero or negative.
    ''' </summary>
    Public category_id As Integer = 0
    Private Sub frm_categories_create_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Friend Sub Clear_TextBox()
        ' Setting the key back to 0 and restoring the save caption returns the form to insert
        ' mode, because btn_Confirm_Click branches on that caption text.
        category_id = 0
        txt_category_name.Text = ""
        txt_categorie_description.Text = ""
        btn_Confirm.Text = "บันทึกข้อมูล"
        btn_Confirm.ForeColor = Color.Blue
    End Sub
    Private Function ValidateForm() As Boolean
        'เช็คชื่อ
        If String.IsNullOrWhiteSpace(txt_category_name.Text) Then
            M_cd.msg_confirm("กรุณา ระบุชื่อ !", "แจ้งเตือน")
            txt_category_name.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        If Not ValidateForm() Then Exit Sub
        ' The mode is picked by exact caption match, so a caption that matches neither string
        ' makes the click do nothing.
        If btn_Confirm.Text = "บันทึกข้อมูล" Then
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call Insert_into()
        ElseIf btn_Confirm.Text = "แก้ไขข้อมูล" Then
            If category_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัส ที่จะทำการอัปเดต", "แจ้งเตือน")
            Else
                If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    Call Update_table()
                End If
            End If
        End If
    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor

        M_cd.connect()
        M_cd.Sql = "insert into tbl_expense_category (
            category_name,
            description
        ) values(
            @category_name,
            @description
        );
        SELECT SCOPE_IDENTITY();"

        ' An empty setting selects Cn and anything else selects Cn2, and Update_table repeats the
        ' same choice.
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@category_name", M_gn.CleanTextinput(txt_category_name.Text))
        M_cd.cmd.Parameters.AddWithValue("@description", M_gn.CleanTextinput(txt_categorie_description.Text))
        ' ExecuteScalar returns the SCOPE_IDENTITY value from the second statement. A key such as
        ' 12 parses through its string form, while a Nothing or DBNull result (whose text is
        ' empty) fails TryParse and shows the failure message.
        Dim result = M_cd.cmd.ExecuteScalar()
        Dim generatedId As Integer
        If result Is Nothing OrElse Not Int32.TryParse(result.ToString(), generatedId) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        'ดึงค่าที่ตาราง
        generatedId = Convert.ToInt32(result)
        'โหลดหน้าใหม่
        Call reset_list()
        M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        Call Clear_TextBox()
        Me.Close()
    End Sub
    Private Sub reset_list()
        ' Each list form is refreshed only when it is currently shown, so a new category appears
        ' there without reopening it.
        Dim f0 As frm_categories_list = frm_categories_list
        If f0.Visible Then
            f0.Search_Data_To_DataGridView1()
        End If
        f0 = Nothing
        Dim f1 As frm_PR_category_item_select = frm_PR_category_item_select
        If f1.Visible Then
            f1.Search_Data_To_DataGridView1()
        End If
        f1 = Nothing
    End Sub
    Private Sub Update_table()
        'แก้ไขหมวดหมู่
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "UPDATE tbl_expense_category SET
            category_name = @category_name,
            description = @description
            WHERE category_id = @category_id"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@category_name", M_gn.CleanTextinput(txt_category_name.Text))
        M_cd.cmd.Parameters.AddWithValue("@description", M_gn.CleanTextinput(txt_categorie_description.Text))
        M_cd.cmd.Parameters.AddWithValue("@category_id", category_id)
        ' Zero affected rows means no row matched category_id, and the form then stays open with
        ' the user's input intact.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("อัพเดตข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            'โหลดหน้าใหม่
            Call reset_list()
            M_cd.msg_ok("อัพเดตข้อมูลสำเร็จ", "สำเร็จ")
            Call Clear_TextBox()
            Me.Close()
        End If

    End Sub
End Class
