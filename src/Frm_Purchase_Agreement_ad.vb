''' <summary>
''' Collects the data for a property purchase agreement, saves it to TB_Purchase_agreement with a
''' monthly instalment schedule, then prints it and can open the receipt form. The save button's
''' caption picks the mode: the insert caption adds a new contract, and the edit caption updates an
''' existing one. In edit mode, btn_Save_Click first loads the stored deposit and any linked receipt
''' ID into class fields. Update_Table later reads those fields to decide whether to open the
''' receipt for editing. Calculat keeps the remaining balance and the instalment amount in step
''' whenever price, deposit or the payment count changes.
''' </summary>
Public Class frm_Purchase_Agreement_ad
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix go both to GenerateNewBillNumber and to UpdateBillRunning, so
    ''' the number generated and the running number recorded after a save use the same document type
    ''' and prefix.
    ''' </summary>
    Dim tbleName As String = "TB_Purchase_agreement"
    Dim docType As String = "เอกสารสัญญาซื้อขาย"
    Dim prefix As String = "SA"
    ''' <summary>
    ''' Receipt ID linked to this contract. btn_Save_Click fills it in edit mode, and
    ''' Open_Bil_invoice_Edit reads it. It is empty when the contract has no receipt yet.
    ''' </summary>
    Dim Bil_Tax_ID As String
    ''' <summary>
    ''' Deposit as stored in the database before the edit. It is set in btn_Save_Click and compared
    ''' with the current deposit box again in Update_Table, so it must be filled before Update_Table
    ''' runs.
    ''' </summary>
    Dim Deposit_Price_1 As String


    Private Sub frm_Purchase_Agreement_ad_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Resources.Home_icon
        ' Both ID boxes are read-only, so users cannot type these IDs; code such as
        ' genarate_ID_Auto fills them.
        Txt_Bil_ID.ReadOnly = True
        Txt_Re_ID.ReadOnly = True
        ' Fills the combo with every department value already used on saved contracts, sorted and
        ' without duplicates. Users can pick a value they used before or type a new one.
        Sql = "select Distinct Pu_Department_Lands from TB_Purchase_agreement Order by Pu_Department_Lands ASC"
        cmd_excuteComboBoxAndListBox(Combo_Txt_Department_Lands)  'ดึกข้อมูลลง combobox

        ' Permission chk_16 decides whether a receipt can be issued after a new contract is saved.
        ' Without it, the box is unchecked and disabled, so Insert_into never opens the receipt
        ' form.
        If M_permiss.HasPermission("chk_16") Then  '////////////////////////////////////////////// Permission Group 16
            CheckEdit_Create_invoice.Text = " ออกใบเสร็จรับเงิน"
            CheckEdit_Create_invoice.Checked = True
            CheckEdit_Create_invoice.Enabled = True
        Else
            CheckEdit_Create_invoice.Text = " ออกใบเสร็จรับเงิน(จำกัดสิทธ์)"
            CheckEdit_Create_invoice.Checked = False
            CheckEdit_Create_invoice.Enabled = False
        End If

    End Sub
    Private Sub frm_Purchase_Agreement_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Resets the entry boxes on every close. The save paths also call Clear_TextBox just
        ' before Me.Close.
        Clear_TextBox()
    End Sub
    '//////////////////////////////////////////////////////////menu1
    Private Sub Btn_AG1_Click(sender As Object, e As EventArgs) Handles Btn_AG1.Click
        ' Each menu button shows one page of NavigationFrame1. The save checks switch back to
        ' NavigationPage1 themselves before they focus a box on that page.
        NavigationFrame1.SelectedPage = NavigationPage1
    End Sub
    Private Sub Btn_AG2_Click(sender As Object, e As EventArgs) Handles Btn_AG2.Click
        NavigationFrame1.SelectedPage = NavigationPage2
    End Sub
    Private Sub Btn_AG3_Click(sender As Object, e As EventArgs) Handles Btn_AG3.Click
        NavigationFrame1.SelectedPage = NavigationPage3
    End Sub
    '/////////////////////////////ฟังชั่น
    Friend Sub genarate_ID_Auto()
        Try
            ' Builds the next contract number from docType and prefix. The number is only shown
            ' here; it is recorded as used by UpdateBillRunning after a successful insert.
            Dim billId As String = GenerateNewBillNumber(docType, prefix)
            ' แสดงผล หรือใช้งานเลขใบเสร็จต่อ
            Txt_Bil_ID.Text = billId
        Catch ex As Exception
            ' On an exception, the error text is shown and Txt_Bil_ID keeps its previous value, so
            ' the empty-ID check in btn_Save_Click still blocks saving.
            msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub Clear_TextBox()
        ' Puts the form back to its defaults: quantity 1, money boxes 0.00 and 10 payments.
        ' Txt_Bil_ID and the property and project name boxes are left as they are.
        Txt_Re_ID.Text = ""
        Txt_Cus_ID.Text = ""
        Txt_Cus_Name.Text = ""
        Txt_Cus_add.Text = ""
        Txt_Home_Location.Text = ""
        Txt_Home_Loca_size.Text = ""
        Txt_Qty.Text = "1"
        Txt_H_Price.Text = "0.00"
        Txt_Reservation_Price.Text = "0.00"
        Txt_H_Deposit.Text = "0.00"
        Txt_H_Remaining_balance.Text = "0.00"
        Txt_Number_Of_Payment.Text = "10"
        Txt_instalment_Price.Text = "0.00"
        Combo_Txt_Department_Lands.Text = ""
        Txt_Pay_Damager.Text = "0.00"
        txt_Remark.Text = ""
    End Sub
    Private Sub Txt_H_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_H_Price.KeyPress
        ' Pressing Enter (Chr(13)) walks the entry order: price, deposit, remaining balance,
        ' number of payments, then page 2. Setting e.Handled stops the TextBox from processing the
        ' key itself.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_H_Deposit.Focus()
            Txt_H_Deposit.SelectAll()
        End If
    End Sub
    Private Sub Txt_H_Deposit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_H_Deposit.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_H_Remaining_balance.Focus()
            Txt_H_Remaining_balance.SelectAll()
        End If
    End Sub
    Private Sub Txt_H_Remaining_balance_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_H_Remaining_balance.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Number_Of_Payment.Focus()
            Txt_Number_Of_Payment.SelectAll()
        End If
    End Sub
    Private Sub Txt_Number_Of_Payment_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Number_Of_Payment.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' Enter here only changes the page to NavigationPage2; focus is not moved to a control
            ' on it.
            NavigationFrame1.SelectedPage = NavigationPage2
        End If
    End Sub
    Private Sub Txt_Within_day_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' Enter moves on to the department combo and selects its text so typing replaces it.
            Combo_Txt_Department_Lands.Focus()
            Combo_Txt_Department_Lands.SelectAll()
        End If
    End Sub
    Private Sub Combo_Txt_Department_Lands_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Txt_Department_Lands.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Combo_Pay_Service.Focus()
            Combo_Pay_Service.SelectAll()
        End If
    End Sub

    Private Sub Combo_Pay_Service_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Pay_Service.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' The last field on page 2 jumps to NavigationPage3 and puts the cursor in the damages
            ' amount.
            NavigationFrame1.SelectedPage = NavigationPage3
            Txt_Pay_Damager.Focus()
            Txt_Pay_Damager.SelectAll()
            End If
    End Sub

    Private Sub Txt_Sevice_price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Pay_Damager.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' End of the Enter chain: focus lands on the save button, so a further Enter presses
            ' it.
            btn_Save.Focus()

        End If

    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////สูตร คำนวณ
    Private Sub Calculat()
        ' Runs only when price, deposit and payment count are all numeric. It rewrites price and
        ' deposit in #,##0.00 form. IsNumeric and the Double conversion accept that formatted
        ' text, so repeated calls keep working.
        If IsNumeric(Txt_H_Price.Text) And IsNumeric(Txt_H_Deposit.Text) And IsNumeric(Txt_Number_Of_Payment.Text) Then  'ถ้าราคาเป็นตัวเลข
            Dim H_Price As Double = 0.0
            Dim H_Deposit As Double = 0.0
            H_Price = Txt_H_Price.Text
            H_Deposit = Txt_H_Deposit.Text
            Txt_H_Price.Text = H_Price.ToString("#,##0.00")
            Txt_H_Deposit.Text = H_Deposit.ToString("#,##0.00")
            ' Remaining balance = price minus (deposit plus reservation). For example, 1,000,000 -
            ' (50,000 + 10,000) = 940,000.00.
            Dim Remaining_balance As Double = H_Price - (H_Deposit + Txt_Reservation_Price.Text)
            Txt_H_Remaining_balance.Text = Remaining_balance.ToString("#,##0.00")

            ' The damages amount is only reformatted; it takes no part in the balance or
            ' instalment figures.
            If IsNumeric(Txt_Pay_Damager.Text) Then
                Dim Pay_Damager As Double = Txt_Pay_Damager.Text
                Txt_Pay_Damager.Text = Pay_Damager.ToString("#,##0.00")
            End If

            ' Divides the balance evenly across the payments, for example 940,000 / 10 =
            ' 94,000.00. The rounded text shown here is the value later stored for each
            ' instalment.
            Dim instalment_Price As Double = Remaining_balance / Txt_Number_Of_Payment.Text
            Txt_instalment_Price.Text = instalment_Price.ToString("#,##0.00")

        End If
    End Sub
    Private Sub Txt_H_Price_Leave(sender As Object, e As EventArgs) Handles Txt_H_Price.Leave
        ' Leaving the price, deposit or damages box recalculates, so the totals follow every edit
        ' before save.
        Calculat() 'เรียกใช้คำนวณ
    End Sub
    Private Sub Txt_H_Deposit_Leave(sender As Object, e As EventArgs) Handles Txt_H_Deposit.Leave
        Calculat() 'เรียกใช้คำนวณ
    End Sub
    Private Sub Txt_Sevice_price_Leave(sender As Object, e As EventArgs) Handles Txt_Pay_Damager.Leave
        Calculat() 'เรียกใช้คำนวณ
    End Sub
    Private Sub Txt_Dok_Price_Leave(sender As Object, e As EventArgs)
        Calculat() 'เรียกใช้คำนวณ
    End Sub
    Private Sub Txt_Number_Of_Payment_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Number_Of_Payment.KeyUp
        ' Recalculates on every key release while the count is numeric, so the instalment amount
        ' updates as the count is typed.
        If IsNumeric(Txt_Number_Of_Payment.Text) Then Calculat() 'เรียกใช้คำนวณ
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Checks run in order, and the first failure shows a message, focuses the offending box
        ' and stops the save. Nothing is written until all checks pass.
        If Txt_Bil_ID.Text = "" Then
            msg_confirm("กรุณารันเลข ID !", "แจ้งเตือน")
            Txt_Bil_ID.Focus()
            Exit Sub
        End If
        If Txt_Re_ID.Text = "" Then
            msg_confirm("กรุณา ระบุรหัสใบจอง !", "แจ้งเตือน")
            Txt_Re_ID.Focus()
            Exit Sub
        End If
        If Txt_Home_Name.Text = "" Then
            msg_confirm("กรุณา ระบุชื่อทรัพย์สิน !", "แจ้งเตือน")
            Txt_Home_Name.Focus()
            Exit Sub
        End If
        If Txt_Project_Name.Text = "" Then
            msg_confirm("กรุณา ระบุชื่อโครงการ !", "แจ้งเตือน")
            Txt_Project_Name.Focus()
            Exit Sub
        End If
        If Txt_Home_Detail.Text = "" Then
            msg_confirm("กรุณา ระบุประเภททรัพย์สิน !", "แจ้งเตือน")
            Txt_Home_Detail.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Txt_Qty.Text) Then
            msg_confirm("กรุณา ระบุสิ่งปลูกสร้าง ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Qty.Focus()
            Exit Sub
        End If

        ' The money and count boxes sit on NavigationPage1, so that page is shown first to make
        ' the focused box visible.
        If Not IsNumeric(Txt_H_Price.Text) Then
            NavigationFrame1.SelectedPage = NavigationPage1
            msg_confirm("กรุณา ระบุราคาขาย ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_H_Price.Focus()
            Exit Sub
        End If

        If Not IsNumeric(Txt_H_Deposit.Text) Then
            NavigationFrame1.SelectedPage = NavigationPage1
            msg_confirm("กรุณา ระบุเงินมัดจำให้ถูกต้อง !", "แจ้งเตือน")
            Txt_H_Deposit.Focus()
            Exit Sub
        End If
        ' The deposit must be greater than zero. A zero or negative amount is rejected even when
        ' it is numeric.
        If Txt_H_Deposit.Text <= 0 Then
            NavigationFrame1.SelectedPage = NavigationPage1
            msg_confirm("กรุณา ระบุเงินมัดจำ !", "แจ้งเตือน")
            Txt_H_Deposit.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Txt_Number_Of_Payment.Text) Then
            NavigationFrame1.SelectedPage = NavigationPage1
            msg_confirm("กรุณา ระบุจำนวนงวดให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Number_Of_Payment.Focus()
            Exit Sub
        End If

        ' The button caption chooses the mode: the insert caption runs the duplicate check and
        ' Insert_into, and the edit caption runs the deposit comparison and Update_Table.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Single quotes are doubled so the ID can be placed inside the quoted SQL literal. A
            ' count above zero means the contract number is already taken.
            Sql = "select count (*) from TB_Purchase_agreement where Pu_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then  'ถ้ามีข้อมูล ซ้ำกัน
                msg_confirm("เลขสัญญา คุณไม่สามารถ ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If
            ' Answering No leaves the form open with the data intact.
            If confirm("คุณต้องการบันทึกข้อมูลการทำสัญญา  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call Insert_into()

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then

            ' The filter on T1 reads the contract's row with or without a receipt (Bil_Tax_ID is
            ' then empty).
            Sql = String.Format("SELECT T1.Pu_H_Deposit, T2.Bil_Tax_ID FROM TB_Purchase_agreement T1 Left join tbl_receipt T2 ON T1.Pu_ID=T2.Bil_Tax_SaleID Where T1.Pu_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            ' The left join returns the contract's row whether or not a receipt exists. The code
            ' reads Rows(0), so the contract row must be present; if several receipts match, only
            ' the first is used.
            Dim P As DataTable = cmd_excuteTeDataTable()  'แจ้งเตือน ไม่ให้เปลี่ยนหรือแก้ไขค่ามัดจำ
            ' Both values are kept in fields for Update_Table and Open_Bil_invoice_Edit.
            Bil_Tax_ID = P.Rows(0)("Bil_Tax_ID").ToString
            Deposit_Price_1 = P.Rows(0)("Pu_H_Deposit").ToString   'เอาค่ามัดจำเดิมจากฐานข้อมูลฐานข้อมูลมาเก็บไว้เช็ค
            ' The comparison is numeric: a stored 50000 and the text "50,000.00" count as equal
            ' and lead to the plain confirm. A different value warns that the receipt form will
            ' open for editing.
            If CDbl(Deposit_Price_1) <> Txt_H_Deposit.Text Then
                If msg_confirm_YesNo("กรณีเปลี่ยน ค่ามัดจำสัญญา ระบบจะเปิดหน้าต่างให้แก้ไขใบเสร็จรับเงิน " & vbCrLf & vbCrLf & " คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "แจ้งเตือน") = MsgBoxResult.No Then
                    Exit Sub
                End If
            Else
                If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            End If
            Call Update_Table()
        End If
    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        ' The command is built on Cn when My.Settings.Swicht_ConnectionString_Control is empty and
        ' on Cn2 otherwise. The same choice is repeated for every command in this form.
        connect()
        Sql = "insert into TB_Purchase_agreement (Shop_ID,Pu_ID,Pu_ID2,Pu_Date,Re_ID,Cus_ID,PJ_Name,Home_ID,Home_Location,Home_name,Home_Detail,Home_Loca_size,Home_Qty,Pu_H_Price,Pu_H_Deposit,Pu_H_Remaining_balance,Pu_Num_of_payment,Pu_instalment_Price,Pu_Within_date,Pu_Department_date,Pu_Department_Lands,Pu_Pay_Service,Pu_Pay_Damager,Pu_Remark) values(@Shop_ID,@Pu_ID,@Pu_ID2,@Pu_Date,@Re_ID,@Cus_ID,@PJ_Name, @Home_ID,@Home_Location,@Home_name,@Home_Detail,@Home_Loca_size,@Home_Qty,@Pu_H_Price,@Pu_H_Deposit,@Pu_H_Remaining_balance,@Pu_Num_of_payment,@Pu_instalment_Price,@Pu_Within_date,@Pu_Department_date,@Pu_Department_Lands,@Pu_Pay_Service,@Pu_Pay_Damager,@Pu_Remark)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' The shop ID is taken from the main form's label. Update_Table also uses it in its WHERE
        ' clause.
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("Pu_ID", Txt_Bil_ID.Text)
        ' Pu_ID2 receives the same value as Pu_ID.
        cmd.Parameters.AddWithValue("Pu_ID2", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Pu_Date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("Re_ID", Txt_Re_ID.Text)
        cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("PJ_Name", Txt_Project_Name.Text)
        cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        cmd.Parameters.AddWithValue("Home_Location", Txt_Home_Location.Text)
        cmd.Parameters.AddWithValue("Home_name", Txt_Home_Name.Text)
        cmd.Parameters.AddWithValue("Home_Detail", Txt_Home_Detail.Text)
        cmd.Parameters.AddWithValue("Home_Loca_size", Txt_Home_Loca_size.Text)
        ' CDbl parses the #,##0.00 text written by Calculat back into numbers for the numeric
        ' columns.
        cmd.Parameters.AddWithValue("Home_Qty", CDbl(Txt_Qty.Text))
        cmd.Parameters.AddWithValue("Pu_H_Price", CDbl(Txt_H_Price.Text))
        cmd.Parameters.AddWithValue("Pu_H_Deposit", CDbl(Txt_H_Deposit.Text))
        cmd.Parameters.AddWithValue("Pu_H_Remaining_balance", CDbl(Txt_H_Remaining_balance.Text))
        cmd.Parameters.AddWithValue("Pu_Num_of_payment", CDbl(Txt_Number_Of_Payment.Text))
        cmd.Parameters.AddWithValue("Pu_instalment_Price", CDbl(Txt_instalment_Price.Text))
        cmd.Parameters.AddWithValue("Pu_Within_date", GetdateStart(DateTime_Within_date.Value)).ToString()
        cmd.Parameters.AddWithValue("Pu_Department_Lands", Combo_Txt_Department_Lands.Text)
        cmd.Parameters.AddWithValue("Pu_Department_date", GetdateStart(DateTime_Department_date.Value)).ToString()
        cmd.Parameters.AddWithValue("Pu_Pay_Service", Combo_Pay_Service.Text)
        cmd.Parameters.AddWithValue("Pu_Pay_Damager", CDbl(Txt_Pay_Damager.Text))
        cmd.Parameters.AddWithValue("Pu_Remark", txt_Remark.Text)

        ' When no row is inserted, the method stops before the schedule, the running number and
        ' printing, and the form stays open.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The schedule is written only after the contract row exists, because it is keyed by the
        ' same Pu_ID.
        inser_Number_Of_Pat_ment()  'บันทึกงวดผ่อนชำระ
        ' Open list and sale forms reload their data so they show the new contract.
        If frm_Project_Main_Sale.Visible Then frm_Project_Main_Sale.Home_Name() 'ดึงต่อจอง+ลูกค้า
        If frm_Purchase_Agreement_List.Visible Then frm_Purchase_Agreement_List.Get_Data_To_GridView1() 'เรียกใช้คำสั่งใน Form 3
        msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        'อัปเดตเลขรันเอกสารใน Database ให้เป็นเลขล่าสุด
        UpdateBillRunning(tbleName, docType, prefix, Txt_Bil_ID.Text)

        ' Printing comes after the running number is recorded and before the optional receipt, all
        ' using Txt_Bil_ID. That is why Clear_TextBox runs only at the end.
        Print_Preview()

        ' The checkbox can be checked only when Load found permission chk_16.
        If CheckEdit_Create_invoice.Checked = True Then
            Call Open_Create_invoice()   'ถ้า checkbox เลือก ออกใบเสร็จรับจิน
        End If

        ' ShowDialog in Open_Create_invoice blocks, so clearing and closing wait until the receipt
        ' form is shut.
        Clear_TextBox()
        Me.Close()
    End Sub
    Private Sub inser_Number_Of_Pat_ment()
        ' The values come from the formatted boxes; Number_Of_Payment must convert to an Integer.
        Dim Remaining_balance As Double = Txt_H_Remaining_balance.Text
        Dim Number_Of_Payment As Integer = Txt_Number_Of_Payment.Text
        Dim instalment_Price As Double = Txt_instalment_Price.Text

        ' Any existing schedule for this contract is deleted first. Insert and update therefore
        ' both rebuild it from scratch, and an edited payment count never leaves stale rows.
        Sql = "select count (*) from TB_Purchase_numofpay where Pu_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Sql = "delete FROM TB_Purchase_numofpay where Pu_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
            cmd_excuteNonquery()
        End If

        connect()
        ' One row per payment, numbered from 1. With a count of 3, rows 1 to 3 fall one, two and
        ' three months after the contract date. A count of 0 inserts nothing.
        For i = 0 To Number_Of_Payment - 1

            Sql = "insert into TB_Purchase_numofpay (Pu_ID,Num_of_Pay,Num_date_Pay,Num_instalment_Price) values(@Pu_ID,@Num_of_Pay,@Num_date_Pay,@Num_instalment_Price)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Pu_ID", Txt_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Num_of_Pay", i + 1)
            ' AddMonths clamps to the last day of shorter months, so a contract on the 31st has
            ' some instalments dated the 30th or the 28th/29th.
            cmd.Parameters.AddWithValue("Num_date_Pay", GetdateStart(DateTimePicker1.Value.AddMonths(i + 1))).ToString()
            ' Every instalment stores the same rounded amount. For example, 940,000 over 3 stores
            ' 313,333.33 three times.
            cmd.Parameters.AddWithValue("Num_instalment_Price", instalment_Price)
            cmd.ExecuteNonQuery()

        Next
    End Sub
    ''' <summary>
    ''' Mirrors Insert_into but updates the row matched by both shop and contract ID. After success
    ''' it rebuilds the schedule, prints, and opens the receipt editor when the deposit changed.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        ' Shop_ID and Pu_ID appear only in the WHERE clause, so an edit cannot move a contract to
        ' another ID or shop.
        Sql = "Update TB_Purchase_agreement Set Pu_ID2=@Pu_ID2,Pu_Date=@Pu_Date,Re_ID=@Re_ID,Cus_ID=@Cus_ID,PJ_Name=@PJ_Name, Home_ID=@Home_ID,Home_Location=@Home_Location,Home_name=@Home_name,Home_Detail=@Home_Detail,Home_Loca_size=@Home_Loca_size,Home_Qty=@Home_Qty,Pu_H_Price=@Pu_H_Price,Pu_H_Deposit=@Pu_H_Deposit,Pu_H_Remaining_balance=@Pu_H_Remaining_balance,Pu_Num_of_payment=@Pu_Num_of_payment,Pu_instalment_Price=@Pu_instalment_Price,Pu_Within_date=@Pu_Within_date,Pu_Department_date=@Pu_Department_date,Pu_Department_Lands=@Pu_Department_Lands,Pu_Pay_Service=@Pu_Pay_Service,Pu_Pay_Damager=@Pu_Pay_Damager,Pu_Remark=@Pu_Remark Where Shop_ID=@Shop_ID AND Pu_ID=@Pu_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("Pu_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Pu_ID2", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Pu_Date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("Re_ID", Txt_Re_ID.Text)
        cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("PJ_Name", Txt_Project_Name.Text)
        cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        cmd.Parameters.AddWithValue("Home_Location", Txt_Home_Location.Text)
        cmd.Parameters.AddWithValue("Home_name", Txt_Home_Name.Text)
        cmd.Parameters.AddWithValue("Home_Detail", Txt_Home_Detail.Text)
        cmd.Parameters.AddWithValue("Home_Loca_size", Txt_Home_Loca_size.Text)
        cmd.Parameters.AddWithValue("Home_Qty", CDbl(Txt_Qty.Text))
        cmd.Parameters.AddWithValue("Pu_H_Price", CDbl(Txt_H_Price.Text))
        cmd.Parameters.AddWithValue("Pu_H_Deposit", CDbl(Txt_H_Deposit.Text))
        cmd.Parameters.AddWithValue("Pu_H_Remaining_balance", CDbl(Txt_H_Remaining_balance.Text))
        cmd.Parameters.AddWithValue("Pu_Num_of_payment", CDbl(Txt_Number_Of_Payment.Text))
        cmd.Parameters.AddWithValue("Pu_instalment_Price", CDbl(Txt_instalment_Price.Text))
        cmd.Parameters.AddWithValue("Pu_Within_date", GetdateStart(DateTime_Within_date.Value)).ToString()
        cmd.Parameters.AddWithValue("Pu_Department_date", GetdateStart(DateTime_Department_date.Value)).ToString()
        cmd.Parameters.AddWithValue("Pu_Department_Lands", Combo_Txt_Department_Lands.Text)
        cmd.Parameters.AddWithValue("Pu_Pay_Service", Combo_Pay_Service.Text)
        cmd.Parameters.AddWithValue("Pu_Pay_Damager", CDbl(Txt_Pay_Damager.Text))
        cmd.Parameters.AddWithValue("Pu_Remark", txt_Remark.Text)

        ' Zero rows means no contract matched this shop and ID; the form stays open and the
        ' schedule is untouched.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        inser_Number_Of_Pat_ment()  'บันทึกงวดผ่อนชำระ
        If frm_Project_Main_Sale.Visible Then frm_Project_Main_Sale.Home_Name() 'ดึงต่อจอง+ลูกค้า
        If frm_Purchase_Agreement_List.Visible Then frm_Purchase_Agreement_List.Get_Data_To_GridView1() 'เรียกใช้คำสั่งใน Form 3
        msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")

        Print_Preview()

        ' Deposit_Price_1 still holds the pre-edit deposit set in btn_Save_Click, so this detects
        ' a changed deposit and opens the linked receipt for correction.
        If CDbl(Deposit_Price_1) <> Txt_H_Deposit.Text Then
            Call Open_Bil_invoice_Edit()   'ถ้ามีการแกไขยอดเงินมัดจำ เปิดหน้าบิลเปลี่ยนแปลงยอดใบเสร็จ ลูกค้าให้อัตรโนมัตชำระเงิน
        End If

        Clear_TextBox()
        Me.Close()
    End Sub
    Private Sub Print_Preview()
        ' Printing is keyed only on the contract number in Txt_Bil_ID.
        Fuc_Prin_Pu(Txt_Bil_ID.Text)
    End Sub
    Private Sub Open_Create_invoice()
        ' Prepares frm_receipt_create for a new receipt covering the contract deposit and shows it
        ' modally. Customer details are copied from this form's boxes.
        Cursor.Current = Cursors.WaitCursor   ' Cursor Wait 
        'ฟอร์มสร้างใบเสร็จรับเงิน frm_receipt_create
        With frm_receipt_create
            ' The receipt defaults to today's date, cash, VAT-included pricing and the logged-in
            ' user's full name.
            .DateTimePicker1.Value = Today
            .Txt_Bil_ID.Enabled = True
            .Combo_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text
            '////////////////Combo_Type_M
            .Combo_Type_M.Items.Clear()
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            .Combo_Type_M.Text = "เงินสด"
            '//////////////Combo_Type_Vat
            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = "ราคารวมภาษี"
            '/////////////////////
            .Txt_Cus_ID.Text = Txt_Cus_ID.Text
            .Txt_CusName.Text = Txt_Cus_Name.Text
            .Txt_CusAdd.Text = Txt_Cus_add.Text
            '/////////////Combo_Book_Name
            Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate2='1' Order by Book_Name ASC"
            ' The bank-book list shows name and location joined by a space, the same format
            ' Open_Bil_invoice_Edit uses when it preselects a book.
            cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
            'ดึงข้อมูลใส่ datagridview ใน frm_receipt_create
            Sql = String.Format("SELECT * FROM TB_Purchase_agreement Where Pu_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            ' The contract is read back from the database, so the receipt line uses the saved
            ' values rather than the on-screen text.
            Dim Pu As DataTable = cmd_excuteTeDataTable()
            Dim Pay_Name As String = "ค่าสัญญาจะซื้อจะขาย-มัดจำ (" & Pu.Rows(0)("PJ_Name").ToString & " " & Pu.Rows(0)("Home_name").ToString & " " & Pu.Rows(0)("Home_Detail").ToString & ")"
            ' The receipt amount is the stored deposit, for example 50,000 shown as 50,000.00.
            Dim Pay_Price As Double = Pu.Rows(0)("Pu_H_Deposit").ToString
            With frm_receipt_create   'เพิ่มสินค้าลง datagridview
                .Txt_Bil_ID_Form_Service.Text = Pu.Rows(0)("Pu_ID").ToString
                ' The contract number is locked on the receipt so it stays tied to this contract.
                .Txt_Bil_ID_Form_Service.Enabled = False 'เลขที่บิลใบเสร็จที่สัมพันพี่กับฟอร์มตัดจอง จะไม่ Enabled
                With .DataGridView1 'เพิ่มสินค้าใน datagridview ด้านใบเสร็จ
                    .Rows.Clear()
                    ' After Rows.Clear the count is 0, so Ta is 0 and the single line is row 0
                    ' with sequence number 1.
                    Dim Ta = .Rows.Count
                    .Rows.Add()
                    .Rows(Ta).Height = 30 'กำหนดความกว้าง ช่อง datagridview
                    ' Cells 2 to 8 hold sequence, description, quantity 1.00, unit "-", unit
                    ' price, discount 0.00 and net amount. Net equals price because the discount
                    ' is zero.
                    .Rows(Ta).Cells(2).Value = Ta + 1
                    .Rows(Ta).Cells(3).Value = Pay_Name
                    .Rows(Ta).Cells(4).Value = "1.00"
                    .Rows(Ta).Cells(5).Value = "-"
                    .Rows(Ta).Cells(6).Value = Pay_Price.ToString("#,##0.00")
                    .Rows(Ta).Cells(7).Value = "0.00"
                    .Rows(Ta).Cells(8).Value = Pay_Price.ToString("#,##0.00")
                End With
                ' The receipt's summary figures are recalculated from the grid just filled.
                .Calcurator_Gridview() 'คำนวณ ข้อมูลหน้าสรุป
            End With
            ' The receipt form's own numbering runs after the grid is set up and before the dialog
            ' opens.
            .genarate_ID_Auto()  'รันเลขที่บิลเอกสารอัตโนมัติ
            '////////////////////////////
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            ' ShowDialog is modal: Insert_into resumes only after the receipt form closes.
            .ShowDialog()
        End With
    End Sub
    Private Sub Open_Bil_invoice_Edit()
        ' Loads the receipt linked through Bil_Tax_ID into frm_receipt_create and its cheque form,
        ' so a changed deposit can be corrected. Bil_Tax_ID must name an existing receipt, because
        ' the code reads Rows(0).
        Cursor.Current = Cursors.WaitCursor   ' Cursor Wait 
        'ฟอร์มสร้างใบเสร็จรับเงิน frm_receipt_create
        With frm_receipt_create
            '//////////////////////////เชียนขา ส่งข้อมูลใบเสร็จมาแก้ไข
            Sql = "Select T1.* , T2.Shop_Name,T2.Shop_Address,T2.Shop_Address2 , T3.* , isnull(T4.Book_Name,'')as Book_Name,isnull(T4.Book_Loca,'')as Book_Loca from tbl_receipt T1 inner join tb_Shop T2 ON T1.Bil_Tax_Shop_ID=T2.Shop_ID inner join tb_Customer T3 ON T1.Bil_Tax_CusID=T3.CS_ID Left join TB_Book_Bank T4 ON T1.Bil_Book_ID=T4.Book_ID Where T1.Bil_Tax_ID='" & Bil_Tax_ID.Replace("'", "''") & "'"
            ' The inner joins need matching shop and customer rows. The left join with isnull
            ' turns a missing bank book into empty name and location strings.
            Dim Tax_Invoice As DataTable = cmd_excuteTeDataTable()
            .Txt_Bil_ID.Text = Tax_Invoice.Rows(0)("Bil_Tax_ID").ToString
            ' CDate needs the stored receipt date to convert to a date.
            .DateTimePicker1.Value = CDate(Tax_Invoice.Rows(0)("Bil_Tax_Date").ToString)
            .Txt_Shop_ID.Text = Tax_Invoice.Rows(0)("Bil_Tax_Shop_ID").ToString
            .Txt_Shop_Name.Text = Tax_Invoice.Rows(0)("Shop_Name").ToString
            .Txt_Shop_Add.Text = Tax_Invoice.Rows(0)("Shop_Address").ToString & " " & Tax_Invoice.Rows(0)("Shop_Address2").ToString
            ' The sale link is locked so the receipt stays attached to this contract.
            .Txt_Bil_ID_Form_Service.Text = Tax_Invoice.Rows(0)("Bil_Tax_SaleID").ToString
            .Txt_Bil_ID_Form_Service.Enabled = False  'เลขที่บิลใบเสร็จที่สัมพันพี่กับฟอร์มตัดจอง จะไม่ Enabled
            '//////////////////
            .Combo_Type_M.Items.Clear()
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            ' The payment type and VAT type come from the receipt, but the list items are rebuilt
            ' with the same two fixed choices each.
            .Combo_Type_M.Text = Tax_Invoice.Rows(0)("Bil_Tax_Type_Sale").ToString
            '//////////////
            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = Tax_Invoice.Rows(0)("Bil_Tax_Type_VatName").ToString
            ' The VAT percent is shown in #,##0.00 form.
            .Combo_Vat_Persen.Text = CDbl(Tax_Invoice.Rows(0)("Bil_Tax_Vat_Persen")).ToString("#,##0.00")
            .Txt_Remark.Text = Tax_Invoice.Rows(0)("Bil_Tax_Remark").ToString
            .Combo_EM_Money.Text = Tax_Invoice.Rows(0)("Bil_Tax_EM_Money").ToString
            '////////////////////
            .Txt_Cus_ID.Text = Txt_Cus_ID.Text 'ส่งต่อ ข้อมูลลูกค้าจากตัดจองมาเปิดบิล
            .Txt_CusName.Text = Txt_Cus_Name.Text
            .Txt_CusAdd.Text = Txt_Cus_add.Text
            '/////////////////////ฟอร์มรายชื่อธนาคาร
            With frm_receipt_ad_Pay_Check
                ' Bank name, branch, cheque number and cheque date are set on the separate cheque
                ' form frm_receipt_ad_Pay_Check.
                .Combo_Bank_Name.Text = Tax_Invoice.Rows(0)("Bil_Tax_BankName").ToString 'ชื่อธนาคาร
                .Combo_Bank_NameSub.Text = Tax_Invoice.Rows(0)("Bil_Tax_BankNameSub").ToString 'สาขาของชื่อธนาคาร
                .Txt_Number_CheckID.Text = Tax_Invoice.Rows(0)("Bil_Tax_NumberCheck").ToString 'เลขที่เช็ค
                ' CDate requires a stored cheque date that converts to a date.
                .DateTimePicker1_Check.Value = CDate(Tax_Invoice.Rows(0)("Bil_Tax_DateCheck").ToString)
            End With
            '/////////////Combo_Book_Name
            Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate2='1' Order by Book_Name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
            ' Name and location joined by a space match the entries the book list query builds, so
            ' the stored book is selected.
            .Combo_Book_Name.Text = Tax_Invoice.Rows(0)("Book_Name").ToString & " " & Tax_Invoice.Rows(0)("Book_Loca").ToString
            .Lbl_Book_ID.Text = Tax_Invoice.Rows(0)("Bil_Book_ID").ToString

            With .DataGridView1
                ' The inner join returns one row per receipt detail line; a receipt with no detail
                ' lines leaves the grid empty.
                Sql = "Select * from tbl_receipt TIV inner join tbl_receipt_detail TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID Where TIV.Bil_Tax_ID='" & Bil_Tax_ID.Replace("'", "''") & "'"
                Dim dtb As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                For a = 0 To dtb.Rows.Count - 1
                    Cursor.Current = Cursors.WaitCursor   ' Cursor Wait 
                    .Rows.Add()
                    .Rows(a).Height = 30 'กำหนดความกว้าง ช่อง datagridview
                    ' Grid rows mirror the detail rows one to one, numbered from 1, with quantity,
                    ' price, discount and net in #,##0.00 form.
                    .Rows(a).Cells(2).Value = a + 1
                    .Rows(a).Cells(3).Value = dtb.Rows(a)("BilS_Prd_Name").ToString
                    .Rows(a).Cells(4).Value = CDbl(dtb.Rows(a)("BilS_Qty")).ToString("#,##0.00")
                    .Rows(a).Cells(5).Value = dtb.Rows(a)("BilS_Prd_Unit").ToString
                    .Rows(a).Cells(6).Value = CDbl(dtb.Rows(a)("BilS_Price")).ToString("#,##0.00")
                    .Rows(a).Cells(7).Value = CDbl(dtb.Rows(a)("BilS_Discount")).ToString("#,##0.00")
                    .Rows(a).Cells(8).Value = CDbl(dtb.Rows(a)("BilS_PriceNet")).ToString("#,##0.00")
                Next
            End With
            ' Totals are recomputed from the reloaded lines before the dialog opens.
            .Calcurator_Gridview() 'คำนวณ ข้อมูลหน้าสรุป

            ' The receipt number is locked because an existing receipt is being edited.
            .Txt_Bil_ID.Enabled = False  'ถ่าถ้าแก้ไข ข้อมูลเอกสาร ตัวเลขที่เอกสารจะไม่stop
            '////////////////////
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            ' Modal: Update_Table waits here, then clears and closes this form.
            .ShowDialog()

        End With
    End Sub
End Class
