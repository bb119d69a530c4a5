''' <summary>
''' Adds or edits one login of tb_User_Account for frm_UserList: name, password, shop and the
''' permissions Chk_1..Chk_11 ("1" ticked, "0" not). The save caption picks the mode:
''' "บันทึกข้อมูล" inserts, any other caption updates the row of Txt_Username.
''' </summary>
Public Class frm_UserAdnew
    ''' <summary>
    ''' Shops keeps the shop rows in the same order as the combo items, so combo index N always maps
    ''' to Shops row N.
    ''' </summary>
    Private ReadOnly Shops As New DataTable

    Private Sub frm_UserAdnew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_Password.UseSystemPasswordChar = True
        Combo_Shop_Name.DropDownStyle = ComboBoxStyle.DropDownList
        ' The shown shop name is saved before the list is rebuilt and put back afterwards, so a
        ' matching item is selected again.
        Dim shop_name As String = Combo_Shop_Name.Text
        M_cd.Sql = "select Shop_ID, Shop_Name from tb_Shop Order by Shop_Name"
        ' Clearing before Merge stops a second load from adding duplicate rows, which would break
        ' the index mapping to the combo.
        Shops.Clear()
        Shops.Merge(M_cd.cmd_excuteTeDataTable())
        Combo_Shop_Name.Items.Clear()
        For Each r As DataRow In Shops.Rows
            Combo_Shop_Name.Items.Add(r("Shop_Name").ToString)
        Next
        Combo_Shop_Name.Text = shop_name
    End Sub

    ''' <summary>
    ''' The array order fixes the column mapping: CheckBox1 fills Chk_1 and so on, up to CheckBox11
    ''' filling Chk_11.
    ''' </summary>
    Private Function Boxes() As CheckBox()
        Return {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11}
    End Function

    Friend Sub Claer_Textbox()
        Txt_Username.Text = ""
        Txt_Password.Text = ""
        Txt_Name.Text = ""
        Txt_Lastname.Text = ""
        Txt_Remark.Text = ""
        Lbl_Shop_ID.Text = ""
        Combo_Shop_Name.Text = ""
        For Each c In Boxes()
            c.Checked = False
        Next
        Txt_Username.Enabled = True
        ' Setting this caption puts the form back into insert mode for the next save.
        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
    End Sub

    Private Sub Combo_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Shop_Name.SelectedIndexChanged
        ' SelectedIndex is -1 when no item is chosen, so the label keeps its old value.
        If Combo_Shop_Name.SelectedIndex >= 0 Then Lbl_Shop_ID.Text = Shops.Rows(Combo_Shop_Name.SelectedIndex)("Shop_ID").ToString
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Txt_Username.Text = "" OrElse Txt_Password.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุชื่อผู้ใช้และรหัสผ่าน !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Only the combo handler fills Lbl_Shop_ID, so an empty label means no shop was picked.
        If Lbl_Shop_ID.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกร้านค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim is_new As Boolean = Btn_Save.Text = "บันทึกข้อมูล"
        M_cd.connect()
        ' An empty setting uses Cn and any other value uses Cn2.
        Dim cn = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        If is_new Then
            ' The duplicate check runs only when inserting. An update finds its row by the same
            ' username.
            M_cd.cmd = New SqlClient.SqlCommand("select count(*) from tb_User_Account where Username=@Username", cn)
            M_cd.cmd.Parameters.AddWithValue("@Username", Txt_Username.Text)
            If CInt(M_cd.cmd.ExecuteScalar()) > 0 Then
                M_cd.msg_confirm("ชื่อผู้ใช้นี้มีแล้วในระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
        End If
        If M_cd.confirm(If(is_new, "คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?"), "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' This builds the column list "Chk_1,Chk_2,...,Chk_11" that the insert statement uses.
        Dim chk As String = String.Join(",", Enumerable.Range(1, 11).Select(Function(i) "Chk_" & i))
        If is_new Then
            M_cd.Sql = "insert into tb_User_Account (Username, Password, FirstName, LastName, Remark, Shop_ID, " & chk & ") values (@Username, @Password, @FirstName, @LastName, @Remark, @Shop_ID, " &
                String.Join(",", Enumerable.Range(1, 11).Select(Function(i) "@Chk_" & i)) & ")"
        Else
            M_cd.Sql = "update tb_User_Account set Password=@Password, FirstName=@FirstName, LastName=@LastName, Remark=@Remark, Shop_ID=@Shop_ID, " &
                String.Join(",", Enumerable.Range(1, 11).Select(Function(i) "Chk_" & i & "=@Chk_" & i)) & " where Username=@Username"
        End If
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, cn)
        M_cd.cmd.Parameters.AddWithValue("@Username", Txt_Username.Text)
        M_cd.cmd.Parameters.AddWithValue("@Password", Txt_Password.Text)
        M_cd.cmd.Parameters.AddWithValue("@FirstName", Txt_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("@LastName", Txt_Lastname.Text)
        M_cd.cmd.Parameters.AddWithValue("@Remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("@Shop_ID", Lbl_Shop_ID.Text)
        ' n starts at 1 and moves in step with Boxes, so the third box fills @Chk_3.
        Dim n As Integer = 1
        For Each c In Boxes()
            M_cd.cmd.Parameters.AddWithValue("@Chk_" & n, If(c.Checked, "1", "0"))
            n += 1
        Next
        ' No affected row (for example, an update whose username no longer exists) shows a warning
        ' and keeps the form open with its data.
        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูลไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        ' Clearing before Close leaves the form in insert mode if it is opened again.
        Claer_Textbox()
        Me.Close()
    End Sub
End Class
