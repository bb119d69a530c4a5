' Lets the user enter a shop's details and an optional logo, then inserts a new tb_Shop row or
' updates an existing one. The picture box drives the button states through Check_Open_Btn_Pic,
' which runs on load and after every picture change. Btn_Save_Click validates the fields and picks
' insert or update from Btn_Save's caption. Insert_Data and Update_Data each build a parameterised
' command, resize and encode any picture, run the command, and call Clear_Textbox on success,
' which puts the form back into insert mode.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Public Class frm_ShopAdnew
    ''' <summary>
    ''' Sets the buttons before any picture exists, so only adding a picture is possible at first.
    ''' </summary>
    Private Sub frm_ShopAdnew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Check_Open_Btn_Pic()
    End Sub

    Private Sub Btn_AdNew_Click(sender As Object, e As EventArgs) Handles Btn_AdNew.Click
        With OpenFileDialog1
            If (.ShowDialog = Windows.Forms.DialogResult.OK) Then
                Dim testFileName As String = OpenFileDialog1.FileName
                Try
                    ' The Using disposes the bitmap that was read from the file as soon as it has
                    ' been copied, which releases the file handle. If the load throws, the message
                    ' is shown and the current picture is kept.
                    Using img As Image = Image.FromFile(testFileName)
                        Dim oldImage As Image = PictureBox1.Image
                        ' The new image is assigned before the old one is disposed, so the picture
                        ' box never points at a disposed image.
                        PictureBox1.Image = New Bitmap(img)
                        If oldImage IsNot Nothing Then oldImage.Dispose()
                    End Using
                Catch ex As Exception
                    M_cd.msg_error(ex.Message, "ผิดพลาด")
                    Exit Try
                End Try
                Check_Open_Btn_Pic()
            End If
        End With
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub
    ''' <summary>
    ''' Adding is always allowed; deleting and saving out need a picture. This also keeps
    ''' Btn_SenOunt_Click from calling Save on a missing image.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()
        If PictureBox1.Image Is Nothing Then
            Btn_AdNew.Enabled = True
            Btn_Delete.Enabled = False
            Btn_SenOunt.Enabled = False
        Else
            Btn_AdNew.Enabled = True
            Btn_Delete.Enabled = True
            Btn_SenOunt.Enabled = True
        End If
    End Sub

    Private Sub Btn_SenOunt_Click(sender As Object, e As EventArgs) Handles Btn_SenOunt.Click
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)

            msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus down the fields in a fixed order: ID, name, address, address 2, phone,
    ''' email, email password, tax ID, then the Save button. Setting Handled stops the Enter key
    ''' from being processed further. The English-name fields are not in this chain.
    ''' </summary>
    Private Sub Txt_ShopID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_ID.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Txt_Shop_Name.Focus() : Txt_Shop_Name.SelectAll()
    End Sub
    Private Sub Txt_ShopName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_Name.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Txt_Shop_Add.Focus() : Txt_Shop_Add.SelectAll()
    End Sub
    Private Sub Txt_ShopAdd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_Add.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Txt_Shop_Add2.Focus() : Txt_Shop_Add2.SelectAll()
    End Sub
    Private Sub Txt_ShopAdd2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_Add2.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Txt_Shop_Phone.Focus() : Txt_Shop_Phone.SelectAll()
    End Sub
    Private Sub Txt_ShopPhone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_Phone.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Txt_Shop_Email.Focus() : Txt_Shop_Email.SelectAll()
    End Sub
    Private Sub Txt_ShopEmail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_Email.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Txt_Shop_EmailPass.Focus() : Txt_Shop_EmailPass.SelectAll()
    End Sub
    Private Sub Txt_Shop_EmailPass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_EmailPass.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Txt_Shop_TaxID.Focus() : Txt_Shop_TaxID.SelectAll()
    End Sub
    Private Sub Txt_ShopTaxID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_TaxID.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Btn_Save.Focus()
    End Sub

    ''' <summary>
    ''' The three required fields are checked in order, and the first empty one stops the save and
    ''' gets focus. After that, the button's caption picks the mode: the caption that Clear_Textbox
    ''' sets means insert, the other checked caption means update, and any other caption does
    ''' nothing.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        PlaySoundEffect_Click()

        If Txt_Shop_ID.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Shop_ID !", "ผิดพลาด") : Txt_Shop_ID.Focus() : Exit Sub
        ElseIf Txt_Shop_Name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Shop Name !", "ผิดพลาด") : Txt_Shop_Name.Focus() : Exit Sub
        ElseIf Txt_Shop_Add.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Address !", "ผิดพลาด") : Txt_Shop_Add.Focus() : Exit Sub


        ElseIf (Btn_Save.Text = "บันทึกข้อมูล") Then

            ' Doubling single quotes keeps the ID a single literal, so O'Neil becomes 'O''Neil'.
            Sql = "select count (*) from tb_Shop where Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
            ' A count above zero means the ID is already in use, so the insert is refused before
            ' the user is asked to confirm.
            If cmd_excuteScalar() > 0 Then
                msg_confirm("คุณไม่สามารถเพิ่ม ShopID ซ้ำกันได้ ! ", "แจ้งเตือน")
                Txt_Shop_ID.Select() : Exit Sub
            End If
            If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Insert_Data()

        ElseIf (Btn_Save.Text = "แก้ใขข้อมูล") Then

            ' No duplicate check here; the row is found by Shop_ID inside Update_Data.
            If confirm("คุณต้องการแก้ใขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Update_Data()
        End If
    End Sub
    Private Sub Insert_Data()
        connect()
        'บันทึก ไม่ใส่ภาพ
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into tb_Shop(Shop_Name,Shop_Address,Shop_Address2,Shop_Phone, Shop_ID, Shop_Date,Shop_Tax_ID,Shop_Email,Shop_Email_Pass,Shop_NameEN,Shop_AddressEN,Shop_Address2EN) values(@Shop_Name,@Shop_Address,@Shop_Address2,@Shop_Phone,@Shop_ID,@Shop_Date,@Shop_Tax_ID,@Shop_Email,@Shop_Email_Pass,@Shop_NameEN,@Shop_AddressEN,@Shop_Address2EN)"
        Else
            'บันทึก ใส่ภาพ
            Sql = "insert into tb_Shop(Shop_Name,Shop_Address,Shop_Address2,Shop_Phone,Shop_Pic, Shop_ID, Shop_Date, Shop_Tax_ID,Shop_Email,Shop_Email_Pass,Shop_NameEN,Shop_AddressEN,Shop_Address2EN) values(@Shop_Name,@Shop_Address,@Shop_Address2,@Shop_Phone,@Shop_Pic,@Shop_ID,@Shop_Date,@Shop_Tax_ID,@Shop_Email,@Shop_Email_Pass,@Shop_NameEN,@Shop_AddressEN,@Shop_Address2EN)"
        End If

        ' The command uses Cn when this setting is empty and Cn2 otherwise.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' Parameter names are given without the @ prefix. SqlClient still matches them to the
        ' @names in the SQL text.
        cmd.Parameters.AddWithValue("Shop_Date", GetdateStart_EN(Date.Now))

        cmd.Parameters.AddWithValue("Shop_ID", Txt_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Shop_Name", Txt_Shop_Name.Text)
        cmd.Parameters.AddWithValue("Shop_Address", Txt_Shop_Add.Text)
        cmd.Parameters.AddWithValue("Shop_Address2", Txt_Shop_Add2.Text)
        cmd.Parameters.AddWithValue("Shop_Phone", Txt_Shop_Phone.Text)
        cmd.Parameters.AddWithValue("Shop_Email", Txt_Shop_Email.Text)
        cmd.Parameters.AddWithValue("Shop_Email_Pass", Txt_Shop_EmailPass.Text)

        cmd.Parameters.AddWithValue("Shop_NameEN", Txt_Shop_NameEN.Text)
        cmd.Parameters.AddWithValue("Shop_AddressEN", Txt_Shop_AddEN.Text)
        cmd.Parameters.AddWithValue("Shop_Address2EN", Txt_Shop_Add2EN.Text)

        If PictureBox1.Image IsNot Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim OriginalImage, ResizeImage As System.Drawing.Bitmap
            Dim Pic_width, Pic_high As Integer
            Dim format_image As String
            ' Copying the displayed image lets it be drawn and disposed without touching the
            ' picture box.
            OriginalImage = New System.Drawing.Bitmap(Me.PictureBox1.Image)
            Pic_width = Combo_pic_X.Text
            Pic_high = Combo_pic_Y.Text
            format_image = ComboBox3.SelectedItem
            Dim width As Integer = Val(Pic_width)
            Dim high As Integer = Val(Pic_high)
            ' The target size comes straight from the two combo boxes and ignores the aspect
            ' ratio. With 200 and 150, an 800x600 picture shrinks evenly, but a 1000x500 one is
            ' squeezed horizontally into 200x150.
            ResizeImage = New System.Drawing.Bitmap(width, high)
            Dim graphic As Graphics = graphic.FromImage(ResizeImage)
            graphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            ' The whole source rectangle is drawn into the whole target rectangle, so the picture
            ' is scaled to fit, not cropped.
            graphic.DrawImage(OriginalImage, New Rectangle(0, 0, width, high), New Rectangle(0, 0, OriginalImage.Width, OriginalImage.Height), GraphicsUnit.Pixel)
            Dim memory As New MemoryStream()
            ' The stored bytes are BMP-encoded whatever ComboBox3 shows. ToArray copies them out
            ' before the stream is disposed on the next lines.
            ResizeImage.Save(memory, Imaging.ImageFormat.Bmp)
            Dim bytes As Byte() = memory.ToArray
            memory.Dispose() : graphic.Dispose() : ResizeImage.Dispose() : OriginalImage.Dispose()
            cmd.Parameters.AddWithValue("Shop_Pic", bytes)
        End If

        cmd.Parameters.AddWithValue("Shop_Tax_ID", Txt_Shop_TaxID.Text)

        ' Zero affected rows counts as failure. On failure the form keeps its contents so the user
        ' can try again.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("บันทึกข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
        Else
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Clear_Textbox()
        End If
    End Sub
    ''' <summary>
    ''' Clears every field and the picture and switches Btn_Save back to its insert caption. Both
    ''' save paths call this after a successful write.
    ''' </summary>
    Friend Sub Clear_Textbox()
        Txt_Shop_ID.Text = ""
        Txt_Shop_Name.Text = ""
        Txt_Shop_Add.Text = ""
        Txt_Shop_Add2.Text = ""
        Txt_Shop_NameEN.Text = ""
        Txt_Shop_AddEN.Text = ""
        Txt_Shop_Add2EN.Text = ""
        Txt_Shop_Phone.Text = ""
        Txt_Shop_Email.Text = ""
        Txt_Shop_EmailPass.Text = ""
        Txt_Shop_TaxID.Text = ""
        PictureBox1.Image = Nothing

        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
    End Sub
    Private Sub Update_Data()
        connect()

        If PictureBox1.Image Is Nothing Then
            ' With no picture in the form, Shop_Pic is set to null, so removing the picture here
            ' also clears the stored logo.
            Sql = "update tb_Shop set Shop_Name=@Shop_Name,Shop_Address=@Shop_Address,Shop_Address2=@Shop_Address2,Shop_Phone=@Shop_Phone, Shop_Pic= null, Shop_Tax_ID=@Shop_Tax_ID,Shop_Email=@Shop_Email,Shop_Email_Pass=@Shop_Email_Pass,Shop_NameEN=@Shop_NameEN,Shop_AddressEN=@Shop_AddressEN,Shop_Address2EN=@Shop_Address2EN Where Shop_ID=@Shop_ID"
        Else
            Sql = "update tb_Shop set Shop_Name=@Shop_Name,Shop_Address=@Shop_Address,Shop_Address2=@Shop_Address2,Shop_Phone=@Shop_Phone, Shop_Pic=@Shop_Pic, Shop_Tax_ID=@Shop_Tax_ID,Shop_Email=@Shop_Email,Shop_Email_Pass=@Shop_Email_Pass,Shop_NameEN=@Shop_NameEN,Shop_AddressEN=@Shop_AddressEN,Shop_Address2EN=@Shop_Address2EN Where Shop_ID=@Shop_ID"
        End If

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If


        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Shop_Date", GetdateStart_EN(Date.Now))

        ' Shop_ID is used only in the WHERE clause, so this path cannot change a shop's ID; a
        ' changed ID targets a different row.
        cmd.Parameters.AddWithValue("Shop_ID", Txt_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Shop_Name", Txt_Shop_Name.Text)
        cmd.Parameters.AddWithValue("Shop_Address", Txt_Shop_Add.Text)
        cmd.Parameters.AddWithValue("Shop_Address2", Txt_Shop_Add2.Text)
        cmd.Parameters.AddWithValue("Shop_Phone", Txt_Shop_Phone.Text)
        cmd.Parameters.AddWithValue("Shop_Email", Txt_Shop_Email.Text)
        cmd.Parameters.AddWithValue("Shop_Email_Pass", Txt_Shop_EmailPass.Text)

        cmd.Parameters.AddWithValue("Shop_NameEN", Txt_Shop_NameEN.Text)
        cmd.Parameters.AddWithValue("Shop_AddressEN", Txt_Shop_AddEN.Text)
        cmd.Parameters.AddWithValue("Shop_Address2EN", Txt_Shop_Add2EN.Text)

        ' The same resize and BMP encoding as Insert_Data, so inserts and updates store pictures
        ' in the same form.
        If PictureBox1.Image IsNot Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim OriginalImage, ResizeImage As System.Drawing.Bitmap
            Dim Pic_width, Pic_high As Integer
            Dim format_image As String
            OriginalImage = New System.Drawing.Bitmap(Me.PictureBox1.Image)
            Pic_width = Combo_pic_X.Text
            Pic_high = Combo_pic_Y.Text
            format_image = ComboBox3.SelectedItem
            Dim width As Integer = Val(Pic_width)
            Dim high As Integer = Val(Pic_high)
            ResizeImage = New System.Drawing.Bitmap(width, high)
            Dim graphic As Graphics = graphic.FromImage(ResizeImage)
            graphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graphic.DrawImage(OriginalImage, New Rectangle(0, 0, width, high), New Rectangle(0, 0, OriginalImage.Width, OriginalImage.Height), GraphicsUnit.Pixel)
            Dim memory As New MemoryStream()
            ResizeImage.Save(memory, Imaging.ImageFormat.Bmp)
            Dim bytes As Byte() = memory.ToArray
            memory.Dispose() : graphic.Dispose() : ResizeImage.Dispose() : OriginalImage.Dispose()
            cmd.Parameters.AddWithValue("Shop_Pic", bytes)
        End If

        cmd.Parameters.AddWithValue("Shop_Tax_ID", Txt_Shop_TaxID.Text)

        ' Success clears the form, which also returns Btn_Save to insert mode, so the next save
        ' inserts unless the edit caption is set again.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("แกใขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
        Else
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ") : Clear_Textbox()
        End If
    End Sub
End Class
