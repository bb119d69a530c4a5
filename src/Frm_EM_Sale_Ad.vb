' Lets a user fill in one employee record (ID, ID-card number, name, seven address lines,
' postcode, phone, email, birthday and an optional photo) and either insert it into TB_Emproyee or
' update an existing row. btn_Save_Click checks the required fields, then picks Insert_into or
' Update_Table by the current caption of btn_Save. Clear_TextBox puts that caption back to the
' insert caption after each successful save and when the form closes. The RowsID field carries the
' number computed by genarate_ID_Auto into the insert. Both writes resize the photo to the size
' chosen in ComboBox1 and ComboBox2, store it as BMP bytes, and send every value as a SqlCommand
' parameter.
Imports System.Data.SqlClient
Imports System.IO
Public Class Frm_EM_Sale_Ad
    ''' <summary>
    ''' Numeric key that Insert_into writes to the RowsID column. Only genarate_ID_Auto assigns it,
    ''' so it stays 0 until that runs. Clear_TextBox does not reset it.
    ''' </summary>
    Dim RowsID As Integer = 0
    Private Sub Frm_EM_Sale_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
#Region "ระบบบัตรประชาชน"
    ''' <summary>
    ''' The button inside txt_ID is the only trigger shown for numbering a new record.
    ''' </summary>
    Private Sub txt_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' Sets the next row number from the table's current maximum and shows it in txt_ID as "EM"
    ''' followed by at least four digits.
    ''' </summary>
    Friend Sub genarate_ID_Auto() 'แบบ Auto
        Try
            M_cd.Sql = "select count(RowsID) from TB_Emproyee"
            ' A count of zero means the table is empty, and Max would then return NULL, so that
            ' case is handled separately in the Else branch.
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Emproyee"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                ' Example: if Max(RowsID) is 41, RowsID becomes 42 and txt_ID shows "EM0042".
                ' PadLeft only pads, so 12345 gives "EM12345" rather than being cut to four
                ' digits.
                RowsID = dt.Rows(0).Item("Maxid") + 1
                txt_ID.Text = "EM" & RowsID.ToString.PadLeft(4, "0")
            Else
                ' With no rows yet, numbering starts at 1, which matches the "EM0001" shown below.
                RowsID = 1
                M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                txt_ID.Text = "EM0001"
            End If
        Catch ex As Exception
            ' A failure in either query is reported in a message box and not rethrown. Any value
            ' already assigned before the failure stays in place.
            M_cd.msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try

    End Sub
    Private Sub Btn_Open_Smart_Card_Click(sender As Object, e As EventArgs) Handles Btn_Open_Smart_Card.Click
        ' Writes this form's name into the dialog's label before opening it modally. ShowDialog
        ' blocks until the card dialog closes.
        With frm_Smart_Card_ID
            .Lbl_Open_From.Text = "frm_EM_Sale_ad"
            .ShowDialog()
        End With
    End Sub
#End Region 'ระบบบัตรประชาชน
#Region "ปุ่ม Btn_Pic"
    ''' <summary>
    ''' Keeps the picture buttons in step with PictureBox1. Selecting is always allowed, while
    ''' delete and save are enabled only when an image is loaded.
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
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' If the file can't be loaded, the exception is swallowed before the PictureBox is
            ' changed, so the previous image and button states stay as they were.
            Try
                ' The old image is kept so it can be disposed only after the new one is in place.
                ' The PictureBox therefore never holds a disposed image.
                Dim oldImage As Image = Me.PictureBox1.Image
                Me.PictureBox1.Image = System.Drawing.Image.FromFile(Me.OpenFileDialog1.FileName)
                ' Image.FromFile keeps the file open until the image is disposed. Disposing the
                ' replaced image releases the file it was loaded from.
                If oldImage IsNot Nothing Then oldImage.Dispose()
                Check_Open_Btn_Pic()
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        Dim oldImage As Image = Me.PictureBox1.Image
        ' The PictureBox is cleared before the image is disposed, for the same reason as in
        ' btn_Selec_Pic_Click.
        Me.PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        Me.SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg, *.jpeg, *.JPG, *.JPEG"
        If Me.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Image.Save with only a file name writes in the image's own format, so the dialog's
            ' filter does not force JPEG. The button is enabled only when an image exists.
            PictureBox1.Image.Save(Me.SaveFileDialog1.FileName)
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub
#End Region
    Private Sub Btn_Select_Open_Click(sender As Object, e As EventArgs) Handles Btn_Select_Open.Click
        ' Opens the menu directly under the button: x 0, y equal to the button's height.
        ContextMenuStrip1.Show(Btn_Select_Open, 0, Btn_Select_Open.Height)
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Checks run in this order. The first empty field gets focus and a warning, and nothing is
        ' saved. Phone and email are not required.
        If txt_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            txt_ID.Focus()
            Exit Sub
        ElseIf Txt_SmartCard_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล เลขบัตรประชาชน !", "แจ้งเตือน")
            Txt_SmartCard_ID.Focus()
            Exit Sub
        ElseIf txt_Name_Last.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล Name - Lastname !", "แจ้งเตือน")
            txt_Name_Last.Focus()
            Exit Sub
        ElseIf Txt_Add1.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add1.Focus()
            Exit Sub
        ElseIf Txt_Add2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add2.Focus()
            Exit Sub
        ElseIf Txt_Add3.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add3.Focus()
            Exit Sub
        ElseIf Txt_Add4.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add4.Focus()
            Exit Sub
        ElseIf Txt_Add5.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add5.Focus()
            Exit Sub
        ElseIf Txt_Add6.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add6.Focus()
            Exit Sub
        ElseIf Txt_Add7.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add7.Focus()
            Exit Sub
        ElseIf Txt_Post_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล รหัสไปรษณีย์ !", "แจ้งเตือน")
            Txt_Post_ID.Focus()
            Exit Sub
        ElseIf btn_Save.Text = "บันทึกข้อมูล" Then
            ' Rejects an ID already in the table. Single quotes are doubled so the typed ID stays
            ' inside the SQL string literal.
            M_cd.Sql = "select count (*) from TB_Emproyee where EM_ID='" & Replace(txt_ID.Text, "'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                txt_ID.Select()
                Exit Sub
            Else
                ' Answering No to the confirmation leaves the form unchanged.
                If M_cd.confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            End If
            Insert_into()
        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            If M_cd.confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Update_Table()
        End If
    End Sub
    Private Sub Insert_into()
        ' Runs on the insert path only, after btn_Save_Click has rejected duplicate IDs and the
        ' user has confirmed.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        ' Two statements exist so that @EM_Pic is named only when a picture will be supplied.
        ' Without one, the EM_Pic column is left out of the insert entirely.
        If PictureBox1.Image Is Nothing Then
            M_cd.Sql = "insert into TB_Emproyee (RowsID,EM_ID,EM_Name,EM_Phone,EM_Email,EM_Smart_ID,EM_ad1,EM_ad2,EM_ad3,EM_ad4,EM_ad5,EM_ad6,EM_ad7,EM_Post_ID,EM_Birthday,Shop_ID) values(@RowsID,@EM_ID,@EM_Name,@EM_Phone,@EM_Email, @EM_Smart_ID,@EM_ad1,@EM_ad2,@EM_ad3,@EM_ad4,@EM_ad5,@EM_ad6,@EM_ad7,@EM_Post_ID,@EM_Birthday,@Shop_ID)"
        Else
            M_cd.Sql = "insert into TB_Emproyee (RowsID,EM_ID,EM_Name,EM_Phone,EM_Email,EM_Pic, EM_Smart_ID,EM_ad1,EM_ad2,EM_ad3,EM_ad4,EM_ad5,EM_ad6,EM_ad7,EM_Post_ID,EM_Birthday,Shop_ID) values(@RowsID,@EM_ID,@EM_Name,@EM_Phone,@EM_Email,@EM_Pic, @EM_Smart_ID,@EM_ad1,@EM_ad2,@EM_ad3,@EM_ad4,@EM_ad5,@EM_ad6,@EM_ad7,@EM_Post_ID,@EM_Birthday,@Shop_ID)"

        End If
        ' An empty setting selects Cn, anything else selects Cn2. Update_Table makes the same
        ' choice, and M_cd.connect() is called before it.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)

        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()

        ' Uses the number left by the last genarate_ID_Auto call.
        M_cd.cmd.Parameters.AddWithValue("RowsID", RowsID)
        M_cd.cmd.Parameters.AddWithValue("EM_ID", txt_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Name", txt_Name_Last.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Phone", txt_Phone.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Email", txt_Email.Text)
        If PictureBox1.Image IsNot Nothing Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim sourceImage As Image = PictureBox1.Image
            Dim pic As New Bitmap(sourceImage)
            ' The width and height come from the combo boxes' text. Text that can't be converted
            ' to Integer throws here.
            Dim QW1 As Integer = ComboBox1.Text
            Dim QH1 As Integer = ComboBox2.Text
            Dim ft As String = ComboBox3.SelectedItem
            Dim cutW As Integer = Val(QW1)
            Dim cutH As Integer = Val(QH1)
            Dim newImage As New Bitmap(cutW, cutH)
            Dim g As Graphics = Graphics.FromImage(newImage)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            ' The whole source image is scaled into the target size, not cropped. Example: an
            ' 800x600 photo with combos 200 and 150 becomes 200x150, while 200 and 200 squeezes it
            ' to a square.
            g.DrawImage(pic, New Rectangle(0, 0, cutW, cutH), New Rectangle(0, 0, pic.Width, pic.Height), GraphicsUnit.Pixel)
            Dim ms As New MemoryStream()
            ' Bytes are copied out with ToArray before the stream and the GDI objects are
            ' disposed. The parameter therefore holds its own array.
            newImage.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim jj As Byte() = ms.ToArray()
            ms.Dispose()
            g.Dispose()
            newImage.Dispose()
            pic.Dispose()
            M_cd.cmd.Parameters.AddWithValue("EM_Pic", jj)
        End If
        M_cd.cmd.Parameters.AddWithValue("EM_Smart_ID", Txt_SmartCard_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad1", Txt_Add1.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad2", Txt_Add2.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad3", Txt_Add3.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad4", Txt_Add4.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad5", Txt_Add5.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad6", Txt_Add6.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad7", Txt_Add7.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Post_ID", Txt_Post_ID.Text)
        ' Shop_ID is taken from the main form's label, so the row belongs to the currently shown
        ' shop.
        M_cd.cmd.Parameters.AddWithValue("EM_Birthday", M_gn.GetdateStart(DateTime1_Brithday.Value))
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        ' ExecuteNonQuery returns the number of rows written. Zero means nothing was inserted, and
        ' the form is left filled in so the user can retry.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            M_cd.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            ' On success the form goes back to insert mode with empty fields. The customer list
            ' grid is reloaded only if that form is currently visible.
            Clear_TextBox()

            If frm_Customer_List.Visible = True Then
                frm_Customer_List.Get_Data_To_GridView1()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Updates the row whose EM_ID and Shop_ID match the form. RowsID is not changed.
    ''' </summary>
    Private Sub Update_Table()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        ' With no picture loaded, the update writes NULL, so a photo removed on the form is also
        ' removed from the table.
        If PictureBox1.Image Is Nothing Then
            M_cd.Sql = "Update TB_Emproyee Set EM_Name=@EM_Name, EM_Phone=@EM_Phone, EM_Email=@EM_Email, EM_Pic=null, EM_Smart_ID=@EM_Smart_ID,EM_ad1=@EM_ad1,EM_ad2=@EM_ad2,EM_ad3=@EM_ad3,EM_ad4=@EM_ad4,EM_ad5=@EM_ad5,EM_ad6=@EM_ad6,EM_ad7=@EM_ad7,EM_Post_ID=@EM_Post_ID,EM_Birthday=@EM_Birthday Where EM_ID=@EM_ID And Shop_ID=@Shop_ID"
        Else
            M_cd.Sql = "Update TB_Emproyee Set EM_Name=@EM_Name, EM_Phone=@EM_Phone, EM_Email=@EM_Email, EM_Pic=@EM_Pic, EM_Smart_ID=@EM_Smart_ID,EM_ad1=@EM_ad1,EM_ad2=@EM_ad2,EM_ad3=@EM_ad3,EM_ad4=@EM_ad4,EM_ad5=@EM_ad5,EM_ad6=@EM_ad6,EM_ad7=@EM_ad7,EM_Post_ID=@EM_Post_ID,EM_Birthday=@EM_Birthday Where EM_ID=@EM_ID And Shop_ID=@Shop_ID"
        End If
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)

        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        ' EM_ID and Shop_ID (added below) are the only WHERE keys. Editing txt_ID therefore points
        ' the update at a different row, or at none.
        M_cd.cmd.Parameters.AddWithValue("EM_ID", txt_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Name", txt_Name_Last.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Phone", txt_Phone.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Email", txt_Email.Text)
        ' Same resize-to-BMP steps as Insert_into, using the same combo box values.
        If PictureBox1.Image IsNot Nothing Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim sourceImage As Image = PictureBox1.Image
            Dim pic As New Bitmap(sourceImage)
            Dim QW1 As Integer = ComboBox1.Text
            Dim QH1 As Integer = ComboBox2.Text
            Dim ft As String = ComboBox3.SelectedItem
            Dim cutW As Integer = Val(QW1)
            Dim cutH As Integer = Val(QH1)
            Dim newImage As New Bitmap(cutW, cutH)
            Dim g As Graphics = Graphics.FromImage(newImage)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(pic, New Rectangle(0, 0, cutW, cutH), New Rectangle(0, 0, pic.Width, pic.Height), GraphicsUnit.Pixel)
            Dim ms As New MemoryStream()
            newImage.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim jj As Byte() = ms.ToArray()
            ms.Dispose()
            g.Dispose()
            newImage.Dispose()
            pic.Dispose()
            M_cd.cmd.Parameters.AddWithValue("EM_Pic", jj)
        End If
        M_cd.cmd.Parameters.AddWithValue("EM_Smart_ID", Txt_SmartCard_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad1", Txt_Add1.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad2", Txt_Add2.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad3", Txt_Add3.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad4", Txt_Add4.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad5", Txt_Add5.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad6", Txt_Add6.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_ad7", Txt_Add7.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Post_ID", Txt_Post_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Birthday", M_gn.GetdateStart(DateTime1_Brithday.Value))
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        ' Zero rows means no row matched that EM_ID within the current shop.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            M_cd.msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

            If frm_Customer_List.Visible = True Then
                frm_Customer_List.Get_Data_To_GridView1()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clearing on close means the form does not reopen showing the last record and starts in
    ''' insert mode.
    ''' </summary>
    Private Sub Frm_Loan_Adnew_EM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_TextBox()
    End Sub

    ''' <summary>
    ''' Puts every field, the picture, the button states and the save caption back to the
    ''' insert-mode defaults, and sets the birthday to today. RowsID and the three combo boxes are
    ''' left as they are.
    ''' </summary>
    Private Sub Clear_TextBox()
        txt_ID.Text = ""
        txt_Name_Last.Text = ""
        txt_Phone.Text = ""
        txt_Email.Text = ""
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()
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
        DateTime1_Brithday.Value = Today
    End Sub
    ''' <summary>
    ''' Each field's Enter key handler moves focus along a fixed chain: ID, card number, name, Add1
    ''' to Add7, postcode, phone, email, then the save button. Setting Handled stops the Enter
    ''' character from reaching the text box.
    ''' </summary>
    Private Sub txt_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_ID.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_SmartCard_ID.Focus()
        End If
    End Sub
    Private Sub Txt_SmartCard_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_SmartCard_ID.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_Name_Last.Focus()
        End If
    End Sub
    Private Sub txt_Name_Last_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Name_Last.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add1.Focus()
        End If
    End Sub
    Private Sub Txt_Add1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add1.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add2.Focus()
        End If
    End Sub
    Private Sub Txt_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add2.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add3.Focus()
        End If
    End Sub
    Private Sub Txt_Add3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add3.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add4.Focus()
        End If
    End Sub
    Private Sub Txt_Add4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add4.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add5.Focus()
        End If
    End Sub
    Private Sub Txt_Add5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add5.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add6.Focus()
        End If
    End Sub
    Private Sub Txt_Add6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add6.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add7.Focus()
        End If
    End Sub
    Private Sub Txt_Add7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add7.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Post_ID.Focus()
        End If
    End Sub
    Private Sub Txt_Post_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Post_ID.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_Phone.Focus()
        End If
    End Sub
    Private Sub txt_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Phone.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_Email.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The chain ends on btn_Save, so one more press of Enter (which activates a focused button)
    ''' submits the form.
    ''' </summary>
    Private Sub txt_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Email.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
End Class
