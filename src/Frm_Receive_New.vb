' A purchase-receipt entry form: it records one product bought from a customer as a single
' tb_Receive row for the shop shown in Frm_main.StatusLbl_Shop_ID. On load, its combo boxes fill
' with values this shop has already used. The customer comes from a selection dialog or a Thai
' ID-card scan, and the product from a selection dialog. The photo comes from a file or the camera
' form, and the two bill numbers are generated from the shop's highest stored counter. Btn_Save
' validates the fields, replaces any stored row with the same txt_Bil_ID, inserts the new row and
' commits. It then sends a LINE group message, opens the print preview and closes the form. Every
' database step goes through the shared M_cd object, so each call must set M_cd.Sql first and then
' run the matching execute method.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports ThaiNationalIDCard
Imports System.IO
Imports System.Math
Public Class Frm_Receive_New
    ''' <summary>
    ''' The suggestion lists are loaded once per load, so values saved during this session only
    ''' appear after the form is loaded again.
    ''' </summary>
    Private Sub Frm_Receive_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Get_Combobox_List()
    End Sub

    ''' <summary>
    ''' Resets every field, both pictures and the status box before the form goes away, so the next
    ''' time it is shown it starts from the defaults set in Clear_texbox.
    ''' </summary>
    Private Sub Frm_Receive_New_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Clear_texbox()
        Txt_Status.Enabled = True
    End Sub

#Region "Get_Combobox"
    ''' <summary>
    ''' Fills each product combo box with the distinct values already stored in tb_Receive for the
    ''' current shop. Each list comes back sorted ascending, so earlier entries work as typing
    ''' suggestions. The wait cursor covers all six queries.
    ''' </summary>
    Friend Sub Get_Combobox_List()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select Distinct Prd_Name from tb_Receive Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Name_Model)

        M_cd.Sql = "select Distinct Prd_Bran from tb_Receive Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Bran ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Bran)

        M_cd.Sql = "select Distinct Prd_Type from tb_Receive Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Type ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Type)

        M_cd.Sql = "select Distinct Prd_Stock from tb_Receive Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Stock ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Stock)

        M_cd.Sql = "select Distinct Prd_Remark from tb_Receive Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Remark ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Remark)

        ' Employee names are built as FirstName plus a space plus LastName. Only accounts of this
        ' shop with Chk_4 equal to '1' are listed.
        M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname from tb_User_Account Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Chk_4='1' Order by Name_Lastname ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_EM_Name)
        Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "GenareteID_ เลขบิลรับซื้อ"
    ''' <summary>
    ''' Swallowing every key makes txt_Cus_ID and Txt_Status read-only to typing, so the customer ID
    ''' can only arrive through the selection dialog or the card scan.
    ''' </summary>
    Private Sub txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_ID.KeyPress, Txt_Status.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Does nothing when txt_Bil_ID already holds a value, so a bill number that has been set is
    ''' never regenerated. The number is the shop ID, then "R", then the next counter padded to six
    ''' digits.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        If txt_Bil_ID.Text = "" Then
            Try
                M_cd.Sql = "select count(Bil_R_ID) from tb_Receive Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    ' Maxid is the part of Bil_R_ID that starts at an offset computed with
                    ' CHARINDEX, up to 12 characters long. Sorting on it descending and taking
                    ' TOP(1) gives the row whose counter text is greatest. The two date columns
                    ' are returned but not used here.
                    M_cd.Sql = "select TOP(1) getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd, Bil_R_ID,SUBSTRING(Bil_R_ID,CHARINDEX('',Bil_R_ID)+7,12)as Maxid from tb_Receive Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Maxid DESC"
                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                    ' Adding 1 converts the Maxid text to a number. For example, a Maxid of
                    ' "000041" becomes 42. Text that is not numeric throws and ends up in the
                    ' Catch below.
                    Dim new_key As Integer = dt.Rows(0)("Maxid") + 1
                    ' With a shop ID text of "S01" and a new_key of 42, this gives "S01R000042".
                    ' PadLeft only adds zeros, so a counter above 999999 keeps all of its digits.
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text + "R" + new_key.ToString.PadLeft(6, "0"c)
                Else
                    M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim ssd As DataTable = M_cd.cmd_excuteTeDataTable
                    ' The shop has no receipts yet, so numbering starts at 000001.
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "R" & "000001"
                End If
            Catch ex As Exception
                ' On any failure txt_Bil_ID stays empty, which the caller can see. Returning here
                ' skips nothing else, because this is the last step.
                M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
                Return
            End Try
        End If

    End Sub
#End Region

#Region "txt_Bil_ID_2"
    ''' <summary>
    ''' Builds the second bill number: "R", then the server date as yyMMdd text, then the next
    ''' counter. It uses the same Maxid query as genarate_ID_Auto, so the counter is shared with
    ''' txt_Bil_ID and does not restart each day.
    ''' </summary>
    Private Sub txt_Bil_ID_2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Bil_ID_2.ButtonClick
        Try
            M_cd.Sql = "select count(Bil_R_ID) from tb_Receive Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.Sql = "select TOP(1) getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd, Bil_R_ID,SUBSTRING(Bil_R_ID,CHARINDEX('',Bil_R_ID)+7,12)as Maxid from tb_Receive Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Maxid DESC"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                ' The date text comes from the database server's clock, not from the client's
                ' DateTimePicker1.
                Dim ym As String = dt.Rows(0)("YYMMdd")
                Dim new_key As Integer = dt.Rows(0)("Maxid") + 1
                ' For example, a date text of six characters followed by a new_key of 42 gives
                ' "R", then those six characters, then "000042", for 13 characters in all.
                txt_Bil_ID_2.Text = "R" + ym + new_key.ToString.PadLeft(6, "0"c)
            Else
                M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                Dim ym As String = dt.Rows(0)("YYMMdd")
                ' First receipt for the shop, so the counter part is 000001 after the date.
                txt_Bil_ID_2.Text = "R" & ym & "000001"
            End If
        Catch ex As Exception
            M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลข txt_Bil_ID_2 ผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub
