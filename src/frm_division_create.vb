Imports System.Data.SqlClient
Public Class frm_division_create
    ''' <summary>
    ''' Holds the key of the row being edited; 0 means none, Clear_TextBox resets it to 0, and the
    ''' edit path refuses any value of 0 or below.
    ''' </summary>
    Public division_id As Integer = 0

    Private Sub frm_division_create_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    ''' <summary>
    ''' Puts the form back into insert mode: the id goes to 0 and the button gets the insert caption
    ''' that btn_Confirm_Click tests for.
    ''' </summary>
    Friend Sub Clear_TextBox()
        division_id = 0
        txt_division_name.Text = ""
        txt_division_description.Text = ""
        btn_Confirm.Text = "บันทึกข้อมูล"
        btn_Confirm.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Only the name is required; an empty description passes and is saved as entered.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrWhiteSpace(txt_division_name.Text) Then
            M_cd.msg_confirm("กรุณา ระบุชื่อ !", "แจ้งเตือน")
            txt_division_name.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        If Not ValidateForm() Then Exit Sub
        ' The button caption alone picks the mode, so the captions set in Clear_TextBox and
        ' elsewhere must match these literals exactly; any other caption makes the click do
        ' nothing after validation.
        If btn_Confirm.Text = "บันทึกข้อมูล" Then
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Insert_into()

        ElseIf btn_Confirm.Text = "แก้ไขข้อมูล" Then
            ' Catches a form switched to the edit caption without an id being set, so no UPDATE
            ' runs against key 0.
            If division_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัส ที่จะทำการอัปเดต", "แจ้งเตือน")
            Else
                If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Update_table()
            End If
        End If
    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "insert into tbl_division (
            division_name,
            description
        ) values(
            @division_name,
            @description
        );
        SELECT SCOPE_IDENTITY();"

        ' An empty setting sends the command over Cn, any other value over Cn2; Update_table makes
        ' the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If


        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@division_name", CleanTextinput(txt_division_name.Text))
        M_cd.cmd.Parameters.AddWithValue("@description", CleanTextinput(txt_division_description.Text))

        ' The batch ends with SELECT SCOPE_IDENTITY(), so the scalar is the new key; a DBNull
        ' result turns into an empty string, fails TryParse and shows the failure message.
        Dim insertedId As Object = M_cd.cmd.ExecuteScalar()
        If insertedId Is Nothing OrElse Not Integer.TryParse(insertedId.ToString(), 0) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim newId As Integer = Convert.ToInt32(insertedId)

        ' The list is refreshed before the form is cleared and closed, so the grid already shows
        ' the new row.
        reset_list()
        M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        Clear_TextBox()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Refreshes the division list only while that form is shown, so a hidden list is not reloaded.
    ''' </summary>
    Private Sub reset_list()
        With frm_division_list
            If .Visible Then .Search_Data_To_DataGridView1()
        End With
    End Sub
    Private Sub Update_table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "UPDATE tbl_division SET
            division_name = @division_name,
            description = @description
            WHERE division_id = @division_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@division_name", CleanTextinput(txt_division_name.Text))
        M_cd.cmd.Parameters.AddWithValue("@description", CleanTextinput(txt_division_description.Text))

        M_cd.cmd.Parameters.AddWithValue("@division_id", division_id)

        ' Zero rows affected means no row matched division_id; the form then stays open with the
        ' entered values kept.
        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("อัพเดตข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            reset_list()
            M_cd.msg_ok("อัพเดตข้อมูลสำเร็จ", "สำเร็จ")
            Clear_TextBox()
            Me.Close()
        End If
    End Sub
End Class
