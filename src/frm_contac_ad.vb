''' <summary>
''' Collects a contact's group, name, address, phone and detail from the form and either inserts a
''' new TB_contac row or updates an existing one. The save button's caption acts as the mode flag:
''' Clear_text sets it to the save caption, and the click handler inserts when it sees that caption
''' or updates when it sees the edit caption. The fields are copied into form-level strings and then
''' bound as SQL parameters on a command built over Cn or Cn2, depending on a settings value. After
''' any successful write, the grid on frm_contac_list is refreshed.
''' </summary>
Public Class frm_contac_ad

    '=============Zone variable global form========================
    Dim ct_group, ct_name, ct_add, ct_conect, ct_detail As String

    Private Sub frm_contac_ad_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    ''' <summary>
    ''' Besides emptying the inputs, this puts the button back into insert mode, so the next save
    ''' after a successful write adds a new row.
    ''' </summary>
    Friend Sub Clear_text()
        M_gn.ClearInputs(Combo_Group_con, txt_name_last, txt_add, txt_phone_contac, txt_Orther_contac)

        Btn_Save_ad.Text = "บันทึกข้อมูล"
        Btn_Save_ad.ForeColor = Color.Blue
    End Sub
    Private Sub Btn_Save_ad_Click(sender As Object, e As EventArgs) Handles Btn_Save_ad.Click


        '=========Zone Validate control Empty=================================
        If M_gn.ValidateInputsTextBoxComboBox(Combo_Group_con, txt_name_last, txt_add, txt_phone_contac) = False Then
            Exit Sub
        End If
        ct_group = Combo_Group_con.Text
        ct_name = txt_name_last.Text
        ct_add = txt_add.Text
        ct_conect = txt_phone_contac.Text
        ct_detail = txt_Orther_contac.Text

        '=======================Insert ZONE===================================
        If Btn_Save_ad.Text = "บันทึกข้อมูล" Then
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then : Exit Sub : End If
            M_cd.connect()
            M_cd.Sql = "insert into TB_contac (ct_group,ct_name,ct_add,ct_conect,ct_detail) values(@ct_group,@ct_name,@ct_add,@ct_conect,@ct_detail)"

            ' An empty setting routes the command to Cn, and anything else routes it to Cn2; the
            ' update branch makes the same choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)   'ต่อกับ คอนเนชันตัวmain
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2) 'ต่อกับ คอนเนชันตัวsub
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("ct_group", ct_group)
            M_cd.cmd.Parameters.AddWithValue("ct_name", ct_name)
            M_cd.cmd.Parameters.AddWithValue("ct_add", ct_add)
            M_cd.cmd.Parameters.AddWithValue("ct_conect", ct_conect)
            M_cd.cmd.Parameters.AddWithValue("ct_detail", ct_detail)

            ' ExecuteNonQuery returns the affected row count, so 0 shows a warning and leaves the
            ' inputs untouched for another try.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Else
                frm_contac_list.Get_Data_To_GridView1()
                M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                Clear_text()
            End If
            '=======================Update ZONE===================================
        ElseIf Btn_Save_ad.Text = "แก้ไขข้อมูล" Then
            If M_cd.confirm("คุณต้องการอัพเดทข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then : Exit Sub : End If
            M_cd.connect()
            M_cd.Sql = "update TB_contac set ct_group=@ct_group,ct_name=@ct_name,ct_add=@ct_add,ct_conect=@ct_conect,ct_detail=@ct_detail where Rowsid=@Rowsid"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)   'ต่อกับ คอนเนชันตัวmain
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2) 'ต่อกับ คอนเนชันตัวsub
            End If
            M_cd.cmd.Parameters.Clear()
            ' The row key comes from the label's text, so if it matches no row, the update affects
            ' 0 rows and the failure message appears.
            M_cd.cmd.Parameters.AddWithValue("Rowsid", Lbl_Rows_id.Text)
            M_cd.cmd.Parameters.AddWithValue("ct_group", ct_group)
            M_cd.cmd.Parameters.AddWithValue("ct_name", ct_name)
            M_cd.cmd.Parameters.AddWithValue("ct_add", ct_add)
            M_cd.cmd.Parameters.AddWithValue("ct_conect", ct_conect)
            M_cd.cmd.Parameters.AddWithValue("ct_detail", ct_detail)

            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("แก้ไขไม่สำเร็จ", "แจ้งเตือน")
            Else
                frm_contac_list.Get_Data_To_GridView1()
                M_cd.msg_ok("อัพเดทข้อมูลสำเร็จ", "สำเร็จ")
                Clear_text()
                ' Unlike an insert, a successful update also closes the form.
                Me.Close()
            End If

        End If

    End Sub

End Class