#End Region

#Region "ค้นหา + ดูสถานะ"

    Private Sub txt_Cus_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Cus_ID.ButtonClick
        Open_Cus()
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Open_Cus()
    End Sub

    ''' <summary>
    ''' Writes this form's name into the dialog's Lbl_Open and opens the dialog modally, so this
    ''' method only returns after the dialog closes.
    ''' </summary>
    Private Sub Open_Cus()
        With frm_Select_Cus
            .Lbl_Open.Text = "Frm_Receive_New"
            .ActiveControl = .txt_Search
            .txt_Search.SelectAll()
            .ShowDialog()
        End With
    End Sub
#End Region

#Region "Scan Smart Card Reader"
    Private Sub BtnSearch_ArrowButtonClick(sender As Object, e As EventArgs) Handles BtnSearch.ArrowButtonClick
        ContextMenuStrip1_Scan_Card.Show(BtnSearch, 0, BtnSearch.Height)
    End Sub

    ''' <summary>
    ''' Returns True only when the ThaiIDCard library returns a reader list. It returns False when
    ''' the list is Nothing, or when the call throws, in which case a message is shown first.
    ''' </summary>
    Public Function GetReader() As Boolean
        Try
            Dim myReader As New ThaiIDCard
            Dim Readers() As String = myReader.GetReaders
            ' A missing list returns False without any message, unlike the exception path below.
            If Readers Is Nothing Then
                Return False
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show("Smart Card Reader not found !", "ไม่พบเครื่องอ่านการ์ด !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function

    Private Sub Btn_Scan_Card_Click(sender As Object, e As EventArgs) Handles Btn_Scan_Card.Click
        ' The wait form and cursor are only started once a reader is known, so the early return
        ' needs no cleanup.
        If GetReader() = False Then Return
        Cursor.Current = Cursors.WaitCursor
        SplashScreenManager1.ShowWaitForm()
        Try
            Dim myReader As New ThaiIDCard
            Refresh()
            ' Reads the card data, photo included. A result of Nothing is told apart below by the
            ' reader's ErrorCode.
            Dim p As Personal = myReader.readAllPhoto(Nothing)
            If IsNothing(p) <> True Then
                With p
                    ' The citizen ID from the card is looked up as Cus_ID, with single quotes
                    ' doubled so they stay inside the SQL literal. The customer must already exist
                    ' in tb_Customer.
                    M_cd.Sql = "select * from tb_Customer where Cus_ID='" & p.Citizenid.Replace("'", "''") & "'"
                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                    If dt.Rows.Count = 0 Then
                        SplashScreenManager1.CloseWaitForm()
                        M_cd.msg_confirm("ไม่พบข้อมูล !" & vbNewLine & " คุณสามารถคลิ๊กปุ่มค้นหา-ปุ่มเพิ่มข้อมูลลูกค้า" & vbNewLine, "แจ้งเตือน")
                        Return
                    End If

                    txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
                    txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString
                    Txt_Cus_Add.Text = dt.Rows(0)("Cus_Address") & " " & dt.Rows(0)("Cus_Address2") & " " & dt.Rows(0)("Cus_Phone")

                    ' The old customer photo is cleared first, so a record with no usable Cus_pic
                    ' shows no picture instead of the previous customer's.
                    PictureBox2_Cus.Image = Nothing
                    Try
                        ' A NULL or non-image Cus_pic throws here, and the empty Catch leaves the
                        ' picture blank while the rest of the customer data stays filled.
                        Dim bytes As Byte() = CType(dt.Rows(0)("Cus_pic"), Byte())
                        PictureBox2_Cus.Image = Image.FromStream(New IO.MemoryStream(bytes))
                    Catch ex As Exception
                    End Try
                    SplashScreenManager1.CloseWaitForm()
                End With

            ElseIf myReader.ErrorCode > 0 Then
                ' Each branch closes the wait form itself before showing a message, so no dialog
                ' ends up behind the splash.
                SplashScreenManager1.CloseWaitForm()
                M_cd.msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & myReader.Error(), "แจ้งเตือน")
            Else
                ' Reached when no data came back and the reader reported no error code above zero.
                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("Catch All", "ความผิดพลาด ! ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Catch ex As Exception
            ' Any exception from reading or from the query also closes the wait form before the
            ' message.
            SplashScreenManager1.CloseWaitForm()
            M_cd.msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & ex.Message(), "แจ้งเตือน")
        End Try
    End Sub

