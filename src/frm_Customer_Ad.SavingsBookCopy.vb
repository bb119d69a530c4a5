' Edits one customer record in tb_Customer: name, two address lines, phone, email, tax ID, savings
' book name, number and bank, print language and an optional picture. Btn_Save picks insert or
' update by its caption text, and the insert path first rejects a Cus_ID that is already stored.
' Both paths reconnect, build a new SqlCommand on Cn or Cn2 depending on a setting, bind the field
' values as parameters, and add the picture as BMP bytes resized to the sizes typed in Combo_pic_X
' and Combo_pic_Y. PictureBox1 always holds its own copy of the image, and the previous image is
' disposed whenever it is replaced. Check_Open_Btn_Pic runs after every picture change so the
' buttons match PictureBox1.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing

Imports System.Data.SqlClient
Imports System.Math

Public Class frm_Customer_Ad


    ''' <summary>
    ''' Opening the form only sets the picture buttons; no customer ID is generated until the ID
    ''' box's button is pressed.
    ''' </summary>
    Private Sub frm_Customer_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Check_Open_Btn_Pic()
    End Sub

    ''' <summary>
    ''' Clearing on close resets the fields and releases the picture, but leaves txt_Cus_ID as it
    ''' was.
    ''' </summary>
    Private Sub frm_Customer_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Claer_Textbox()
    End Sub

    ''' <summary>
    ''' Every typed character is swallowed, so the ID can only be filled by genarate_CustomerID or
    ''' by code setting Text.
    ''' </summary>
    Private Sub txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Cus_ID.ButtonClick
        genarate_CustomerID()
    End Sub

    ''' <summary>
    ''' Builds "C" plus the last two digits of the Buddhist-era year plus the next LineID padded to
    ''' five digits. In 2024 the year becomes 2567, giving "67"; with max(LineID) = 41 the ID is
    ''' "C6700042". PadLeft never truncates, so 123456 gives "C67123456". The ID is not reserved
    ''' here; Btn_Save_Click checks it again before inserting. Any exception while reading or
    ''' converting the maximum falls back to sequence 00001.
    ''' </summary>
    Friend Sub genarate_CustomerID()
        Sql = "select max(LineID) from tb_Customer"
        Try
            ' Gregorian year plus 543 gives the Buddhist-era year. The integer is implicitly
            ' converted to a string so Mid can take characters 3 and 4.
            Dim LastYr As String = Year(System.DateTime.Now) + 543
            Dim Last2Yr As String = Mid(LastYr, 3, 2)
            Dim PureValue = CInt(cmd_excuteScalar() + 1)
            txt_Cus_ID.Text = "C" & Last2Yr & PureValue.ToString.PadLeft(5, "0")
        Catch ex As Exception
            Dim LastYr As String = Year(System.DateTime.Now) + 543
            Dim Last2Yr As String = Mid(LastYr, 3, 2)
            txt_Cus_ID.Text = "C" & Last2Yr & "00001"
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus through name, address, address 2, phone, email, book name and tax ID, then
    ''' to Btn_Save. Txt_Cus_BookNumber and Txt_Cus_BankName are not in this chain. Setting Handled
    ''' stops the Enter key from reaching the text box.
    ''' </summary>
    Private Sub txt_Cus_Name_Last_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_Name_Last.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Cus_Add.Focus()
            txt_Cus_Add.SelectAll()
        End If
    End Sub

    Private Sub txt_Cus_Add_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_Add.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Cus_Add2.Focus()
            txt_Cus_Add2.SelectAll()
        End If
    End Sub

    Private Sub txt_Cus_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_Add2.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Cus_Phone.Focus()
            txt_Cus_Phone.SelectAll()
        End If
    End Sub

    Private Sub txt_Cus_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_Phone.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Cus_Email.Focus()
            txt_Cus_Email.SelectAll()
        End If
    End Sub

    Private Sub txt_Cus_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_Email.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Cus_BookName.Focus()
            txt_Cus_BookName.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to txt_Cus_BookName and moves on to the tax ID.
    ''' </summary>
    Private Sub txt_Cus_Orther_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_BookName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txt_Cus_Taxid.Focus()
            txt_Cus_Taxid.SelectAll()
        End If
    End Sub

    Private Sub txt_Cus_Taxid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_Taxid.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only the name is required. The action depends on the exact caption of Btn_Save; any other
    ''' caption saves nothing.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        PlaySoundEffect_Click()
        If txt_Cus_Name_Last.Text = "" Then
            txt_Cus_Name_Last.Focus()
            msg_confirm("กรุณากรอกข้อมูล !", "แจ้งเตือน")
            Exit Sub
        End If

        If Btn_Save.Text = "บันทึกข้อมูล" Then

            ' Quotes in the ID are doubled because this query is built by concatenation rather
            ' than parameters.
            Sql = "select count (*) from tb_Customer where Cus_ID='" & Replace(txt_Cus_ID.Text, "'", "''") & "'"
            ' On a duplicate, a fresh ID is generated and the user must press save again; there is
            ' no automatic retry.
            If cmd_excuteScalar() > 0 Then
                msg_error("รหัสลูกค้านี้มีอยู่แล้ว ซ้ำ คุณไม่สามารถดำเนินการได้ ! " & vbCrLf & vbCrLf & " กรุณากดบันทึกใหม่", "ผิดพลาด")
                genarate_CustomerID()
            Else
                If confirm("คุณต้องการบันทึกข้อมูล (" & txt_Cus_Name_Last.Text & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If

                Insert_into_Customer()
            End If

        ElseIf Btn_Save.Text = "แก้ใขข้อมูล" Then
            If confirm("คุณต้องการแก้ใขข้อมูล (" & txt_Cus_Name_Last.Text & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Update_Customer()
        End If
    End Sub

    ''' <summary>
    ''' There are two INSERT texts so that Cus_Pic is only named when a picture exists; without one
    ''' the column is left out of the insert.
    ''' </summary>
    Private Sub Insert_into_Customer()
        Cursor.Current = Cursors.WaitCursor
        connect()
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into tb_Customer (Cus_Date,Cus_ID,Cus_Name_Last,Cus_Address,Cus_Address2,Cus_Phone,Cus_Email,Cus_Tax_ID,Cus_BookName, Cus_BookNumber,Cus_BankName,Cus_Print_TH_EN) values(@Cus_Date,@Cus_ID,@Cus_Name_Last,@Cus_Address,@Cus_Address2,@Cus_Phone,@Cus_Email,@Cus_Tax_ID,@Cus_BookName,@Cus_BookNumber,@Cus_BankName,@Cus_Print_TH_EN)"
        Else
            Sql = "insert into tb_Customer (Cus_Date,Cus_ID,Cus_Name_Last,Cus_Address,Cus_Address2,Cus_Phone,Cus_Email,Cus_Tax_ID,Cus_BookName,Cus_BookNumber,Cus_BankName,Cus_Pic,Cus_Print_TH_EN) values(@Cus_Date,@Cus_ID,@Cus_Name_Last,@Cus_Address,@Cus_Address2,@Cus_Phone,@Cus_Email,@Cus_Tax_ID,@Cus_BookName,@Cus_BookNumber,@Cus_BankName,@Cus_Pic,@Cus_Print_TH_EN)"
        End If
        ' An empty connection-switch setting selects Cn, and any other value selects Cn2.
        ' Update_Customer uses the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Cus_Date", GetdateStart_EN(Today)).ToString()
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Cus_Name_Last", txt_Cus_Name_Last.Text)
        cmd.Parameters.AddWithValue("Cus_Address", txt_Cus_Add.Text)
        cmd.Parameters.AddWithValue("Cus_Address2", txt_Cus_Add2.Text)
        cmd.Parameters.AddWithValue("Cus_Phone", txt_Cus_Phone.Text)
        cmd.Parameters.AddWithValue("Cus_Email", txt_Cus_Email.Text)
        cmd.Parameters.AddWithValue("Cus_Tax_ID", txt_Cus_Taxid.Text)
        cmd.Parameters.AddWithValue("Cus_BookName", txt_Cus_BookName.Text)
        cmd.Parameters.AddWithValue("Cus_BookNumber", Txt_Cus_BookNumber.Text)
        cmd.Parameters.AddWithValue("Cus_BankName", Txt_Cus_BankName.Text)
        cmd.Parameters.AddWithValue("Cus_Print_TH_EN", Combo_Print_TH_EN.Text)

        ' This check runs after the command is built but before it executes. Leaving here writes
        ' nothing, and the form keeps its contents so the sizes can be corrected.
        If PictureBox1.Image IsNot Nothing Then
            If Not IsNumeric(Combo_pic_X.Text) OrElse Not IsNumeric(Combo_pic_Y.Text) Then
                Combo_pic_X.Focus()
                msg_confirm("กรุณากรอกข้อมูล !", "แจ้งเตือน")
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Dim cropImage As Image = PictureBox1.Image
            ' Working on a copy leaves the image shown in PictureBox1 untouched when bm1 is
            ' disposed below.
            Dim bm1 As New Bitmap(cropImage)
            ' The size combos are editable; their text was checked as a number above. The
            ' designer default of 150 gives a 150x150 image.
            Dim ResizewidthX As Integer = Combo_pic_X.Text
            Dim ResizeheightY As Integer = Combo_pic_Y.Text
            Dim FormatType As String = ComboBox3.SelectedItem
            Dim NewWidth As Integer = Val(ResizewidthX)
            Dim NewHeight As Integer = Val(ResizeheightY)
            ' The whole source is stretched to exactly NewWidth by NewHeight, ignoring aspect
            ' ratio. A 300x200 picture sent to 150x150 is halved in width and scaled to three
            ' quarters in height.
            Dim bm2 As New Bitmap(NewWidth, NewHeight)
            Dim grDest As Graphics = Graphics.FromImage(bm2)
            grDest.InterpolationMode = InterpolationMode.HighQualityBicubic

            grDest.DrawImage(bm1, New Rectangle(0, 0, NewWidth, NewHeight),
                             New Rectangle(0, 0, bm1.Width, bm1.Height),
                             GraphicsUnit.Pixel)

            Dim ImageStream As New MemoryStream
            ' The stored bytes are always BMP, whatever format the picture was loaded from.
            bm2.Save(ImageStream, Imaging.ImageFormat.Bmp)
            ' ToArray copies the buffer, so the byte array stays valid after the stream is
            ' disposed.
            Dim pic() = ImageStream.ToArray
            ImageStream.Dispose()
            grDest.Dispose()
            bm2.Dispose()
            bm1.Dispose()

            cmd.Parameters.AddWithValue("Cus_Pic", pic)
        End If

        ' ExecuteNonQuery returns the number of rows written, so 0 means the insert had no effect.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("บันทึกข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
        Else
            ' After a successful insert, the list is refreshed if open, the fields are cleared and
            ' a new ID is generated, so the form is ready for the next customer.
            If frm_Customer_List.Visible Then frm_Customer_List.Search_Data()
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Claer_Textbox()
            genarate_CustomerID()
        End If
    End Sub

    ''' <summary>
    ''' Rows are matched on Cus_ID, and Cus_Date is left unchanged. With no picture shown, Cus_Pic
    ''' is set to Null, so deleting the picture and saving also removes the stored one.
    ''' </summary>
    Private Sub Update_Customer()
        Cursor.Current = Cursors.WaitCursor
        connect()
        If PictureBox1.Image Is Nothing Then
            Sql = "Update tb_Customer Set Cus_Name_Last=@Cus_Name_Last, Cus_Address=@Cus_Address, Cus_Address2=@Cus_Address2, Cus_Phone=@Cus_Phone, Cus_Email=@Cus_Email, Cus_Tax_ID=@Cus_Tax_ID, Cus_BookName=@Cus_BookName,Cus_BookNumber=@Cus_BookNumber,Cus_BankName=@Cus_BankName, Cus_Pic=Null,Cus_Print_TH_EN=@Cus_Print_TH_EN Where Cus_ID=@Cus_ID"
        Else
            Sql = "Update tb_Customer Set Cus_Name_Last=@Cus_Name_Last, Cus_Address=@Cus_Address, Cus_Address2=@Cus_Address2, Cus_Phone=@Cus_Phone, Cus_Email=@Cus_Email, Cus_Tax_ID=@Cus_Tax_ID, Cus_BookName=@Cus_BookName,Cus_BookNumber=@Cus_BookNumber,Cus_BankName=@Cus_BankName, Cus_Pic=@Cus_Pic,Cus_Print_TH_EN=@Cus_Print_TH_EN Where Cus_ID=@Cus_ID"
        End If
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Cus_Name_Last", txt_Cus_Name_Last.Text)
        cmd.Parameters.AddWithValue("Cus_Address", txt_Cus_Add.Text)
        cmd.Parameters.AddWithValue("Cus_Address2", txt_Cus_Add2.Text)
        cmd.Parameters.AddWithValue("Cus_Phone", txt_Cus_Phone.Text)
        cmd.Parameters.AddWithValue("Cus_Email", txt_Cus_Email.Text)
        cmd.Parameters.AddWithValue("Cus_Tax_ID", txt_Cus_Taxid.Text)
        cmd.Parameters.AddWithValue("Cus_BookName", txt_Cus_BookName.Text)
        cmd.Parameters.AddWithValue("Cus_BookNumber", Txt_Cus_BookNumber.Text)
        cmd.Parameters.AddWithValue("Cus_BankName", Txt_Cus_BankName.Text)
        cmd.Parameters.AddWithValue("Cus_Print_TH_EN", Combo_Print_TH_EN.Text)
        ' The picture goes through the same validation and stretch-to-size BMP encoding as in
        ' Insert_into_Customer.
        If PictureBox1.Image IsNot Nothing Then
            If Not IsNumeric(Combo_pic_X.Text) OrElse Not IsNumeric(Combo_pic_Y.Text) Then
                Combo_pic_X.Focus()
                msg_confirm("กรุณากรอกข้อมูล !", "แจ้งเตือน")
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Dim cropImage As Image = PictureBox1.Image
            Dim bm1 As New Bitmap(cropImage)
            Dim ResizewidthX As Integer = Combo_pic_X.Text
            Dim ResizeheightY As Integer = Combo_pic_Y.Text
            Dim FormatType As String = ComboBox3.SelectedItem
            Dim NewWidth As Integer = Val(ResizewidthX)
            Dim NewHeight As Integer = Val(ResizeheightY)
            Dim bm2 As New Bitmap(NewWidth, NewHeight)
            Dim grDest As Graphics = Graphics.FromImage(bm2)
            grDest.InterpolationMode = InterpolationMode.HighQualityBicubic

            grDest.DrawImage(bm1, New Rectangle(0, 0, NewWidth, NewHeight),
                             New Rectangle(0, 0, bm1.Width, bm1.Height),
                             GraphicsUnit.Pixel)

            Dim ImageStream As New MemoryStream
            bm2.Save(ImageStream, Imaging.ImageFormat.Bmp)
            Dim pic() = ImageStream.ToArray
            ImageStream.Dispose()
            grDest.Dispose()
            bm2.Dispose()
            bm1.Dispose()
            cmd.Parameters.AddWithValue("Cus_Pic", pic)
        End If

        ' Zero affected rows means no row has this Cus_ID.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("แก้ใขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
        Else
            If frm_Customer_List.Visible Then frm_Customer_List.Search_Data()
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Claer_Textbox()
            ' Unlike an insert, a successful edit closes the form.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Resets every field except the customer ID, and sets the print language back to "TH".
    ''' </summary>
    Private Sub Claer_Textbox()
        txt_Cus_Name_Last.Text = ""
        txt_Cus_Add.Text = ""
        txt_Cus_Add2.Text = ""
        txt_Cus_Phone.Text = ""
        txt_Cus_Email.Text = ""
        txt_Cus_Taxid.Text = ""
        txt_Cus_BookName.Text = ""
        Txt_Cus_BookNumber.Text = ""
        Txt_Cus_BankName.Text = ""
        Combo_Print_TH_EN.Text = "TH"
        ' The old image is kept until PictureBox1 has let go of it, so the control never holds a
        ' disposed image.
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
        txt_Cus_Name_Last.Focus()
    End Sub

    Private Sub Btn_AdNew_Click(sender As Object, e As EventArgs) Handles Btn_AdNew.Click
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                ' A file that fails to load is reported, and the previous picture stays in place.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    Dim oldImage As Image = PictureBox1.Image
                    PictureBox1.Image = New Bitmap(img)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                End Using
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")
            End Try
            ' This runs on failure too, which keeps the buttons matching whatever picture remains.
            Check_Open_Btn_Pic()
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub
    ''' <summary>
    ''' Adding a picture is always allowed; delete and export are enabled only while PictureBox1 has
    ''' an image.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()
        If (PictureBox1.Image Is Nothing) Then
            Btn_AdNew.Enabled = True
            Btn_Delete.Enabled = False
            Btn_SenOunt.Enabled = False
        Else
            Btn_AdNew.Enabled = True
            Btn_Delete.Enabled = True
            Btn_SenOunt.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Exports the displayed image at its loaded size, not the resized size that is stored. The
    ''' file is written as JPEG whatever extension is typed.
    ''' </summary>
    Private Sub Btn_SenOunt_Click(sender As Object, e As EventArgs) Handles Btn_SenOunt.Click
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' PictureBox1.Image is set here because this button is only enabled while a picture is
            ' present.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            msg_ok("OK", "สำเร็จ")
        End If
    End Sub

End Class
