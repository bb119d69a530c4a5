''' <summary>
''' Records the sale of a house. The buyer and price are checked first. A row is then inserted into
''' TB_Home_Sale and the house in TB_Home is marked as closed. After that the running bill number is
''' advanced, and the receipt form can be opened, prefilled from the stored sale. The bill number
''' shown in Txt_Bil_SID comes from genarate_ID_Auto, and after a stored sale it is recorded through
''' UpdateBillRunning with the same tbleName, docType and prefix. Each step replaces the shared
''' M_cd.Sql and M_cd.cmd, so the steps run strictly one after another.
''' </summary>
Public Class frm_Home_Sale
    Dim MaxID As Integer = 0
    Private tbleName As String = "TB_Home_Sale"
    Private docType As String = "เอกสารใบปิดการขาย"
    Private prefix As String = "SC"
    Private Sub frm_Home_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Without permission "chk_16" the receipt box is unchecked and disabled, so Insert_into
        ' never reaches Open_Create_invoice.
        If M_permiss.HasPermission("chk_16") = True Then
            Me.CheckEdit_Create_invoice.Text = " ออกใบเสร็จรับเงิน"
            Me.CheckEdit_Create_invoice.Checked = True
            Me.CheckEdit_Create_invoice.Enabled = True
        Else
            Me.CheckEdit_Create_invoice.Text = " ออกใบเสร็จรับเงิน(จำกัดสิทธ์)"
            Me.CheckEdit_Create_invoice.Checked = False
            Me.CheckEdit_Create_invoice.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Insert_into also clears the fields before Close, so clearing here runs again. It also covers
    ''' a form closed without saving.
    ''' </summary>
    Private Sub frm_Home_Sale_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_TextBox()
    End Sub
    Friend Sub genarate_ID_Auto()
        Try
            ' ใช้ Function เพื่อ Gen รหัสด้วย   
            Dim BILLID = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
            Txt_Bil_SID.Text = BILLID

        Catch ex As Exception
            ' On failure Txt_Bil_SID keeps whatever text it had before.
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Txt_Project_ID and Txt_Pu_ID keep their text; only the project box is re-enabled. The save
    ''' caption set here must match the literal that btn_Save_Click compares against.
    ''' </summary>
    Private Sub Clear_TextBox()
        Me.DateTimePicker1.Value = Today
        Me.Txt_Bil_SID.Text = ""
        Me.Txt_Project_ID.Enabled = True
        Me.Txt_Home_ID.Text = ""
        Me.Txt_Cus_ID.Text = ""
        Me.Txt_Cus_Name.Text = ""
        Me.Txt_Cus_add.Text = ""
        Me.Txt_Remark.Text = ""
        Me.Txt_H_Price_Sale.Text = "0.00"
        Me.btn_Save.Text = "บันทึกข้อมูล"
        Me.btn_Save.ForeColor = Color.Blue
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Typing into Txt_Cus_ID is swallowed by the KeyPress handler, so this box is filled only
        ' from code.
        If Me.Txt_Cus_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุข้อมูลผู้ซื้อ !", "แจ้งเตือน")
            Me.Txt_Cus_ID.Focus()
            Exit Sub
        End If
        ' IsNumeric accepts the grouped text that the Leave handler produces, such as
        ' "1,250,000.00".
        If Not IsNumeric(Me.Txt_H_Price_Sale.Text) Then
            M_cd.msg_confirm("กรุณา ระบุราคาขายบ้าน !", "แจ้งเตือน")
            Me.Txt_H_Price_Sale.Focus()
            Exit Sub
        End If
        ' The insert runs only while the caption equals this exact text; any other caption makes
        ' the click do nothing.
        If Me.btn_Save.Text = "บันทึกข้อมูล" Then
            'ถามก่อนบันทึก
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            'บันทึก 
            Call Insert_into()
        End If
    End Sub
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "insert into TB_Home_Sale (S_Bil_ID,S_PJ_ID,S_H_ID,S_Date,S_Cus_ID,S_Remark,S_Price_Sale,S_Pu_ID) values(@S_Bil_ID,@S_PJ_ID,@S_H_ID,@S_Date,@S_Cus_ID,@S_Remark,@S_Price_Sale,@S_Pu_ID)"
        ' An empty setting selects connection Cn, and any other value selects Cn2. The same choice
        ' is repeated for the status update.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("S_Bil_ID", Me.Txt_Bil_SID.Text)
        M_cd.cmd.Parameters.AddWithValue("S_PJ_ID", Me.Txt_Project_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("S_H_ID", Me.Txt_Home_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("S_Date", M_gn.GetdateStart(Me.DateTimePicker1.Value)).ToString()
        M_cd.cmd.Parameters.AddWithValue("S_Cus_ID", Me.Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("S_Remark", Me.Txt_Remark.Text)
        ' CDbl turns the grouped text back into a number, so "1,250,000.00" is stored as 1250000.
        M_cd.cmd.Parameters.AddWithValue("S_Price_Sale", CDbl(Me.Txt_H_Price_Sale.Text))
        M_cd.cmd.Parameters.AddWithValue("S_Pu_ID", Me.Txt_Pu_ID.Text)
        ' If no row is inserted, the method returns before the house status or the running number
        ' is touched, and the form stays open with its data.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        'update home 
        M_cd.Sql = "Update TB_Home Set H_Status=@H_Status Where H_ID=@H_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("H_ID", Me.Txt_Home_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("H_Status", "ปิดการขาย")
        ' Zero rows here means no house matched H_ID. The sale row is already stored, so the
        ' running number is still advanced and the form closed, but the success message and the
        ' receipt are skipped.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("ปรับปรุงสถานะบ้าน ไม่สำเร็จ !", "แจ้งเตือน")
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Me.Txt_Bil_SID.Text)
            Clear_TextBox()
            Me.Close()
            Exit Sub
        Else
            ' Refreshes the house list on the main sale form so it shows the new status.
            If frm_Project_Main_Sale.Visible = True Then
                Cursor.Current = Cursors.WaitCursor
                frm_Project_Main_Sale.Home_Name()
            End If

            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' อัปเดต Running Number สำหรับใบปิดการขาย
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Me.Txt_Bil_SID.Text)
            ' The receipt is opened before Clear_TextBox because Open_Create_invoice reads the
            ' customer and agreement boxes of this form.
            If CheckEdit_Create_invoice.Checked Then
                Call Open_Create_invoice()
            End If

            Clear_TextBox()
            Me.Close()

        End If
    End Sub
    Private Sub Txt_Bil_SID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_SID.KeyPress, Txt_Cus_ID.KeyPress
        ' Both boxes ignore every key press, so the user cannot type into them and they are filled
        ' from code.
        e.Handled = True
    End Sub
    Private Sub Txt_H_Price_Sale_Leave(sender As Object, e As EventArgs) Handles Txt_H_Price_Sale.Leave
        If Not IsNumeric(Me.Txt_H_Price_Sale.Text) Then
            M_cd.msg_confirm("กรุณา ระบุราคาขายบ้าน !", "แจ้งเตือน")
            Me.Txt_H_Price_Sale.Focus()
            Exit Sub
        Else
            ' The text is converted to Double implicitly and reformatted with two decimals, so
            ' "1250000" becomes "1,250,000.00".
            Dim Price As Double = Me.Txt_H_Price_Sale.Text
            Me.Txt_H_Price_Sale.Text = Price.ToString("#,##0.00")

        End If
    End Sub
    Private Sub Open_Create_invoice()
        Cursor.Current = Cursors.WaitCursor
        With frm_receipt_create
            .DateTimePicker1.Value = Today
            .Txt_Bil_ID.Enabled = True
            .Combo_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text
            .Combo_Type_M.Items.Clear()
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            .Combo_Type_M.Text = "เงินสด"

            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = "ราคารวมภาษี"

            .Txt_Cus_ID.Text = Me.Txt_Cus_ID.Text
            .Txt_CusName.Text = Me.Txt_Cus_Name.Text
            .Txt_CusAdd.Text = Me.Txt_Cus_add.Text
            ' Fills the bank combo with distinct names of active accounts whose Activate4 flag is
            ' '1'.
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate4='1' Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)


            ' ดึง Servise เพื่อเพิ่มแถว ใบปิดการขาย หากมี bil_sale_  
            M_cd.Sql = String.Format("SELECT T5.PJ_Name, T1.H_Name,T1.H_Detail,T2.Pu_ID,  isnull(T4.S_Bil_ID,'')as S_Bil_ID , T3.* , T4.* FROM  dbo.TB_Home AS T1 Left JOIN dbo.TB_Purchase_agreement AS T2 ON T1.H_ID = T2.Home_ID Left JOIN dbo.TB_Customer AS T3 ON T2.Cus_ID = T3.CS_ID Left join TB_Home_Sale T4 ON T1.H_ID=T4.S_H_ID Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Where T2.Pu_ID='" & Replace(Me.Txt_Pu_ID.Text, "'", "''") & "'")
            Dim tb As DataTable = M_cd.cmd_excuteTeDataTable()

            Dim iName As String = "ค่าปิดการขาย (" & tb.Rows(0)("PJ_Name").ToString + " " + tb.Rows(0)("H_Name").ToString + " " + tb.Rows(0)("H_Detail").ToString + ")"   'รายการ
            ' The price is read back from the joined TB_Home_Sale row, taken from the first result
            ' row, not from this form's text box.
            Dim Price As Double = tb.Rows(0)("S_Price_Sale").ToString

            ' เพิ่มเลขที่ใบปิดการขาย
            With frm_receipt_create
                .Txt_Bil_ID_Form_Service.Text = tb.Rows(0)("S_Bil_ID").ToString
                .Txt_Bil_ID_Form_Service.Enabled = False

                ' อ้างอิงแท็บที่จะใส่ข้อมูล 
                With .DataGridView1
                    ' The grid is emptied first, so iAd is 0 and the single line gets index 0 and
                    ' sequence number 1.
                    .Rows.Clear()
                    Dim iAd As Integer = .Rows.Count
                    .Rows.Add()
                    .Rows(iAd).Height = 30
                    .Rows(iAd).Cells(2).Value = iAd + 1 'ลำดับ
                    .Rows(iAd).Cells(3).Value = iName 'รายการ
                    .Rows(iAd).Cells(4).Value = "1.00" 'จำนวน
                    .Rows(iAd).Cells(5).Value = "-" 'หน่วย
                    .Rows(iAd).Cells(6).Value = Price.ToString("#,##0.00") 'ราคา/หน่วย
                    .Rows(iAd).Cells(7).Value = "0.00" 'ส่วนลด
                    .Rows(iAd).Cells(8).Value = Price.ToString("#,##0.00") 'รวมเงิน
                End With

                ' Called after the line is filled so the receipt totals include it.
                Call .Calcurator_Gridview()
            End With

            ' The receipt gets its own number. ShowDialog blocks, so this form is cleared and
            ' closed only after the receipt window closes.
            Call .genarate_ID_Auto() 'gen รหัสออโต้
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With


    End Sub
End Class