#End Region

#Region "Select_PRODUCT"
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Open_from_Frm_Receive_New()
    End Sub
    Private Sub Txt_Prd_IMEI_Serieal_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Prd_IMEI_Serieal.ButtonClick
        Open_from_Frm_Receive_New()
    End Sub

    Private Sub Open_from_Frm_Receive_New()
        With Frm_Receive_Select_Product
            .Lbl_Open.Text = "Frm_Receive_New"
            .ShowDialog()
        End With
    End Sub

#End Region

#Region "PictureBox Products"
    ''' <summary>
    ''' Keeps the picture buttons in step with PictureBox1: the select button is always on, while
    ''' delete and save need an image. It must be called after every change to the image.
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
        ContextMenuStrip1_Ad_Picture.Show(btn_Selec_Pic, 0, btn_Selec_Pic.Height)

    End Sub

    ''' <summary>
    ''' If the user cancels or the file fails to load, the current picture and the buttons are left
    ''' unchanged, because the Catch is empty.
    ''' </summary>
    Private Sub Btn_Open_FileLocation_Click(sender As Object, e As EventArgs) Handles Btn_Open_FileLocation.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim oldImage As Image = PictureBox1.Image
                Using fs As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
                    Using loaded As Image = Image.FromStream(fs)
                        ' Copying into a new Bitmap lets both Using blocks close the file stream
                        ' and the loaded image. The picture then no longer depends on the file,
                        ' which stays unlocked.
                        PictureBox1.Image = New Bitmap(loaded)
                    End Using
                End Using
                ' The previous image is disposed only after the new one is in place, so
                ' PictureBox1 never points to a disposed image.
                If oldImage IsNot Nothing Then oldImage.Dispose()
                Check_Open_Btn_Pic()
            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Clearing the image also switches off the delete and save buttons through Check_Open_Btn_Pic.
    ''' </summary>
    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg, *.jpeg, *.JPG, *.JPEG"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Always written in JPEG encoding, whatever extension the chosen file name has. This
            ' button is only enabled when PictureBox1 holds an image.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Jpeg)
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other dialogs, the camera form opens without blocking, so this form stays usable
    ''' while it is open.
    ''' </summary>
    Private Sub Btn_Open_CamCapture_Click(sender As Object, e As EventArgs) Handles Btn_Open_CamCapture.Click
        With CamCapture
            .Lbl_Open.Text = "Frm_Receive_New"
            .Show()
        End With
    End Sub

