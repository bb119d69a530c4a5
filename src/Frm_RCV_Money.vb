''' <summary>
''' Takes payment for the bill whose ID is in Lbl_Bil_id, marks its lines and header as receipted,
''' adds a TB_Receipt row, all in one transaction, then prints.
''' </summary>
Public Class frm_RCV_Money
    ''' <summary>
    ''' Holds the last sequence number plus one. Auto_genid writes it and puts it, zero-padded, into
    ''' the generated receipt ID.
    ''' </summary>
    Private Maxid As String = 0
    ''' <summary>
    ''' Holds the Chk_5 permission flag of the logged-in user. A value of "1" unlocks the staff
    ''' combo box and the print-staff option.
    ''' </summary>
    Private Chk_5 As String
    ''' <summary>
    ''' The transaction of Confirm_OK's two updates and Create_Receipt's insert.
    ''' </summary>
    Private tran As SqlClient.SqlTransaction
    ''' <summary>
    ''' Fills the staff list and selects the current user. Shows the bank details from the first
    ''' tb_Shop row, then applies the Chk_5 permission. A non-"1" user cannot change the staff name
    ''' and always gets it printed, because the checkbox is locked in the checked state.
    ''' </summary>
    Private Sub frm_RCV_Money_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        '===== SALE cbb =========
        Sql = "select Distinct Bil_EM_Money from TB_Out Order by Bil_EM_Money ASC"
        cmd_excuteComboBoxAndListBox(Txt_EM_M_RCV)
        Txt_EM_M_RCV.Text = Frm_main.Lbl_User_Ful_Name.Text
        '===============================

        ' Load ข้อมูลร้าน 
        Sql = "select BookName,BookID,BankName from tb_Shop"
        Dim dt_s As DataTable = cmd_excuteTeDataTable()
        Lbl_Book_Bank.Text = "=> " & dt_s.Rows(0).Item("BookName").ToString & "  " & dt_s.Rows(0).Item("BookID").ToString & "  " & dt_s.Rows(0).Item("BankName").ToString
        '==========================================

        Txt_EM_M_RCV.Focus()

        ' ========== เช็ค User Login สิทธิ์ Enable Combobox EM_M_RCV
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim dt_Check As DataTable = cmd_excuteTeDataTable()
        Chk_5 = dt_Check.Rows(0).Item("Chk_5").ToString

        If Chk_5 = "1" Then
            Txt_EM_M_RCV.Enabled = True
            Chk_Print_EM_RCV.Enabled = True
        Else
            Txt_EM_M_RCV.Enabled = False
            Chk_Print_EM_RCV.Enabled = False
            Chk_Print_EM_RCV.Checked = True
        End If
        ' ============================================================ 

        Chk_Cash.Checked = True

        Txt_Print_Receipt.Text = My.Settings.Print_RECEIPT
        ' The receipt number can't be typed; it comes only from Auto_genid, called by the edit's
        ' button or by Confirm_OK.
        Txt_Receipt_ID.ReadOnly = True
    End Sub

    Private Sub Txt_Rcv_Cash_Click(sender As Object, e As EventArgs) Handles Txt_Rcv_Cash.Click
        Txt_Rcv_Cash.SelectAll()
    End Sub

    Private Sub Txt_Rcv_Cash_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Rcv_Cash.KeyPress
        ' Enter in the cash box runs the same path as Save, but without Save's duplicate-number
        ' check.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Confirm_OK()
        End If
    End Sub
    ''' <summary>
    ''' Builds a receipt ID as the tb_Setting RE_ID prefix, today's yyMMdd, a dash, and a six-digit
    ''' sequence. The sequence is the highest last-six-characters value across all receipts plus
    ''' one, so it does not restart each day. For example, if the highest is "000041", the next ID
    ''' ends "-000042". An empty TB_Receipt starts at "000001". Any query error is reported in a
    ''' message and leaves the ID text unchanged.
    ''' </summary>
    Friend Sub Auto_genid()
        Sql = "select * from tb_Setting"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Dim RE_ID = dt.Rows(0).Item("RE_ID").ToString
        Try
            Sql = "select count(Re_id) from TB_Receipt"
            Dim y As Integer = cmd_excuteScalar()
            If y > 0 Then ' ถ้าตารางมีข้อมูลมากกว่า 0
                ' The last six characters are fixed-width digits, so descending text order gives
                ' the numerically highest one.
                Sql = "select TOP(1) Right(Re_id,6)as MaxID, format(getdate(),'yyMM','TH') yyMM from TB_Receipt Order by MaxID DESC"
                Dim Dt_Max As DataTable = cmd_excuteTeDataTable()
                ' Late binding turns "000041" + 1 into 42, which the next line pads back to six
                ' digits.
                Maxid = Dt_Max.Rows(0).Item("Maxid") + 1 ' ถ้าตารางมีข้อมูลมากกว่า รันขมากขึ้น 1
                Txt_Receipt_ID.Text = RE_ID & Format(Today, "yyMMdd") & "-" & Maxid.ToString.PadLeft(6, "0")
            Else
                Txt_Receipt_ID.Text = RE_ID & Format(Today, "yyMMdd") & "-" & "000001"
            End If
        Catch ex As Exception
            msg_confirm(" รันหมายเลขบิลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Txt_Receipt_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Receipt_ID.ButtonClick
        Auto_genid()
    End Sub

    ''' <summary>
    ''' Rejects a receipt number that already exists in TB_Receipt and generates a new one. The user
    ''' must then press Save again.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' ======= ตรวจสอบเลขที่ใบเสร็จรับเงินซ้ำ ===========
        Sql = "select count (*) from TB_Receipt where Re_id='" & Txt_Receipt_ID.Text.Replace("'", "''") & "'"
        Dim y As Integer = cmd_excuteScalar()
        If y > 0 Then
            msg_confirm("เลขที่ใบเสร็จรับเงินนี้ มีอยู่แล้ว !" & vbNewLine & "ระบบจะรันหมายเลขใหม่", "แจ้งเตือน")
            Auto_genid()
            Exit Sub
        End If
        ' =================================================

        Confirm_OK()
    End Sub

    ''' <summary>
    ''' Validates the payment, asks for confirmation, and performs the bill-line status update and
    ''' the TB_Out payment update. It then has Create_Receipt insert the receipt and commit,
    ''' refreshes the stock list, prints, and closes. Any exception closes the connection and is
    ''' rethrown to the caller.
    ''' </summary>
    Private Sub Confirm_OK()
        ' The receipt ID is regenerated here, so the stored number is always the one calculated at
        ' this moment.
        Auto_genid()
        ' ตรวจสอบ check ประเภทการชำระ 
        If Chk_Cash.Checked = False And Chk_Oln.Checked = False Then
            msg_confirm("กรุณาเลือกช่องทางการชำระ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Chk_Cash.Checked Then
            ' Cash must be numeric and at least the bill total. For example, 100 against a total
            ' of 150 is refused and the amount is reselected.
            If Not IsNumeric(Txt_Rcv_Cash.Text) OrElse CDbl(Txt_Rcv_Cash.Text) < CDbl(txt_Show_Price.Text) Then
                msg_confirm("กรุณาระบุยอดเงินให้ถูกต้อง !", "แจ้งเตือน")
                Txt_Rcv_Cash.Focus()
                Txt_Rcv_Cash.SelectAll()
                Exit Sub
            End If
        End If

        ' Keeps a reference to the stock-cut form so its text boxes can be cleared after a
        ' successful receipt.
        Dim reset_fm = frm_Cut_Stock_ad

        If M_cd.confirm("คุณต้องการ ออกใบเสร็จรับเงิน  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        If frm_Cut_Stock_ad.Visible Then
            reset_fm.Clik_OK()
        End If

        M_cd.connect()
        ' The transaction is opened on Cn when the connection-switch setting is empty, otherwise
        ' on Cn2. Every command below picks the same connection by the same test, so it can join
        ' this transaction.
        tran = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2).BeginTransaction()
        Try
        '============ ปรับสถานะ In out sub ============
        Sql = "update TB_In_Out_Sub set P_Status='ใบเสร็จรับเงิน' Where Bil_ID=@Bil_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        ' Lbl_Bil_id identifies the bill; the same value keys all three writes.
        cmd.Parameters.AddWithValue("Bil_ID", Lbl_Bil_id.Text)

        ' The three writes share the transaction, committed by Create_Receipt; when one fails or
        ' throws, closing the connection rolls back the writes before it.
        Dim dark As Integer = cmd.ExecuteNonQuery
        ' Zero rows means the bill has no line items, so nothing is marked and the receipt is
        ' abandoned.
        If dark = 0 Then
            M_cd.CloseConnect()
            M_cd.msg_error("ปรับสถานะใบเสร็จรับเงิน ผิดพลาด !", "ผิดพลาด")
            Exit Sub
        End If

        M_cd.connect()
        '=================================

        ' อัพเดท ขายสินค้า สถานะ ใบเสร็จรับเงิน
        Sql = "update TB_Out set Bil_Status=@Bil_Status, Bil_M_Pay=@Bil_M_Pay,Bil_EM_Money=@Bil_EM_Money, Bil_Slip_Nub=@Bil_Slip_Nub,Bil_Rcv_M=@Bil_Rcv_M,Bil_Thon_M=@Bil_Thon_M, Bil_Datetime_at=getdate() Where Bil_ID=@Bil_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_ID", Lbl_Bil_id.Text)
        cmd.Parameters.AddWithValue("Bil_Status", "ใบเสร็จรับเงิน")

        ' The payment-method text stored here is the same text the 58mm layout compares against to
        ' choose cash or transfer lines.
        If Chk_Cash.Checked Then
            cmd.Parameters.AddWithValue("Bil_M_Pay", "เงินสด")
        Else
            cmd.Parameters.AddWithValue("Bil_M_Pay", "เงินโอน")
        End If

        cmd.Parameters.AddWithValue("Bil_EM_Money", Txt_EM_M_RCV.Text)
        cmd.Parameters.AddWithValue("Bil_Slip_Nub", Txt_Slip_Number.Text)

        ' บันทึก Txtbox เงินทอน ยอดรับ 
        If Chk_Cash.Checked Then
            cmd.Parameters.AddWithValue("Bil_Rcv_M", CDbl(Txt_Rcv_Cash.Text))
            cmd.Parameters.AddWithValue("Bil_Thon_M", CDbl(Txt_Thon.Text))
        Else
            cmd.Parameters.AddWithValue("Bil_Rcv_M", CDbl(txt_Show_Price.Text))
            cmd.Parameters.AddWithValue("Bil_Thon_M", 0)
        End If

        Dim Completemsg = cmd.ExecuteNonQuery
        If Completemsg = 0 Then
            M_cd.CloseConnect()
            M_cd.msg_error("อัพเดทการรับเงิน ผิดพลาด !", "ผิดพลาด")
            Exit Sub
        Else
            '========= Save Receipt Database ==========
            Create_Receipt()
            '=========================================

            If frm_Cut_Stock_List.Visible Then
                frm_Cut_Stock_List.Search_Data()
            End If

            ' Print
            If Txt_Print_Receipt.Text = "กระดาษLable58mm" Then
                PrintDocument1.Print()
            Else
                M_bil.Fuc_Print_Receipt(Lbl_Bil_id.Text, Chk_Print_EM_RCV.Checked)
            End If
            '=========================================

            reset_fm.Clear_Textbox()
            reset_fm = Nothing
            Me.Close()
        End If
        Catch ex As Exception
            M_cd.CloseConnect()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the TB_Receipt row linking the generated receipt ID and date to the bill, inside the
    ''' shared transaction. It commits only when the insert affected a row.
    ''' </summary>
    Private Sub Create_Receipt()
        M_cd.connect()
        '========= Save Receipt Database ==========
        Sql = "insert into TB_Receipt (Re_id,Re_date,Bil_ID) values(@Re_id,@Re_date,@Bil_ID)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Re_id", Txt_Receipt_ID.Text)
        cmd.Parameters.AddWithValue("Re_date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("Bil_ID", Lbl_Bil_id.Text)

        Dim dark_2 As Integer = cmd.ExecuteNonQuery
        If dark_2 = 0 Then
            M_cd.CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Commits the two TB_Out/TB_In_Out_Sub updates together with this insert.
        tran.Commit()
        '=========================================
    End Sub

    ''' <summary>
    ''' Cash and transfer act like a radio pair: checking one unchecks the other and shows its group
    ''' box. Resetting the cash text to 0.00 also recalculates the change through TextChanged.
    ''' </summary>
    Private Sub Chk_Cash_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Cash.CheckedChanged
        If Chk_Cash.Checked = True Then
            Chk_Oln.Checked = False
            GroupBox2_Cash.Visible = True
            GroupBox1_Oln.Visible = False
            Txt_Rcv_Cash.Text = "0.00"
            Txt_Rcv_Cash.Focus()
            Txt_Rcv_Cash.SelectAll()
        End If
    End Sub

    Private Sub Chk_Oln_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Oln.CheckedChanged
        If Chk_Oln.Checked = True Then
            Chk_Cash.Checked = False
            GroupBox1_Oln.Visible = True
            GroupBox2_Cash.Visible = False
            Txt_Rcv_Cash.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Clears the slip and cash boxes so the next opening of this form starts blank.
    ''' </summary>
    Private Sub frm_RCV_Money_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Slip_Number.Text = "-"
        Txt_Rcv_Cash.Text = "0.00"
    End Sub

    Private Sub Txt_Slip_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Slip_Number.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' An empty box is replaced with 0, which raises this event again, so change is always
    ''' recalculated from a number. Change is received minus total. For example, 200 received
    ''' against 150 shows "50.00", and 100 received shows "-50.00".
    ''' </summary>
    Private Sub Txt_Rcv_Cash_TextChanged(sender As Object, e As EventArgs) Handles Txt_Rcv_Cash.TextChanged
        If Txt_Rcv_Cash.Text = "" Then
            Txt_Rcv_Cash.Text = 0
            Txt_Rcv_Cash.SelectAll()
        End If

        If IsNumeric(Txt_Rcv_Cash.Text) Then
            Dim thon As Double = Txt_Rcv_Cash.Text - txt_Show_Price.Text 'ยอดเงิน
            Txt_Thon.Text = thon.ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Draws the 58mm slip from a join of bill, line items, shop, product and receipt. The join
    ''' gives one row per line item, with the header fields repeated, so header values come from row
    ''' 0 and at least one row is expected.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The array holds the x positions of the columns; index 0 is unused. col(6) = 95 is the
        ' centre used for centred text, and col(10) = 190 is the right edge for right-aligned
        ' amounts.
        Dim col(10) As Integer
        col(1) = 2
        col(2) = 10
        col(3) = 15
        col(4) = 30
        col(5) = 50
        col(6) = 95
        col(7) = 120
        col(8) = 130
        col(9) = 150
        col(10) = 190

        ' Header lines advance Yindex by 14 or 25, so the header ends at 144. This stays clear of
        ' the table, which starts at a fixed 160.
        Dim Yindex As Integer = 10

        Sql = "select A.Bil_date,A.Bil_Datetime_at,A.Bil_ID,A.Bil_Price,A.Bil_EM_Money,A.Bil_M_Pay,A.Bil_Rcv_M,A.Bil_Thon_M,A.Bil_Remark, B.P_Qtyout, B.P_PriceS, B.P_T_PriceS, C.Shop_ID, C.Shop_Name, C.Shop_Address,C.Shop_Address2,C.Shop_Phone,C.Shop_Taxid, D.P_Name, TRe.Re_id, TRe.Re_date from TB_Out A inner join TB_In_Out_Sub B ON A.Bil_ID=B.Bil_ID inner join tb_Shop C ON A.Shop_ID=C.Shop_ID inner join TB_Product D ON B.P_ID=D.P_ID inner join TB_Receipt TRe ON A.Bil_ID=TRe.Bil_ID Where  A.Bil_ID='" & Lbl_Bil_id.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()

        FormatString_Normal(e.Graphics, "เลขที่บิล : ", col(6) + 10, Yindex, StringAlignment.Far)
        FormatString_Normal(e.Graphics, dt.Rows(0).Item("Re_id").ToString, col(10), Yindex, StringAlignment.Far)
        Yindex = Yindex + 25

        FormatString_fnt_bold(e.Graphics, dt.Rows(0).Item("shop_Name").ToString, col(6), Yindex, StringAlignment.Center)
        Yindex = Yindex + 14
        FormatString_Normal(e.Graphics, "ใบกำกับภาษีอย่างย่อ / ใบเสร็จรับเงิน", col(6), Yindex, StringAlignment.Center)
        Yindex = Yindex + 25

        FormatString_Normal(e.Graphics, dt.Rows(0).Item("Shop_Address").ToString, col(6), Yindex, StringAlignment.Center)
        Yindex = Yindex + 14
        FormatString_Normal(e.Graphics, dt.Rows(0).Item("Shop_Address2").ToString, col(6), Yindex, StringAlignment.Center)
        Yindex = Yindex + 14
        FormatString_Normal(e.Graphics, "โทร." & dt.Rows(0).Item("Shop_Phone").ToString, col(6), Yindex, StringAlignment.Center)
        Yindex = Yindex + 14
        FormatString_Normal(e.Graphics, "เลขประจำตัวผู้เสียภาษี " & dt.Rows(0).Item("Shop_Taxid").ToString, col(6), Yindex, StringAlignment.Center)
        Yindex = Yindex + 14
        FormatString_Normal(e.Graphics, "วันที่", col(1), Yindex, StringAlignment.Near)
        FormatString_Normal(e.Graphics, Format(dt.Rows(0).Item("Re_date"), "dd MMMM yyyy").ToString, col(10), Yindex, StringAlignment.Far)
        Yindex = Yindex + 14
        FormatString_Normal(e.Graphics, "พนักงานขาย", col(1), Yindex, StringAlignment.Near)
        FormatString_Normal(e.Graphics, dt.Rows(0).Item("Bil_EM_Money").ToString, col(10), Yindex, StringAlignment.Far)

        ' ======================  ตารางหลัก =====================
        Dim Y As Integer = 160 ' ระยะบน
        FormatString_Normal(e.Graphics, "จำนวน", col(3), Y, StringAlignment.Center)
        FormatString_Normal(e.Graphics, " รายการ", col(4), Y, StringAlignment.Near)
        FormatString_Normal(e.Graphics, "ราคา", col(8), Y, StringAlignment.Center)
        FormatString_Normal(e.Graphics, "รวมราคา", col(10), Y, StringAlignment.Far)
        e.Graphics.DrawLine(Pens.Black, col(1), Y + 15, 190, Y + 15)

        ' Each line item sits 15 below the previous one. With two items, the column heads are at
        ' 160, the rows at 175 and 190, and the total line at 205.
        For i = 0 To dt.Rows.Count - 1
            Y = Y + 15
            Dim t(8) As String
            t(1) = dt.Rows(i).Item("P_Qtyout").ToString
            t(2) = dt.Rows(i).Item("P_Name").ToString
            t(3) = CDbl(dt.Rows(i).Item("P_PriceS")).ToString("#,##0.00")
            t(4) = CDbl(dt.Rows(i).Item("P_T_PriceS")).ToString("#,##0.00")

            FormatString_Normal(e.Graphics, t(1), col(3), Y, StringAlignment.Center)
            FormatString_Normal(e.Graphics, t(2), col(4), Y, StringAlignment.Near)
            FormatString_Normal(e.Graphics, t(3), col(8), Y, StringAlignment.Center)
            FormatString_Normal(e.Graphics, t(4), col(10), Y, StringAlignment.Far)
        Next
        Dim Y2 As Integer = Y + 15
        e.Graphics.DrawLine(Pens.Black, col(1), Y2, 190, Y2)

        FormatString_Normal(e.Graphics, "ยอดรวม", col(4), Y2, StringAlignment.Near)
        FormatString_fnt_bold(e.Graphics, CDbl(dt.Rows(0).Item("Bil_Price")).ToString("#,##0.00"), col(10), Y2, StringAlignment.Far)
        Y2 = Y2 + 14

        FormatStringMini(e.Graphics, "การชำระ", col(1), Y2, StringAlignment.Near)

        Y2 = Y2 + 14
        ' Cash bills show the received and change amounts. Any other method shows a single
        ' transfer line equal to the bill total.
        If dt.Rows(0).Item("Bil_M_Pay").ToString = "เงินสด" Then
            FormatString_Normal(e.Graphics, "เงินสด", col(4), Y2, StringAlignment.Near)
            FormatString_Normal(e.Graphics, CDbl(dt.Rows(0).Item("Bil_Rcv_M")).ToString("#,##0.00"), col(10), Y2, StringAlignment.Far)
            Y2 = Y2 + 14
            FormatString_Normal(e.Graphics, "เงินทอน", col(4), Y2, StringAlignment.Near)
            FormatString_Normal(e.Graphics, CDbl(dt.Rows(0).Item("Bil_Thon_M")).ToString("#,##0.00"), col(10), Y2, StringAlignment.Far)
        Else
            FormatString_Normal(e.Graphics, "เงินโอน", col(4), Y2, StringAlignment.Near)
            FormatString_Normal(e.Graphics, CDbl(dt.Rows(0).Item("Bil_Price")).ToString("#,##0.00"), col(10), Y2, StringAlignment.Far)
        End If
        '======================================================
        Y2 = Y2 + 25
        FormatStringMini(e.Graphics, "*** ขอบคุณที่ใช้บริการ ***", col(6), Y2, StringAlignment.Center)
    End Sub

    ' ตัวหนา
    Public Sub FormatString_fnt_bold(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Using drawFont As Font = New Font("Angsana New", 10, FontStyle.Bold), drawFormat As StringFormat = New StringFormat()

            drawFormat.Alignment = align

            g.DrawString(printString, drawFont, Brushes.Black, xPos, yPos, drawFormat)
        End Using
    End Sub
    ''' <summary>
    ''' Same as the normal helper but at size 8, used for the payment heading and the closing
    ''' thank-you line.
    ''' </summary>
    Public Sub FormatStringMini(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Using drawFont As Font = New Font("Angsana New", 8), drawFormat As StringFormat = New StringFormat()

            drawFormat.Alignment = align
            g.DrawString(printString, drawFont, Brushes.Black, xPos, yPos, drawFormat)
        End Using
    End Sub

    ''' <summary>
    ''' The size-10 regular helper used for most slip text; alignment decides whether xPos is the
    ''' left edge, centre or right edge.
    ''' </summary>
    Public Sub FormatString_Normal(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)

        Using drawFont As Font = New Font("Angsana New", 10), drawFormat As StringFormat = New StringFormat()

            drawFormat.Alignment = align

            g.DrawString(printString, drawFont, Brushes.Black, xPos, yPos, drawFormat)
        End Using
    End Sub

End Class
