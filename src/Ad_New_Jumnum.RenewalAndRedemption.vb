' Handles renewing, redeeming, deleting, exiting and printing for a contract's installment rows in
' tb_Jumnum_Sub, always filtered by the bill in txt_Bil_ID and the shop in the main form's status
' bar. Renewal and redemption both check the contract and product fields, then fill the shared
' Ad_New_Jumnum_Level dialog from stored rows, run its Calulator_Price and show it modally.
' Deletion accepts only the latest installment and never the only one left, then reloads the list
' and calls Check_Listview_NO_items, which sets the three action buttons. Exit removes the bill
' header when no installment exists. Receipt printing picks a paper layout from a setting and a
' print routine from the selected row's status.
Partial Public Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Btn_Ad_Level_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Level.Click
        ' When this check returns False the handler stops before any field is validated.
        If Not CanContinueWithSinglePawnedLevel() Then Exit Sub
        ' Fields are checked in this order. Only the first empty one gets a warning and focus, and
        ' the dialog is not opened.
        If Text_bill_number.Text = "" Then
            Text_bill_number.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขสัญญา !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_Cus_ID.Text = "" Then
            Text_bill_number.Focus()
            M_cd.msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_id.Text = "" Then
            Txt_Prd_id.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขสินค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_IMEI_Serieal.Text = "" Then
            Txt_Prd_IMEI_Serieal.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขประจำตัว (Serieal id) สินค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Name_Model.Text = "" Then
            Txt_Prd_Name_Model.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            M_cd.msg_confirm("กรุณาระบุ สี !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุ ขนาด !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            M_cd.msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            M_cd.msg_confirm("กรุณาระบุ ผู้รับจำนำ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The level dialog is one shared instance used by both renewal and redemption, so every
        ' caption, lock and value it needs is set again here before each showing.
        With Ad_New_Jumnum_Level
            .Btn_Confirm.Text = "ต่อดอก"
            .GroupControl3_Head.Text = "2. ต่อดอกเบี้ย"
            .DateTimePicker3_Service.Value = Today
            .Txt_Status.Text = "ขายฝาก"
            .Lbl_Count_Level.Text = "ต่อไปงวดที่ :"
            .GroupBox3_Price.Text = "3. คิดคำนวนอัตตราค่าบริการ(ของงวดก่อนหน้านี้)"
            .Txt_Status.Enabled = False
            .Txt_Prd_Price.Enabled = False

            '---Searching count level(loop Add)
            M_cd.Sql = "select count (*) as Qty_Count from tb_Jumnum_Sub where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim dt_count As DataTable = M_cd.cmd_excuteTeDataTable
            Dim num As Integer = dt_count.Rows(0)("Qty_Count")
            ' The next level is one past the number of stored rows, so a bill with 3 rows opens
            ' the dialog at level 4. count(*) always returns one row, so Rows(0) exists even for a
            ' bill with no rows.
            .txt_Count_Level_ID.Text = num + 1

            '----Searching Dateline Start and Count over day------

            M_cd.Sql = "select TOP(1) * ,DATEDIFF(DAY, Date_END , getdate()) AS Over_Qty_Day from tb_Jumnum_Sub where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order By Date_END DESC"
            ' The latest row by Date_END has an Over_Qty_Day equal to the days from its Date_END
            ' to today. If the bill has no rows, the next line throws.
            Dim dt_END As DataTable = M_cd.cmd_excuteTeDataTable
            ' The new period starts where the previous one ended. The date text is converted
            ' implicitly to the picker's DateTime value.
            .DateTimePicker1_Start.Value = dt_END.Rows(0)("Date_END").ToString()
            ' Zero or negative means the bill is not yet overdue and is shown as "0". A Date_END 5
            ' days ahead gives -5 and shows "0"; one 3 days past gives "3".
            If (dt_END.Rows(0)("Over_Qty_Day") <= 0) Then
                .Txt_Over_Day.Text = "0"
            Else
                .Txt_Over_Day.Text = dt_END.Rows(0)("Over_Qty_Day").ToString()
            End If

            '----Searching Price--
            M_cd.Sql = "select * from tb_Jumnum_Sub Where Bil_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID ='" & dt_END.Rows(0)("Level_ID") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            ' The rates, day count and alert setting of that latest level are carried into the new
            ' period.
            Dim dt_Price As DataTable = M_cd.cmd_excuteTeDataTable()
            .Txt_Prd_Price.Text = CDbl(dt_Price.Rows(0)("Prd_Price")).ToString("#,##0.00")
            .Txt_Qty_Day.Text = dt_Price.Rows(0)("Qty_Day").ToString()
            ' The end date is the start plus the previous period's Qty_Day. For example, a start
            ' of 1 March with Qty_Day 30 ends on 31 March.
            .DateTimePicker2_END.Value = .DateTimePicker1_Start.Value.AddDays(dt_Price.Rows(0)("Qty_Day"))
            .Txt_Persen_Price.Text = CDbl(dt_Price.Rows(0)("Persen_Price")).ToString("#,##0.00")
            .Txt_Prd_PriceNext.Text = CDbl(dt_Price.Rows(0)("Prd_Price_Next")).ToString("#,##0.00")
            .Txt_Bath_Day.Text = CDbl(dt_Price.Rows(0)("Bath_Day")).ToString("#,##0.00")
            .Txt_Prd_Alert.Text = dt_Price.Rows(0)("Alert_Day").ToString()
            '------------------------

            .Calulator_Price()
            ' Calulator_Price has already worked on the copied values. The dates are locked
            ' afterwards so the user cannot change the period it was computed for.
            .DateTimePicker1_Start.Enabled = False
            .DateTimePicker2_END.Enabled = False
            .Btn_Confirm.ForeColor = Color.Blue

            ' A Chk_4 of "0" locks the service date (left at Today) and the receiver field. Any
            ' other value unlocks both.
            If Chk_4 = "0" Then
                .DateTimePicker3_Service.Enabled = False
                .Txt_EM_Reciev_Money.Enabled = False
            Else
                .DateTimePicker3_Service.Enabled = True
                .Txt_EM_Reciev_Money.Enabled = True
            End If

            .ShowDialog()
        End With

    End Sub
    ''' <summary>
    ''' Deletes one installment only if it is not the bill's last remaining row and it is the
    ''' highest level. The user must confirm before anything is removed.
    ''' </summary>
    Private Sub Btn_Delete_List_Level_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List_Level.Click

        If ListView1.SelectedItems.Count > 0 Then

            ' The level and the two date columns come from the focused row. They are used for the
            ' checks and for the confirmation text.
            Dim I As Integer = ListView1.FocusedItem.Index
            Dim Level_ID As String = ListView1.Items(I).SubItems(1).Text
            Dim Date_Start As String = ListView1.Items(I).SubItems(2).Text
            Dim DateLine As String = ListView1.Items(I).SubItems(3).Text
            M_cd.Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            ' With one row or none, deletion is refused, because removing it would leave the bill
            ' header with no installment.
            If M_cd.cmd_excuteScalar <= 1 Then
                M_cd.msg_confirm("ไม่สามารถลบรายการงวดสุดท้ายได้ !" & vbCrLf &
                         "หากลบรายการนี้จะทำให้เลขที่สัญญาค้างอยู่โดยไม่มีรายการงวด", "แจ้งเตือน")
                Exit Sub
            End If

            ' Sorting by the numeric Level_ID keeps "10" above "2", which plain text order would
            ' reverse. Non-numeric levels convert to NULL and sort last. Ties fall to the newest
            ' DateTime_at.
            Dim sql_get_last = "SELECT TOP(1) Level_ID FROM tb_Jumnum_Sub WHERE Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' ORDER BY TRY_CONVERT(int, Level_ID) DESC, DateTime_at DESC"
            M_cd.Sql = sql_get_last

            Dim dt_last = M_cd.cmd_excuteTeDataTable()
            ' An empty result is reported and nothing is deleted.
            If dt_last.Rows.Count = 0 Then
                M_cd.msg_confirm("ไม่พบข้อมูลงวดชำระ กรุณาตรวจสอบข้อมูลอีกครั้ง", "แจ้งเตือน")
                Exit Sub
            End If

            Dim last_level As String = dt_last.Rows(0)("Level_ID").ToString()
            ' The comparison ignores surrounding spaces and letter case, so " 5" matches "5". Any
            ' level other than the latest is refused, and the message names the latest level.
            If Not String.Equals(Level_ID.Trim(), last_level.Trim(), StringComparison.OrdinalIgnoreCase) Then
                M_cd.msg_confirm("ไม่สามารถลบงวดที่ " & Level_ID & " ได้ !" & vbCrLf &
                                 "กรุณาลบเฉพาะงวดล่าสุด (งวดที่ " & last_level & ") เท่านั้น", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการลบรายการ ครั้งที่ " & Level_ID & "  ของวันที่เริ่ม " & Date_Start & "  วันครบกำหนด " & DateLine & " " & vbCrLf &
                            " คุณต้องการดำเนินการใช่หรือไม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ' The row's existence is checked again just before the delete. If the count is zero
            ' the handler ends with no message.
            M_cd.Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID='" & Level_ID & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            If M_cd.cmd_excuteScalar > 0 Then

                M_cd.Sql = "delete from tb_Jumnum_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID='" & Level_ID.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                ' Zero affected rows is shown as a failure, and the list is not reloaded.
                If M_cd.cmd_excuteNonquery() = 0 Then
                    M_cd.msg_confirm("กระบวนการ ลบข้อมูล ผิดพลาด !", "แจ้งเตือน")
                Else
                    ' The bill list form is refreshed only when it is open. Reset_Listview must
                    ' run before Check_Listview_NO_items, because the button states depend on the
                    ' reloaded item count.
                    If Jumnum_List_Bil.Visible = True Then Jumnum_List_Bil.Searcth_Listview(True)
                    M_cd.msg_ok(" ลบข้อมูล สำเร็จ", "สำเร็จ")
                    Call Reset_Listview()
                    Call Check_Listview_NO_items()
                End If

            End If

        End If

    End Sub
    ''' <summary>
    ''' Sets the new, renew and redeem buttons from the list contents and the stored statuses. Other
    ''' handlers call it after the list changes.
    ''' </summary>
    Friend Sub Check_Listview_NO_items()

        ' With no rows, only a first installment can be added. Renewal and redemption stay
        ' disabled.
        If ListView1.Items.Count <= 0 Then
            Btn_New_Level.Enabled = True
            Btn_Ad_Level.Enabled = False
            Btn_Out_Off_Bill_Exit.Enabled = False
            Exit Sub
        End If

        ' Any row with the redemption status closes the bill, so all three buttons are disabled.
        ' Otherwise new-level is off and renewal and redemption are on.
        M_cd.Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Status='ไถ่ถอน' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            Btn_New_Level.Enabled = False
            Btn_Ad_Level.Enabled = False
            Btn_Out_Off_Bill_Exit.Enabled = False
        Else
            Btn_New_Level.Enabled = False
            Btn_Ad_Level.Enabled = True
            Btn_Out_Off_Bill_Exit.Enabled = True
        End If

    End Sub
    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        ' A bill with no installments is treated as incomplete. After confirmation its header row
        ' is deleted before the form closes.
        If ListView1.Items.Count = 0 Then

            If M_cd.confirm("ยังไม่มีรายการประจำงวด ซึ่งไม่สมบรูณ์ " & vbCrLf &
                            "ระบบจะทำการลบหรือล้างข้อมูลบิลเลขที่ " & txt_Bil_ID.Text & vbCrLf &
                            "คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            ' Any failure of the delete is swallowed, and the form closes either way.
            Try
                M_cd.Sql = "delete from tb_Jumnum Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                If M_cd.cmd_excuteNonquery = 0 Then

                End If
            Catch ex As Exception
            End Try
            Me.Close()
            Exit Sub

        End If

        ' When installments exist, leaving only needs confirmation; nothing is deleted.
        If M_cd.confirm("คุณต้องการ ออกจากหน้านี้ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Me.Close()

    End Sub
    Private Sub Btn_Out_Off_Bill_Exit_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Out_Off_Bill_Exit.ArrowButtonClick

        ' The menu opens just below the button, with a y offset equal to the button's height.
        ContextMenuStrip1_Btn_Out_OFF.Show(Btn_Out_Off_Bill_Exit, 0, Btn_Out_Off_Bill_Exit.Height)

    End Sub
    Private Sub Btn_Out_Off_Bill_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Out_Off_Bill_Exit.Click
        If Not CanContinueWithSinglePawnedLevel() Then Exit Sub

        ' Redemption is blocked if any row has the sale-with-redemption status in column 15 and a
        ' price in column 6 of -1 or less. For example, -250 blocks but -0.5 does not. Non-numeric
        ' price text throws on the implicit conversion.
        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim Prd_Option As String = ListView1.Items(i).SubItems(15).Text
            If Prd_Option = "ขายฝาก" Then
                Dim Prd_Price As Double = ListView1.Items(i).SubItems(6).Text
                If Prd_Price <= -1 Then
                    M_cd.msg_confirm("ยังไม่สามารถ ไถ่ถอนได้ " & vbCrLf &
                                    "กรุณา ต่อดอกเบี้ยหรือชำระค่างวดที่ผ่านมาก่อน !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
        Next

        If Text_bill_number.Text = "" Then
            Text_bill_number.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขสัญญา !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_Cus_ID.Text = "" Then
            Text_bill_number.Focus()
            M_cd.msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_id.Text = "" Then
            Txt_Prd_id.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขสินค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_IMEI_Serieal.Text = "" Then
            Txt_Prd_IMEI_Serieal.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขประจำตัว (Serieal id) สินค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Name_Model.Text = "" Then
            Txt_Prd_Name_Model.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            M_cd.msg_confirm("กรุณาระบุ สี !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุ ขนาด !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            M_cd.msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            M_cd.msg_confirm("กรุณาระบุ ผู้รับจำนำ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The shared level dialog is configured for redemption. Unlike renewal, the overdue day
        ' and overdue amount fields are locked as well.
        With Ad_New_Jumnum_Level
            .GroupControl3_Head.Text = "3. ไถ่ถอน"
            .DateTimePicker3_Service.Value = Today
            .Txt_Status.Text = "ไถ่ถอน"
            .Lbl_Count_Level.Text = "ไถ่ถอนงวดที่ :"
            .GroupBox3_Price.Text = "3. คิดคำนวนอัตตราค่าบริการ(เมื่อไถ่ถอน)"
            .Txt_Status.Enabled = False
            .Txt_Prd_Price.Enabled = False
            .Txt_Over_Day.Enabled = False
            .Txt_Over_Day_Bath.Enabled = False

            '-----------
            M_cd.Sql = "select count (*) as Qty_Count from tb_Jumnum_Sub where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim dt_count As DataTable = M_cd.cmd_excuteTeDataTable
            Dim num As Integer = dt_count.Rows(0)("Qty_Count")
            ' The redemption level is the row count itself, not count + 1, so a bill with 3 rows
            ' looks up level 3.
            .txt_Count_Level_ID.Text = num

            ' GO_Day counts the days from that level's Date_Start to today. If no row has that
            ' level, the next line throws.
            M_cd.Sql = "select * ,DATEDIFF(DAY, Date_Start , getdate()) AS GO_Day from tb_Jumnum_Sub Where Bil_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID ='" & num & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ' The count placed in the field above is replaced by the stored Level_ID of the row
            ' that was found.
            .txt_Count_Level_ID.Text = dt.Rows(0)("Level_ID").ToString()
            .Txt_Prd_Price.Text = CDbl(dt.Rows(0)("Prd_Price")).ToString("#,##0.00")
            .DateTimePicker1_Start.Value = dt.Rows(0)("Date_Start").ToString()
            .DateTimePicker2_END.Value = dt.Rows(0)("Date_END").ToString()
            .Txt_Qty_Day.Text = dt.Rows(0)("Qty_Day").ToString()
            .Txt_Persen_Price.Text = CDbl(dt.Rows(0)("Persen_Price")).ToString("#,##0.00")
            .Txt_Prd_PriceNext.Text = CDbl(dt.Rows(0)("Prd_Price_Next")).ToString("#,##0.00")
            .Txt_Bath_Day.Text = CDbl(dt.Rows(0)("Bath_Day")).ToString("#,##0.00")
            .Txt_Prd_Alert.Text = dt.Rows(0)("Alert_Day").ToString()

            '----Searching Dateline Start and Count over day------
            M_cd.Sql = "select TOP(1) * ,DATEDIFF(DAY, Date_END , getdate()) AS Over_Qty_Day from tb_Jumnum_Sub where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order By Date_END DESC"
            ' Overdue days are measured from the latest Date_END and shown as "0" when not
            ' positive, the same way as in renewal.
            Dim dt_END As DataTable = M_cd.cmd_excuteTeDataTable
            If (dt_END.Rows(0)("Over_Qty_Day") <= 0) Then
                .Txt_Over_Day.Text = "0"
            Else
                .Txt_Over_Day.Text = dt_END.Rows(0)("Over_Qty_Day").ToString()
            End If
            '---------------------------

            .DateTimePicker1_Start.Enabled = False
            .DateTimePicker2_END.Enabled = False
            .Btn_Confirm.Text = "ไถ่ถอน"
            .Btn_Confirm.ForeColor = Color.Blue

            ' Here the price is calculated after every field, the dates and the button text are
            ' set.
            .Calulator_Price()

            ' The same Chk_4 rule as in renewal locks or unlocks the service date and the
            ' receiver.
            If Chk_4 = "0" Then
                .DateTimePicker3_Service.Enabled = False
                .Txt_EM_Reciev_Money.Enabled = False
            Else
                .DateTimePicker3_Service.Enabled = True
                .Txt_EM_Reciev_Money.Enabled = True
            End If

            .ShowDialog()
        End With

    End Sub
    Private Sub Btn_Out_OFF_Print_Click(sender As Object, e As EventArgs) Handles Btn_Out_OFF_Print.Click
        M_bil.Fuc_Preview_Agreement_Full(txt_Bil_ID.Text)
    End Sub
    ''' <summary>
    ''' An empty setting prints A5, "1" prints A4 and "2" prints an 80 label. Any other value prints
    ''' nothing.
    ''' </summary>
    Private Sub Btn_Print_Reciepet_Click(sender As Object, e As EventArgs) Handles Btn_Print_Reciepet.Click
        If My.Settings.Print_Titon = "" Then
            Call Print_Preview_A5()
        ElseIf My.Settings.Print_Titon = "1" Then
            Call Print_Preview_A4()
        ElseIf My.Settings.Print_Titon = "2" Then
            Call Print_Preview_Lable80()
        End If

    End Sub
    ''' <summary>
    ''' The focused row's level text is converted to Integer, so non-numeric text throws. The stored
    ''' status chooses between the renewal receipt and the redemption receipt.
    ''' </summary>
    Private Sub Print_Preview_A4()

        If ListView1.SelectedItems.Count > 0 Then
            Dim I = ListView1.FocusedItem.Index
            Dim Bil_ID As String = txt_Bil_ID.Text
            Dim Level_ID As Integer = ListView1.Items(I).SubItems(1).Text
            M_cd.Sql = "select * from tb_Jumnum_Sub Where Bil_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID ='" & Level_ID & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            ' If the level is not found, Rows(0) throws. An unknown status only shows a warning.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            If dt.Rows(0)("Status").ToString() = "ต่อดอก" Then
                M_bil.Print_Mini_A4(Bil_ID, Level_ID) '---Call + Mapping----
            ElseIf dt.Rows(0)("Status").ToString() = "ไถ่ถอน" Then
                M_bil.Print_Titon_A4(Bil_ID, Level_ID) '---Call + Mapping----
            Else
                M_cd.msg_confirm("สถานะการพิมพ์ไม่ถูกต้อง !", "แจ้งเตือน")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Follows the same steps as the A4 version but calls the A5 print routines.
    ''' </summary>
    Private Sub Print_Preview_A5()

        If ListView1.SelectedItems.Count > 0 Then
            Dim I = ListView1.FocusedItem.Index
            Dim Bil_ID As String = txt_Bil_ID.Text
            Dim Level_ID As Integer = ListView1.Items(I).SubItems(1).Text
            M_cd.Sql = "select * from tb_Jumnum_Sub Where Bil_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Level_ID ='" & Level_ID & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            If dt.Rows(0)("Status").ToString() = "ต่อดอก" Then
                M_bil.Print_Mini_A5(Bil_ID, Level_ID) '---Call + Mapping----
            ElseIf dt.Rows(0)("Status").ToString() = "ไถ่ถอน" Then
                M_bil.Print_Titon_A5(Bil_ID, Level_ID)
            Else
                M_cd.msg_confirm("สถานะการพิมพ์ไม่ถูกต้อง !", "แจ้งเตือน")
            End If
        End If

    End Sub

End Class
