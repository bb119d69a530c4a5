' Drives a single sale-bill entry form: it fills pick lists from the current shop's past sales,
' assigns bill numbers, finds the customer through a search dialog or a Thai national ID card, and
' collects product details and an optional product photo for one tb_Sale row. Saving validates
' fields in a fixed order. It then deletes any stored row with the same bill ID inside a
' transaction, inserts the new row in that transaction, and commits only after the insert reports
' a row. After the commit it may update the linked tb_Receive status, refreshes list forms, sends
' a text notice through M_gn.line_messaging_api and, for status "ขายแล้ว", previews the printed
' bill and closes. The shop ID and username come from labels on Frm_main, and each connection
' choice follows My.Settings.Swicht_ConnectionString_Control.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports ThaiNationalIDCard

''' <summary>
''' Each database step sets M_cd.Sql and then calls an M_cd method, so the Sql value is overwritten
''' at every step and must be set just before the call that uses it.
''' </summary>
Public Class Frm_Sale_New

    ''' <summary>
    ''' Permission flags of the logged-in user, read once on Load from tb_User_Account. Chk_5 = "1"
    ''' lets the user pick the employee name, and Chk_8 = "1" hides Txt_Cost_Not_permiss.
    ''' </summary>
    Dim Chk_5, Chk_8 As String

    ''' <summary>
    ''' Pick lists are filled first, then the current user's row is read. The code expects that
    ''' username to exist, since Rows(0) on an empty result throws. Any flag value other than "1",
    ''' including an empty column, takes the Else branch: the employee name is locked and
    ''' Txt_Cost_Not_permiss is visible.
    ''' </summary>
    Private Sub Frm_Sale_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Get_Combobox_List()
        M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname , * from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        Chk_5 = dt.Rows(0)("Chk_5").ToString
        Chk_8 = dt.Rows(0)("Chk_8").ToString

        If Chk_5 = "1" Then
            Txt_EM_Name.Enabled = True
        Else
            Txt_EM_Name.Enabled = False
        End If

        If Chk_8 = "1" Then
            Txt_Cost_Not_permiss.Visible = False
        Else
            Txt_Cost_Not_permiss.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Every field is reset on close and Txt_Status is enabled again, so the next showing starts
    ''' from the reset values whatever state this form was left in.
    ''' </summary>
    Private Sub Frm_Sale_New_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_texbox()
        Txt_Status.Enabled = True
    End Sub

    ''' <summary>
    ''' Each list is the distinct set of values already stored in tb_Sale for this shop, sorted
    ''' ascending, so the boxes offer earlier entries. The employee list holds only users of this
    ''' shop whose Chk_4 is "1".
    ''' </summary>
    Friend Sub Get_Combobox_List()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select Distinct Prd_Name from tb_Sale Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Name_Model)
        M_cd.Sql = "select Distinct Prd_Bran from tb_Sale Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Bran ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Bran)
        M_cd.Sql = "select Distinct Prd_Type from tb_Sale Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Type ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Type)
        M_cd.Sql = "select Distinct Prd_Stock from tb_Sale Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Stock ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Stock)
        M_cd.Sql = "select Distinct Prd_Remark from tb_Sale Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Remark ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Remark)

        M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname from tb_User_Account Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Chk_4='1' Order by Name_Lastname ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_EM_Name)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_ID.KeyPress, Txt_Status.KeyPress, Txt_R_id.KeyPress

    End Sub

    ''' <summary>
    ''' The shop-prefixed bill ID is set only when txt_Bil_ID is empty, so an ID already loaded for
    ''' an existing bill is kept and the save replaces that row. When the shop has no sales, the
    ''' first ID is the shop ID followed by "S000001". Database errors are reported and leave the
    ''' box empty.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        If txt_Bil_ID.Text = "" Then
            Try
                M_cd.Sql = "select count(Bil_S_ID) from tb_Sale Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.Sql = "select TOP(1) getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd, Bil_S_ID,SUBSTRING(Bil_S_ID,CHARINDEX('',Bil_S_ID)+7,12)as Maxid from tb_Sale Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Maxid DESC"
                    Dim dt_Count_Auto_id As DataTable = M_cd.cmd_excuteTeDataTable
                    ' Maxid is added to 1 through Visual Basic's late-bound conversion, so digit
                    ' text such as "000041" yields 42; with shop ID "01" the box then gets
                    ' "01S000042".
                    Dim auto_id As Integer = dt_Count_Auto_id.Rows(0)("Maxid") + 1
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "S" & auto_id.ToString().PadLeft(6, "0")
                Else
                    M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "S" & "000001"
                End If
            Catch ex As Exception
                M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds the second, date-stamped bill number on demand: "S", then the server's yyMMdd value,
    ''' then the next sequence number padded to six digits. The sequence comes from the same Maxid
    ''' query as genarate_ID_Auto and is not filtered by date, so both numbers continue one
    ''' shop-wide counter. With yyMMdd value Y and Maxid 41, the box gets "S" &amp; Y &amp;
    ''' "000042".
    ''' </summary>
    Private Sub txt_Bil_ID_2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Bil_ID_2.ButtonClick
        Try
            M_cd.Sql = "select count(Bil_S_ID) from tb_Sale Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.Sql = "select TOP(1) getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd, Bil_S_ID,SUBSTRING(Bil_S_ID,CHARINDEX('',Bil_S_ID)+7,12)as Maxid from tb_Sale Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Maxid DESC"
                Dim dt_Count_Auto_id As DataTable = M_cd.cmd_excuteTeDataTable
                Dim year As String = dt_Count_Auto_id.Rows(0)("YYMMdd")
                Dim auto_id As Integer = dt_Count_Auto_id.Rows(0)("Maxid") + 1
                txt_Bil_ID_2.Text = "S" & year & auto_id.ToString().PadLeft(6, "0")
            Else
                ' With no sales for the shop, the date still comes from the server so the prefix
                ' follows server time, and the sequence starts at 000001.
                M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dr As DataTable = M_cd.cmd_excuteTeDataTable
                Dim year As String = dr.Rows(0)("YYMMdd")
                txt_Bil_ID_2.Text = "S" & year & "000001"
            End If
        Catch ex As Exception
            M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลข txt_Bil_ID_2 ผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' The field's button and BtnSearch both open the same customer search dialog.
    ''' </summary>
    Private Sub txt_Cus_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Cus_ID.ButtonClick
        Open_Cus()
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Open_Cus()
    End Sub

    ''' <summary>
    ''' The customer dialog is tagged with this form's name in Lbl_Open, and focus and selection go
    ''' to its search box so the user can type at once. ShowDialog makes this method return only
    ''' after the dialog closes.
    ''' </summary>
    Private Sub Open_Cus()
        With frm_Select_Cus
            .Lbl_Open.Text = "Frm_Sale_New"
            .ActiveControl = .txt_Search
            .txt_Search.Focus()
            .txt_Search.SelectAll()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The arrow part of the split button opens the card-scan menu directly below the button.
    ''' </summary>
    Private Sub BtnSearch_ArrowButtonClick(sender As Object, e As EventArgs) Handles BtnSearch.ArrowButtonClick
        ContextMenuStrip1_Scan_Card.Show(BtnSearch, 0, BtnSearch.Height)
    End Sub

    ''' <summary>
    ''' A non-null reader list counts as found, even when it is empty. A null list returns False
    ''' with no message, while an exception shows the not-found message and returns False.
    ''' </summary>
    Function GetReader() As Boolean

        Try
            Dim ThaiIDCard = New ThaiNationalIDCard.ThaiIDCard()
            Dim readers() As String = ThaiIDCard.GetReaders()

            If readers Is Nothing Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception

            MessageBox.Show("Smart Card Reader not found !", "ไม่พบเครื่องอ่านการ์ด !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the inserted ID card and fills the customer fields from the tb_Customer row whose
    ''' Cus_ID equals the card's citizen ID. The customer must already exist; otherwise the user is
    ''' told to search or add one. Every exit path closes the wait form before any message box
    ''' appears.
    ''' </summary>
    Private Sub Btn_Scan_Card_Click(sender As Object, e As EventArgs) Handles Btn_Scan_Card.Click

        If Not GetReader() Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        SplashScreenManager1.ShowWaitForm()
        Try

            Dim ThaiIDCard = New ThaiNationalIDCard.ThaiIDCard()
            Me.Refresh()
            ' readAllPhoto gives Nothing when reading fails. The branches below then separate a
            ' failure with a reported error code (ErrorCode > 0) from one without.
            Dim personal As ThaiNationalIDCard.Personal = ThaiIDCard.readAllPhoto(Nothing)
            If Not IsNothing(personal) Then

                With personal

                    ' The citizen ID is passed as the Cus_ID parameter, and the command runs on Cn
                    ' when the setting is empty and on Cn2 otherwise.
                    M_cd.Sql = "select * from tb_Customer where Cus_ID=@Cus_ID"
                    M_cd.connect()
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Cus_ID", .Citizenid)
                    Dim dt As New DataTable
                    Using da As New SqlClient.SqlDataAdapter(M_cd.cmd)
                        da.Fill(dt)
                    End Using
                    If dt.Rows.Count = 0 Then
                        SplashScreenManager1.CloseWaitForm()
                        M_cd.msg_confirm("ไม่พบข้อมูล !" & vbNewLine & " คุณสามารถคลิ๊กปุ่มค้นหา-ปุ่มเพิ่มข้อมูลลูกค้า" & vbNewLine, "แจ้งเตือน")
                        Exit Sub
                    End If

                    txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
                    txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString
                    ' The address, the second address line and the phone number are joined with
                    ' single spaces into one display field.
                    Txt_Cus_Add.Text = dt.Rows(0)("Cus_Address") & " " & dt.Rows(0)("Cus_Address2") & " " & dt.Rows(0)("Cus_Phone")


                    'Reset Img
                    PictureBox2_Cus.Image = Nothing
                    ' The photo column may be empty or may not hold image data. Any failure here
                    ' is ignored, so the customer fields stay filled and the picture stays
                    ' cleared.
                    Try
                        Dim binaryData As Byte() = dt.Rows(0)("Cus_pic")
                        PictureBox2_Cus.Image = Image.FromStream(New MemoryStream((binaryData)))
                    Catch ex As Exception
                    End Try


                End With
                SplashScreenManager1.CloseWaitForm()
            ElseIf ThaiIDCard.ErrorCode > 0 Then

                SplashScreenManager1.CloseWaitForm()
                M_cd.msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & ThaiIDCard.Error, "แจ้งเตือน")

            Else

                SplashScreenManager1.CloseWaitForm()
                MessageBox.Show("Catch All", "ความผิดพลาด ! ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Catch ex As Exception
            SplashScreenManager1.CloseWaitForm()
            M_cd.msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' The check button, the receipt-ID button and the IMEI button all open the same product
    ''' picker.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Open_from_Frm_Sale_New()
    End Sub

    Private Sub Txt_R_id_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_R_id.ButtonClick
        Open_from_Frm_Sale_New()
    End Sub

    Private Sub Txt_Prd_IMEI_Serieal_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Prd_IMEI_Serieal.ButtonClick
        Open_from_Frm_Sale_New()
    End Sub

    ''' <summary>
    ''' The product picker is tagged with this form's name in Lbl_Open and shown modally, so this
    ''' method returns after the picker closes.
    ''' </summary>
    Private Sub Open_from_Frm_Sale_New()
        With Frm_Sale_Select_Product
            .Lbl_Open.Text = "Frm_Sale_New"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Keeps the picture buttons in step with PictureBox1: selecting is always allowed, while
    ''' deleting and saving are allowed only when an image is present. It is called after an image
    ''' is loaded from a file or deleted.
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
    ''' The file is read fully into a byte array and decoded from memory, so the picture does not
    ''' depend on the file staying open. The previous image is disposed only after the new one is
    ''' assigned, and a decode failure leaves the old image in place.
    ''' </summary>
    Private Sub Btn_Open_FileLocation_Click(sender As Object, e As EventArgs) Handles Btn_Open_FileLocation.Click
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Try
                Dim oldImage As Image = PictureBox1.Image
                PictureBox1.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(OpenFileDialog1.FileName)))
                If oldImage IsNot Nothing Then oldImage.Dispose()
                Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error("ไม่สามารถเปิดไฟล์รูปภาพได้ ! " & ex.Message, "ผิดพลาด")
            End Try
        End If

    End Sub
    ''' <summary>
    ''' With the picture cleared, the save uses the insert that leaves out the Prd_image column.
    ''' </summary>
    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()
    End Sub

    ''' <summary>
    ''' Writes the current picture to the chosen path. The button is enabled only while PictureBox1
    ''' holds an image, as set by Check_Open_Btn_Pic.
    ''' </summary>
    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg, *.jpeg, *.JPG, *.JPEG"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName)
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' The camera form is tagged with this form's name and shown modelessly, so this form stays
    ''' usable while it is open.
    ''' </summary>
    Private Sub Btn_Open_CamCapture_Click(sender As Object, e As EventArgs) Handles Btn_Open_CamCapture.Click

        With CamCapture
            .Lbl_Open.Text = "Frm_Sale_New"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Enter moves focus along a fixed chain: product ID, IMEI/serial, remark, Txt_Unlong, sale
    ''' price, then the Save button. Type goes to brand, brand and stock go to name/model, and
    ''' name/model goes to IMEI. Setting e.Handled stops the text box from handling the Enter key
    ''' itself.
    ''' </summary>
    Private Sub Txt_Prd_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_id.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_IMEI_Serieal.Focus()
            Txt_Prd_IMEI_Serieal.SelectAll()
        End If
    End Sub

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
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The last step moves focus to Save without clicking it, so saving still needs another Enter
    ''' or a click.
    ''' </summary>
    Private Sub Txt_Price_Sale_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price_Sale.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Bill IDs and customer fields become empty, most product fields become "-" and prices become
    ''' "0.00". Btn_Save rejects only empty text, so the "-" placeholders pass validation and are
    ''' saved unchanged unless edited. Emptying txt_Bil_ID lets genarate_ID_Auto assign a fresh ID
    ''' next time.
    ''' </summary>
    Private Sub Clear_texbox()
        txt_Bil_ID.Text = ""
        Txt_R_id.Text = ""
        txt_Bil_ID_2.Text = ""
        DateTimePicker1.Value = Today()

        txt_Cus_ID.Text = ""
        txt_Cus_Name.Text = ""
        Txt_Cus_Add.Text = ""

        Txt_Prd_id.Text = "-"
        Txt_Prd_IMEI_Serieal.Text = "-"
        Txt_Prd_Name_Model.Text = "-"
        Txt_Prd_Bran.Text = "-"
        Txt_Prd_Type.Text = "-"
        Txt_Unlong.Text = ""
        Txt_Prd_Stock.Text = "-"
        Txt_Prd_Remark.Text = "-"

        Txt_Price_Cost.Text = "0.00"
        Txt_Price_Sale.Text = "0.00"

        'Reset Img
        PictureBox1.Image = Nothing
        PictureBox2_Cus.Image = Nothing

    End Sub

    ''' <summary>
    ''' When focus leaves, a numeric sale price is reformatted with thousands separators and two
    ''' decimals, so 12500 becomes "12,500.00". Non-numeric text is left as it is for Btn_Save to
    ''' reject.
    ''' </summary>
    Private Sub Txt_Price_Sale_Leave(sender As Object, e As EventArgs) Handles Txt_Price_Sale.Leave
        Dim price As Double
        If IsNumeric(Txt_Price_Sale.Text) Then
            price = (Txt_Price_Sale.Text)
            Txt_Price_Sale.Text = price.ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order, and the first failure focuses its field, shows a notice and stops the
    ''' save. The text checks fail only on empty text, while both prices must pass IsNumeric. After
    ''' the user confirms, any stored row with the same bill ID is replaced, and the insert is
    ''' committed only when it reports an affected row.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        If txt_Bil_ID_2.Text = "" Then
            txt_Bil_ID_2.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขขาย !", "แจ้งเตือน")
            Exit Sub
        End If

        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            M_cd.msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_id.Text = "" Then
            Txt_Prd_id.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_IMEI_Serieal.Text = "" Then
            Txt_Prd_IMEI_Serieal.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขประจำตัวสินค้า (IEMI/Serieal id) !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_Name_Model.Text = "" Then
            Txt_Prd_Name_Model.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            M_cd.msg_confirm("กรุณาระบุ ยี่ห้อ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุ ประเภท !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            M_cd.msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            M_cd.msg_confirm("กรุณาระบุผู้ทำรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Not IsNumeric(Txt_Price_Cost.Text) Then
            M_cd.msg_confirm("กรุณาระบุราคาต้นทุน ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Price_Cost.Focus()
            Txt_Price_Cost.SelectAll()
            Exit Sub
        End If

        If Not IsNumeric(Txt_Price_Sale.Text) Then
            M_cd.msg_confirm("กรุณาระบุราคาขาย ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
            Exit Sub
        End If


        ' A blank receipt ID skips this check, so a sale need not be linked to a receipt; a given
        ' one must exist in tb_Receive for this shop.
        If Txt_R_id.Text <> "" Then
            M_cd.Sql = "Select count(Bil_R_ID) from tb_Receive Where Bil_R_ID='" & Txt_R_id.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            If M_cd.cmd_excuteScalar = 0 Then
                Txt_R_id.Focus()
                M_cd.msg_confirm("ใบรับซื้อ ( " & Txt_R_id.Text & " ) ไม่มีอยู่ในระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
        End If

        ' Declining either confirmation ends the save before any row is touched.
        Cursor.Current = Cursors.WaitCursor
        If Txt_Status.Text = "New" Then
            If M_cd.confirm("คุณต้องการบันทึกข้อมูลบิลเป็นสถานะ ( " & Txt_Status.Text & " ) ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
        Else
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
        End If


        'เช็ค Bil_ID  
        ' The stored row is deleted in a transaction that the insert below joins, so it comes back
        ' (closing the connection rolls back) when the insert is not made.
        M_cd.Sql = "Select count(Bil_S_ID) from tb_Sale Where Bil_S_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        ' tran stays Nothing when no earlier row exists. The insert then runs without a
        ' transaction and there is nothing to commit.
        Dim tran As SqlClient.SqlTransaction = Nothing
        If M_cd.cmd_excuteScalar > 0 Then
            Try
                M_cd.Sql = "delete from tb_Sale Where Bil_S_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
                M_cd.connect()
                ' The transaction starts on the same connection object that the insert command
                ' picks at the settings check below. Both places must keep choosing alike for the
                ' insert to join this transaction.
                tran = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2).BeginTransaction()
                Dim check As Integer = New SqlClient.SqlCommand(M_cd.Sql, tran.Connection, tran).ExecuteNonQuery
                If check = 0 Then

                End If

            Catch ex As Exception
                M_cd.CloseConnect()
                M_cd.msg_confirm("กระบวนการ insert_into_tb_Sale ผิดพลาด !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End If

        M_cd.connect()
        Dim i As Integer
        Try

            ' The two insert statements differ only in the Prd_image column, so a bill without a
            ' picture leaves that column out of the insert.
            If PictureBox1.Image Is Nothing Then

                M_cd.Sql = "insert into tb_Sale (Bil_S_ID,Date_Bil,Bil_S_ID2,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,EM_Name,EM_Name2,Shop_ID,Prd_Price_sale,Bil_R_ID,Bil_Status,Prd_Price_cost) values(@Bil_S_ID,@Date_Bil,@Bil_S_ID2,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@EM_Name,@EM_Name2,@Shop_ID,@Prd_Price_sale,@Bil_R_ID,@Bil_Status,@Prd_Price_cost)"
            Else
                M_cd.Sql = "insert into tb_Sale (Bil_S_ID,Date_Bil,Bil_S_ID2,Cus_ID,Prd_ID,Prd_IMEI,Prd_Name,Prd_Bran,Prd_Type,Prd_Wieth,Prd_Stock,Prd_Remark,Prd_image,EM_Name,EM_Name2,Shop_ID,Prd_Price_sale,Bil_R_ID,Bil_Status,Prd_Price_cost) values(@Bil_S_ID,@Date_Bil,@Bil_S_ID2,@Cus_ID,@Prd_ID,@Prd_IMEI,@Prd_Name,@Prd_Bran,@Prd_Type,@Prd_Wieth,@Prd_Stock,@Prd_Remark,@Prd_image,@EM_Name,@EM_Name2,@Shop_ID,@Prd_Price_sale,@Bil_R_ID,@Bil_Status,@Prd_Price_cost)"
            End If

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Transaction = tran
            M_cd.cmd.Parameters.Clear()

            M_cd.cmd.Parameters.AddWithValue("Bil_S_ID", txt_Bil_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Date_Bil", M_gn.GetdateStart(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("Bil_S_ID2", txt_Bil_ID_2.Text)
            M_cd.cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_ID", Txt_Prd_id.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_IMEI", Txt_Prd_IMEI_Serieal.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Name", Txt_Prd_Name_Model.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Bran", Txt_Prd_Bran.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Type", Txt_Prd_Type.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Wieth", Txt_Unlong.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Stock", Txt_Prd_Stock.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Remark", Txt_Prd_Remark.Text)

            ' The picture is redrawn at the size typed in ComboBox1 and ComboBox2 with
            ' high-quality bicubic scaling and stored as BMP bytes. Aspect ratio is not kept, so
            ' the source is stretched to the new size. Text that does not convert to Integer
            ' throws here; the Catch below reports it and no insert runs.
            If PictureBox1.Image IsNot Nothing Then
                Cursor.Current = Cursors.WaitCursor
                Dim img As Image
                Dim resizeImage As Bitmap
                Dim fileTypeImage As String
                Dim pth As Integer
                Dim ptw As Integer

                img = PictureBox1.Image
                resizeImage = New Bitmap(img)

                pth = ComboBox1.Text
                ptw = ComboBox2.Text

                fileTypeImage = ComboBox3.SelectedItem

                pth = Val(pth)
                ptw = Val(ptw)

                ' Bitmap takes width before height, so pth sets the width and ptw the height: 800
                ' and 600 give an 800×600 image.
                Dim newImage As New Bitmap(pth, ptw)
                Dim graphNewImage As Graphics = Graphics.FromImage(newImage)
                graphNewImage.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                graphNewImage.DrawImage(resizeImage, New Rectangle(0, 0, pth, ptw), New Rectangle(0, 0, resizeImage.Width, resizeImage.Height), GraphicsUnit.Pixel)

                ' The graphics object, both bitmaps and the stream can be disposed once the bytes
                ' are copied out, because ToArray returns an independent array.
                Dim ms As New MemoryStream()
                newImage.Save(ms, Imaging.ImageFormat.Bmp)
                Dim bytes As Byte() = ms.ToArray
                graphNewImage.Dispose()
                newImage.Dispose()
                resizeImage.Dispose()
                ms.Dispose()

                M_cd.cmd.Parameters.AddWithValue("Prd_image", bytes)
            End If

            M_cd.cmd.Parameters.AddWithValue("EM_Name", Txt_EM_Name.Text)
            ' This form always stores EM_Name2 as "-".
            M_cd.cmd.Parameters.AddWithValue("EM_Name2", "-")
            M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            ' CDbl reads both prices using the current culture's separators, so a value
            ' reformatted by Txt_Price_Sale_Leave is read back as a number.
            M_cd.cmd.Parameters.AddWithValue("Prd_Price_sale", CDbl(Txt_Price_Sale.Text))
            M_cd.cmd.Parameters.AddWithValue("Bil_R_ID", Txt_R_id.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Status", Txt_Status.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Price_cost", CDbl(Txt_Price_Cost.Text))
            i = M_cd.cmd.ExecuteNonQuery
        Catch ex As Exception
            M_cd.CloseConnect()
            M_cd.msg_error("ไม่สามารถ insert into tb_Sale ได้ ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
            ' A zero row count is treated like an exception: the transaction is not committed and
            ' the save stops with an error.
            If i = 0 Then
                M_cd.CloseConnect()
                M_cd.msg_error("ไม่สามารถ insert into tb_Sale ได้ !", "ผิดพลาด")
                Exit Sub
            Else
                ' The commit makes the delete and insert permanent before the receipt update. A
                ' failure in that update therefore leaves the sale saved and skips the refresh,
                ' notice and printing steps.
                If tran IsNot Nothing Then tran.Commit()
                If Txt_R_id.Text <> "" Then
                    'ค้นหาเลขบิลรับเข้า ถ้ามี updateสถานะ
                    M_cd.Sql = "Select count(Bil_R_ID) from tb_Receive Where Bil_R_ID='" & Txt_R_id.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                    If M_cd.cmd_excuteScalar > 0 Then
                        M_cd.connect()
                        M_cd.Sql = "Update tb_Receive set Bil_Status=@Bil_Status Where Bil_R_ID=@Bil_R_ID"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Bil_R_ID", Txt_R_id.Text)
                        ' The linked receipt gets status "ขายแล้ว" only when the sale itself has
                        ' that status; any other sale status sets it to "รับซื้อ".
                        If Txt_Status.Text = "ขายแล้ว" Then
                            M_cd.cmd.Parameters.AddWithValue("Bil_Status", "ขายแล้ว")
                        Else
                            M_cd.cmd.Parameters.AddWithValue("Bil_Status", "รับซื้อ")
                        End If

                        If M_cd.cmd.ExecuteNonQuery = 0 Then
                            M_cd.msg_error("ไม่สามารถ Update Status tb_Receive ได้ !", "ผิดพลาด")
                            Exit Sub
                        End If
                    End If
                End If

                ' The receipt list is refreshed only while it is visible, but the sale list is
                ' refreshed every time.
                If Frm_Receive_List.Visible Then
                    Frm_Receive_List.Searcth_Listview()
                End If

                Frm_Sale_List.Searcth_Listview()

                ' The notice reads back the row that was just committed, so this call must come
                ' after the commit.
                Line_Post_Messege3()

                M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")

                ' Only status "ขายแล้ว" prints the bill and closes the form, and closing runs
                ' Clear_texbox through FormClosing. Any other status leaves the form open with its
                ' values.
                If Txt_Status.Text = "ขายแล้ว" Then
                    Print_Preview_Bill_Sale()
                    Me.Close()
                End If
                Cursor.Current = Cursors.WaitCursor
            End If

    End Sub
    ''' <summary>
    ''' Previews the bill for txt_Bil_ID by joining the sale with its customer and shop, so a bill
    ''' whose Cus_ID has no tb_Customer row returns no data. Print_Titon picks the layout: empty
    ''' selects Print_Preview_Bil_SaleA5, "1" selects Print_Preview_Bil_Sale and "2" selects
    ''' Print_Preview_Bil_SaleLable80; any other value shows nothing. The report runs the query
    ''' itself through a Telerik SqlDataSource on the report connection string that matches the
    ''' active connection setting.
    ''' </summary>
    Private Sub Print_Preview_Bill_Sale()
        ' The server formats the bill date as day, full month name and year in Thai culture for
        ' display on the bill.
        M_cd.Sql = String.Format("SELECT  format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, A.Bil_S_ID, A.Bil_S_ID2, A.Date_Bil, A.Bil_R_ID, A.Cus_ID, A.Prd_ID, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, A.Prd_Wieth, A.Prd_Stock, A.Prd_Remark,A.Prd_Price_sale, A.EM_Name, A.EM_Name2, A.Shop_ID,  A.Bil_Status, A.Bil_DateTime_at, B.Cus_Date, B.Grp_Cus_Name, B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, B.Cus_Phone, B.Cus_Email, B.Cus_Open_Post, B.Cus_Token_ID, B.Cus_Messages, B.Cus_Print_Post, B.Cus_Pic, B.Cus_Lineid, B.Cus_Facebook, B.Cus_Datetime_at, C.Shop_Name, C.Shop_Detail, C.Shop_Address, C.Shop_Address2, C.Shop_Phone, C.Shop_Email, C.Shop_Tax_ID, C.BK_Name, C.BK_Number, C.Pic FROM  dbo.tb_Sale AS A INNER JOIN dbo.tb_Customer AS B ON A.Cus_ID = B.Cus_ID INNER JOIN dbo.tb_Shop AS C ON A.Shop_ID = C.Shop_ID Where A.Bil_S_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND A.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")

        If My.Settings.Print_Titon = "" Then
            Dim R As New Print_Preview_Bil_SaleA5
            Dim Rsc As New Telerik.Reporting.SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                Rsc.ConnectionString = M_cd.Cn_Report
                Rsc.SelectCommand = M_cd.Sql
            Else
                Rsc.ConnectionString = M_cd.Cn_Report2
                Rsc.SelectCommand = M_cd.Sql
            End If

            R.DataSource = Rsc
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = R
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            ' ShowDialog blocks until the preview closes, so the caller's Me.Close waits for it.
            Print_Preview1_jumnum.ShowDialog()
            Cursor.Current = Cursors.Default
        ElseIf My.Settings.Print_Titon = "1" Then
            Dim R As New Print_Preview_Bil_Sale
            Dim Rsc As New Telerik.Reporting.SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                Rsc.ConnectionString = M_cd.Cn_Report
                Rsc.SelectCommand = M_cd.Sql
            Else
                Rsc.ConnectionString = M_cd.Cn_Report2
                Rsc.SelectCommand = M_cd.Sql
            End If

            R.DataSource = Rsc
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = R
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
            Cursor.Current = Cursors.Default
        ElseIf My.Settings.Print_Titon = "2" Then
            Dim R As New Print_Preview_Bil_SaleLable80
            Dim Rsc As New Telerik.Reporting.SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                Rsc.ConnectionString = M_cd.Cn_Report
                Rsc.SelectCommand = M_cd.Sql
            Else
                Rsc.ConnectionString = M_cd.Cn_Report2
                Rsc.SelectCommand = M_cd.Sql
            End If

            R.DataSource = Rsc
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = R
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Sends a text notice about the saved bill only when an internet connection is detected, the
    ''' shop row has both Shop_Line_Post and Shop_Line_Post4 set to "1", and its token is not empty.
    ''' The message lists bill number, Thai date, customer, product, IMEI, price, remark and
    ''' employee. It goes to M_gn.line_messaging_api with the shop's user ID and token. A failure
    ''' while reading the bill or sending is shown as an error and does not undo the saved sale.
    ''' </summary>
    Friend Sub Line_Post_Messege3()
        If M_gn.InternetConnecttion() Then
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = String.Format("select * from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
            Dim dtlt As DataTable = M_cd.cmd_excuteTeDataTable
            ' The code expects the shop row to exist, since Rows(0) here is read outside the Try
            ' below.
            If dtlt.Rows(0)("Shop_Line_Post") = "1" Then
                If dtlt.Rows(0)("Shop_Line_Post4") = "1" Then
                    Dim Shop_Token As String = dtlt.Rows(0)("Shop_Token_Line").ToString
                    Dim Shop_My_lineid As String = dtlt.Rows(0)("Shop_Userid_Line").ToString
                    Dim Shop_Name As String = dtlt.Rows(0)("Shop_Name").ToString
                    If Shop_Token = "" Then
                    Else
                        Try
                            M_cd.Sql = "SELECT  format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, A.Bil_S_ID, A.Bil_S_ID2, A.Date_Bil, A.Bil_R_ID, A.Cus_ID, A.Prd_ID, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, A.Prd_Wieth, A.Prd_Stock, A.Prd_Remark,A.Prd_Price_sale, A.EM_Name, A.EM_Name2, A.Shop_ID,  A.Bil_Status, A.Bil_DateTime_at, B.Cus_Date, B.Grp_Cus_Name, B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, B.Cus_Phone, B.Cus_Email, B.Cus_Open_Post, B.Cus_Token_ID, B.Cus_Messages, B.Cus_Print_Post, B.Cus_Pic, B.Cus_Lineid, B.Cus_Facebook, B.Cus_Datetime_at, C.Shop_Name, C.Shop_Detail, C.Shop_Address, C.Shop_Address2, C.Shop_Phone, C.Shop_Email, C.Shop_Tax_ID, C.BK_Name, C.BK_Number, C.Pic FROM  dbo.tb_Sale AS A INNER JOIN dbo.tb_Customer AS B ON A.Cus_ID = B.Cus_ID INNER JOIN dbo.tb_Shop AS C ON A.Shop_ID = C.Shop_ID Where A.Bil_S_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND A.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
                            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                            ' The price is formatted the same way as on the form, so 12500 becomes
                            ' "12,500.00".
                            Dim PriceSale As String = CDbl(dt.Rows(0)("Prd_Price_sale")).ToString("#,##0.00")
                            Dim Post_Shop As String = (String.Format("{0}", Environment.NewLine _
                                                                            & "(เปิดใบขาย)" + Environment.NewLine _
                                                                            & "เลขที่บิล : " & dt.Rows(0)("Bil_S_ID2").ToString + Environment.NewLine _
                                                                            & "วันที่ : " & dt.Rows(0)("Date_BilTH").ToString + Environment.NewLine _
                                                                            & "ลูกค้า : " & dt.Rows(0)("Cus_Name_Last").ToString + Environment.NewLine _
                                                                            & "สินค้า : " & dt.Rows(0)("Prd_Name").ToString + Environment.NewLine _
                                                                            & "เลขเครื่อง : " & dt.Rows(0)("Prd_IMEI").ToString + Environment.NewLine _
                                                                            & "ราคาขาย : " & PriceSale + Environment.NewLine _
                                                                            & "หมายเหตุ : " & dt.Rows(0)("Prd_Remark").ToString + Environment.NewLine _
                                                                            & "ผู้ทำรายการ : " & dt.Rows(0)("EM_Name").ToString))

                            Dim msg As String = M_gn.line_messaging_api(Shop_My_lineid, Post_Shop, Shop_Token)
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                            M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                            Exit Sub
                        End Try
                    End If
                End If
            End If
        End If
    End Sub
End Class
