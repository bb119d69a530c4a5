' Collects a dealer record on a form and writes it to tb_Dealer, either inserting a new row or
' updating the row that has the same DL_ID. btn_Save_Click checks the fields in a fixed order,
' then uses btn_Save's caption to choose Insert_into or Update_Table. Both of those build a
' parameterized command on Cn or Cn2, can shrink the picture to the sizes picked in ComboBox1 and
' ComboBox2, and store it as BMP bytes. IDs come from M_bill_running_number through the docType
' and prefix fields. After a successful write, Clear_TextBox puts the form back in add mode and an
' open dealer list is refreshed.
Imports System.Drawing.Imaging
Imports System.IO

Public Class frm_Dealer_ad

    Dim MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix are passed unchanged to both GenerateNewBillNumber and
    ''' UpdateBillRunning, so generating an ID and recording it after an insert work on the same
    ''' running sequence.
    ''' </summary>
    Dim tbleName As String = "TB_Dealer"
    Dim docType As String = "รหัสผู้จำหน่าย"
    Dim prefix As String = "DL"

    Private Sub frm_Deler_List_ad_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Icon = My.Resources.Home_icon

    End Sub

    ''' <summary>
    ''' Pressing the button inside the txt_ID editor asks for the next running ID instead of the
    ''' user typing one.
    ''' </summary>
    Private Sub txt_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_ID.ButtonClick
        Call genarate_ID_Auto()
    End Sub


    ''' <summary>
    ''' If generation throws, the error is shown and txt_ID keeps whatever text it had, so an ID
    ''' typed by hand survives a failure.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            Dim newBillNumber As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
            txt_ID.Text = newBillNumber

        Catch ex As Exception
            Call M_cd.msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub Btn_Open_Smart_Card_Click(sender As Object, e As EventArgs) Handles Btn_Open_Smart_Card.Click

        ' Uses the project's default instance of the smart card form and shows it modally, so this
        ' handler waits until that form closes.
        With My.Forms.frm_Smart_Card_ID
            .Text = "สร้างข้อมูลผู้จำหน่าย"
            .ShowDialog()
        End With


    End Sub

    ''' <summary>
    ''' Keeps the picture buttons in step with PictureBox1: selecting is always allowed, while
    ''' delete and save are enabled only while an image is loaded. Call it after every change to
    ''' PictureBox1.Image.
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

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            Try
                ' A file that fails to load is reported and leaves the current picture and button
                ' states unchanged.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    ' Copying into a new Bitmap detaches the displayed image from the file, so the
                    ' file is no longer held open once the Using block disposes img.
                    PictureBox1.Image = New Bitmap(img)
                End Using
                Call Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")


            End Try

        End If

    End Sub

    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Call Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click


        ' The filter only offers JPEG names, and the Save call below always writes JPEG data
        ' whatever extension the user types. This handler relies on Check_Open_Btn_Pic disabling
        ' the button when there is no image.
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            Call M_cd.msg_ok("OK", "สำเร็จ")
        End If


    End Sub

    Private Sub Btn_Select_Open_Click(sender As Object, e As EventArgs) Handles Btn_Select_Open.Click
        ' Opens the context menu at the button's bottom-left corner: x is 0 and y is the button's
        ' height, so the menu drops directly below it.
        ContextMenuStrip1.Show(Btn_Select_Open, 0, Btn_Select_Open.Height)
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        If txt_ID.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            txt_ID.Focus()
            Exit Sub
        ElseIf Txt_SmartCard_ID.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล เลขบัตรประชาชน !", "แจ้งเตือน")
            Txt_SmartCard_ID.Focus()
            Exit Sub
        ElseIf txt_Name_Last.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล Name - Lastname !", "แจ้งเตือน")
            txt_Name_Last.Focus()
            Exit Sub
        ElseIf Txt_Add1.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add1.Focus()
            Exit Sub
        ElseIf Txt_Add2.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add2.Focus()
            Exit Sub
        ElseIf Txt_Add6.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add6.Focus()
            Exit Sub
        ElseIf Txt_Add7.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add7.Focus()
            Exit Sub
        ElseIf Txt_Post_ID.Text = "" Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล รหัสไปรษณีย์ !", "แจ้งเตือน")
            Txt_Post_ID.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Txt_Credit_Day.Text) Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูลวันเครดิต เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Credit_Day.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Txt_Credit_Money.Text) Then
            Call M_cd.msg_confirm("กรุณา ใส่เงินเครดิต เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Credit_Money.Focus()
            Exit Sub

        End If

        ' The caption is the mode switch: Clear_TextBox sets the add caption, which leads to the
        ' duplicate check and Insert_into. The edit caption leads to Update_Table. Any other
        ' caption does nothing.
        If btn_Save.Text = "บันทึกข้อมูล" Then

            ' Sql is set and then cmd_excuteScalar() is called with no arguments, so the query
            ' passes through that shared variable. Doubling single quotes keeps an ID such as
            ' O'Neil inside the string literal.
            Sql = "select count (*) from tb_Dealer where DL_ID='" & txt_ID.Text.Replace("'", "''") & "'"
            ' A count above zero means DL_ID is already taken, so the insert is refused before
            ' asking for confirmation.
            If cmd_excuteScalar() > 0 Then
                Call M_cd.msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                txt_ID.Select()
                Exit Sub
            End If

            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call Insert_into()

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then

            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call Update_Table()
        End If
    End Sub

    ''' <summary>
    ''' Adds one dealer row. The column list depends on whether a picture is loaded, and the running
    ''' number is recorded only when the insert affects a row.
    ''' </summary>
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        connect()

        ' Without an image, DL_Pic is left out of the insert, so the new row gets whatever the
        ' table gives that column by default.
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into tb_Dealer (DL_ID,DL_Name,DL_Phone,DL_Email,DL_Smart_ID,DL_ad1,DL_ad2,DL_ad3,DL_ad4,DL_ad5,DL_ad6,DL_ad7,DL_Post_ID,DL_Taxid,DL_Credit,DL_CreditM,DL_BookName,DL_BookNumber,DL_BankName,DL_Group) values(@DL_ID,@DL_Name,@DL_Phone,@DL_Email, @DL_Smart_ID,@DL_ad1,@DL_ad2,@DL_ad3,@DL_ad4,@DL_ad5,@DL_ad6,@DL_ad7,@DL_Post_ID,@DL_Taxid,@DL_Credit,@DL_CreditM,@DL_BookName,@DL_BookNumber,@DL_BankName,@DL_Group)"
        Else
            Sql = "insert into tb_Dealer (DL_ID,DL_Name,DL_Phone,DL_Email,DL_Pic, DL_Smart_ID,DL_ad1,DL_ad2,DL_ad3,DL_ad4,DL_ad5,DL_ad6,DL_ad7,DL_Post_ID,DL_Taxid,DL_Credit,DL_CreditM,DL_BookName,DL_BookNumber,DL_BankName,DL_Group) values(@DL_ID,@DL_Name,@DL_Phone,@DL_Email,@DL_Pic, @DL_Smart_ID,@DL_ad1,@DL_ad2,@DL_ad3,@DL_ad4,@DL_ad5,@DL_ad6,@DL_ad7,@DL_Post_ID,@DL_Taxid,@DL_Credit,@DL_CreditM,@DL_BookName,@DL_BookNumber,@DL_BankName,@DL_Group)"
        End If

        ' An empty Swicht_ConnectionString_Control setting selects Cn, and any other value selects
        ' Cn2. Update_Table makes the same choice, so both writes go to the same database.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()

        ' SqlClient matches these names to the @-prefixed placeholders, so the order of the Add
        ' calls does not have to follow the column order.
        cmd.Parameters.AddWithValue("DL_ID", txt_ID.Text)
        cmd.Parameters.AddWithValue("DL_Name", txt_Name_Last.Text)
        cmd.Parameters.AddWithValue("DL_Phone", txt_Phone.Text)
        cmd.Parameters.AddWithValue("DL_Email", txt_Email.Text)

        If PictureBox1.Image IsNot Nothing Then

            Cursor.Current = Cursors.WaitCursor

            Dim SourceBitmap As Bitmap = New Bitmap(PictureBox1.Image)


            ' The combo box text is converted to Integer implicitly, so a non-numeric size such as
            ' "" throws here and the insert is abandoned.
            Dim txtBox_Width As Integer = ComboBox1.Text
            Dim txtBox_Height As Integer = ComboBox2.Text

            Dim txtBox_Jpeg As String = ComboBox3.SelectedItem

            Dim val_Width As Integer
            Dim val_Height As Integer

            val_Width = Val(txtBox_Width)
            val_Height = Val(txtBox_Height)


            ' The picture is stretched to exactly the chosen size, and its aspect ratio is not
            ' kept. For example, a 1200x800 source with 300 and 300 selected is stored as a
            ' 300x300 image.
            Dim val_TargetBitmap As Bitmap = New Bitmap(val_Width, val_Height)
            Dim val_SourceGraphic As Graphics = Graphics.FromImage(val_TargetBitmap)
            val_SourceGraphic.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            val_SourceGraphic.DrawImage(SourceBitmap, New Rectangle(0, 0, val_Width, val_Height), New Rectangle(0, 0, SourceBitmap.Width, SourceBitmap.Height), GraphicsUnit.Pixel)

            Dim val_TargetBitmap_Img As Byte()


            Dim memstream As New MemoryStream
            ' BMP output is uncompressed, so the stored byte count grows with width times height
            ' rather than with the picture's content.
            val_TargetBitmap.Save(memstream, ImageFormat.Bmp)
            val_TargetBitmap_Img = memstream.ToArray()
            ' ToArray has already copied the bytes, so the stream can be disposed. The Graphics
            ' object is disposed before the bitmap it draws on.
            memstream.Dispose()
            val_SourceGraphic.Dispose()
            val_TargetBitmap.Dispose()
            SourceBitmap.Dispose()

            cmd.Parameters.AddWithValue("DL_Pic", val_TargetBitmap_Img)
        End If

        cmd.Parameters.AddWithValue("DL_Smart_ID", Txt_SmartCard_ID.Text)
        cmd.Parameters.AddWithValue("DL_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("DL_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("DL_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("DL_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("DL_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("DL_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("DL_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("DL_Post_ID", Txt_Post_ID.Text)
        cmd.Parameters.AddWithValue("DL_Taxid", Txt_Taxid.Text)
        cmd.Parameters.AddWithValue("DL_Credit", Txt_Credit_Day.Text)
        ' CDbl is safe at this point only because btn_Save_Click has already checked
        ' Txt_Credit_Money with IsNumeric. Txt_Credit_Day is passed as text.
        cmd.Parameters.AddWithValue("DL_CreditM", CDbl(Txt_Credit_Money.Text))
        cmd.Parameters.AddWithValue("DL_BookName", Txt_Book_Name.Text)
        cmd.Parameters.AddWithValue("DL_BookNumber", Txt_Book_Number.Text)
        cmd.Parameters.AddWithValue("DL_BankName", Txt_Bank_Name.Text)
        cmd.Parameters.AddWithValue("DL_Group", Combo_Group_DL.Text)

        ' ExecuteNonQuery returns the number of affected rows, and zero is reported as a failed
        ' insert with the form left filled in.
        If cmd.ExecuteNonQuery() = 0 Then
            Call M_cd.msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Call M_cd.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")

            ' The running counter is advanced only after the row exists, so a failed insert leaves
            ' the sequence where it was.
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, txt_ID.Text)

            Clear_TextBox()

            ' The list is refreshed only while it is on screen, so a hidden list is not requeried.
            If frm_Dealer_List.Visible = True Then
                frm_Dealer_List.Search_Data()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rewrites every column except DL_ID for the row matching txt_ID. The key itself is never
    ''' changed, and the running number is not touched here.
    ''' </summary>
    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor
        connect()

        ' Without an image, DL_Pic is set to null, so deleting the picture on the form also
        ' deletes the stored picture. An insert instead leaves the column out.
        If PictureBox1.Image Is Nothing Then
            Sql = "Update tb_Dealer Set DL_Name=@DL_Name, DL_Phone=@DL_Phone, DL_Email=@DL_Email, DL_Pic=null, DL_Smart_ID=@DL_Smart_ID,DL_ad1=@DL_ad1,DL_ad2=@DL_ad2,DL_ad3=@DL_ad3,DL_ad4=@DL_ad4,DL_ad5=@DL_ad5,DL_ad6=@DL_ad6,DL_ad7=@DL_ad7,DL_Post_ID=@DL_Post_ID,DL_Taxid=@DL_Taxid,DL_Credit=@DL_Credit,DL_CreditM=@DL_CreditM, DL_BookName=@DL_BookName,DL_BookNumber=@DL_BookNumber,DL_BankName=@DL_BankName,DL_Group=@DL_Group Where DL_ID=@DL_ID"
        Else
            Sql = "Update tb_Dealer Set DL_Name=@DL_Name, DL_Phone=@DL_Phone, DL_Email=@DL_Email, DL_Pic=@DL_Pic, DL_Smart_ID=@DL_Smart_ID,DL_ad1=@DL_ad1,DL_ad2=@DL_ad2,DL_ad3=@DL_ad3,DL_ad4=@DL_ad4,DL_ad5=@DL_ad5,DL_ad6=@DL_ad6,DL_ad7=@DL_ad7,DL_Post_ID=@DL_Post_ID,DL_Taxid=@DL_Taxid,DL_Credit=@DL_Credit,DL_CreditM=@DL_CreditM, DL_BookName=@DL_BookName,DL_BookNumber=@DL_BookNumber,DL_BankName=@DL_BankName,DL_Group=@DL_Group Where DL_ID=@DL_ID"
        End If

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("DL_ID", txt_ID.Text)

        cmd.Parameters.AddWithValue("DL_Name", txt_Name_Last.Text)
        cmd.Parameters.AddWithValue("DL_Phone", txt_Phone.Text)
        cmd.Parameters.AddWithValue("DL_Email", txt_Email.Text)

        ' This uses the same resize and BMP encoding as Insert_into, so pictures saved by either
        ' path come out in the same size and format.
        If PictureBox1.Image IsNot Nothing Then

            Cursor.Current = Cursors.WaitCursor

            Dim SourceBitmap As Bitmap = New Bitmap(PictureBox1.Image)


            Dim txtBox_Width As Integer = ComboBox1.Text
            Dim txtBox_Height As Integer = ComboBox2.Text

            Dim txtBox_Jpeg As String = ComboBox3.SelectedItem

            Dim val_Width As Integer
            Dim val_Height As Integer

            val_Width = Val(txtBox_Width)
            val_Height = Val(txtBox_Height)


            Dim val_TargetBitmap As Bitmap = New Bitmap(val_Width, val_Height)
            Dim val_SourceGraphic As Graphics = Graphics.FromImage(val_TargetBitmap)
            val_SourceGraphic.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            val_SourceGraphic.DrawImage(SourceBitmap, New Rectangle(0, 0, val_Width, val_Height), New Rectangle(0, 0, SourceBitmap.Width, SourceBitmap.Height), GraphicsUnit.Pixel)

            Dim val_TargetBitmap_Img As Byte()


            Dim memstream As New MemoryStream
            val_TargetBitmap.Save(memstream, ImageFormat.Bmp)
            val_TargetBitmap_Img = memstream.ToArray()
            memstream.Dispose()
            val_SourceGraphic.Dispose()
            val_TargetBitmap.Dispose()
            SourceBitmap.Dispose()

            cmd.Parameters.AddWithValue("DL_Pic", val_TargetBitmap_Img)
        End If

        cmd.Parameters.AddWithValue("DL_Smart_ID", Txt_SmartCard_ID.Text)

        cmd.Parameters.AddWithValue("DL_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("DL_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("DL_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("DL_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("DL_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("DL_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("DL_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("DL_Post_ID", Txt_Post_ID.Text)
        cmd.Parameters.AddWithValue("DL_Taxid", Txt_Taxid.Text)
        cmd.Parameters.AddWithValue("DL_Credit", Txt_Credit_Day.Text)
        cmd.Parameters.AddWithValue("DL_CreditM", CDbl(Txt_Credit_Money.Text))

        cmd.Parameters.AddWithValue("DL_BookName", Txt_Book_Name.Text)
        cmd.Parameters.AddWithValue("DL_BookNumber", Txt_Book_Number.Text)
        cmd.Parameters.AddWithValue("DL_BankName", Txt_Bank_Name.Text)
        cmd.Parameters.AddWithValue("DL_Group", Combo_Group_DL.Text)

        ' Zero affected rows means no row had this DL_ID, for example if it was deleted after
        ' being loaded. The form stays filled so the user can retry.
        If cmd.ExecuteNonQuery() = 0 Then
            Call M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Call M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")

            Clear_TextBox()

            If frm_Dealer_List.Visible = True Then
                frm_Dealer_List.Search_Data()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Clearing on close means the next time this form is shown it opens in add mode with an empty
    ''' record, and btn_Save is enabled again.
    ''' </summary>
    Private Sub Frm_Loan_Adnew_EM_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Clear_TextBox()

        btn_Save.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets the form to add mode by restoring the add caption that btn_Save_Click checks,
    ''' unlocking txt_ID and Btn_Select_Open, and clearing the picture.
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
        ' Credit days is reset to "1" rather than "", so the IsNumeric check passes unless the
        ' user changes it.
        Txt_Credit_Day.Text = "1"
        Txt_Book_Name.Text = ""
        Txt_Book_Number.Text = ""
        Txt_Bank_Name.Text = ""

    End Sub

    Private Sub txt_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_SmartCard_ID.Focus()
        End If
    End Sub

    Private Sub Txt_SmartCard_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_SmartCard_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            txt_Name_Last.Focus()
        End If
    End Sub

    Private Sub txt_Name_Last_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Name_Last.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add1.Focus()
        End If
    End Sub

    Private Sub Txt_Add1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add1.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add2.Focus()
        End If
    End Sub

    Private Sub Txt_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add2.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add3.Focus()
        End If
    End Sub

    Private Sub Txt_Add3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add3.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add4.Focus()
        End If
    End Sub

    Private Sub Txt_Add4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add4.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add5.Focus()
        End If
    End Sub
    Private Sub Txt_Add5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add6.Focus()
        End If
    End Sub

    Private Sub Txt_Add6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add6.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add7.Focus()
        End If
    End Sub

    Private Sub Txt_Add7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add7.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Post_ID.Focus()
        End If
    End Sub

    Private Sub Txt_Post_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Post_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            txt_Phone.Focus()
        End If
    End Sub

    Private Sub txt_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Phone.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            txt_Email.Focus()
        End If
    End Sub

    Private Sub txt_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Email.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Taxid.Focus()
        End If
    End Sub

    Private Sub Txt_Taxid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Taxid.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Credit_Day.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The chain ends by focusing btn_Save, so a further Enter presses it. Credit money and the
    ''' bank fields are not part of the chain.
    ''' </summary>
    Private Sub Txt_Credit_Day_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Credit_Day.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    Private Sub btn_edit_category_Click(sender As Object, e As EventArgs) Handles btn_edit_category.Click

        ' Opens the category editor modally, so this form waits until that editor closes.
        frm_Dealer_category_edit.ShowDialog()

    End Sub
End Class
