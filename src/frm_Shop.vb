' Shows and maintains the shop profile stored in tb_Shop, including an optional logo image. On
' load, the form fills its fields from the first row of tb_Shop and switches to edit mode: Save is
' disabled, the ID is locked, and Update and Delete are enabled. Reset or the ID box's button
' clears the fields and switches back to add mode. Save, Update and Delete each validate input,
' ask for confirmation and then run SQL through the shared Sql and cmd fields and the connection
' chosen by a setting. The logo check box is written to My.Settings only when the form closes.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient

Public Class frm_Shop


    Private Sub frm_Shop_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.XtraTabPage1.Focus()
        PictureBox1.Image = Nothing
        Lbl_Path.Text = "Path"
        Lbl_Name_pic.Text = "Name"

        Try
            ' Only row 0 is read. If tb_Shop is empty, dt.Rows(0) throws and the outer Catch shows
            ' the error and exits, so the button states and the logo check box below are never
            ' set.
            Sql = "select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            txt_Shop_ID.Text = dt.Rows(0).Item("Shop_ID").ToString
            txt_Shop_Name.Text = dt.Rows(0).Item("Shop_Name").ToString
            txt_Shop_Detail.Text = dt.Rows(0).Item("Shop_Detail").ToString
            txt_Shop_Address.Text = dt.Rows(0).Item("Shop_Address").ToString
            txt_Shop_Address2.Text = dt.Rows(0).Item("Shop_Address2").ToString
            txt_Shop_Phone.Text = dt.Rows(0).Item("Shop_Phone").ToString
            txt_Shop_Email.Text = dt.Rows(0).Item("Shop_Email").ToString

            Txt_Email_Password.Text = dt.Rows(0).Item("Shop_Email_Password").ToString
            Txt_Facebook.Text = dt.Rows(0).Item("Facebook").ToString
            Txt_Shop_Taxid.Text = dt.Rows(0).Item("Shop_Taxid").ToString

            PictureBox1.Image = Nothing
            Try
                ' A NULL pic comes back as DBNull, and the cast to Byte() throws. The inner Catch
                ' swallows that, so the picture box simply stays empty.
                Dim arrImage As Byte() = dt.Rows(0).Item("pic")
                PictureBox1.Image = Image.FromStream(New IO.MemoryStream(CType(arrImage, Byte())))
            Catch ex As Exception

            End Try

            ' The stored Zis_Pic_X and Zis_Pic_Y values are loaded into Combo_Z_X and Combo_Z_Y,
            ' not into the Combo_pic_X and Combo_pic_Y boxes that size the saved image.
            Combo_Z_X.Text = dt.Rows(0).Item("Zis_Pic_X").ToString
            Combo_Z_Y.Text = dt.Rows(0).Item("Zis_Pic_Y").ToString

            Txt_Shop_BookName.Text = dt.Rows(0).Item("BookName").ToString
            Txt_Shop_BookID.Text = dt.Rows(0).Item("BookID").ToString
            Txt_Shop_BankName.Text = dt.Rows(0).Item("BankName").ToString

        Catch ex As Exception
            msg_error("กรุณาเลือก ShopID ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        btn_Save.Enabled = False
        txt_Shop_ID.Enabled = False
        btn_Update.Enabled = True
        Btn_Delete.Enabled = True

        ' Only the exact string "ON" checks the box. Any other stored value, including an empty
        ' one, leaves it unchecked.
        If My.Settings.Logo_to_Bill = "ON" Then
            Chk_Logo_to_Bill.Checked = True
        Else
            Chk_Logo_to_Bill.Checked = False
        End If

        btn_Save.Enabled = False
    End Sub
    Private Sub txt_Shop_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Shop_ID.KeyPress
        ' Enter (code 13) moves focus to the next field. The handlers chain ID, Name, Detail,
        ' Address, Address2, Phone, Email, and the Email handler ends the chain.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True 'ไม่มีเสียง
            txt_Shop_Name.Focus()
        End If
    End Sub
    Private Sub txt_Shop_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Shop_Name.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True 'ไม่มีเสียง
            txt_Shop_Detail.Focus()
        End If
    End Sub
    Private Sub txt_Shop_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Shop_Detail.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True 'ไม่มีเสียง
            txt_Shop_Address.Focus()
        End If
    End Sub
    Private Sub txt_Shop_Address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Shop_Address.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True 'ไม่มีเสียง
            txt_Shop_Address2.Focus()
        End If
    End Sub
    Private Sub txt_Shop_Address2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Shop_Address2.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True 'ไม่มีเสียง
            txt_Shop_Phone.Focus()
        End If
    End Sub
    Private Sub txt_Shop_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Shop_Phone.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True 'ไม่มีเสียง
            txt_Shop_Email.Focus()
        End If
    End Sub
    Private Sub txt_Shop_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Shop_Email.KeyPress
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        PlaySoundEffect_Click()
        If txt_Shop_ID.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Shop_ID !", "ผิดพลาด")
            txt_Shop_ID.Focus()
            Exit Sub
        ElseIf txt_Shop_Name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Shop Name !", "ผิดพลาด")
            txt_Shop_Name.Focus()
            Exit Sub
        ElseIf txt_Shop_Address.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Address !", "ผิดพลาด")
            txt_Shop_Address.Focus()
            Exit Sub
        ElseIf txt_Shop_Email.Text.EndsWith("@gmail.com") = False Then
            msg_confirm("กรุณณากรอกข้อมูล @Gmail.com ให้ถูกต้อง", "แจ้งเตือน")
            Exit Sub
        End If

        ' Sql is shared state: it must be assigned immediately before the no-argument helper that
        ' runs it. Doubling each single quote keeps an ID such as O'Neil inside the string
        ' literal.
        Sql = "select count (*) from tb_Shop where Shop_ID='" & txt_Shop_ID.Text.Replace("'", "''") & "'"
        ' A count above zero means the ID already exists. The user is sent to Update instead, so
        ' Save never overwrites an existing row.
        If cmd_excuteScalar > 0 Then
            msg_error("คุณไม่สามารถเพิ่ม ShopID ซ้ำกันได้ ! หรือหากคุณต้องการแก้ไข กรุณาคลิกปุ่มแก้ไข !", "ผิดพลาด") : txt_Shop_ID.Select() : Exit Sub
        End If

        If confirm("คุณต้องการเพิ่มข้อมูล Shop ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Call Insert_into_Shop()
    End Sub
    Private Sub Insert_into_Shop()
        connect()

        ' Without an image, the Pic column is left out of the insert entirely, so the new row gets
        ' the column's default. Otherwise @Pic is bound further down.
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into tb_Shop (Shop_Date,Shop_ID,Shop_Name,Shop_Detail,Shop_Address,Shop_Address2,Shop_Phone,Shop_Email,Shop_Email_Password,Facebook,Zis_Pic_X,Zis_Pic_Y,BookName,BookID,BankName,Shop_Taxid) values (@Shop_Date,@Shop_ID,@Shop_Name,@Shop_Detail,@Shop_Address,@Shop_Address2,@Shop_Phone,@Shop_Email,@Shop_Email_Password,@Facebook,@Zis_Pic_X,@Zis_Pic_Y,@BookName,@BookID,@BankName,@Shop_Taxid)"
        Else
            ' This insert names its columns like the one above, so the values follow that list
            ' rather than the table's column order.
            Sql = "insert into tb_Shop (Shop_Date,Shop_ID,Shop_Name,Shop_Detail,Shop_Address,Shop_Address2,Shop_Phone,Shop_Email,Shop_Email_Password,Facebook,Pic,Zis_Pic_X,Zis_Pic_Y,BookName,BookID,BankName,Shop_Taxid) values(@Shop_Date,@Shop_ID,@Shop_Name,@Shop_Detail,@Shop_Address,@Shop_Address2,@Shop_Phone,@Shop_Email,@Shop_Email_Password,@Facebook,@Pic,@Zis_Pic_X,@Zis_Pic_Y,@BookName,@BookID,@BankName,@Shop_Taxid)"
        End If
        ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value selects
        ' Cn2. Update uses the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If


        cmd.Parameters.Clear()
        ' The date is stored as text, day/month/year with no zero padding, so day 5 of month 3
        ' becomes "5/3/" followed by the four-digit year.
        cmd.Parameters.AddWithValue("Shop_Date", DateAndTime.Day(Date.Now) & "/" & Month(Date.Now) & "/" & Year(Date.Now))
        cmd.Parameters.AddWithValue("Shop_ID", txt_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Shop_Name", txt_Shop_Name.Text)
        cmd.Parameters.AddWithValue("Shop_Detail", txt_Shop_Detail.Text)
        cmd.Parameters.AddWithValue("Shop_Address", txt_Shop_Address.Text)
        cmd.Parameters.AddWithValue("Shop_Address2", txt_Shop_Address2.Text)
        cmd.Parameters.AddWithValue("Shop_Phone", txt_Shop_Phone.Text)
        cmd.Parameters.AddWithValue("Shop_Email", txt_Shop_Email.Text)
        cmd.Parameters.AddWithValue("Shop_Email_Password", Txt_Email_Password.Text)
        cmd.Parameters.AddWithValue("Facebook", Txt_Facebook.Text)

        ' This block must run only when the SQL above included @Pic. Otherwise the command would
        ' carry an unused parameter, or be missing a needed one.
        If PictureBox1.Image IsNot Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim originalImage As Image = PictureBox1.Image
            Dim bmp As New Bitmap(originalImage)
            ' These assignments convert the combo text to Integer implicitly. Non-numeric text
            ' throws here, and nothing in this method catches it.
            Dim pic_X As Integer = Combo_pic_X.Text
            Dim pic_Y As Integer = Combo_pic_Y.Text
            Dim Save_picture As String = ComboBox3.SelectedItem
            ' The target bitmap is exactly Combo_pic_X by Combo_pic_Y pixels, whatever the source
            ' size.
            Dim scaledImage As New Bitmap(CInt(Val(pic_X)), CInt(Val(pic_Y))) 'Size  


            Dim g As Graphics = Graphics.FromImage(scaledImage)

            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            ' The whole source rectangle is stretched into the target, so the aspect ratio is not
            ' kept. An 800x600 logo drawn at 200x200 is squeezed horizontally more than
            ' vertically.
            g.DrawImage(bmp, New Rectangle(0, 0, CInt(Val(pic_X)), CInt(Val(pic_Y))),
                        New Rectangle(0, 0, bmp.Width, bmp.Height),
                        GraphicsUnit.Pixel)
            Dim x As New MemoryStream
            ' The scaled copy is encoded as BMP into memory, and those bytes become the Pic value.
            ' Load reads them back with Image.FromStream.
            scaledImage.Save(x, Imaging.ImageFormat.Bmp)
            Dim arrImage As Byte() = x.ToArray
            g.Dispose()
            scaledImage.Dispose()
            bmp.Dispose()

            cmd.Parameters.AddWithValue("Pic", arrImage)
        End If

        ' CDbl throws on empty or non-numeric text, so the Z combos must hold numbers before an
        ' insert.
        cmd.Parameters.AddWithValue("Zis_Pic_X", CDbl(Combo_Z_X.Text))
        cmd.Parameters.AddWithValue("Zis_Pic_Y", CDbl(Combo_Z_Y.Text))

        cmd.Parameters.AddWithValue("BookName", Txt_Shop_BookName.Text)
        cmd.Parameters.AddWithValue("BookID", Txt_Shop_BookID.Text)
        cmd.Parameters.AddWithValue("BankName", Txt_Shop_BankName.Text)
        cmd.Parameters.AddWithValue("Shop_Taxid", Txt_Shop_Taxid.Text)

        ' Zero affected rows is reported as a failure. Only after success are the fields cleared
        ' for the next entry.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("เพิ่มข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If
        msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
        Call Claer_Textbox()
    End Sub
    ''' <summary>
    ''' This clears only the data fields. Callers set the button states themselves, and the path
    ''' labels and size combos are left as they are.
    ''' </summary>
    Private Sub Claer_Textbox()
        txt_Shop_ID.Text = ""
        txt_Shop_Name.Text = ""
        ' Detail, Address, Address2 and Phone are reset to "-" rather than empty, so the
        ' required-address check passes unless the user clears the field.
        txt_Shop_Detail.Text = "-"
        txt_Shop_Address.Text = "-"
        txt_Shop_Address2.Text = "-"
        txt_Shop_Phone.Text = "-"
        txt_Shop_Email.Text = ""
        Txt_Email_Password.Text = ""
        Txt_Facebook.Text = ""
        Txt_Shop_Taxid.Text = ""
        PictureBox1.Image = Nothing
        txt_Shop_ID.Enabled = True

        Txt_Shop_BookName.Text = ""
        Txt_Shop_BookID.Text = ""
        Txt_Shop_BankName.Text = ""

    End Sub
    ''' <summary>
    ''' This switches the form to add mode, like Btn_Reset, but leaves Btn_Delete in whatever state
    ''' it was.
    ''' </summary>
    Private Sub txt_Shop_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Shop_ID.ButtonClick
        PlaySoundEffect_Click()
        'ปุ่มล้าง
        Call Claer_Textbox()
        btn_Save.Enabled = True
        txt_Shop_ID.Enabled = True
        btn_Update.Enabled = False
    End Sub

    Private Sub btn_Update_Click(sender As Object, e As EventArgs) Handles btn_Update.Click
        PlaySoundEffect_Click()
        If txt_Shop_ID.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Shop_ID !", "ผิดพลาด")
            txt_Shop_ID.Focus()
            Exit Sub
        ElseIf txt_Shop_Name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Shop Name !", "ผิดพลาด")
            txt_Shop_Name.Focus()
            Exit Sub
        ElseIf txt_Shop_Address.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Address !", "ผิดพลาด")
            txt_Shop_Address.Focus()
            Exit Sub
        End If

        If confirm("คุณต้องการแก้ไขข้อมูล Shop ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        connect()
        ' With no image in the box, Pic is set to NULL, so clearing the picture and then pressing
        ' Update removes the stored logo.
        If PictureBox1.Image Is Nothing Then
            Sql = "update tb_Shop Set Shop_Name=@Shop_Name, Shop_Detail=@Shop_Detail, Shop_Address=@Shop_Address, Shop_Address2=@Shop_Address2, " _
                & "Shop_Phone=@Shop_Phone, Shop_Email=@Shop_Email,Shop_Email_Password=@Shop_Email_Password, Facebook=@Facebook,Pic = Null," _
                & "Zis_Pic_X=@Zis_Pic_X,Zis_Pic_Y=@Zis_Pic_Y,Shop_Taxid=@Shop_Taxid,BookName=@BookName,BookID=@BookID,BankName=@BankName Where Shop_ID=@Shop_ID"
        Else
            Sql = "update tb_Shop Set Shop_Name=@Shop_Name, Shop_Detail=@Shop_Detail, Shop_Address=@Shop_Address, Shop_Address2=@Shop_Address2, " _
               & "Shop_Phone=@Shop_Phone, Shop_Email=@Shop_Email,Shop_Email_Password=@Shop_Email_Password, Facebook=@Facebook, Pic = @Pic," _
               & "Zis_Pic_X=@Zis_Pic_X,Zis_Pic_Y=@Zis_Pic_Y,Shop_Taxid=@Shop_Taxid,BookName=@BookName,BookID=@BookID,BankName=@BankName Where Shop_ID=@Shop_ID"
        End If
        ' The connection choice matches Insert_into_Shop.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        ' SqlClient binds parameters by name, so Shop_ID can be added after the fields it follows
        ' in the SQL text.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Shop_Name", txt_Shop_Name.Text)
        cmd.Parameters.AddWithValue("Shop_Detail", txt_Shop_Detail.Text)
        cmd.Parameters.AddWithValue("Shop_Address", txt_Shop_Address.Text)
        cmd.Parameters.AddWithValue("Shop_Address2", txt_Shop_Address2.Text)
        cmd.Parameters.AddWithValue("Shop_Phone", txt_Shop_Phone.Text)
        cmd.Parameters.AddWithValue("Shop_Email", txt_Shop_Email.Text)
        cmd.Parameters.AddWithValue("Shop_Email_Password", Txt_Email_Password.Text)
        cmd.Parameters.AddWithValue("Facebook", Txt_Facebook.Text)

        ' This is the same resize-and-encode sequence as in Insert_into_Shop. A change to one
        ' should be made to both, or stored logos will differ by path.
        If PictureBox1.Image IsNot Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim originalImage As Image = PictureBox1.Image
            Dim bmp As New Bitmap(originalImage)
            Dim pic_X As Integer = Combo_pic_X.Text
            Dim pic_Y As Integer = Combo_pic_Y.Text

            Dim Save_picture As String = ComboBox3.SelectedItem
            Dim scaledImage As New Bitmap(CInt(Val(pic_X)), CInt(Val(pic_Y))) 'Size  

            Dim g As Graphics = Graphics.FromImage(scaledImage)

            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            g.DrawImage(bmp, New Rectangle(0, 0, CInt(Val(pic_X)), CInt(Val(pic_Y))),
                          New Rectangle(0, 0, bmp.Width, bmp.Height),
                          GraphicsUnit.Pixel)

            Dim x As New MemoryStream
            scaledImage.Save(x, Imaging.ImageFormat.Bmp)
            Dim arrImage As Byte() = x.ToArray
            g.Dispose()
            scaledImage.Dispose()
            bmp.Dispose()

            cmd.Parameters.AddWithValue("Pic", arrImage)
        End If

        cmd.Parameters.AddWithValue("Zis_Pic_X", CDbl(Combo_Z_X.Text))
        cmd.Parameters.AddWithValue("Zis_Pic_Y", CDbl(Combo_Z_Y.Text))
        cmd.Parameters.AddWithValue("Shop_Taxid", Txt_Shop_Taxid.Text)

        ' Shop_ID only appears in the WHERE clause, and the ID box is locked after load, so this
        ' method cannot change a shop's ID. Renaming goes through frm_Shop_Edit_id.
        cmd.Parameters.AddWithValue("Shop_ID", txt_Shop_ID.Text)

        cmd.Parameters.AddWithValue("BookName", Txt_Shop_BookName.Text)
        cmd.Parameters.AddWithValue("BookID", Txt_Shop_BookID.Text)
        cmd.Parameters.AddWithValue("BankName", Txt_Shop_BankName.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_error("แก้ไขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If
        msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        Call Claer_Textbox()
    End Sub
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' This runs before the click sound and the confirmation. Any TB_Recycle row still
        ' referencing this Shop_ID blocks the delete outright.
        Sql = "select count (*) from TB_Recycle where Shop_ID='" & txt_Shop_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar > 0 Then
            msg_error("คุณไม่สามารถ ลบได้ ! เนื่องจาก มีการนำไปใช้งานแล้ว นี้แล้ว !", "ผิดพลาด") : txt_Shop_ID.Select() : Exit Sub
        End If

        PlaySoundEffect_Click()
        Try
            If confirm("คุณต้องการลบข้อมูล ShopID   " & txt_Shop_ID.Text & " " & vbCrLf & vbCrLf & " ชื่อร้าน   " & txt_Shop_Name.Text & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ' The delete goes through the shared Sql field and cmd_excuteNonquery. Zero affected
            ' rows is treated as failure, and the fields are kept.
            Sql = "delete from tb_Shop where Shop_ID = '" & txt_Shop_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteNonquery = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            Else
                PlaySoundEffect_Delete()
                msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
                Call Claer_Textbox()
            End If
        Catch ex As Exception
            msg_error("เกิดความผิดพลาด  ! =>" & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Bitmap.FromFile keeps the file open for as long as the image lives. If loading
                ' fails, the empty Catch leaves the previous picture and labels unchanged.
                PictureBox1.Image = System.Drawing.Bitmap.FromFile(OpenFileDialog1.FileName)
                Lbl_Path.Text = OpenFileDialog1.FileName
                Lbl_Name_pic.Text = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Clearing the picture only affects the screen until Update is pressed, which then writes Pic
    ''' = NULL. Save leaves Pic out of the insert instead.
    ''' </summary>
    Private Sub btn_Del_Pic_Click(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Lbl_Path.Text = "Path"
        Lbl_Name_pic.Text = "Name"
    End Sub
    Private Sub frm_Shop_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' The setting is written as the string "ON" or "OFF", which Load compares against, and it
        ' is saved at every close whether or not it changed.
        If Chk_Logo_to_Bill.Checked = True Then
            My.Settings.Logo_to_Bill = "ON"
            My.Settings.Save()
        Else
            My.Settings.Logo_to_Bill = "OFF"
            My.Settings.Save()
        End If

    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        PlaySoundEffect_Click()
        Call Claer_Textbox()
        btn_Save.Enabled = True
        txt_Shop_ID.Enabled = True
        btn_Update.Enabled = False
        Btn_Delete.Enabled = False
    End Sub
    Private Sub Btn_Reset_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Reset.ArrowButtonClick
        ' The menu opens directly below the button's arrow, with its top-left corner at the
        ' button's lower-left.
        ContextMenuStrip1.Show(Btn_Reset, 0, Btn_Reset.Height)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Edit item is enabled only when the ID currently in the box already exists in tb_Shop.
        ' This query runs each time the menu opens.
        Sql = "select count (*) from tb_Shop where Shop_ID='" & txt_Shop_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar > 0 Then
            Btn_Edit_item.Enabled = True
        Else
            Btn_Edit_item.Enabled = False
        End If
    End Sub

    Private Sub Btn_Edit_item_Click(sender As Object, e As EventArgs) Handles Btn_Edit_item.Click
        ' This uses the form's default instance, shown modally. The current ID and name are copied
        ' in as the old values to edit.
        With frm_Shop_Edit_id
            .txt_ID_OLD.Text = txt_Shop_ID.Text
            .Txt_Name.Text = txt_Shop_Name.Text
            .ShowDialog()
        End With
    End Sub

End Class