#End Region

#Region "Key Enter Move Focus"
    ''' <summary>
    ''' Enter moves focus along the entry order and sets Handled, so the key is not also processed
    ''' by the text box. Text boxes use KeyPress with Chr(13), while the combo boxes use KeyDown
    ''' with Keys.Enter.
    ''' </summary>
    Private Sub Txt_Prd_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_id.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_IMEI_Serieal.Focus()
            Txt_Prd_IMEI_Serieal.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The Enter chain for combo boxes runs Type, then Brand, then Name/Model, then IMEI/Serial.
    ''' Stock also jumps to Name/Model.
    ''' </summary>
    Private Sub Txt_Prd_Name_Model_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Name_Model.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_IMEI_Serieal.Focus()
            Txt_Prd_IMEI_Serieal.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_IMEI_Serieal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_IMEI_Serieal.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_Remark.Focus()
            Txt_Prd_Remark.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Bran_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Bran.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Name_Model.Focus()
            Txt_Prd_Name_Model.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Type_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Type.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Bran.Focus()
            Txt_Prd_Bran.SelectAll()
        End If
    End Sub


    Private Sub Txt_Prd_Wieth_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_EM_Name.Focus()
            Txt_EM_Name.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Stock_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Stock.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Name_Model.Focus()
            Txt_Prd_Name_Model.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' From the remark, Enter goes to Txt_Unlong, then the purchase price, then the sale price, and
    ''' finally to Btn_Save.
    ''' </summary>
    Private Sub Txt_Prd_Remark_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Remark.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Unlong.Focus()
            Txt_Unlong.SelectAll()
        End If
    End Sub

    Private Sub Txt_Unlong_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Unlong.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Price_RCV.Focus()
            Txt_Price_RCV.SelectAll()
        End If
    End Sub

    Private Sub Txt_Price_RCV_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price_RCV.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the last price only moves focus to Btn_Save, so the save still needs a second
    ''' keypress or a click.
    ''' </summary>
    Private Sub Txt_Price_Sale_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price_Sale.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Save.Focus()
        End If
    End Sub

#End Region

#Region "Clear_texbox"

    ''' <summary>
    ''' Restores the defaults a new receipt starts with. Clearing both bill numbers lets
    ''' genarate_ID_Auto produce a fresh txt_Bil_ID next time.
    ''' </summary>
    Private Sub Clear_texbox()
        txt_Bil_ID.Text = ""
        txt_Bil_ID_2.Text = ""
        DateTimePicker1.Value = Today
        txt_Cus_ID.Text = ""
        txt_Cus_Name.Text = ""
        Txt_Cus_Add.Text = ""

        ' Product fields default to "-" rather than "", so Btn_Save's empty checks only stop the
        ' save when the user has erased a field.
        Txt_Prd_id.Text = "-"
        Txt_Prd_IMEI_Serieal.Text = "-"
        Txt_Prd_Name_Model.Text = "-"
        Txt_Prd_Bran.Text = "-"
        Txt_Prd_Type.Text = "-"
        Txt_Unlong.Text = ""
        Txt_Prd_Stock.Text = "-"
        Txt_Prd_Remark.Text = "-"

        ' Prices start as "0.00" so they pass Btn_Save's IsNumeric checks, and 0 sale versus 0
        ' purchase passes the price comparison.
        Txt_Price_RCV.Text = "0.00"
        Txt_Price_Sale.Text = "0.00"
        Txt_Status.Enabled = True
        Lbl_Aret.Visible = False
        Btn_Save.Enabled = True

        PictureBox1.Image = Nothing
        PictureBox2_Cus.Image = Nothing
    End Sub

#End Region

#Region "Price_Format"
    ''' <summary>
    ''' On leaving the box, a numeric entry is reformatted with thousands separators and two
    ''' decimals, so 1234.5 becomes "1,234.50". IsNumeric still accepts that text when the box is
    ''' left again. Non-numeric text is left as typed for Btn_Save to reject.
    ''' </summary>
    Private Sub Txt_Price_RCV_Leave(sender As Object, e As EventArgs) Handles Txt_Price_RCV.Leave
        If IsNumeric(Txt_Price_RCV.Text) Then
            Dim values As Double = CDbl(Txt_Price_RCV.Text)
            Txt_Price_RCV.Text = values.ToString("#,##0.00")
        End If
    End Sub

    Private Sub Txt_Price_Sale_Leave(sender As Object, e As EventArgs) Handles Txt_Price_Sale.Leave
        If IsNumeric(Txt_Price_Sale.Text) Then
            Dim values As Double = CDbl(Txt_Price_Sale.Text)
            Txt_Price_Sale.Text = values.ToString("#,##0.00")
        End If
    End Sub

