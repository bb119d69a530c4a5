' Handles the entry form for a new record: it makes a per-shop bill ID, derives a contract number
' from that ID and the contract date, manages an attached picture, opens customer lookup, and
' checks the input before handing values to Ad_New_Jumnum_Level. The storedContract flag is the
' shared state. Once LoadStoredContractNumber sets it, RefreshNewContractNumber and
' genarate_Auto_number leave the contract number alone. The contract number also needs a bill ID,
' so genarate_ID_Auto must fill txt_Bil_ID before any refresh can produce a value. The permission
' flags Chk_4 and Chk_5, read from the user's account row, decide which fields here and on the
' level form can be edited.
Partial Public Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    ' A stored contract number keeps its number; the auto counter must not
    ' regenerate or alter it when the date changes.

    ''' <summary>
    ''' Loads a pre-existing contract number. It is locked so neither the user
    ''' nor the contract-date picker can rewrite it.
    ''' </summary>
    Friend Sub LoadStoredContractNumber(ByVal row As DataRow)
        ' The flag is set before anything else so that later date changes and button clicks exit
        ' early and keep the loaded number.
        storedContract = True
        Text_bill_number.Text = M_contract_number.DisplayContractNumber(row)
        ' The tooltip shows the raw Bil_ID2 column, while the box shows whatever
        ' DisplayContractNumber makes of the row.
        Text_bill_number.ToolTip = "เลขสัญญาเดิม: " & row("Bil_ID2").ToString()
        Text_bill_number.Properties.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Regenerates the new-format contract number from the contract date. Skipped if a
    ''' stored contract number is loaded or no bill ID is set yet.
    ''' </summary>
    Friend Sub RefreshNewContractNumber(ByVal contractDate As Date)
        ' A stored number always takes priority; without a bill ID there is nothing to take a
        ' sequence from, so the box is left as it is.
        If storedContract OrElse txt_Bil_ID.Text = "" Then Exit Sub
        Dim Shop As String = Frm_main.StatusLbl_Shop_ID.Text
        ' The sequence depends only on the shop and the bill ID, so for the same bill, repeated
        ' calls differ only in the date passed in.
        Text_bill_number.Text = M_contract_number.NewContractNumber(Shop, contractDate, M_contract_number.ContractSequence(Shop, txt_Bil_ID.Text))
        ' The box stays read-only, so this method is the only place its text is set while the
        ' contract is not stored.
        Text_bill_number.Properties.ReadOnly = True
    End Sub

    Private Sub ContractDateChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Every date change tries to regenerate the number, subject to the guards in
        ' RefreshNewContractNumber.
        RefreshNewContractNumber(DateTimePicker1.Value)
    End Sub


    Private Sub Ad_New_Jumnum_Load(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Normal
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Size = New Size(1320, 760)
        ToggleSwitch1.IsOn = False
        ' Sets the picture buttons for the current image and fills the suggestion lists before the
        ' permissions are read.
        Check_Open_Btn_Pic()
        Get_Combobox_List()
        '---------------เช็ค Permission----------------- 
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        ' Rows(0) expects at least one account row for this user and shop; with none it throws.
        Dim dt As DataTable = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)
        ' Chk_4 is checked again in Btn_New_Level_Click_1 to decide which fields on the level form
        ' can be edited.
        Chk_4 = dt.Rows(0)("Chk_4").ToString() 'สถานะเสนอราคา  
        chk_11 = dt.Rows(0)("Chk_11").ToString() 'สถานะลบข้อมูล  
        Chk_5 = dt.Rows(0)("Chk_5").ToString() 'สถานะแก้ไขอัตราค่าบริการ
        ' Only the exact value "1" enables the service-rate group; empty or any other value
        ' disables it.
        If Chk_5 = "1" Then
            GroupBox3_Price_Service.Enabled = True
        Else
            GroupBox3_Price_Service.Enabled = False
        End If
    End Sub

    Private Sub txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Bil_ID.KeyPress
        ' Every keystroke is swallowed, so the bill ID can only come from the button that calls
        ' genarate_ID_Auto.
        e.Handled = True
    End Sub
    Private Sub txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto()
        ' An ID that already exists is never replaced; generation runs only while the box is
        ' empty.
        If txt_Bil_ID.Text = "" Then
            Try
                M_cd.Sql = "SELECT COUNT(Bil_ID) FROM tb_Jumnum WHERE Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                ' With no rows for the shop, the first ID becomes the shop ID followed by
                ' "000001".
                If M_cd.cmd_excuteScalar() > 0 Then
                    ' The part of Bil_ID after the shop prefix is cast to INT and sorted
                    ' descending, so the top row holds the highest suffix. For example, shop "S01"
                    ' and "S01000041" give 41.
                    M_cd.Sql = "SELECT TOP(1) FORMAT(GETDATE(),'yyMMdd','TH') AS YYMMdd, Bil_ID, CAST(SUBSTRING(Bil_ID, LEN('" & Frm_main.StatusLbl_Shop_ID.Text & "') + 1, LEN(Bil_ID)) AS INT) AS Maxid FROM tb_Jumnum WHERE Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' ORDER BY Maxid DESC"
                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                    Dim Maxid As Integer = 1
                    ' If the suffix is null or not numeric, Maxid stays 1; otherwise it is the
                    ' highest suffix plus one, e.g. 41 becomes 42.
                    If Not IsDBNull(dt.Rows(0)("Maxid")) AndAlso IsNumeric(dt.Rows(0)("Maxid")) Then
                        Maxid = CInt(dt.Rows(0)("Maxid")) + 1
                    End If
                    ' PadLeft only pads up to six digits. 42 gives "S01000042", and a seven-digit
                    ' value keeps all its digits.
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text + Maxid.ToString().PadLeft(6, "0"c)
                Else
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text + "000001"
                End If
            Catch ex As Exception
                ' On failure txt_Bil_ID stays empty, so a later RefreshNewContractNumber call
                ' exits without setting a number.
                M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
        End If
    End Sub
    Private Sub Text_bill_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Text_bill_number.ButtonClick
        genarate_Auto_number()
    End Sub
    Friend Sub genarate_Auto_number()
        If storedContract Then Exit Sub
        Try
            ' The ID must exist first because the contract sequence is derived from it;
            ' genarate_ID_Auto catches its own errors, so the refresh then simply skips.
            If txt_Bil_ID.Text = "" Then genarate_ID_Auto()
            RefreshNewContractNumber(DateTimePicker1.Value)
        Catch ex As Exception
            M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    Friend Sub Check_Open_Btn_Pic()
        ' Selecting a picture is always allowed; delete and save are enabled only while an image
        ' is shown.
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
    Private Sub Btn_Open_CamCapture_Click(sender As Object, e As EventArgs) Handles Btn_Open_CamCapture.Click
        With CamCapture
            ' Lbl_Open tells the capture form which form opened it.
            .Lbl_Open.Text = "Ad_New_Jumnum"
            .Show()
        End With
    End Sub
    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        ContextMenuStrip1_Ad_Picture.Show(btn_Selec_Pic, 0, btn_Selec_Pic.Height)
    End Sub
    Private Sub Btn_Open_FileLocation_Click(sender As Object, e As EventArgs) Handles Btn_Open_FileLocation.Click
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            Try
                Dim oldImage As Image = PictureBox1.Image
                ' Copying into a new Bitmap inside Using releases the source file once it is
                ' loaded; if loading throws, the current picture is left as it was.
                Using fileImage As Image = Image.FromFile(OpenFileDialog1.FileName)
                    PictureBox1.Image = New Bitmap(fileImage)
                End Using
                ' The old image is disposed only after the PictureBox has its replacement, so the
                ' control never holds a disposed image.
                If oldImage IsNot Nothing Then oldImage.Dispose()
                Check_Open_Btn_Pic()
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        ' Same order as when loading: detach the image first, then dispose it.
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub
    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg, *.jpeg, *.JPG, *.JPEG"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            ' The save is always JPEG, whatever extension is typed; the button is only enabled
            ' when an image exists.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub
    Private Sub txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Cus_ID.ButtonClick
        Open_Cus()
    End Sub
    Private Sub txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_ID.KeyPress, Txt_Type_Dok.KeyPress, Txt_Type_pay.KeyPress
        ' The customer ID and the two type fields ignore typing, so they are filled only through
        ' their selection dialogs.
        e.Handled = True
    End Sub
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Open_Cus()
    End Sub
    Private Sub Open_Cus()
        With frm_Select_Cus
            ' Lbl_Open tells the customer picker which form to return to; the dialog is modal.
            .Lbl_Open.Text = "Ad_New_Jumnum"
            .ActiveControl = .txt_Search
            .txt_Search.SelectAll()
            .ShowDialog()
        End With
    End Sub
    '==========================================================================STEP_2================================= 
    Private Sub Txt_Prd_id_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_id.KeyDown
        ' Enter moves focus along product ID, model, IMEI/serial, remark; type goes to brand, and
        ' brand and stock go to model.
        If (e.KeyCode = Keys.Enter) Then
            e.Handled = True
            Txt_Prd_Name_Model.Focus()
            Txt_Prd_Name_Model.SelectAll()
        End If
    End Sub
    Private Sub Txt_Prd_Name_Model_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Name_Model.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            e.Handled = True
            Txt_Prd_IMEI_Serieal.Focus()
            Txt_Prd_IMEI_Serieal.SelectAll()
        End If
    End Sub
    Private Sub Txt_Prd_IMEI_Serieal_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_IMEI_Serieal.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            e.Handled = True
            Txt_Prd_Remark.Focus()
            Txt_Prd_Remark.SelectAll()
        End If
    End Sub
    Private Sub Txt_Prd_Bran_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Bran.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            e.Handled = True
            Txt_Prd_Name_Model.Focus()
            Txt_Prd_Name_Model.SelectAll()
        End If
    End Sub
    Private Sub Txt_Prd_Type_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Type.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            e.Handled = True
            Txt_Prd_Bran.Focus()
            Txt_Prd_Bran.SelectAll()
        End If
    End Sub
    Private Sub Txt_Prd_Wieth_KeyDown(sender As Object, e As KeyEventArgs)
        If (e.KeyCode = Keys.Enter) Then
            e.Handled = True
            Txt_EM_Name.Focus()
            Txt_EM_Name.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Stock_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Stock.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            e.Handled = True
            Txt_Prd_Name_Model.Focus()
            Txt_Prd_Name_Model.SelectAll()
        End If

    End Sub
    Friend Sub Get_Combobox_List()
        Cursor.Current = Cursors.WaitCursor
        Dim Shop As String = Frm_main.StatusLbl_Shop_ID.Text
        Try
            'รุ่น
            M_cd.Sql = "SELECT DISTINCT Prd_Name FROM tb_Jumnum WHERE Shop_ID='" & Shop & "' AND ISNULL(Prd_Name,'')<>'' ORDER BY Prd_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Name_Model)
            'ยี่ห้อ
            M_cd.Sql = "SELECT DISTINCT Prd_Bran FROM tb_Jumnum WHERE Shop_ID='" & Shop & "' AND ISNULL(Prd_Bran,'')<>'' ORDER BY Prd_Bran ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Bran)
            'ประเภท
            M_cd.Sql = "SELECT DISTINCT Prd_Type FROM tb_Jumnum WHERE Shop_ID='" & Shop & "' AND ISNULL(Prd_Type,'')<>'' ORDER BY Prd_Type ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Type)
            'สถานที่เก็บ
            M_cd.Sql = "SELECT DISTINCT Prd_Stock FROM tb_Jumnum WHERE Shop_ID='" & Shop & "' AND ISNULL(Prd_Stock,'')<>'' ORDER BY Prd_Stock ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Stock)
            'ชื่อพนักงาน
            M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname from tb_User_Account Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Chk_4='1' Order by Name_Lastname ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Txt_EM_Name)
        Finally
            ' Finally restores the cursor even when a query throws; the exception still reaches
            ' the caller.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Sub Btn_New_Level_Click_1(sender As Object, e As EventArgs) Handles Btn_New_Level.Click
        ' Checks run in order and stop at the first empty field, focusing it and showing a
        ' message.
        If Text_bill_number.Text = "" Then Text_bill_number.Focus() : M_cd.msg_confirm("กรุณาระบุ หมายเลขสัญญา !", "แจ้งเตือน") : Exit Sub
        If txt_Cus_ID.Text = "" Then txt_Cus_ID.Focus() : M_cd.msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน") : Exit Sub

        If Txt_Prd_id.Text = "" Then Txt_Prd_id.Focus() : M_cd.msg_confirm("กรุณาระบุ หมายเลขสินค้า !", "แจ้งเตือน") : Exit Sub
        If Txt_Prd_IMEI_Serieal.Text = "" Then Txt_Prd_IMEI_Serieal.Focus() : M_cd.msg_confirm("กรุณาระบุ หมายเลขประจำตัวสินค้า (IEMI/Serieal id) !", "แจ้งเตือน") : Exit Sub

        If Txt_Prd_Name_Model.Text = "" Then Txt_Prd_Name_Model.Focus() : M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน") : Exit Sub
        If Txt_Prd_Bran.Text = "" Then Txt_Prd_Bran.Focus() : M_cd.msg_confirm("กรุณาระบุ ยี่ห้อ !", "แจ้งเตือน") : Exit Sub
        If Txt_Prd_Type.Text = "" Then Txt_Prd_Type.Focus() : M_cd.msg_confirm("กรุณาระบุ ประเภท !", "แจ้งเตือน") : Exit Sub
        If Txt_Prd_Stock.Text = "" Then Txt_Prd_Stock.Focus() : M_cd.msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน") : Exit Sub

        ' An empty type has already been rejected above, so only "-" reaches this branch and opens
        ' the product dialog.
        If Txt_Prd_Type.Text = "" Or Txt_Prd_Type.Text = "-" Then
            M_cd.msg_confirm("กรุณาเลือกรายการสินค้าและค่าบริการ !", "แจ้งเตือน")
            With Ad_New_Jumnum_Product
                .LabelControl3.Visible = True
                .Cear_Textbox()
                .ShowDialog()
            End With
            Exit Sub
        End If
        ' Without a chosen service rate the user is sent to the first tab and the level form is
        ' not opened.
        If Lbl_Code_ID.Text = "" Or Lbl_Code_ID.Text = "-" Then
            M_cd.msg_confirm("กรุณาเลือกค่าบริการ !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            Exit Sub
        End If
        If Txt_EM_Name.Text = "" Then Txt_EM_Name.Focus() : M_cd.msg_confirm("กรุณาระบุ ผู้รับจำนำ !", "แจ้งเตือน") : Exit Sub
        Cursor.Current = Cursors.WaitCursor
        With Ad_New_Jumnum_Level
            ' With Chk_4 "0" the start date, service date and receiver are locked; otherwise they
            ' are editable. The end date is disabled in both cases.
            If Chk_4 = "0" Then
                .DateTimePicker1_Start.Enabled = False
                .DateTimePicker2_END.Enabled = False
                .DateTimePicker3_Service.Enabled = False
                .Txt_EM_Reciev_Money.Enabled = False
            Else
                .DateTimePicker1_Start.Enabled = True
                .DateTimePicker2_END.Enabled = False
                .DateTimePicker3_Service.Enabled = True
                .Txt_EM_Reciev_Money.Enabled = True
            End If
            .GroupControl3_Head.Text = "1. เริ่มทำสัญญาใหม่"
            ' The level form's service date starts from this form's contract date.
            .DateTimePicker3_Service.Value = DateTimePicker1.Value 'วันที่ทำสัญญา
            .Txt_Status.Text = "ขายฝาก"
            .Txt_Status.Enabled = False

            .txt_Count_Level_ID.Text = "1"
            .Txt_EM_Reciev_Money.Text = "" 'ชื่อคนรับเงิน
            .Btn_Confirm.Text = "บันทึกข้อมูล"
            .Btn_Confirm.ForeColor = Color.Blue
            .Txt_Prd_Price.Enabled = True
            Try
                .Txt_Prd_Price.Text = Txt_Prd_Price.Text
                ' CDbl throws on empty or non-numeric text; the Catch sends the user to the rate
                ' tab and exits before the dialog is shown.
                .Txt_Qty_Day.Text = CDbl(Txt_Qty_Day.Text).ToString()
                .Txt_Persen_Price.Text = CDbl(Txt_Persen_Price.Text).ToString()
                .Calcula_day_End()
                .Txt_Bath_Day.Text = CDbl(Txt_Bath_Day.Text).ToString()
                .Calulator_Price()
                ' Alert is "1" when the day count is under 5 (e.g. 3) and "3" otherwise (e.g. 5 or
                ' 30).
                If CDbl(Txt_Qty_Day.Text) < 5 Then
                    .Txt_Prd_Alert.Text = "1"
                Else
                    .Txt_Prd_Alert.Text = "3"
                End If
            Catch ex As Exception
                M_cd.msg_confirm("กรุณาเลือกอัตตราค่บริการ !" & ex.Message, "แจ้งเตือน") : XtraTabControl1.SelectedTabPage = XtraTabPage1 : Exit Sub
            End Try
            ' The price group is hidden and the form is given a fixed size before it opens modally
            ' as a new first-level contract.
            .GroupBox3_Price.Visible = False
            .Size = New Size(550, 550)
            .ShowDialog()
        End With
    End Sub
End Class
