' Records a person interested in a home, either inserting a new row into TB_Home_Interested or
' updating an existing one, and can then send a summary over the LINE messaging API. The save
' button's caption selects the mode: one caption means insert, the other means update. Every
' database step assigns the shared Sql variable first and then calls a helper that reads it, so
' that order must be kept. After a successful insert or update, the code refreshes the list form
' if it is open, calls Line_Post_Messege and resets the fields.
Imports System.Data.SqlClient
Public Class frm_interested_in_Home_ad

    Private Sub frm_interested_in_Home_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The sales name can't be typed in; it is filled through the editor's button, which opens
        ' the user-selection dialog.
        Txt_user_name.ReadOnly = True

    End Sub

    Private Sub Txt_Project_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Project_Name.KeyPress
        ' Swallowing every key makes this box unusable for typing, so its value has to be set by
        ' other code.
        e.Handled = True
    End Sub

    Private Sub Txt_Name_Lastname_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then

            e.Handled = True
            txt_Nic_Name.Focus()
        End If
    End Sub

    Private Sub txt_Nic_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Nic_Name.KeyPress
        ' Pressing Enter moves through the fields in order: nickname, then contact, then the
        ' sales-name editor. Marking the key handled stops the Enter character from reaching the
        ' box.
        If e.KeyChar = ChrW(Keys.Enter) Then

            e.Handled = True
            Txt_Contac.Focus()
        End If
    End Sub

    Private Sub Txt_Contac_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Contac.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then

            e.Handled = True
            Txt_user_name.Focus()

        End If
    End Sub

    Private Sub frm_interested_in_Home_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the form resets every field and returns the button to insert mode, so the next
        ' time the form opens it starts blank.
        Clear_TextBox()

    End Sub

    Private Sub Clear_TextBox()
        DateTimePicker1.Value = Today
        Txt_Project_Name.Text = ""
        txt_Nic_Name.Text = ""
        Txt_Contac.Text = ""
        Txt_user_name.Text = ""
        txt_Nic_Name.Text = ""
        ' Setting this caption puts the form back in insert mode, because btn_Save_Click chooses
        ' insert or update by comparing this exact text.
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Required fields are checked in this order: interest area, nickname, sales name. Only the
        ' first empty one is reported and focused. The contact number is not required, so an empty
        ' contact goes through the duplicate check like any other value.
        If Txt_Project_Name.Text = "" Then
            msg_confirm("กรุณาเลือก พื้นที่สนใจ !", "แจ้งเตือน")
            Txt_Project_Name.Focus()
            Exit Sub
        ElseIf txt_Nic_Name.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล (ชื่อเล่น) !", "แจ้งเตือน")
            txt_Nic_Name.Focus()
            Exit Sub
        ElseIf Txt_user_name.Text = "" Then
            msg_confirm("กรุณา ระบุชื่อฝ่ายขาย !", "แจ้งเตือน")
            Txt_user_name.Focus()
            Exit Sub
        ElseIf btn_Save.Text = "บันทึกข้อมูล" Then

            ' The duplicate-phone check runs only in insert mode; an update never checks for
            ' duplicates. Doubling single quotes keeps a quote in the number from ending the SQL
            ' literal.
            Sql = "select count (IR_Contact) from TB_Home_Interested where IR_Contact='" & Replace(Txt_Contac.Text, "'", "''") & "'"

            If cmd_excuteScalar() > 0 Then
                msg_confirm("เบอร์โทรซ้ำ ( " & Txt_Contac.Text & " ) คุณไม่สามารถเพิ่มซ้ำกันได้ !", "แจ้งเตือน")
            Else

                ' Any answer other than No goes ahead with the insert.
                Select Case confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
                    Case vbNo
                        Exit Sub
                    Case Else
                        Insert_into()

                End Select
            End If


        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then

            Select Case confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
                Case vbNo
                    Exit Sub
                Case Else
                    Update_Table()
            End Select

        End If
    End Sub
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor

        connect()

        Sql = "insert into TB_Home_Interested (IR_Date,IR_GroupName,IR_Nic_Name,IR_Contact,IR_Remark,IR_user_id,ThemeID)" &
            " values(@IR_Date,@IR_GroupName,@IR_Nic_Name,@IR_Contact,@IR_Remark,@IR_user_id,@ThemeID)"
        ' An empty switch setting selects the Cn connection; any other value selects Cn2. The same
        ' rule is used in Update_Table.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' The parameter names have no "@" prefix; SqlClient still matches them to the @-named
        ' placeholders in the SQL text.
        cmd.Parameters.AddWithValue("IR_Date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("IR_GroupName", Txt_Project_Name.Text)
        cmd.Parameters.AddWithValue("IR_Nic_Name", txt_Nic_Name.Text)
        cmd.Parameters.AddWithValue("IR_Contact", Txt_Contac.Text)
        cmd.Parameters.AddWithValue("IR_Remark", "")
        cmd.Parameters.AddWithValue("IR_user_id", Lbl_user_id.Text)
        cmd.Parameters.AddWithValue("ThemeID", lbl_Theme_id.Text)


        ' A row count of zero is treated as failure. The fields are kept so the user can try
        ' again.
        If cmd.ExecuteNonQuery = 0 Then

            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")

        Else
            ' The list form's grid is reloaded only while it is shown, so the new row appears
            ' there without a manual refresh.
            If frm_interested_in_Home_List_ALL.Visible = True Then
                frm_interested_in_Home_List_ALL.Get_Data_To_GridView1()
            End If

            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")

            Line_Post_Messege()

            ' After an insert the form stays open and cleared, ready for the next entry; an update
            ' closes it instead.
            Clear_TextBox()


        End If

    End Sub
    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor

        connect()

        Sql = "Update TB_Home_Interested Set IR_Date=@IR_Date,IR_GroupName=@IR_GroupName,
        IR_Nic_Name=@IR_Nic_Name,
        IR_Contact=@IR_Contact,
        IR_Remark=@IR_Remark,
        IR_user_id=@IR_user_id,
        ThemeID=@ThemeID 
        Where Rows_ID=@Rows_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()

        ' Rows_ID comes from a label, so the form must have been loaded with an existing row
        ' before it is in update mode.
        cmd.Parameters.AddWithValue("Rows_ID", Lbl_Rows_ID.Text)
        cmd.Parameters.AddWithValue("IR_Date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("IR_GroupName", Txt_Project_Name.Text)
        cmd.Parameters.AddWithValue("IR_Nic_Name", txt_Nic_Name.Text)
        cmd.Parameters.AddWithValue("IR_Contact", Txt_Contac.Text)
        cmd.Parameters.AddWithValue("IR_Remark", "")
        cmd.Parameters.AddWithValue("IR_user_id", Lbl_user_id.Text)
        cmd.Parameters.AddWithValue("ThemeID", lbl_Theme_id.Text)


        If cmd.ExecuteNonQuery = 0 Then

            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")

        Else
            If frm_interested_in_Home_List_ALL.Visible = True Then
                frm_interested_in_Home_List_ALL.Get_Data_To_GridView1()
            End If

            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")

            Line_Post_Messege()

            Clear_TextBox()

            ' The FormClosing handler also runs Clear_TextBox, so the fields are reset a second
            ' time here.
            Me.Close()

        End If

    End Sub

    Private Sub Txt_User_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_user_name.ButtonClick
        With frm_interres_select_user_Theme

            .Text = "เลือกรายชื่อพนักงาน-ขายสร้างผู้สนใจบ้าน"

            ' Fills the dialog's division list with each distinct division in alphabetical order,
            ' then adds an extra "all" entry. The helper reads this shared Sql value.
            Sql = "select Distinct Division from tb_User_Account Order by Division ASC"
            cmd_excuteComboBoxAndListBox_Dev(.ComboEdit_Division)

            .ComboEdit_Division.Properties.Items.Add("ทั้งหมด")

            ' The dialog opens with the sales division already selected; ShowDialog blocks until
            ' the user closes it.
            .ComboEdit_Division.Text = "ฝ่ายขาย"

            .ShowDialog()

        End With

    End Sub

    ''' <summary>
    ''' Sends a LINE message only when three conditions are all met: the checkbox is ticked, the
    ''' messaging URL is reachable, and the account's Line_Post_ON_OFF value is "1". If any of these
    ''' fails, the method returns without any message. It is Friend, so other forms in the project
    ''' can call it.
    ''' </summary>
    Friend Sub Line_Post_Messege()

        If CheckEdit_Line_Post.Checked = True Then
            If InternetConnecttion(My.Settings.Line_Messaging_Url) = True Then

                Cursor.Current = Cursors.WaitCursor

                Sql = "select * from tb_User_Account Where user_id='" & Replace(Lbl_user_id.Text, "'", "''") & "'"
                Dim Table_tb_User As DataTable = cmd_excuteTeDataTable()

                ' This assumes the picked user_id matches an account. Row 0 is read outside
                ' the Try, so a missing account is not caught by the handler below. Only "1"
                ' enables sending.
                Dim Line_Post_ON_OFF As String = Table_tb_User.Rows(0).Item("Line_Post_ON_OFF").ToString   '==1    Line_Token

                If Line_Post_ON_OFF = "1" Then

                    ' The token and recipient ID come from the account of the sales user chosen on
                    ' the form, not from the person who is logged in.
                    Dim Line_Token As String = Table_tb_User.Rows(0).Item("Line_Token").ToString

                    Dim Line_Userid As String = Table_tb_User.Rows(0).Item("Line_Userid").ToString

                    Try
                        ' Reads the saved row back, matching on contact number and sales user, so
                        ' the message shows the values stored in the database. If several rows
                        ' match, only the first one is used.
                        Sql = "SELECT * FROM TB_Home_Interested Where IR_Contact='" & Replace(Txt_Contac.Text, "'", "''") & "' AND IR_user_id='" & Replace(Lbl_user_id.Text, "'", "''") & "'"
                        Dim Table_tb_Home_Interested As DataTable = cmd_excuteTeDataTable()

                        Dim Line_Post As String = String.Format("{0}", Environment.NewLine & "(ผู้สนใจบ้าน)" & Environment.NewLine &
                                                                            "" & Environment.NewLine &
                                                                            "พื้นที่สนใจ : " & Table_tb_Home_Interested.Rows(0).Item("IR_GroupName").ToString &
                                                                            Environment.NewLine & "วันที่ : " & Format(Table_tb_Home_Interested.Rows(0).Item("IR_Date"), "dd MMMM yy").ToString &
                                                                            Environment.NewLine & "ชื่อ : " & Table_tb_Home_Interested.Rows(0).Item("IR_Nic_Name").ToString &
                                                                            Environment.NewLine & "เบอร์โทร : " & Table_tb_Home_Interested.Rows(0).Item("IR_Contact").ToString &
                                                                            Environment.NewLine & "หมายเหตุ : " & Table_tb_Home_Interested.Rows(0).Item("IR_Remark").ToString)


                        ' The user sees the full message text before it is sent; answering No
                        ' skips sending, but the record is still saved.
                        If confirm(Line_Post & vbNewLine & vbNewLine & "คุณต้องการส่งข้อความทางไลน์ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                            Exit Sub
                        End If


                        Dim Result As String = line_messaging_api(Line_Userid, Line_Post, Line_Token)

                    Catch ex As Exception

                        ' Any error while reading the row or sending the message is reported here.
                        ' The cursor is reset before the error box appears; the saved record is
                        ' not affected.
                        Cursor.Current = Cursors.Default
                        msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                        Exit Sub

                    End Try


                Else
                    Exit Sub
                End If

            Else
                Exit Sub

            End If

        Else

            Exit Sub

        End If

    End Sub
End Class