#End Region

#Region "Btn_Save"
    ''' <summary>
    ''' The checks run in screen order and stop at the first failure. Focus goes to the offending
    ''' field, so only one message is shown per click.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If txt_Bil_ID_2.Text = "" Then
            txt_Bil_ID_2.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขรับซื้อ !", "แจ้งเตือน")
            Return
        End If

        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            M_cd.msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
            Return
        End If

        If Txt_Prd_id.Text = "" Then
            Txt_Prd_id.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขสินค้า !", "แจ้งเตือน")
            Return
        End If

        If Txt_Prd_IMEI_Serieal.Text = "" Then
            Txt_Prd_IMEI_Serieal.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขประจำตัวสินค้า (IEMI/Serieal id) !", "แจ้งเตือน")
            Return
        End If

        If Txt_Prd_Name_Model.Text = "" Then
            Txt_Prd_Name_Model.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Return
        End If

        If Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            M_cd.msg_confirm("กรุณาระบุ ยี่ห้อ !", "แจ้งเตือน")
            Return
        End If

        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุ ประเภท !", "แจ้งเตือน")
            Return
        End If

        If Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            M_cd.msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Return
        End If

        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            M_cd.msg_confirm("กรุณาระบุผู้ทำรายการ !", "แจ้งเตือน")
            Return
        End If

        ' Both prices must parse as numbers before the CDbl comparison and the parameter
        ' conversions below, which would otherwise throw.
        If Not IsNumeric(Txt_Price_RCV.Text) Then
            M_cd.msg_confirm("กรุณาระบุราคารับซื้อ ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Price_RCV.Focus()
            Txt_Price_RCV.SelectAll()
            Return
        End If

        If Not IsNumeric(Txt_Price_Sale.Text) Then
            M_cd.msg_confirm("กรุณาระบุราคาขาย ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
            Return
        End If

        ' The sale price may equal the purchase price but not be lower. For example, a purchase of
        ' 1,500.00 with a sale of 1,200.00 is rejected.
        If CDbl(Txt_Price_Sale.Text) < CDbl(Txt_Price_RCV.Text) Then
            M_cd.msg_confirm("ราคาขายไม่ควรน้อยกว่า ราคาซื้อ !", "แจ้งเตือน")
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
            Return
        End If

        ' The wait cursor is already set before the confirmation box. Answering No returns with
        ' nothing written.
        Cursor.Current = Cursors.WaitCursor

        If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
            Return
        End If

        ' A row already stored under this txt_Bil_ID for the shop is deleted first, so saving the
        ' same bill again replaces it instead of adding a second row. The key here is txt_Bil_ID,
        ' not the txt_Bil_ID_2 number checked above. The delete runs in a transaction that the
        ' insert below joins, so the stored row comes back (closing the connection rolls back)
        ' when the insert fails.
        M_cd.Sql = "select count(Bil_R_ID) from tb_Receive Where Bil_R_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        ' tran stays Nothing when no earlier row exists. The insert then runs without a
        ' transaction, and the Commit below is skipped.
        Dim tran As SqlTransaction = Nothing
        If M_cd.cmd_excuteScalar > 0 Then
            Try
                '' delete_data
                M_cd.Sql = "delete from tb_Receive Where Bil_R_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                If Not M_cd.connect() Then
                    Return
                End If
                ' The transaction is opened on Cn when the setting is empty and on Cn2 otherwise.
                ' The insert command below picks its connection by the same rule, so both commands
                ' share one connection and one transaction.
                tran = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2).BeginTransaction()
                Call New SqlCommand(M_cd.Sql, tran.Connection, tran).ExecuteNonQuery()
            Catch ex As Exception
                M_cd.CloseConnect()
                M_cd.msg_confirm("กระบวนการ insert_into_tb_Receive ผิดพลาด !" & ex.Message, "แจ้งเตือน")
                Return
            End Try
        End If

        ' The insert needs an open connection whether or not the delete branch ran. Its return
        ' value is not checked here.
        M_cd.connect()
        If PictureBox1.Image Is Nothing Then
            M_cd.Sql = "insert into tb_Receive (Bil_R_ID,Date_Bil,Bil_R_ID2,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,EM_Name,EM_Name2,Shop_ID,Prd_Price_rcv,Prd_Price_sale,Bil_Status,Bil_J_ID) values(@Bil_R_ID,@Date_Bil,@Bil_R_ID2,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@EM_Name,@EM_Name2,@Shop_ID,@Prd_Price_rcv,@Prd_Price_sale,@Bil_Status,@Bil_J_ID)"
        Else
            M_cd.Sql = "insert into tb_Receive (Bil_R_ID,Date_Bil,Bil_R_ID2,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,Prd_image,EM_Name,EM_Name2,Shop_ID,Prd_Price_rcv,Prd_Price_sale,Bil_Status,Bil_J_ID) values(@Bil_R_ID,@Date_Bil,@Bil_R_ID2,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@Prd_image,@EM_Name,@EM_Name2,@Shop_ID,@Prd_Price_rcv,@Prd_Price_sale,@Bil_Status,@Bil_J_ID)"
        End If
        ' The command goes into the shared M_cd.cmd, replacing whatever command was there before.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        ' Assigning Nothing when there was no delete leaves the command outside any transaction.
        M_cd.cmd.Transaction = tran

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Bil_R_ID", txt_Bil_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Date_Bil", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("Bil_R_ID2", txt_Bil_ID_2.Text)
        M_cd.cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_ID", Txt_Prd_id.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_IMEI", Txt_Prd_IMEI_Serieal.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Name", Txt_Prd_Name_Model.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Bran", Txt_Prd_Bran.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Type", Txt_Prd_Type.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Wieth", Txt_Unlong.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Stock", Txt_Prd_Stock.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Remark", Txt_Prd_Remark.Text)

        ' The photo is stored only when PictureBox1 has one. The insert text without Prd_image was
        ' chosen above to match, so the parameter list and the SQL always agree.
        If PictureBox1.Image IsNot Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim myimage As Image = PictureBox1.Image
            Dim sourceimage As New System.Drawing.Bitmap(myimage)
            ' The stored size comes from the text of ComboBox1 (width) and ComboBox2 (height), not
            ' from the picture. For example, a 1280×960 picture with 640 and 480 chosen is stored
            ' at 640×480, and the aspect ratio follows the combo values.
            Dim width As Integer = CInt(ComboBox1.Text)
            Dim height As Integer = CInt(ComboBox2.Text)
            Dim setFormat As String = CStr(ComboBox3.SelectedItem)
            Dim Resize_width = CInt(Microsoft.VisualBasic.Val(width))
            Dim Resize_height = CInt(Microsoft.VisualBasic.Val(height))
            Dim modifyImage As New System.Drawing.Bitmap(Resize_width, Resize_height)
            Dim Graph As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(modifyImage)
            Graph.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            ' The whole source rectangle is drawn into the whole target rectangle with bicubic
            ' interpolation, so the picture is stretched or shrunk to fit exactly.
            Graph.DrawImage(sourceimage, New System.Drawing.Rectangle(0, 0, Resize_width, Resize_height), (New System.Drawing.Rectangle(0, 0, sourceimage.Width, sourceimage.Height)), System.Drawing.GraphicsUnit.Pixel)
            Dim mystream As New MemoryStream()
            ' The resized image is saved as BMP bytes, and those bytes become the Prd_image value.
            ' All drawing objects are disposed once the array is taken.
            modifyImage.Save(mystream, Imaging.ImageFormat.Bmp)
            Dim chart() As Byte = mystream.ToArray
            mystream.Dispose()
            Graph.Dispose()
            modifyImage.Dispose()
            sourceimage.Dispose()
            M_cd.cmd.Parameters.AddWithValue("Prd_image", chart)
        End If

        M_cd.cmd.Parameters.AddWithValue("EM_Name", Txt_EM_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_Name2", "-")
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Prd_Price_rcv", CDbl(Txt_Price_RCV.Text))
        M_cd.cmd.Parameters.AddWithValue("Prd_Price_sale", CDbl(Txt_Price_Sale.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Status", Txt_Status.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_J_ID", Lbl_Bil_jumnum_ID.Text)

        ' i holds the number of inserted rows. Zero is treated as a failure just like an
        ' exception.
        Dim i As Integer
        Try
            i = M_cd.cmd.ExecuteNonQuery
        Catch ex As Exception
            M_cd.CloseConnect()
            M_cd.msg_error("ไม่สามารถ insert into tb_Receive ได้ ! " & ex.Message, "ผิดพลาด")
            Return
        End Try
        ' Failure paths only close the connection. Any delete from the transaction is undone as
        ' the comment above describes, and the form stays open with its data.
        If i = 0 Then
            M_cd.CloseConnect()
            M_cd.msg_error("ไม่สามารถ insert into tb_Receive ได้ !", "ผิดพลาด")
            Return
        Else
            ' Commit runs only after the insert reported a row, so the delete and the insert are
            ' kept or dropped together.
            If tran IsNot Nothing Then tran.Commit()
            ' After the commit, the list form is refreshed, the LINE message is sent, and the bill
            ' is previewed by txt_Bil_ID. The form then closes, and its FormClosing handler clears
            ' the fields.
            Frm_Receive_List.Searcth_Listview()
            Line_Post_Messege3()
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            M_bil.Print_Preview_Bill_Receive(txt_Bil_ID.Text)  '' เสนอเปิดบิล รับมาขาย
            Close()
            Cursor.Current = Cursors.WaitCursor
        End If
    End Sub

#End Region

#Region "Line messages"
    ''' <summary>
    ''' Reads the just-saved receipt back from the database and sends its summary to the shop's LINE
    ''' target. It is skipped entirely when M_gn reports no internet connection.
    ''' </summary>
    Friend Sub Line_Post_Messege3() 'ส่งข้อความไปที่ไลน์กลุ่ม
        If M_gn.InternetConnecttion = False Then
        Else
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = String.Format("select * from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ' Both shop flags must equal "1" and the token must be non-empty for a message to be
            ' sent. If any of them differs, the method ends silently.
            If dt.Rows(0)("Shop_Line_Post") = "1" Then
                If dt.Rows(0)("Shop_Line_Post3") = "1" Then
                    Dim Shop_Token_Line As String = dt.Rows(0)("Shop_Token_Line").ToString
                    Dim Shop_USserid_Line As String = dt.Rows(0)("Shop_Userid_Line").ToString
                    Dim Shop_Name As String = dt.Rows(0)("Shop_Name").ToString
                    If Not Shop_Token_Line = "" Then
                        Dim messeges As String
                        Try
                            ' The stored row is joined to its customer and its shop with inner
                            ' joins, so a receipt whose customer is not in tb_Customer returns no
                            ' rows. Rows(0) below then throws into the Catch.
                            M_cd.Sql = "SELECT format(A.Date_Bil,'dd MMM yy','TH')as Date_BilTH, A.Bil_R_ID, A.Date_Bil, A.Bil_R_ID2, A.Cus_ID, A.Prd_ID, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, A.Prd_Wieth, A.Prd_Stock, " &
                                "A.Prd_Remark, A.EM_Name, A.EM_Name2, A.Shop_ID, A.Prd_Price_rcv,A.Prd_Price_sale, A.Bil_Status, A.Bil_DateTime_at, B.Cus_Date, B.Grp_Cus_Name, B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, " &
                                "B.Cus_Phone, B.Cus_Email, B.Cus_Open_Post, B.Cus_Token_ID, B.Cus_Messages, B.Cus_Print_Post, B.Cus_Pic, B.Cus_Lineid, B.Cus_Facebook, B.Cus_Datetime_at, " &
                                "C.Shop_Name, C.Shop_Detail, C.Shop_Address, C.Shop_Address2, C.Shop_Phone, C.Shop_Email, C.Shop_Tax_ID, C.BK_Name, C.BK_Number, C.Pic " &
                                "FROM   dbo.tb_Receive AS A INNER JOIN " &
                                "dbo.tb_Customer AS B ON A.Cus_ID = B.Cus_ID INNER JOIN " &
                                "dbo.tb_Shop AS C ON A.Shop_ID = C.Shop_ID " &
                                "Where A.Bil_R_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND A.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                            Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable
                            ' Prices are formatted like the price boxes, with thousands separators
                            ' and two decimals, before they go into the message text.
                            Dim Prd_Price_rcv As String = CDbl(dt2.Rows(0)("Prd_Price_rcv")).ToString("#,##0.00")
                            Dim Prd_Price_sale As String = CDbl(dt2.Rows(0)("Prd_Price_sale")).ToString("#,##0.00")
                            messeges = String.Format("{0}", vbNewLine & "(เปิดใบรับซื้อ)" & vbNewLine & "เลขที่บิล : " & dt2.Rows(0)("Bil_R_ID2").ToString & vbNewLine & "วันที่ : " & dt2.Rows(0)("Date_BilTH").ToString & vbNewLine &
                                "ลูกค้า : " & dt2.Rows(0)("Cus_Name_Last").ToString & vbNewLine & "สินค้า : " & dt2.Rows(0)("Prd_Name").ToString & vbNewLine & "เลขเครื่อง : " & dt2.Rows(0)("Prd_IMEI").ToString & vbNewLine &
                                "รับซื้อ : " & Prd_Price_rcv & vbNewLine & "ราคาขาย : " & Prd_Price_sale & vbNewLine & "หมายเหตุ : " & dt2.Rows(0)("Prd_Remark").ToString & vbNewLine &
                                "ผู้ทำรายการ : " & dt2.Rows(0)("EM_Name").ToString)

                            ' Sends the text through M_gn.line_messaging_api with the shop's user
                            ' ID and token. Its return value is kept in msg but not used.
                            Dim msg As String = M_gn.line_messaging_api(Shop_USserid_Line, messeges, Shop_Token_Line)
                        Catch ex As Exception
                            ' A sending error is only reported. The receipt has already been
                            ' committed by Btn_Save, so it stays saved.
                            Cursor.Current = Cursors.Default
                            M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                            Return
                        End Try
                    End If
                End If
            End If
        End If
    End Sub
#End Region

End Class
