' Creates a new account book, or edits an existing one, for a chosen shop, with an optional
' picture and messaging settings. Saving checks the inputs and then writes a chain of rows: the
' book in tb_Book_ACC, its settings in tb_Token_Line, its thumbnail in Tb_Pic_Book and its user
' access in Tb_Permission_Book. Which chain runs depends on the Save button caption, so any code
' that opens the form for editing must set that caption. Lookups pass their query through the
' shared Sql variable to helper calls, and each parameterized write rebuilds the shared cmd on Cn
' or Cn2. After a successful save, and on closing, the form is reset to a blank new-book state.
Imports System.IO
Imports System.Data.SqlClient
Public Class frm_BookAdnew
    Private Sub frm_BookAdnew_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The helper takes no query argument; it runs the text just placed in Sql, so Sql must be
        ' set immediately before each helper call. DISTINCT keeps one entry per shop name even if
        ' tb_Shop holds repeats.
        Sql = "SELECT DISTINCT Shop_Name FROM tb_Shop ORDER BY Shop_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_Shop_Select) 'Add Shope Name to Combo
        ' No picture is loaded yet, so only the add-picture button is enabled; the next call then
        ' enables or disables the settings fields to match the switch.
        Check_Open_Btn_Pic()
        Color_Swit_ON_OFF()
    End Sub
    ''' <summary>
    ''' Lbl_Shop_ID is the only place the chosen shop's ID is kept, and every write reads it from
    ''' there. If the name is not found, the label keeps its previous value, which is "ID" after a
    ''' reset.
    ''' </summary>
    Private Sub Combo_Shop_Select_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Shop_Select.SelectedIndexChanged
        ' Single quotes are doubled so a shop name containing an apostrophe still reads as one
        ' string literal. Rows(0) is read only when the name exists in tb_Shop.
        Sql = "select Shop_ID from tb_Shop where Shop_Name='" + Replace(Combo_Shop_Select.Text, "'", "''") + "'"
        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()
        If dt.Rows.Count > 0 Then Lbl_Shop_ID.Text = dt.Rows(0)("Shop_ID").ToString
    End Sub

    Private Sub Btn_AdNew_Click(sender As Object, e As EventArgs) Handles Btn_AdNew.Click
        ' Cancelling the dialog changes nothing.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            Try
                ' A file that fails to load is reported and leaves the previous picture in place.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    ' Image.FromFile keeps the file locked while the image lives. Drawing a copy
                    ' into a new Bitmap and disposing the original lets the file be moved or
                    ' deleted while the form still shows the picture.
                    PictureBox1.Image = New Bitmap(img)
                End Using
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")

            End Try
            ' This runs after both success and failure, so the button states always match whether
            ' PictureBox1 holds an image.
            Check_Open_Btn_Pic()
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Only the box is cleared. The stored picture changes on the next save, where an empty box
        ' sets Pic_Book to null on update or leaves it out on insert.
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()
    End Sub
    ''' <summary>
    ''' Add is always enabled. Delete and export are enabled only while an image is present, which
    ''' is why the export handler can call Save on PictureBox1.Image without a null check.
    ''' </summary>
    Sub Check_Open_Btn_Pic()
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
        ' The filter lists both upper and lower case patterns. The image is written as JPEG
        ' whatever extension the user types.
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            ' This exports the full-size picture held in the box, not the 150 by 150 copy that
            ' goes to the database.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        ' The checks run in order and stop at the first empty field, focusing it so the user can
        ' type straight away. Only an empty string is rejected; text of spaces passes.
        PlaySoundEffect_Click()
        If Combo_Shop_Select.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อหน้าร้าน !", "ผิดพลาด") : Combo_Shop_Select.Focus() : Exit Sub
        ElseIf Txt_Book_ID.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล เลขสมุดบัญชี !", "ผิดพลาด") : Txt_Book_ID.Focus() : Exit Sub
        ElseIf Txt_Book_name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อสมุดบัญชี !", "ผิดพลาด") : Txt_Book_name.Focus() : Exit Sub
        ElseIf Btn_Save.Text = "บันทึกข้อมูล" Then
            Sql = "select count (Book_Number) from tb_Book_ACC where Book_Number='" + Replace(Txt_Book_ID.Text, "'", "''") + "'"
            ' The scalar is a row count. A new book needs both its number and its name to be
            ' absent from tb_Book_ACC, and the number is checked first.
            If cmd_excuteScalar() > 0 Then
                msg_error("เลขสมุดบัญชีนี้มีอยู่แล้ว กรุณาใส่ข้อมูล เลขสมุดบัญชีใหม่ !", "ผิดพลาด") : Txt_Book_ID.Focus() : Txt_Book_ID.SelectAll() : Exit Sub
            Else
                Sql = "select count (Book_Acc) from tb_Book_ACC where Book_Acc='" + Replace(Txt_Book_name.Text, "'", "''") + "'"
                If cmd_excuteScalar() > 0 Then
                    msg_error("ชื่อสมุดบัญชีนี้มีอยู่แล้ว กรุณาระบุสาขา เช่น คุณสามารถใส่ ...(2) ต่อท้ายชื่อได้ !", "ผิดพลาด") : Txt_Book_name.Focus() : Txt_Book_name.SelectAll() : Exit Sub
                Else
                    ' Declining the confirmation leaves every field as typed.
                    If confirm("คุณต้องการ บันทึกข้อมูล " + Txt_Book_name.Text + "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                    insert_Data()
                End If
            End If
        ElseIf Btn_Save.Text = "แก้ใขข้อมูล" Then
            ' When editing, the name only has to be unique among other book numbers, so keeping
            ' the book's own current name passes. The number itself is not re-checked in this
            ' branch.
            Sql = "select count (Book_Acc) from tb_Book_ACC where Book_Acc='" + Replace(Txt_Book_name.Text, "'", "''") + "' AND Book_Number<>'" & Replace(Txt_Book_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_error("ชื่อสมุดบัญชีนี้มีอยู่แล้ว กรุณาระบุสาขา เช่น คุณสามารถใส่ (2).. ต่อท้ายชื่อได้ !", "ผิดพลาด") : Txt_Book_name.Focus() : Txt_Book_name.SelectAll() : Exit Sub
            Else
                If confirm("คุณต้องการ แก้ไขข้อมูลใหม่ " + Txt_Book_name.Text + "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Update_Data()
            End If
        End If
    End Sub

    'บันทึกเข้าฐานข้อมูลใหม่ CheckBook
    Private Sub insert_Data()
        ' A new book starts as an opening row in tb_Book_ACC with zero amounts and fixed
        ' placeholder text. The settings row follows, then the picture and permission rows.
        Cursor.Current = Cursors.WaitCursor
        ' The server clock, not the PC's, supplies the date part of the opening row's Number.
        ' Format 'yyMMdd' gives six digits, so Number becomes those six digits followed by
        ' "-000000". To_day is selected but not read here.
        Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd')as YMD"
        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()

        Dim ymd As String
        ymd = dt.Rows(0)("YMD")
        Dim Number As String
        Number = ymd + "-000000"
        Dim Book_Acc As String
        Book_Acc = Txt_Book_name.Text
        Dim Type_M As String
        Type_M = "รายรับ"
        Dim Group_Detail As String
        Group_Detail = "กลุ่มทั่วไป"
        Dim Detail As String
        Detail = "-"
        Dim Qty As Double
        Qty = 0
        Dim Money_RCV As Double
        Money_RCV = 0
        Dim Money_Pay As Double
        Money_Pay = 0
        Dim Remark As String
        Remark = "(**สร้างชื่อสมุดบัญชีใหม่**)"
        Dim EM_RCV As String
        EM_RCV = "-"
        Dim EM_Pay As String
        EM_Pay = "-"
        Dim Remark_Bil As String
        Remark_Bil = "-"
        Dim Cus_id As String
        Cus_id = "0"
        ' connect() is called before each parameterized write. The command is then built on Cn
        ' when the connection-switch setting is empty and on Cn2 otherwise, and every write below
        ' repeats this choice.
        connect() 'insert tb_Book_ACC
        Sql = "insert into tb_Book_ACC (Date,FT_Date,Number,Book_Acc,Type_M,Detail,Qty,Money_RCV,Money_Pay,Remark,EM_RCV,EM_Pay,Remark_Bil,Cus_id,Group_Detail,Book_Number,Shop_ID,Price_Vat,Price_Vat_N,Type_Vat,Vat_Persen,Chk_Vat_N,Vat_N_Persen,Bill_Status) values (@Date,@FT_Date,@Number,@Book_Acc,@Type_M,@Detail,@Qty,@Money_RCV,@Money_Pay,@Remark,@EM_RCV,@EM_Pay,@Remark_Bil,@Cus_id,@Group_Detail,@Book_Number,@Shop_ID,@Price_Vat,@Price_Vat_N,@Type_Vat,@Vat_Persen,@Chk_Vat_N,@Vat_N_Persen,@Bill_Status)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' Date and FT_Date both get the PC's date through GetdateStart_EN, while Number uses the
        ' server's date.
        cmd.Parameters.AddWithValue("Date", GetdateStart_EN(Today()))
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart_EN(Today()))
        cmd.Parameters.AddWithValue("Number", Number)
        cmd.Parameters.AddWithValue("Book_Acc", Book_Acc)
        cmd.Parameters.AddWithValue("Type_M", Type_M)
        cmd.Parameters.AddWithValue("Detail", Detail)
        cmd.Parameters.AddWithValue("Qty", Qty)
        cmd.Parameters.AddWithValue("Money_RCV", Money_RCV)
        cmd.Parameters.AddWithValue("Money_Pay", Money_Pay)
        cmd.Parameters.AddWithValue("Remark", Remark)
        cmd.Parameters.AddWithValue("EM_RCV", EM_RCV)
        cmd.Parameters.AddWithValue("EM_Pay", EM_Pay)
        cmd.Parameters.AddWithValue("Remark_Bil", Remark_Bil)
        cmd.Parameters.AddWithValue("Cus_id", Cus_id)
        cmd.Parameters.AddWithValue("Group_Detail", Group_Detail)
        cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
        ' Shop_ID is the label text filled in by the shop combo, passed as a string.
        cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Price_Vat", 0)
        cmd.Parameters.AddWithValue("Price_Vat_N", 0)
        cmd.Parameters.AddWithValue("Type_Vat", "No vat")
        cmd.Parameters.AddWithValue("Vat_Persen", 0)
        cmd.Parameters.AddWithValue("Chk_Vat_N", "0")
        cmd.Parameters.AddWithValue("Vat_N_Persen", 0)
        cmd.Parameters.AddWithValue("Bill_Status", "สร้างใหม่")
        ' Zero affected rows ends the save here with an error message, and the form keeps its
        ' contents.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("ไม่สามารถบันทึกข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        Else ''''''' insert แอคเค้าสำเร็จ
            'insert tb_Token_Line
            connect()
            Sql = "insert into tb_Token_Line (Book_Number,Token_Line,ON_OFF,Alert_sen,Userid_Line,Groupid_Line) values(@Book_Number,@Token_Line,@ON_OFF,@Alert_sen,@Userid_Line,@Groupid_Line)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
            ' The three settings fields are written even while the switch is off and they are
            ' disabled, so any text they hold is saved.
            cmd.Parameters.AddWithValue("Token_Line", Txt_Access_Token_Line.Text)
            cmd.Parameters.AddWithValue("Userid_Line", txt_Userid_line.Text)
            cmd.Parameters.AddWithValue("Groupid_Line", Txt_Groupid_Line.Text)
            ' The switch is stored as the text ON or OFF, while Alert_sen gets the checkbox's
            ' Boolean.
            If ToggleSwitch1.IsOn = True Then
                cmd.Parameters.AddWithValue("ON_OFF", "ON")
            Else
                cmd.Parameters.AddWithValue("ON_OFF", "OFF")
            End If
            cmd.Parameters.AddWithValue("Alert_sen", Chk_ALert_sen.Checked)
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("ไม่สามารถบันทึก TokenLine ได้ !", "ผิดพลาด")
                Exit Sub
            Else '' insert Token_Line สำเร็จ
                '' insert tb_Pic_Book
                insert_Update_Pic_Book()
                insert_Tb_Permission()
                ' The book list is refreshed only if it is open, so it shows the new book without
                ' being reopened.
                If frm_Book_List.Visible = True Then frm_Book_List.Search_Data()
                msg_ok(" บันทึกข้อมูล  สำเร็จ ", "สำเร็จ")
                ' This clears the form back to a new-book state, ready for the next entry.
                Creat_Textbox_New()
            End If
        End If
    End Sub
    'แก้ใขสมาชิก
    Private Sub Update_Data()
        ' The edit renames the book and moves it to the selected shop on every tb_Book_ACC row
        ' with this book number. It then updates the settings, permission and picture rows. A
        ' tb_Token_Line row must already exist for the number; if none does, zero rows change and
        ' the chain stops before permissions and picture.
        Cursor.Current = Cursors.WaitCursor

        connect() 'Update tb_Book_ACC ก่อิน
        Sql = "Update tb_Book_ACC Set Book_Acc=@Book_Acc,Shop_ID=@Shop_ID Where Book_Number=@Book_Number"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Book_Acc", Txt_Book_name.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
        ' Zero here means no tb_Book_ACC row carries this book number.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("ระบบ ปรับปรุง Update tb_Book_ACC set Book number ผิดพลาด !", "ผิดพลาด")
            Exit Sub
        Else

            'update TokenLine
            connect()
            Sql = "Update tb_Token_Line Set Token_Line=@Token_Line,ON_OFF=@ON_OFF,Alert_sen=@Alert_sen,Userid_Line=@Userid_Line,Groupid_Line=@Groupid_Line Where Book_Number=@Book_Number"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
            cmd.Parameters.AddWithValue("Token_Line", Txt_Access_Token_Line.Text)
            cmd.Parameters.AddWithValue("Userid_Line", txt_Userid_line.Text)
            cmd.Parameters.AddWithValue("Groupid_Line", Txt_Groupid_Line.Text)
            If ToggleSwitch1.IsOn = True Then
                cmd.Parameters.AddWithValue("ON_OFF", "ON")
            Else
                cmd.Parameters.AddWithValue("ON_OFF", "OFF")
            End If
            cmd.Parameters.AddWithValue("Alert_sen", Chk_ALert_sen.Checked)
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("ไม่สามารถบันทึก TokenLine ได้ !", "ผิดพลาด")
                Exit Sub
            Else '' insert Token_Line สำเร็จ
                ' In this path permissions are updated before the picture, the reverse of the
                ' insert order. Neither step can stop the other.
                Update_TB_Permission()
                insert_Update_Pic_Book()
                If frm_Book_List.Visible = True Then frm_Book_List.Search_Data()
                msg_ok("บันทึกแก้ไขข้อมูลสำเร็จ", "สำเร็จ")
                Creat_Textbox_New()
            End If
        End If
    End Sub
    ''' <summary>
    ''' This renames the book and sets its shop on every permission row for this book number,
    ''' whichever user each row belongs to. A zero row count is ignored.
    ''' </summary>
    Private Sub Update_TB_Permission()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update Tb_Permission_Book Set Book_name=@Book_name,Shop_ID=@Shop_ID Where Book_Number=@Book_Number"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Book_name", Txt_Book_name.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
        If cmd.ExecuteNonQuery = 0 Then
        End If
    End Sub

    Private Sub frm_BookAdnew_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Resetting on close means the form opens blank next time, even when the same instance is
        ' shown again.
        Creat_Textbox_New()
    End Sub
    ''' <summary>
    ''' This puts the form into insert mode. The Save caption becomes the one Btn_Save_Click treats
    ''' as a new book, the book number is editable again, and the number-change button is off.
    ''' </summary>
    Private Sub Creat_Textbox_New()
        Lbl_Shop_ID.Text = "ID"
        Combo_Shop_Select.Text = ""
        Txt_Book_ID.Text = ""
        Txt_Book_name.Text = ""
        txt_Userid_line.Text = ""
        Txt_Groupid_Line.Text = ""
        Txt_Access_Token_Line.Text = ""
        Btn_Save.Text = "บันทึกข้อมูล" : Btn_Save.ForeColor = Color.Blue
        ' These buttons are disabled directly rather than through Check_Open_Btn_Pic. The
        ' add-picture button keeps whatever state it had.
        Btn_Delete.Enabled = False
        Btn_SenOunt.Enabled = False
        Txt_Book_ID.Enabled = True
        PictureBox1.Image = Nothing
        Btn_Edit_Book_ID.Enabled = False
        ToggleSwitch1.IsOn = False
        Chk_ALert_sen.Checked = False
        ' Restoring the default cursor here ends the wait cursor set by the save methods on the
        ' success paths.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub insert_Update_Pic_Book()
        ' If no picture row exists for this book number one is created; otherwise it is
        ' overwritten. The book name and shop ID are refreshed either way.
        Cursor.Current = Cursors.WaitCursor
        Sql = "select count (Book_Number) from Tb_Pic_Book where Book_Number='" + Replace(Txt_Book_ID.Text, "'", "''") + "'"
        If cmd_excuteScalar() = 0 Then

            connect()
            ' With no picture, the insert leaves Pic_Book out, so the column takes whatever the
            ' table gives it. The update branch instead sets it to null explicitly.
            If PictureBox1.Image Is Nothing Then
                Sql = "insert into Tb_Pic_Book(Shop_ID,Book_Number,Book_Name) values(@Shop_ID,@Book_Number,@Book_Name)"
            Else
                Sql = "insert into Tb_Pic_Book(Shop_ID,Book_Number,Book_Name,Pic_Book) values(@Shop_ID,@Book_Number,@Book_Name,@Pic_Book)"
            End If
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
            cmd.Parameters.AddWithValue("Book_Name", Txt_Book_name.Text)
            If PictureBox1.Image IsNot Nothing Then
                '----------------------------------------------------------------------------------------
                Dim im As Image = PictureBox1.Image
                ' The picture is stretched to exactly 150 by 150 pixels: the source rectangle is
                ' the whole image and the target fills the thumbnail, so the aspect ratio is not
                ' kept. For example, a 600 by 300 image is shrunk 4 times across and 2 times down.
                Dim bm As Bitmap = New Bitmap(im)
                Dim x As Integer = 150
                Dim y As Integer = 150
                Dim pictype As String = "JPEG"
                Dim pictureWidth As Integer = CInt(Val(x))
                Dim pictureHeight As Integer = CInt(Val(y))
                Dim newImage As New Bitmap(pictureWidth, pictureHeight)
                Dim g As Graphics = Graphics.FromImage(newImage)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(bm, New Rectangle(0, 0, pictureWidth, pictureHeight), New Rectangle(0, 0, bm.Width, bm.Height), GraphicsUnit.Pixel)

                Dim ms As New MemoryStream()
                ' The thumbnail is encoded as BMP bytes, and these bytes are what the Pic_Book
                ' column receives.
                newImage.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp) '.Bmp
                Dim arrImage() As Byte = ms.ToArray()
                ' The byte array is copied out by ToArray before the stream is disposed, so it
                ' stays valid for the parameter.
                g.Dispose() : newImage.Dispose() : bm.Dispose() : ms.Dispose()
                cmd.Parameters.AddWithValue("Pic_Book", arrImage)
            End If
            ' A failure here is only reported. The caller carries on with its remaining steps.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("insert_Pic_Book ไม่สำเร็จ", "ผิดพลาด")
            End If
        Else
            'Update Tb_Pic_Book
            connect()
            If PictureBox1.Image Is Nothing Then
                ' Setting Pic_Book to null clears a stored picture that the user removed with the
                ' delete button before saving.
                Sql = "update Tb_Pic_Book set Shop_ID=@Shop_ID,Book_Name=@Book_Name,Pic_Book= null Where Book_Number=@Book_Number"
            Else
                Sql = "update Tb_Pic_Book set Shop_ID=@Shop_ID,Book_Name=@Book_Name,Pic_Book=@Pic_Book Where Book_Number=@Book_Number"
            End If
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Book_Name", Txt_Book_name.Text)
            cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
            ' The same 150 by 150 BMP thumbnail is built as in the insert branch.
            If PictureBox1.Image IsNot Nothing Then
                '----------------------------------------------------------------------------------------
                Dim im As Image = PictureBox1.Image
                Dim bm As Bitmap = New Bitmap(im)
                Dim x As Integer = 150
                Dim y As Integer = 150
                Dim pictype As String = "JPEG"
                Dim pictureWidth As Integer = CInt(Val(x))
                Dim pictureHeight As Integer = CInt(Val(y))
                Dim newImage As New Bitmap(pictureWidth, pictureHeight)
                Dim g As Graphics = Graphics.FromImage(newImage)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(bm, New Rectangle(0, 0, pictureWidth, pictureHeight), New Rectangle(0, 0, bm.Width, bm.Height), GraphicsUnit.Pixel)

                Dim ms As New MemoryStream()
                newImage.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp) '.Bmp
                Dim arrImage() As Byte = ms.ToArray()
                g.Dispose() : newImage.Dispose() : bm.Dispose() : ms.Dispose()
                cmd.Parameters.AddWithValue("Pic_Book", arrImage)
            End If
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("insert_Pic_Book ไม่สำเร็จ", "ผิดพลาด")
            End If
        End If
    End Sub
    ''' <summary>
    ''' This gives the user shown on Frm_main access to the new book, unless a row for that user,
    ''' book and shop already exists. The shop ID comes from Frm_main's label, not from Lbl_Shop_ID
    ''' on this form, so the permission row and the book row can name different shops.
    ''' </summary>
    Private Sub insert_Tb_Permission()
        Dim Book_name As String = Txt_Book_name.Text
        Dim Book_Number As String = Txt_Book_ID.Text
        Dim Shop_ID As String = Frm_main.Lbl_ShopID.Text
        Sql = "select count (*) from Tb_Permission_Book where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "' AND Book_Number='" & Replace(Book_Number, "'", "''") & "' AND Shop_ID='" & Replace(Shop_ID, "'", "''") & "'"
        ' Only a zero count inserts, so saving again never adds a duplicate permission for the
        ' same user, book and shop.
        If cmd_excuteScalar() = 0 Then
            connect()
            Sql = "insert into Tb_Permission_Book (Book_name,Username,Book_Number,Shop_ID) values (@Book_name,@Username,@Book_Number,@Shop_ID)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Book_name", Book_name)
            cmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
            cmd.Parameters.AddWithValue("Book_Number", Book_Number)
            cmd.Parameters.AddWithValue("Shop_ID", Shop_ID)
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("ไม่สามารถบันทึกสิทธ์ยูเชอร์นี้ได้ !", "ผิดพลาด")
            End If
        End If
    End Sub

    Private Sub Lbl_Register_Line_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lbl_Register_Line.LinkClicked
        ' The page opens in the system's default browser through the shell.
        System.Diagnostics.Process.Start("https://developers.line.biz/en/")
    End Sub

    Private Sub ToggleSwitch1_EditValueChanged(sender As Object, e As EventArgs) Handles ToggleSwitch1.EditValueChanged
        ' This runs on every switch change, so the settings fields and the colour always follow
        ' the switch.
        Color_Swit_ON_OFF()
    End Sub
    Private Sub Color_Swit_ON_OFF()
        ' On turns the switch green and enables the three settings fields; off turns it red and
        ' disables them. The fields keep their text either way.
        If ToggleSwitch1.IsOn = True Then
            ToggleSwitch1.ForeColor = Color.Green
            Txt_Access_Token_Line.Enabled = True
            txt_Userid_line.Enabled = True
            Txt_Groupid_Line.Enabled = True
        ElseIf ToggleSwitch1.IsOn = False Then
            ToggleSwitch1.ForeColor = Color.Red
            Txt_Access_Token_Line.Enabled = False
            txt_Userid_line.Enabled = False
            Txt_Groupid_Line.Enabled = False
        End If
    End Sub

    Private Sub Btn_Edit_Book_ID_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Book_ID.Click
        ' A book number is required here; without one, a warning asks the user to close the form
        ' and choose again.
        If Txt_Book_ID.Text = "" Then msg_confirm("กรุณาปิดหน้าต่างนี้ แล้วเลือกใหม่ !", "แจ้งเตือน") : Exit Sub
        ' The current number is shown read-only as the old one and the new one starts blank.
        ' ShowDialog is modal, so this form waits until the editor closes.
        With frm_Edit_Book_ID
            .Txt_Book_ID_Old.Text = Txt_Book_ID.Text
            .Txt_Book_ID_New.Text = ""
            .Txt_Book_ID_Old.Enabled = False
            .ShowDialog()
        End With
    End Sub

    Private Sub Combo_Shop_Select_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Shop_Select.KeyPress
        ' Every typed key is swallowed, so the shop can only be picked from the list. That keeps
        ' Combo_Shop_Select.Text limited to names loaded from tb_Shop.
        e.Handled = True
    End Sub
End Class
