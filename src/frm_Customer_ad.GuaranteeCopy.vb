' Maintains one customer record: it proposes the next customer code, checks the entered details
' and the customer's age, and inserts or updates a TB_Customer row with an optional photo resized
' and stored as BMP bytes. The save button's caption decides between insert and update, and
' Clear_TextBox puts back the insert caption after each successful save and when the form closes.
' Insert_into writes whatever RowsID genarate_ID_Auto last computed, so that value links the code
' shown in txt_ID to the row's number. The picture buttons follow PictureBox1 through
' Check_Open_Btn_Pic, and Enter moves focus field by field toward the save button.
Imports System.Drawing.Imaging
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository


Public Class frm_Customer_ad
    Private Sub frm_Deler_List_ad_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Runs on every load of the form and only sets the window icon from the project resources.
        Me.Icon = My.Resources.Home_icon
    End Sub

    ''' <summary>
    ''' Shared between genarate_ID_Auto, which sets it, and Insert_into, which writes it as the
    ''' row's RowsID. It starts at 0 and only changes when an ID is generated, so an ID typed by
    ''' hand is saved with the last generated number.
    ''' </summary>
    Dim RowsID As Integer = 0
    Private Sub txt_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' Builds the next code from the highest RowsID plus one, padded to six digits behind "CS". For
    ''' example, a maximum of 41 gives RowsID 42 and the code CS000042. Once RowsID exceeds 999999,
    ''' PadLeft adds no zeros and the code grows to seven digits.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            Sql = "select count(RowsID) from TB_Customer"
            ' The count decides the branch. An empty table skips the Max query, because Max over
            ' no rows would return no usable number, and falls through to the fixed first code
            ' with RowsID 1.
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Customer"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                RowsID = dt.Rows(0)("Maxid") + 1
                txt_ID.Text = "CS" & RowsID.ToString.PadLeft(6, "0")
            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                txt_ID.Text = "CS000001"
            End If
        Catch ex As Exception
            ' Any database or conversion error lands here, and txt_ID and RowsID keep their
            ' earlier values.
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub Btn_Open_Smart_Card_Click(sender As Object, e As EventArgs) Handles Btn_Open_Smart_Card.Click
        With frm_Smart_Card_ID
            ' Records this form's name on frm_Smart_Card_ID's label before showing it as a modal
            ' dialog, so this handler waits until that dialog closes.
            .Lbl_Open_From.Text = "frm_Customer_ad"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The select button stays enabled in both branches. Delete and export are enabled only while
    ''' an image is loaded, which keeps btn_Sen_Pic from saving a missing image.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()
        If PictureBox1.Image Is Nothing Then
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = False
            btn_Sen_Pic.Enabled = False
        Else
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = True
            btn_Sen_Pic.Enabled = True
        End If
    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            Try
                ' A file that cannot be loaded as an image is reported and leaves the picture and
                ' buttons as they were.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    ' The bitmap copy lets the Using block dispose the loaded image and release
                    ' the file, while the picture box keeps its own copy.
                    PictureBox1.Image = New Bitmap(img)
                End Using
                Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")
            End Try
        End If
    End Sub

    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        ' The filter only limits the choices in the dialog. The image is always encoded as JPEG,
        ' whatever extension the user types.
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    Private Sub Btn_Select_Open_Click(sender As Object, e As EventArgs) Handles Btn_Select_Open.Click
        ' Opens the menu at the button's lower left corner, using a y offset equal to the button
        ' height, so it drops down just below the button.
        ContextMenuStrip1.Show(Btn_Select_Open, 0, Btn_Select_Open.Height)
    End Sub

    ''' <summary>
    ''' Checks the required fields in a fixed order and stops at the first empty one, giving it
    ''' focus. Phone, email, tax ID and the three bank fields are optional. A field holding only
    ''' spaces is not empty and passes.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If txt_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            txt_ID.Focus()
        ElseIf Txt_SmartCard_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล เลขบัตรประชาชน !", "แจ้งเตือน")
            Txt_SmartCard_ID.Focus()
        ElseIf txt_Name_Last.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล Name - Lastname !", "แจ้งเตือน")
            txt_Name_Last.Focus()
        ElseIf Txt_Add1.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add1.Focus()
        ElseIf Txt_Add2.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add2.Focus()
        ElseIf Txt_Add3.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add3.Focus()
        ElseIf Txt_Add4.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add4.Focus()
        ElseIf Txt_Add5.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add5.Focus()
        ElseIf Txt_Add6.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add6.Focus()
        ElseIf Txt_Add7.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add7.Focus()
        ElseIf Txt_Post_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล รหัสไปรษณีย์ !", "แจ้งเตือน")
            Txt_Post_ID.Focus()
        Else
            Dim B As Date = GetdateStart(Today)
            Dim BB As Date = GetdateStart(DateTime1_Brithday.Value)

            ' Subtracts one from the difference in years when this year's birthday is still ahead.
            ' For example, someone born in May and checked in March of the year they turn 18
            ' starts at 18, drops to 17, and is refused.
            Dim I = B.Year - BB.Year
            If B < BB.AddYears(I) Then I -= 1

            If I < 18 Then
                msg_confirm("อายุ " & I & " ปี (อายุต่ำกว่า 18 ปี ไม่สามารถดำเนินการได้ !)", "แจ้งเตือน")
                Return
            End If

            ' The caption chooses the action. Clear_TextBox sets the first caption. A caption
            ' matching neither string makes the button do nothing after the checks.
            If btn_Save.Text = "บันทึกข้อมูล" Then
                ' Single quotes are doubled so a quote in the typed ID stays inside the SQL string
                ' literal.
                Sql = "select count (*) from TB_Customer where CS_ID='" & txt_ID.Text.Replace("'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                    txt_ID.Select()
                Else
                    If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                        Return
                    End If
                    Insert_into()
                End If
            ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
                If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                    Return
                End If
                Update_Table()
            End If
        End If
    End Sub

    ''' <summary>
    ''' When there is no picture, the INSERT leaves out CS_Pic, so that column gets whatever the
    ''' table gives it by default. On success the form is cleared and an open customer list is
    ''' searched again, so the new row shows there.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into TB_Customer (RowsID,CS_ID,CS_Name,CS_Phone,CS_Email,CS_Smart_ID,CS_ad1,CS_ad2,CS_ad3,CS_ad4,CS_ad5,CS_ad6,CS_ad7,CS_Post_ID,CS_Taxid,CS_Birthday,CS_Book_ID,CS_Book_Name,CS_Book_Bank) values(@RowsID,@CS_ID,@CS_Name,@CS_Phone,@CS_Email, @CS_Smart_ID,@CS_ad1,@CS_ad2,@CS_ad3,@CS_ad4,@CS_ad5,@CS_ad6,@CS_ad7,@CS_Post_ID,@CS_Taxid,@CS_Birthday,@CS_Book_ID,@CS_Book_Name,@CS_Book_Bank)"
        Else
            Sql = "insert into TB_Customer (RowsID,CS_ID,CS_Name,CS_Phone,CS_Email,CS_Pic, CS_Smart_ID,CS_ad1,CS_ad2,CS_ad3,CS_ad4,CS_ad5,CS_ad6,CS_ad7,CS_Post_ID,CS_Taxid,CS_Birthday,CS_Book_ID,CS_Book_Name,CS_Book_Bank) values(@RowsID,@CS_ID,@CS_Name,@CS_Phone,@CS_Email,@CS_Pic, @CS_Smart_ID,@CS_ad1,@CS_ad2,@CS_ad3,@CS_ad4,@CS_ad5,@CS_ad6,@CS_ad7,@CS_Post_ID,@CS_Taxid,@CS_Birthday,@CS_Book_ID,@CS_Book_Name,@CS_Book_Bank)"
        End If
        ' An empty setting selects Cn and any other value selects Cn2. Update_Table makes the same
        ' choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("CS_ID", txt_ID.Text)
        cmd.Parameters.AddWithValue("CS_Name", txt_Name_Last.Text)
        cmd.Parameters.AddWithValue("CS_Phone", txt_Phone.Text)
        cmd.Parameters.AddWithValue("CS_Email", txt_Email.Text)

        ' The CS_Pic parameter is added only in this branch, which matches the branch above where
        ' the SQL names @CS_Pic.
        If Not PictureBox1.Image Is Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim oimage As Image
            Dim newImage6 As Bitmap
            Dim squareSel As String
            Dim Sqwidth, Sqhigth As Integer
            oimage = PictureBox1.Image
            ' Works on a copy of the displayed image, so the resize never touches or disposes the
            ' bitmap that PictureBox1 still shows.
            newImage6 = New Bitmap(oimage)
            ' The combo texts are converted straight to Integer. Text that is not a number throws
            ' here before anything is written.
            Dim Sqwid As Integer = ComboBox1.Text
            Dim Sqhig As Integer = ComboBox2.Text
            squareSel = ComboBox3.SelectedItem
            Sqwidth = Val(Sqwid)
            Sqhigth = Val(Sqhig)
            Dim SquareImage6 As New Bitmap(Sqwidth, Sqhigth)
            Dim GraphicImage6 As Graphics = Graphics.FromImage(SquareImage6)
            GraphicImage6.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            ' Stretches the whole source onto the target size without keeping its proportions. For
            ' example, an 800x600 photo sent to a 300x300 target comes out squashed sideways.
            GraphicImage6.DrawImage(newImage6, New Rectangle(0, 0, Sqwidth, Sqhigth), New Rectangle(0, 0, newImage6.Width, newImage6.Height), GraphicsUnit.Pixel)
            Dim mSM6 As New MemoryStream()
            ' The resized bitmap is stored as uncompressed BMP bytes, not in the photo's original
            ' format.
            SquareImage6.Save(mSM6, Imaging.ImageFormat.Bmp)
            Dim arrayImage() As Byte =
            mSM6.ToArray()
            cmd.Parameters.AddWithValue("CS_Pic", arrayImage)
            GraphicImage6.Dispose()
            SquareImage6.Dispose()
            newImage6.Dispose()
            mSM6.Dispose()

        End If

        cmd.Parameters.AddWithValue("CS_Smart_ID", Txt_SmartCard_ID.Text)
        cmd.Parameters.AddWithValue("CS_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("CS_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("CS_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("CS_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("CS_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("CS_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("CS_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("CS_Post_ID", Txt_Post_ID.Text)
        cmd.Parameters.AddWithValue("CS_Taxid", Txt_Taxid.Text)
        ' The birthday goes through GetdateStart, the same call used on both dates in the age
        ' check.
        cmd.Parameters.AddWithValue("CS_Birthday", GetdateStart(DateTime1_Brithday.Value))
        cmd.Parameters.AddWithValue("CS_Book_ID", Txt_Book_id.Text)
        cmd.Parameters.AddWithValue("CS_Book_Name", Txt_Book_Name.Text)
        cmd.Parameters.AddWithValue("CS_Book_Bank", Txt_Book_Bank.Text)

        ' ExecuteNonQuery returns the number of rows affected, so 0 means the insert added no row.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            If frm_Customer_List.Visible = True Then
                frm_Customer_List.Search_Data()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Finds the row by the CS_ID in txt_ID and rewrites every other column except RowsID.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        If PictureBox1.Image Is Nothing Then
            ' With no picture, CS_Pic is set to null, so deleting the picture on the form also
            ' removes the stored one.
            Sql = "Update TB_Customer Set CS_Name=@CS_Name, CS_Phone=@CS_Phone, CS_Email=@CS_Email, CS_Pic=null, CS_Smart_ID=@CS_Smart_ID,CS_ad1=@CS_ad1,CS_ad2=@CS_ad2,CS_ad3=@CS_ad3,CS_ad4=@CS_ad4,CS_ad5=@CS_ad5,CS_ad6=@CS_ad6,CS_ad7=@CS_ad7,CS_Post_ID=@CS_Post_ID,CS_Taxid=@CS_Taxid,CS_Birthday=@CS_Birthday,CS_Book_ID=@CS_Book_ID,CS_Book_Name=@CS_Book_Name,CS_Book_Bank=@CS_Book_Bank Where CS_ID=@CS_ID"
        Else
            Sql = "Update TB_Customer Set CS_Name=@CS_Name, CS_Phone=@CS_Phone, CS_Email=@CS_Email, CS_Pic=@CS_Pic, CS_Smart_ID=@CS_Smart_ID,CS_ad1=@CS_ad1,CS_ad2=@CS_ad2,CS_ad3=@CS_ad3,CS_ad4=@CS_ad4,CS_ad5=@CS_ad5,CS_ad6=@CS_ad6,CS_ad7=@CS_ad7,CS_Post_ID=@CS_Post_ID,CS_Taxid=@CS_Taxid,CS_Birthday=@CS_Birthday,CS_Book_ID=@CS_Book_ID,CS_Book_Name=@CS_Book_Name,CS_Book_Bank=@CS_Book_Bank Where CS_ID=@CS_ID"
        End If
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("CS_ID", txt_ID.Text)
        cmd.Parameters.AddWithValue("CS_Name", txt_Name_Last.Text)
        cmd.Parameters.AddWithValue("CS_Phone", txt_Phone.Text)
        cmd.Parameters.AddWithValue("CS_Email", txt_Email.Text)
        ' Same resize and BMP encoding as Insert_into, driven by the same three combo boxes.
        If Not PictureBox1.Image Is Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim oimage As Image
            Dim newImage6 As Bitmap
            Dim squareSel As String
            Dim Sqwidth, Sqhigth As Integer
            oimage = PictureBox1.Image
            newImage6 = New Bitmap(oimage)
            Dim Sqwid As Integer = ComboBox1.Text
            Dim Sqhig As Integer = ComboBox2.Text
            squareSel = ComboBox3.SelectedItem
            Sqwidth = Val(Sqwid)
            Sqhigth = Val(Sqhig)
            Dim SquareImage6 As New Bitmap(Sqwidth, Sqhigth)
            Dim GraphicImage6 As Graphics = Graphics.FromImage(SquareImage6)
            GraphicImage6.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            GraphicImage6.DrawImage(newImage6, New Rectangle(0, 0, Sqwidth, Sqhigth), New Rectangle(0, 0, newImage6.Width, newImage6.Height), GraphicsUnit.Pixel)
            Dim mSM6 As New MemoryStream()
            SquareImage6.Save(mSM6, Imaging.ImageFormat.Bmp)
            Dim arrayImage() As Byte =
            mSM6.ToArray()
            cmd.Parameters.AddWithValue("CS_Pic", arrayImage)
            GraphicImage6.Dispose()
            SquareImage6.Dispose()
            newImage6.Dispose()
            mSM6.Dispose()

        End If
        cmd.Parameters.AddWithValue("CS_Smart_ID", Txt_SmartCard_ID.Text)
        cmd.Parameters.AddWithValue("CS_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("CS_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("CS_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("CS_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("CS_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("CS_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("CS_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("CS_Post_ID", Txt_Post_ID.Text)
        cmd.Parameters.AddWithValue("CS_Taxid", Txt_Taxid.Text)
        cmd.Parameters.AddWithValue("CS_Birthday", GetdateStart(DateTime1_Brithday.Value))
        cmd.Parameters.AddWithValue("CS_Book_ID", Txt_Book_id.Text)
        cmd.Parameters.AddWithValue("CS_Book_Name", Txt_Book_Name.Text)
        cmd.Parameters.AddWithValue("CS_Book_Bank", Txt_Book_Bank.Text)
        ' A result of 0 means no row had this CS_ID, for example when the ID text was changed
        ' after the record was loaded.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

            If frm_Customer_List.Visible = True Then
                frm_Customer_List.Search_Data()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears the fields so the form opens empty next time. If Frm_NewRCV_Pay is open, its
    ''' customer-name combo is refilled with the distinct names in sorted order, so names added here
    ''' appear there.
    ''' </summary>
    Private Sub Frm_Loan_Adnew_EM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_TextBox()

        If Frm_NewRCV_Pay.Visible = True Then
            Sql = "select Distinct CS_Name from TB_Customer ORDER BY CS_Name ASC"
            cmd_excuteComboBoxAndListBox(Frm_NewRCV_Pay.Combo_Cus_Name)
        End If
    End Sub

    ''' <summary>
    ''' Resets every input and re-enables the ID field and the open-menu button. It also puts back
    ''' the insert caption and blue colour on btn_Save, which returns the form to insert mode.
    ''' </summary>
    Private Sub Clear_TextBox()
        txt_ID.Text = ""
        txt_Name_Last.Text = ""
        txt_Phone.Text = ""
        txt_Email.Text = ""

        PictureBox1.Image = Nothing
        txt_ID.Enabled = True
        Btn_Select_Open.Enabled = True

        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        btn_Save.Enabled = True

        Txt_SmartCard_ID.Text = ""
        Txt_Add1.Text = ""
        Txt_Add2.Text = ""
        Txt_Add3.Text = ""
        Txt_Add4.Text = ""
        Txt_Add5.Text = ""
        Txt_Add6.Text = ""
        Txt_Add7.Text = ""
        Txt_Post_ID.Text = ""
        Txt_Taxid.Text = ""
        ' The birthday is reset to today, so saving without changing it gives age 0 and the save
        ' is refused.
        DateTime1_Brithday.Value = Today
        Txt_Book_id.Text = ""
        Txt_Book_Name.Text = ""
        Txt_Book_Bank.Text = ""
    End Sub

    Private Sub txt_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_SmartCard_ID.Focus()
        End If
    End Sub

    Private Sub Txt_SmartCard_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_SmartCard_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Name_Last.Focus()
        End If
    End Sub

    Private Sub txt_Name_Last_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Name_Last.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Add1.Focus()
        End If
    End Sub

    Private Sub Txt_Add1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Add2.Focus()
        End If
    End Sub
    Private Sub Txt_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add2.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Add3.Focus()
        End If
    End Sub
    Private Sub Txt_Add3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add3.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Add4.Focus()
        End If
    End Sub
    Private Sub Txt_Add4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add4.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Add5.Focus()
        End If
    End Sub
    Private Sub Txt_Add5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add5.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Add6.Focus()
        End If
    End Sub
    Private Sub Txt_Add6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add6.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Add7.Focus()
        End If
    End Sub
    Private Sub Txt_Add7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add7.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Post_ID.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The chain jumps from postcode to phone here, so the optional fields come after all the
    ''' required ones.
    ''' </summary>
    Private Sub Txt_Post_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Post_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Phone.Focus()
        End If
    End Sub
    Private Sub txt_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Phone.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Email.Focus()
        End If
    End Sub
    Private Sub txt_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Email.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Taxid.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Ends the chain on the save button, so the next Enter press triggers the save.
    ''' </summary>
    Private Sub Txt_Taxid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Taxid.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
End Class
