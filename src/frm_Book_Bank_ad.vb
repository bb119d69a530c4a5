''' <summary>
''' Adds or edits a bank account record in TB_Book_Bank through one entry form, and the Save
''' button's caption decides which mode runs. On load, the type combo is filled from existing types.
''' Enter moves between fields, and the save handler checks the required fields before routing to
''' Insert_into or Update_Table. Both write paths use the shared Sql, cmd and connection objects,
''' choosing Cn or Cn2 from a setting, and refresh frm_Book_Bank_Lis when it is open. An insert also
''' links the current user to the new ID in TB_Book_Bank_Permiss, and Clear_TextBox then returns the
''' form to add mode.
''' </summary>
Public Class frm_Book_Bank_ad
    Private Sub frm_Book_Bank_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The shared Sql variable is what the fill helper reads, so it must be set before the
        ' call. Distinct with Order by gives each existing type once, sorted, as the combo
        ' choices.
        Sql = "select Distinct Book_Type from TB_Book_Bank Order by Book_Type ASC"
        cmd_excuteComboBoxAndListBox(Combo_Type_Book)
    End Sub

    Private Sub frm_Book_Bank_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Txt_Book_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Book_ID.KeyPress
        ' Chr(13) is the Enter key. Marking it handled keeps it out of the text box, and moving
        ' focus forms the chain ID, name, bank, branch, then Save.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Book_Name.Focus()
        End If
    End Sub

    Private Sub Txt_Book_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Book_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Bank_Name.Focus()
        End If
    End Sub

    Private Sub Txt_Bank_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bank_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Loca.Focus()
        End If
    End Sub

    Private Sub Txt_Loca_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Loca.KeyPress
        ' The last field in the chain hands focus to the Save button, so a further Enter presses
        ' it.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to add mode. It re-enables the ID box and restores the save caption that
    ''' btn_Save_Click tests, so the next save inserts rather than updates. Status defaults to the
    ''' open value instead of blank.
    ''' </summary>
    Friend Sub Clear_TextBox()
        Txt_Book_ID.Text = ""
        Txt_Book_ID.Enabled = True
        Txt_Book_Name.Text = ""
        Txt_Bank_Name.Text = ""
        Txt_Loca.Text = ""
        Combo_Type_Book.Text = ""
        Combo_Book_Status.Text = "เปิดใช้"
        Txt_Remark.Text = ""
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Required fields are checked in screen order, and only the first empty one is reported
        ' and focused. Remark, status and the check boxes are optional. After these checks, the
        ' caption of btn_Save picks insert or update.
        If Txt_Book_ID.Text = "" Then
            msg_confirm("กรุณาระบุหมายเลขบัญชี ID !", "แจ้งเตือน")
            Txt_Book_ID.Focus()

        ElseIf Txt_Book_Name.Text = "" Then
            msg_confirm("กรุณาระบุชื่อบัญชี !", "แจ้งเตือน")
            Txt_Book_Name.Focus()

        ElseIf Txt_Bank_Name.Text = "" Then
            msg_confirm("กรุณาระบุชื่อธนาคาร !", "แจ้งเตือน")
            Txt_Bank_Name.Focus()

        ElseIf Txt_Loca.Text = "" Then
            msg_confirm("กรุณาระบุสาขา !", "แจ้งเตือน")
            Txt_Loca.Focus()

        ElseIf Combo_Type_Book.Text = "" Then
            msg_confirm("กรุณาระบุกลุ่ม/ประเภท !", "แจ้งเตือน")
            Combo_Type_Book.Focus()

            'บันทึกข้อมูล
        ElseIf btn_Save.Text = "บันทึกข้อมูล" Then
            ' Quotes in the ID are doubled so the text stays inside the SQL literal. Any count
            ' above zero means the ID already exists: an ID already stored gives 1 and stops the
            ' insert before the confirmation.
            Sql = "select count (*) from TB_Book_Bank where Book_ID='" & Txt_Book_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("เลขบัญชีซ้ำ ไม่สามารถลงหมายเลขบัญชี ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Book_ID.Select()
                Exit Sub
            Else

                If MsgBoxResult.No = confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") Then
                    Exit Sub
                End If

                Insert_into()
            End If

            '------------------------------------------------------------------------------------------------------------
            'แก้ไขข้อมูล
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            ' No duplicate check is needed on edit, because Book_ID is not in the update's SET
            ' list.
            If MsgBoxResult.No = confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") Then
                Exit Sub
            End If

            Update_Table()
        End If
    End Sub

    Private Sub Insert_into()  'เพิ่มข้อมูล----------------------------------------------------------------
        Cursor.Current = Cursors.WaitCursor
        connect()

        ' The nine Activate columns take the check boxes' Boolean states in order, CheckEdit1 to
        ' Activate1 through CheckEdit9 to Activate9.
        Sql = "insert into TB_Book_Bank (Book_ID,Book_Name,Book_Bank_Name,Book_Loca,Book_Type,Book_Status,Book_Remark,Activate1,Activate2,Activate3,Activate4,Activate5,Activate6,Activate7,Activate8,Activate9) values(@Book_ID,@Book_Name,@Book_Bank_Name,@Book_Loca, @Book_Type,@Book_Status,@Book_Remark,@Activate1,@Activate2,@Activate3,@Activate4,@Activate5,@Activate6,@Activate7,@Activate8,@Activate9)"

        ' An empty connection switch setting selects Cn, and any other value selects Cn2. The same
        ' test is repeated for every command, so both inserts and the update go through the same
        ' connection.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Book_ID", Txt_Book_ID.Text)
        ' Name and branch are trimmed, but the ID, bank and remark are stored as typed, so spaces
        ' around the ID become part of the stored value.
        cmd.Parameters.AddWithValue("Book_Name", Txt_Book_Name.Text.Trim)
        cmd.Parameters.AddWithValue("Book_Bank_Name", Txt_Bank_Name.Text)
        cmd.Parameters.AddWithValue("Book_Loca", Txt_Loca.Text.Trim)
        cmd.Parameters.AddWithValue("Book_Type", Combo_Type_Book.Text)
        cmd.Parameters.AddWithValue("Book_Status", Combo_Book_Status.Text)
        cmd.Parameters.AddWithValue("Book_Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("Activate1", CheckEdit1.Checked)
        cmd.Parameters.AddWithValue("Activate2", CheckEdit2.Checked)
        cmd.Parameters.AddWithValue("Activate3", CheckEdit3.Checked)
        cmd.Parameters.AddWithValue("Activate4", CheckEdit4.Checked)
        cmd.Parameters.AddWithValue("Activate5", CheckEdit5.Checked)
        cmd.Parameters.AddWithValue("Activate6", CheckEdit6.Checked)
        cmd.Parameters.AddWithValue("Activate7", CheckEdit7.Checked)
        cmd.Parameters.AddWithValue("Activate8", CheckEdit8.Checked)
        cmd.Parameters.AddWithValue("Activate9", CheckEdit9.Checked)
        ' Zero affected rows means the account row was not written, and the permission insert is
        ' then skipped.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("เพิ่มข้อมูล TB_Book_Bank ไม่สำเร็จ !", "แจ้งเตือน")
        Else

            'บันทึกข้อมูลสิทธิ์ user
            Sql = "insert into TB_Book_Bank_Permiss (Book_ID,User_Permiss) values(@Book_ID,@User_Permiss)"
            ' Runs only after the account row is written. It links the new ID to the user name
            ' shown on the main form's label.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Book_ID", Txt_Book_ID.Text)
            cmd.Parameters.AddWithValue("User_Permiss", Frm_main.Lbl_Username.Text)
            If cmd.ExecuteNonQuery() > 0 Then
                ' The list form is requeried only while it is visible.
                If frm_Book_Bank_Lis.Visible = True Then
                    frm_Book_Bank_Lis.Get_Data_To_GridView1()
                End If

                msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
                ' After an insert the form stays open and is cleared for the next entry, whereas a
                ' successful edit closes it.
                Clear_TextBox()

            Else
                msg_confirm("เพิ่มข้อมูล TB_Book_Bank_Permiss ไม่สำเร็จ !", "แจ้งเตือน")
            End If
        End If
    End Sub

    Private Sub Update_Table()  'แก้ไข--------------------------------------------------------------------------
        'หมายเหตุ หมายเลขบัญชี จะแก้ไม่ได้

        Cursor.Current = Cursors.WaitCursor
        connect() 'เรียกใช้งานฟอร์ม connect ข้อมูลเพื่อติดต่อ database
        ' Book_ID appears only in the WHERE clause, so the account number cannot change here. If
        ' no row has that ID, ExecuteNonQuery returns 0 and the failure message is shown.
        Sql = "Update TB_Book_Bank Set Book_Name=@Book_Name,Book_Bank_Name=@Book_Bank_Name,Book_Loca=@Book_Loca, Book_Type=@Book_Type,Book_Status=@Book_Status,Book_Remark=@Book_Remark,Activate1=@Activate1,Activate2=@Activate2,Activate3=@Activate3,Activate4=@Activate4,Activate5=@Activate5,Activate6=@Activate6,Activate7=@Activate7,Activate8=@Activate8,Activate9=@Activate9 Where Book_ID=@Book_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Book_ID", Txt_Book_ID.Text)
        cmd.Parameters.AddWithValue("Book_Name", Txt_Book_Name.Text.Trim)
        cmd.Parameters.AddWithValue("Book_Bank_Name", Txt_Bank_Name.Text)
        cmd.Parameters.AddWithValue("Book_Loca", Txt_Loca.Text.Trim)
        cmd.Parameters.AddWithValue("Book_Type", Combo_Type_Book.Text)
        cmd.Parameters.AddWithValue("Book_Status", Combo_Book_Status.Text)
        cmd.Parameters.AddWithValue("Book_Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("Activate1", CheckEdit1.Checked)
        cmd.Parameters.AddWithValue("Activate2", CheckEdit2.Checked)
        cmd.Parameters.AddWithValue("Activate3", CheckEdit3.Checked)
        cmd.Parameters.AddWithValue("Activate4", CheckEdit4.Checked)
        cmd.Parameters.AddWithValue("Activate5", CheckEdit5.Checked)
        cmd.Parameters.AddWithValue("Activate6", CheckEdit6.Checked)
        cmd.Parameters.AddWithValue("Activate7", CheckEdit7.Checked)
        cmd.Parameters.AddWithValue("Activate8", CheckEdit8.Checked)
        cmd.Parameters.AddWithValue("Activate9", CheckEdit9.Checked)
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else

            If frm_Book_Bank_Lis.Visible = True Then
                frm_Book_Bank_Lis.Get_Data_To_GridView1()
            End If
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            Close()
        End If
    End Sub

End Class
