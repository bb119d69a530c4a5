' Lets the user create a new house record in TB_Home or edit an existing one, with its address,
' price, construction dates and an optional picture, through parameterized SqlClient commands. A
' new record's ID comes from genarate_ID_Auto, which resets the form through Clear_TextBox and
' stores the next row number in RowsID for Insert_into to use. btn_Save_Click checks the inputs,
' then reads the save button's caption to choose between Insert_into and Update_Table. Both writes
' resize the shown picture to the sizes picked in ComboBox1 and ComboBox2 before storing it.
' Closing the form resets the project fields and can refresh other open forms.
Imports System.Data.SqlClient
Public Class frm_Home_ad
    Dim RowsID As Integer = 0
    Private Sub frm_Home_ad_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    ''' <summary>
    ''' The select button is always enabled; delete and export are enabled only while a picture is
    ''' shown, so their handlers never see an empty PictureBox.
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

    ''' <summary>
    ''' The old image is disposed only after the new one is in place, so a failed load leaves the
    ''' current picture untouched.
    ''' </summary>
    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        If OpenFileDialog1.ShowDialog = vbOK Then
            ' If loading fails, the error is shown and the previous picture and button
            ' states stay as they were.
            Try
                Dim oldImg As Image = PictureBox1.Image
                ' Copying into a new Bitmap lets the Using block dispose the file-backed image,
                ' which releases the file that Image.FromFile holds open.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    PictureBox1.Image = New Bitmap(img)
                End Using
                If oldImg IsNot Nothing Then oldImg.Dispose()
                Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")

            End Try



        End If
    End Sub

    ''' <summary>
    ''' Clears the picture and disposes it. In edit mode, saving afterwards runs the branch of
    ''' Update_Table that sets H_Pic to null.
    ''' </summary>
    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        Dim oldImg As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImg IsNot Nothing Then oldImg.Dispose()

        Check_Open_Btn_Pic()
    End Sub

    ''' <summary>
    ''' Exports the shown picture as JPEG at its current size. This is not the resized copy that
    ''' gets stored in the database.
    ''' </summary>
    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog = vbOK Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the project search and ID box and clears the project fields, so the next open starts
    ''' without a project. When the setting equals 1, any visible list or project form reloads its
    ''' data.
    ''' </summary>
    Private Sub frm_Home_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Btn_Search_Project.Enabled = True
        Txt_Home_ID.Enabled = True
        Txt_Project_ID.Text = ""
        Txt_Project_Name.Text = ""
        If My.Settings.Check_Refesh_AutoFrm = 1 Then
            If frm_Home_List.Visible = True Then
                Cursor.Current = Cursors.WaitCursor

                frm_Home_List.getdata_GridControl1()

            End If

            If frm_Project_Main.Visible = True Then
                Cursor.Current = Cursors.WaitCursor
                frm_Project_Main.Home_Name()


            End If
        End If
    End Sub

    ''' <summary>
    ''' Swallows every keystroke, so the ID can only be filled by the editor button through
    ''' genarate_ID_Auto.
    ''' </summary>
    Private Sub Txt_Home_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Home_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub Txt_Home_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Home_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' Builds an ID of "H", a yyMMdd date string formatted by the database server, "-", and the row
    ''' number padded to six digits. If MaxID is 41, RowsID becomes 42 and the suffix is "-000042".
    ''' Past 999999 the suffix simply grows longer. Clear_TextBox runs first, so generating an ID
    ''' also wipes the form and puts the save button back into insert mode.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Clear_TextBox()
        Try
            ' The count decides the branch. On an empty table Max(RowsID) would be NULL, so that
            ' case sets RowsID to 1 directly.
            Sql = "select count(RowsID) from TB_Home"

            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Home"
                Dim dt = cmd_excuteTeDataTable()

                Dim Get_day As String = (dt.Rows(0)("YYMMdd"))


                ' The next number is derived from the highest stored RowsID, not from the count,
                ' so gaps left by deleted rows are not reused.
                RowsID = dt.Rows(0)("Maxid") + 1

                Txt_Home_ID.Text = "H" & Get_day & "-" & RowsID.ToString().PadLeft(6, "0")

            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt = cmd_excuteTeDataTable()

                Dim Get_day As String = (dt.Rows(0)("YYMMdd"))
                Txt_Home_ID.Text = "H" & Get_day & "-" & "000001"

            End If

        Catch ex As Exception
            msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the project picker modally. Filling Txt_Project_ID is left to that form.
    ''' </summary>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search_Project.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Project_Select
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Resets the form to insert mode. The save button's caption set here is the mode flag that
    ''' btn_Save_Click compares against. The dates are set in code, so the pickers are not focused
    ''' and their change handlers skip recalculation.
    ''' </summary>
    Friend Sub Clear_TextBox()

        Txt_Home_ID.Text = ""

        Txt_Home_Name.Text = ""
        Txt_H_Price_Sale.Text = ""
        Txt_Home_Detail.Text = ""
        Txt_Add1.Text = ""
        Txt_Add2.Text = ""
        Txt_Add3.Text = ""
        Txt_Add4.Text = ""
        Txt_Add5.Text = ""
        Txt_Add6.Text = ""
        Txt_Add7.Text = ""
        Txt_Post_ID.Text = ""
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()

        Txt_H_Status.Text = "ก่อสร้าง"
        DateTimePicker1_Start.Value = Today
        DateTimePicker2_End.Value = Today
        Txt_Amont_Day.Text = "0"


        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue


    End Sub
    ''' <summary>
    ''' Checks the fields in order and stops at the first empty one, moving focus there. The price
    ''' must pass IsNumeric, so the CDbl calls in Insert_into and Update_Table get numeric text. A
    ''' non-numeric day count only shows a message.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Project_ID.Text = "" Then
            msg_confirm("กรุณา ใส่รหัสโครงการ !", "แจ้งเตือน")
            Txt_Project_ID.Focus()
            Exit Sub
        End If

        If Txt_Home_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล รหัสประจำตัวบ้าน !", "แจ้งเตือน")
            Txt_Home_ID.Focus()
            Exit Sub
        End If

        If Txt_Home_Name.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ชื่อบ้าน !", "แจ้งเตือน")
            Txt_Home_Name.Focus()
            Exit Sub
        End If

        If Txt_Home_Detail.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล รายละเอียดของตัวบ้าน !", "แจ้งเตือน")
            Txt_Home_Detail.Focus()
            Exit Sub
        End If

        If Txt_Add1.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add1.Focus()
            Exit Sub
        End If

        If Txt_Add2.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add2.Focus()
            Exit Sub
        End If

        If Txt_Add3.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add3.Focus()
            Exit Sub
        End If

        If Txt_Add4.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add4.Focus()
            Exit Sub
        End If

        If Txt_Add5.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add5.Focus()
            Exit Sub
        End If

        If Txt_Add6.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add6.Focus()
            Exit Sub
        End If

        If Txt_Add7.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add7.Focus()
            Exit Sub
        End If

        If Txt_Post_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล รหัสไปรษณีย์ !", "แจ้งเตือน")
            Txt_Post_ID.Focus()
            Exit Sub
        End If

        If IsNumeric(Txt_H_Price_Sale.Text) = False Then
            msg_confirm("กรุณา ระบุราคาขายบ้าน !", "แจ้งเตือน")
            Txt_H_Price_Sale.Focus()
            Exit Sub
        End If
        If IsNumeric(Txt_Amont_Day.Text) = False Then
            msg_confirm("กรุณาระบุจำนวนวันให้ถูกต้อง !", "แจ้งเตือน")
        Else

            ' Insert mode runs two duplicate checks: the home ID across the whole table, then the
            ' home name within the same project. Update mode runs neither.
            If btn_Save.Text = "บันทึกข้อมูล" Then
                ' Single quotes are doubled so the typed value stays inside the SQL string
                ' literal.
                Sql = "select count (*) from TB_Home where H_ID='" & Txt_Home_ID.Text.Replace("'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID บ้าน ซ้ำกันได้ !", "แจ้งเตือน")
                    Txt_Home_ID.Select()
                    Exit Sub
                Else

                    Sql = "select count (*) from TB_Home where H_Name='" & Txt_Home_Name.Text.Replace("'", "''") & "' AND PJ_ID='" & Txt_Project_ID.Text.Replace("'", "''") & "'"
                    If cmd_excuteScalar() > 0 Then
                        msg_confirm("ชื่อบ้านซ้ำ คุณไม่สามารถเพิ่ม ชื่อบ้าน ซ้ำกันได้ !", "แจ้งเตือน")
                        Txt_Home_Name.Select()
                    Else

                        If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

                        Insert_into()
                    End If

                End If

            ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then

                ' An update keys on H_ID. The ID box is read-only, so the record edited is the one
                ' whose ID was loaded into the form.
                If confirm("คุณต้องการ Update แก้ไขข้อมูลในตารางรายการนี้  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

                Update_Table()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Two insert statements exist so that, with no picture, H_Pic is left out of the column list
    ''' and the database decides its value.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()

        Dim img As Image
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into TB_Home (RowsID,PJ_ID,H_ID,H_Name,H_Detail,H_ad1,H_ad2,H_ad3,H_ad4,H_ad5,H_ad6,H_ad7,H_Post_ID,H_Status,H_Price_Sale,H_Foman,H_Date_Start,H_Date_End,H_Date_Success) values(@RowsID,@PJ_ID,@H_ID,@H_Name,@H_Detail,@H_ad1,@H_ad2,@H_ad3,@H_ad4,@H_ad5,@H_ad6,@H_ad7,@H_Post_ID,@H_Status,@H_Price_Sale,@H_Foman,@H_Date_Start,@H_Date_End,@H_Date_Success)"
        Else
            Sql = "insert into TB_Home (RowsID,PJ_ID,H_ID,H_Name,H_Detail,H_ad1,H_ad2,H_ad3,H_ad4,H_ad5,H_ad6,H_ad7,H_Post_ID,H_Status,H_Price_Sale,H_Foman,H_Pic,H_Date_Start,H_Date_End,H_Date_Success) values(@RowsID,@PJ_ID,@H_ID,@H_Name,@H_Detail,@H_ad1,@H_ad2,@H_ad3,@H_ad4,@H_ad5,@H_ad6,@H_ad7,@H_Post_ID,@H_Status,@H_Price_Sale,@H_Foman,@H_Pic,@H_Date_Start,@H_Date_End,@H_Date_Success)"
        End If
        ' An empty setting selects connection Cn; any other value selects Cn2. Update_Table uses
        ' the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' SqlClient binds these parameters by name, so their order need not match the column order
        ' in the statement.
        cmd.Parameters.AddWithValue("@RowsID", RowsID)
        cmd.Parameters.AddWithValue("@PJ_ID", Txt_Project_ID.Text)
        cmd.Parameters.AddWithValue("@H_ID", Txt_Home_ID.Text)
        cmd.Parameters.AddWithValue("@H_Name", Txt_Home_Name.Text)
        cmd.Parameters.AddWithValue("@H_Detail", Txt_Home_Detail.Text)
        cmd.Parameters.AddWithValue("@H_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("@H_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("@H_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("@H_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("@H_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("@H_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("@H_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("@H_Post_ID", Txt_Post_ID.Text)
        cmd.Parameters.AddWithValue("@H_Status", Txt_H_Status.Text)
        cmd.Parameters.AddWithValue("@H_Price_Sale", CDbl(Txt_H_Price_Sale.Text))
        cmd.Parameters.AddWithValue("@H_Foman", Txt_Foman_Name.Text)


        If PictureBox1.Image Is Nothing Then

        Else

            Cursor.Current = Cursors.WaitCursor

            img = PictureBox1.Image
            Dim imageload = img
            Dim myPicmap As Bitmap  ' create boimap reprsent image
            myPicmap = New Bitmap(imageload)

            ' The stored picture is stretched to exactly the width and height chosen in the two
            ' combo boxes, whatever its aspect ratio. For example, an 800x600 picture with 400 and
            ' 400 chosen becomes 400x400, squashed horizontally.
            Dim txtW As Integer = ComboBox1.Text
            Dim txtH As Integer = ComboBox2.Text
            Dim CBtypePic As String = ComboBox3.SelectedItem
            Dim imgW As Integer = Val(txtW)
            Dim imgH As Integer = Val(txtH)

            'function for resize
            Dim bm As New Bitmap(imgW, imgH)
            Dim grap As Graphics = Graphics.FromImage(bm)
            grap.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            grap.DrawImage(myPicmap, New Rectangle(0, 0, imgW, imgH), New Rectangle(0, 0, myPicmap.Width, myPicmap.Height), GraphicsUnit.Pixel)
            Dim ms As New System.IO.MemoryStream
            ' The bytes sent as @H_Pic are BMP-encoded, uncompressed, so their size grows with the
            ' chosen width times height.
            bm.Save(ms, Imaging.ImageFormat.Bmp)
            Dim byteImage() As Byte = ms.ToArray
            ms.Dispose()
            grap.Dispose()
            bm.Dispose()
            myPicmap.Dispose()
            cmd.Parameters.AddWithValue("@H_Pic", byteImage)
        End If
        cmd.Parameters.AddWithValue("@H_Date_Start", GetdateStart(DateTimePicker1_Start.Value))
        cmd.Parameters.AddWithValue("@H_Date_End", GetdateStart(DateTimePicker2_End.Value))
        ' H_Date_Success gets the same end-date value as H_Date_End.
        cmd.Parameters.AddWithValue("@H_Date_Success", GetdateStart(DateTimePicker2_End.Value))
        

        ' Zero affected rows counts as failure. On success the form resets for the next house, but
        ' RowsID keeps its last value.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
        End If

    End Sub

    ''' <summary>
    ''' Sends the same picture processing and parameters as Insert_into, except RowsID, which an
    ''' update never changes.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()

        Dim img As Image
        If PictureBox1.Image Is Nothing Then

            ' Without a picture, H_Pic is set explicitly to null, so removing the picture in the
            ' form also removes the stored one.
            Sql = "Update TB_Home Set PJ_ID=@PJ_ID,H_Name=@H_Name,H_Detail=@H_Detail,H_ad1=@H_ad1,H_ad2=@H_ad2,H_ad3=@H_ad3,H_ad4=@H_ad4,H_ad5=@H_ad5,H_ad6=@H_ad6,H_ad7=@H_ad7,H_Post_ID=@H_Post_ID,H_Status=@H_Status,H_Price_Sale=@H_Price_Sale,H_Foman=@H_Foman,H_Pic=null,H_Date_Start=@H_Date_Start,H_Date_End=@H_Date_End,H_Date_Success=@H_Date_Success Where H_ID=@H_ID"
        Else
            Sql = "Update TB_Home Set PJ_ID=@PJ_ID,H_Name=@H_Name,H_Detail=@H_Detail,H_ad1=@H_ad1,H_ad2=@H_ad2,H_ad3=@H_ad3,H_ad4=@H_ad4,H_ad5=@H_ad5,H_ad6=@H_ad6,H_ad7=@H_ad7,H_Post_ID=@H_Post_ID,H_Status=@H_Status,H_Price_Sale=@H_Price_Sale,H_Foman=@H_Foman,H_Pic=@H_Pic,H_Date_Start=@H_Date_Start,H_Date_End=@H_Date_End,H_Date_Success=@H_Date_Success Where H_ID=@H_ID"
        End If

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@PJ_ID", Txt_Project_ID.Text)
        cmd.Parameters.AddWithValue("@H_ID", Txt_Home_ID.Text)
        cmd.Parameters.AddWithValue("@H_Name", Txt_Home_Name.Text)
        cmd.Parameters.AddWithValue("@H_Detail", Txt_Home_Detail.Text)
        cmd.Parameters.AddWithValue("@H_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("@H_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("@H_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("@H_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("@H_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("@H_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("@H_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("@H_Post_ID", Txt_Post_ID.Text)
        cmd.Parameters.AddWithValue("@H_Status", Txt_H_Status.Text)
        cmd.Parameters.AddWithValue("@H_Price_Sale", CDbl(Txt_H_Price_Sale.Text))
        cmd.Parameters.AddWithValue("@H_Foman", Txt_Foman_Name.Text)
        If PictureBox1.Image Is Nothing Then

        Else

            Cursor.Current = Cursors.WaitCursor

            img = PictureBox1.Image
            Dim imageload = img
            Dim myPicmap As Bitmap  ' create boimap reprsent image
            myPicmap = New Bitmap(imageload)

            Dim txtW As Integer = ComboBox1.Text
            Dim txtH As Integer = ComboBox2.Text
            Dim CBtypePic As String = ComboBox3.SelectedItem
            Dim imgW As Integer = Val(txtW)
            Dim imgH As Integer = Val(txtH)

            'function for resize
            Dim bm As New Bitmap(imgW, imgH)
            Dim grap As Graphics = Graphics.FromImage(bm)
            grap.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            grap.DrawImage(myPicmap, New Rectangle(0, 0, imgW, imgH), New Rectangle(0, 0, myPicmap.Width, myPicmap.Height), GraphicsUnit.Pixel)
            Dim ms As New System.IO.MemoryStream
            bm.Save(ms, Imaging.ImageFormat.Bmp)
            Dim byteImage() As Byte = ms.ToArray
            ms.Dispose()
            grap.Dispose()
            bm.Dispose()
            myPicmap.Dispose()
            cmd.Parameters.AddWithValue("@H_Pic", byteImage)
        End If
        cmd.Parameters.AddWithValue("@H_Date_Start", GetdateStart(DateTimePicker1_Start.Value))
        cmd.Parameters.AddWithValue("@H_Date_End", GetdateStart(DateTimePicker2_End.Value))
        cmd.Parameters.AddWithValue("@H_Date_Success", GetdateStart(DateTimePicker2_End.Value))
        ' On success the list and project forms refresh before the form closes. If the setting
        ' equals 1, closing makes FormClosing refresh them a second time.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")

        Else
            If frm_Home_List.Visible = True Then
                frm_Home_List.getdata_GridControl1()

            End If
            If frm_Project_Main.Visible = True Then
                frm_Project_Main.Home_Name()


            End If
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus through the name and the seven address fields to the postcode, without
    ''' inserting a newline or beep.
    ''' </summary>
    Private Sub Txt_Home_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Home_Name.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add1.Focus()
        End If
    End Sub

    Private Sub Txt_Add1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add1.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add2.Focus()
        End If
    End Sub

    Private Sub Txt_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add2.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add3.Focus()
        End If
    End Sub
    Private Sub Txt_Add3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add3.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add4.Focus()
        End If
    End Sub
    Private Sub Txt_Add4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add4.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add5.Focus()
        End If
    End Sub
    Private Sub Txt_Add5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add5.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add6.Focus()
        End If
    End Sub
    Private Sub Txt_Add6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add6.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add7.Focus()
        End If
    End Sub


    Private Sub Txt_Add7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add7.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Post_ID.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter is swallowed here without moving focus, which ends the chain.
    ''' </summary>
    Private Sub Txt_Post_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Post_ID.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True

        End If
    End Sub
    ''' <summary>
    ''' Read-only to the keyboard; its value is set by Clear_TextBox or other code.
    ''' </summary>
    Private Sub Txt_H_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_H_Status.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Non-numeric text is left as typed for the save check to reject. Numeric text is regrouped,
    ''' so 1500000 shows as 1,500,000.00 with the current culture's separators.
    ''' </summary>
    Private Sub Txt_Home_Price_Sale_Leave(sender As Object, e As EventArgs) Handles Txt_H_Price_Sale.Leave
        If Not IsNumeric(Txt_H_Price_Sale.Text) Then

        Else
            Dim txt As Double
            txt = Txt_H_Price_Sale.Text
            Txt_H_Price_Sale.Text = txt.ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Runs only while the end picker is focused, that is when the user changes it, so setting the
    ''' value from Txt_Amont_Day_TextChanged does not feed back into the day count.
    ''' </summary>
    Private Sub DateTimePicker2_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_End.ValueChanged
        If DateTimePicker2_End.Focused Then

            ' Picker values include the time of day, and TimeSpan.Days drops partial days. A start
            ' on day 1 and an end on day 11 give 10.
            Dim startDate As DateTime = DateTimePicker1_Start.Value
            Dim endDate As DateTime = DateTimePicker2_End.Value
            ' คำนวณจำนวนวันที่แตกต่าง
            ' ตรวจสอบว่า endDate ไม่มาก่อน startDate
            If endDate >= startDate Then
                ' คำนวณจำนวนวันที่แตกต่าง
                Dim numberOfDays As Integer = (endDate - startDate).Days

                ' แสดงจำนวนวันบน TextBox
                Txt_Amont_Day.Text = numberOfDays.ToString()

            Else
                ' หาก endDate มาก่อน startDate แสดง 0 บน TextBox
                Txt_Amont_Day.Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs only while the box is focused, so text set by the end picker's handler or by
    ''' Clear_TextBox does not move the end date. Typing "15" fires twice: the end date becomes
    ''' start plus 1, then start plus 15.
    ''' </summary>
    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        If Txt_Amont_Day.Focused Then
            Dim numberOfDays As Integer
            If Integer.TryParse(Txt_Amont_Day.Text, numberOfDays) Then
                ' ตรวจสอบว่าจำนวนวันอยู่ในช่วงที่เหมาะสม
                If numberOfDays < -10000 OrElse numberOfDays > 10000 Then
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Clearing the text raises this handler again with empty text. That run fails
                    ' TryParse but, being blank, shows no second message.
                    Txt_Amont_Day.Text = "" ' ล้างข้อความที่ไม่เหมาะสม
                    Return

                End If

                ' เปลี่ยน DateTimePicker2_End เป็น DateTimePicker1_Start บวกจำนวนวัน
                DateTimePicker2_End.Value = DateTimePicker1_Start.Value.AddDays(numberOfDays)
            Else
                ' แจ้งเตือนหรือลบข้อความที่ไม่ใช่ตัวเลข
                If Txt_Amont_Day.Text.Trim() <> "" Then
                    ' A negative count in range is accepted, which places the end date before the
                    ' start date. The end picker's handler does not recompute it, because that
                    ' picker is not focused.
                    MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Txt_Amont_Day.Text = "" ' ล้างข้อความที่ไม่ใช่ตัวเลข
                End If
            End If
        End If
    End Sub
End Class
