''' <summary>
''' Adds (btn_Save) or edits (btn_Update_Cus) one customer of tb_Customer, the dialog that the
''' customer lists and pickers of the sale screens open. genarate_CustomerID gives the next code
''' as frm_Customer_Ad does; Chk_Mem_Grp_Cus remembers the group for the next customer.
''' </summary>
Public Class frm_New_Customer

    ''' <summary>
    ''' The group text is read before the list is refilled and written back after it, so a group
    ''' already shown in the box survives the reload.
    ''' </summary>
    Private Sub frm_New_Customer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Dim grp As String = Comb_grp_Cus.Text
        ' The shared Sql is set first because the next call takes no query argument.
        Sql = "select Grp_Cus_Name from tb_Customer_Group"
        cmd_excuteComboBoxAndListBox(Comb_grp_Cus)
        Comb_grp_Cus.Text = grp
        Check_Open_Btn_Pic()
    End Sub

    Private Sub frm_New_Customer_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The default instance is reused: the next opening starts as a new, empty customer.
        For Each t In {txt_Cus_ID, txt_Cus_Name_Last, txt_Cus_Address, txt_Cus_Address2, txt_Cus_Phone, txt_Cus_Email, txt_Cus_Tax_ID, Txt_Token_LineID}
            t.Text = ""
        Next
        For Each t In {txt_Cus_Point, Txt_Cus_Point_value, Txt_Credit_Date, Txt_Mouney_Bath}
            t.Text = "0"
        Next
        Chk_Credit.Checked = False
        Chk_Print_Post.Checked = False
        Chk_Open_CusPost.Checked = False
        PictureBox1.Image = Nothing
        ' These lines return the form to add mode. The ID is editable and only btn_Save shows, and
        ' btn_Save_Click reads that button through sender to choose an insert.
        txt_Cus_ID.Enabled = True
        btn_Save.Visible = True
        btn_Update_Cus.Visible = False
        GroupBox2_Credit.Visible = False
    End Sub

    Friend Sub genarate_CustomerID()
        Sql = "select max(LineID) from tb_Customer"
        ' Mid takes characters 3 to 4 of the Buddhist-era year (Gregorian + 543). For example,
        ' 2024 becomes 2567 and then "67".
        Dim Last2Yr As String = Mid(CStr(Year(DateTime.Now) + 543), 3, 2)
        Try
            ' The counter is max(LineID) + 1, padded to five digits. For example, a max of 41
            ' gives "C6700042". The year part never resets the counter.
            txt_Cus_ID.Text = "C" & Last2Yr & CInt(cmd_excuteScalar() + 1).ToString.PadLeft(5, "0")
        Catch ex As Exception
            ' If reading or converting the maximum throws, the code restarts at 00001 for the
            ' current year.
            txt_Cus_ID.Text = "C" & Last2Yr & "00001"
        End Try
    End Sub

    Friend Sub Check_Open_Btn_Pic()
        btn_Selec_Pic.Enabled = True
        ' Delete is enabled only while a picture is shown.
        btn_Del_Pic.Enabled = PictureBox1.Image IsNot Nothing
    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The picture is copied into a new Bitmap and the loaded image is disposed, so the chosen
        ' file is not kept open by the PictureBox.
        Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
            PictureBox1.Image = New Bitmap(img)
        End Using
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Del_Pic_Click(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()
    End Sub

    ''' <summary>
    ''' One handler serves both buttons. The sender decides between an insert and an update by
    ''' Cus_ID.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click, btn_Update_Cus.Click
        Dim is_new As Boolean = sender Is btn_Save
        If txt_Cus_ID.Text = "" OrElse txt_Cus_Name_Last.Text = "" Then
            msg_confirm("กรุณาระบุรหัสและชื่อลูกค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        ' These four fields are checked here because CDec below would throw on non-numeric text.
        ' FormClosed resets them to "0", so they pass by default.
        For Each t In {txt_Cus_Point, Txt_Cus_Point_value, Txt_Credit_Date, Txt_Mouney_Bath}
            If Not IsNumeric(t.Text) Then
                msg_confirm("ต้องเป็นตัวเลขเท่านั้น !", "แจ้งเตือน")
                t.Select()
                Exit Sub
            End If
        Next
        connect()
        ' An empty switch setting selects Cn and any other value selects Cn2.
        Dim conn = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
        If is_new Then
            ' The duplicate check runs only for a new customer, because an update keeps its
            ' Cus_ID.
            cmd = New SqlClient.SqlCommand("select count(*) from tb_Customer where Cus_ID=@Cus_ID", conn)
            cmd.Parameters.AddWithValue("@Cus_ID", txt_Cus_ID.Text)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                msg_confirm("รหัสลูกค้านี้มีแล้วในระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
        End If
        If confirm(If(is_new, "คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?"), "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' The one list builds both the column names and the parameter names, so any new column
        ' needs an entry here and a matching parameter below. Cus_Date and Cus_ID stay outside it,
        ' which means an update changes neither.
        Dim cols = {"Grp_Cus_Name", "Cus_Name_Last", "Cus_Address", "Cus_Address2", "Cus_Phone", "Cus_Email", "Cus_Tax_ID", "Cus_Point", "Cus_Point_Value",
                    "Cus_Credit", "Cus_Credit_date", "Cus_Mouney", "Cus_Print_Post", "Cus_Open_Post", "Cus_Token_ID", "Cus_Messages", "Cus_pic"}
        If is_new Then
            Sql = "insert into tb_Customer (Cus_Date, Cus_ID, " & String.Join(",", cols) & ") values (@Cus_Date, @Cus_ID, " & String.Join(",", cols.Select(Function(c) "@" & c)) & ")"
        Else
            Sql = "update tb_Customer set " & String.Join(",", cols.Select(Function(c) c & "=@" & c)) & " where Cus_ID=@Cus_ID"
        End If
        cmd = New SqlClient.SqlCommand(Sql, conn)
        With cmd.Parameters
            .AddWithValue("@Cus_Date", Today)
            .AddWithValue("@Cus_ID", txt_Cus_ID.Text)
            .AddWithValue("@Grp_Cus_Name", Comb_grp_Cus.Text)
            .AddWithValue("@Cus_Name_Last", txt_Cus_Name_Last.Text)
            .AddWithValue("@Cus_Address", txt_Cus_Address.Text)
            .AddWithValue("@Cus_Address2", txt_Cus_Address2.Text)
            .AddWithValue("@Cus_Phone", txt_Cus_Phone.Text)
            .AddWithValue("@Cus_Email", txt_Cus_Email.Text)
            .AddWithValue("@Cus_Tax_ID", txt_Cus_Tax_ID.Text)
            .AddWithValue("@Cus_Point", CDec(txt_Cus_Point.Text))
            .AddWithValue("@Cus_Point_Value", CDec(Txt_Cus_Point_value.Text))
            ' Yes/no options are stored as the strings "1" and "0".
            .AddWithValue("@Cus_Credit", If(Chk_Credit.Checked, "1", "0"))
            .AddWithValue("@Cus_Credit_date", CDec(Txt_Credit_Date.Text))
            .AddWithValue("@Cus_Mouney", CDec(Txt_Mouney_Bath.Text))
            .AddWithValue("@Cus_Print_Post", If(Chk_Print_Post.Checked, "1", "0"))
            .AddWithValue("@Cus_Open_Post", If(Chk_Open_CusPost.Checked, "1", "0"))
            .AddWithValue("@Cus_Token_ID", Txt_Token_LineID.Text)
            .AddWithValue("@Cus_Messages", Comb_Cus_Messages.Text)
            Dim pic As Byte() = Nothing
            If PictureBox1.Image IsNot Nothing Then
                ' Any picture is re-encoded as JPEG. With no picture, DBNull is sent, so an update
                ' clears a stored picture.
                Using ms As New IO.MemoryStream, bmp As New Bitmap(PictureBox1.Image)
                    bmp.Save(ms, Imaging.ImageFormat.Jpeg)
                    pic = ms.ToArray()
                End Using
            End If
            ' The type is given explicitly so that a null value still binds as varbinary.
            .Add("@Cus_pic", SqlDbType.VarBinary).Value = If(pic, CObj(DBNull.Value))
        End With
        ' Zero affected rows on an update means no customer has this Cus_ID.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("บันทึกข้อมูลไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The group is remembered only after a successful save. When the box is unchecked, an
        ' empty string clears the remembered group.
        My.Settings.Mem_Combo_Grp_Customer = If(Chk_Mem_Grp_Cus.Checked, Comb_grp_Cus.Text, "")
        My.Settings.Save()
        msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub
End Class
