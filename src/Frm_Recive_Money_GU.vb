' Records a customer's payment against one or more instalments of a loan contract. The grid lists
' instalment rows, and ticking a row marks it for payment; Calcurator then prices each ticked row
' with capped late-day charges and keeps a running total in Txt_T_Price_Cycle. Saving in insert
' mode writes a TB_Bil_Pay header, after which Update_Status_TB_Gumoney_Sub does four things: it
' writes each instalment's amounts and status, closes the remaining instalments once the total
' reaches the contract's net principal, posts an income entry to the chosen bank book, and reloads
' the grid with the rows now tied to the bill. A receipt preview and a chat message follow. Almost
' every query runs through the shared Sql variable, so each step sets Sql right before calling a
' helper, and the save button's caption doubles as the insert or edit mode flag that several
' methods branch on.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Telerik.Reporting
Imports Telerik.ReportViewer
Public Class Frm_Recive_Money_GU
    ''' <summary>
    ''' Sequence number for the next TB_Bil_Pay row. genarate_ID_Auto sets it, btn_Save_Click bumps
    ''' it if another row already holds it, and Insert_into writes it. Sen_insert_to_TB_BOOK_Sub
    ''' later overwrites it with the next TB_Book_Bank_Sub number.
    ''' </summary>
    Dim RowsID As Integer = 0
    ''' <summary>
    ''' Cycle value from column 2 of the row whose status cell was last clicked. The context menu
    ''' and the three status buttons act on every grid row whose cycle cell equals it.
    ''' </summary>
    Dim Cycle As String
    ''' <summary>
    ''' Update_Status_TB_Gumoney_Sub clears this flag when an instalment update affects no rows.
    ''' Insert_into reads it to stop before printing, messaging and closing.
    ''' </summary>
    Dim GFS_Update_OK As Boolean = True
    Private Sub Frm_Recive_Money_GU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon '<<<ใส่ Icon ที่ตัว Form Load
        ' Fills the book combo with each distinct book name of the current shop whose control is
        ' the loan-contract type, in ascending order. Sen_insert_to_TB_BOOK_Sub later maps the
        ' chosen name back to a Book_ID.
        Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Book_Control='สัญญาเงินกู้' ORDER BY Book_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookNameControl)
    End Sub

    ''' <summary>
    ''' On close, the bill number is blanked and Clear_TextBox generates a fresh one, so the form
    ''' instance starts clean the next time it is shown. List forms that are currently visible are
    ''' then re-queried.
    ''' </summary>
    Private Sub Frm_Recive_Money_GU_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Pay_Bil_ID.Text = ""
        Clear_TextBox()
        If Frm_Recive_Money_List.Visible Then
            Frm_Recive_Money_List.Search_Data()
        End If
        If Frm_Guarantee_Ful_list.Visible Then
            Frm_Guarantee_Ful_list.Search_Data_ListView2()
        End If
    End Sub
    ''' <summary>
    ''' In edit mode this button offers to abandon the existing bill. Confirming generates a new
    ''' number and switches the caption to insert mode, so the next save inserts a new TB_Bil_Pay
    ''' row instead of updating the old one. In insert mode the click does nothing.
    ''' </summary>
    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Pay_Bil_ID.ButtonClick
        If btn_Save.Text = "แก้ใขข้อมูล" Then
            If confirm("คุณต้องการ สร้างเลขที่บิลรับชำระใหม่  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            Else
                genarate_ID_Auto()
                btn_Save.Text = "บันทึกข้อมูล"
                btn_Save.ForeColor = Color.Blue
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the next bill number from the shop ID, the Bil4 value of the first tb_Setting row,
    ''' the server date as yyMMdd and a seven-digit sequence. Example: if Max(RowsID) for the shop
    ''' is 41, RowsID becomes 42 and the number ends in '-0000042'; a shop with no bills gets RowsID
    ''' 1 and '-0000001'. The sequence runs per shop, not per day, because both the count and the
    ''' max filter only on Pay_ShopID. Any failure is reported and leaves the textbox unchanged.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Sql = "select * from tb_Setting"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Try
            Sql = "select count(RowsID) from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "'"
            ' Counting first keeps Max from returning NULL for a shop with no bills, since adding
            ' 1 to a DBNull value would throw.
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "'"
                Dim dt2 As DataTable = cmd_excuteTeDataTable()
                Dim YYMMdd As String = dt2.Rows(0).Item("YYMMdd")
                RowsID = dt2.Rows(0).Item("Maxid") + 1
                Txt_Pay_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt.Rows(0).Item("Bil4").ToString & YYMMdd & "-" & RowsID.ToString.PadLeft(7, "0")

            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt3 As DataTable = cmd_excuteTeDataTable()
                Dim YYMMdd As String = dt3.Rows(0).Item("YYMMdd")
                Txt_Pay_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt.Rows(0).Item("Bil4").ToString & YYMMdd & "-" & "0000001"

            End If
        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the customer, employee and contract fields, takes a new bill number and returns the
    ''' save button to enabled insert mode. It also sets Lbl_Bil_ID to a placeholder, which
    ''' Sen_insert_to_TB_BOOK_Sub then looks up as an existing book entry's Bil_ID.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Cus_ID.Text = ""
        Txt_EM_ID.Text = ""
        Txt_EM_Name.Text = ""
        Txt_GF_Ful_ID.Text = ""
        Txt_Product_Name.Text = ""
        Txt_Cus_Name.Text = ""
        Txt_Slip_Bilid.Text = ""

        genarate_ID_Auto()

        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        btn_Save.Enabled = True
        Lbl_Bil_ID.Text = "xxx"
    End Sub
    ''' <summary>
    ''' Swallowing every key press stops the user typing into the customer, employee, contract,
    ''' product and bill-number boxes.
    ''' </summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Cus_ID.KeyPress, Txt_EM_ID.KeyPress, Txt_GF_Ful_ID.KeyPress, Txt_Product_Name.KeyPress, Txt_Pay_Bil_ID.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Commits a checkbox change the moment it is clicked, so Calcurator sees the new tick state
    ''' without waiting for the cell to lose focus. The handler detaches itself first so that the
    ''' dirty-state change caused by EndEdit does not re-enter this method, and reattaches at the
    ''' end.
    ''' </summary>
    Private Sub DataGridView1SelectAll_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        RemoveHandler DataGridView1.CurrentCellDirtyStateChanged, AddressOf DataGridView1SelectAll_CurrentCellDirtyStateChanged

        If TypeOf (DataGridView1.CurrentCell) Is DataGridViewCheckBoxCell Then
            DataGridView1.EndEdit()
            Calcurator()
        End If
        AddHandler DataGridView1.CurrentCellDirtyStateChanged, AddressOf DataGridView1SelectAll_CurrentCellDirtyStateChanged
    End Sub

    ''' <summary>
    ''' Finishing an edit in any cell, such as the extra-amount columns, re-prices the whole grid.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Calcurator()
    End Sub
    ''' <summary>
    ''' Changing the payment date re-prices every ticked row, because late days are counted up to
    ''' this date.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Calcurator()
    End Sub

    ''' <summary>
    ''' Re-prices every grid row and the running total from the contract's TB_Gumoney row:
    ''' GF_Amount_Day caps the late days, GF_Bath_Day is the charge per late day, and GF_PriceS_Net
    ''' is the total that closes the contract. The columns used are 0 tick, 3 due date, 5 instalment
    ''' amount, 7 late days, 8 late charge, 9 and 10 extra amounts, 11 row total and 12 status.
    ''' Statuses are rewritten only while the button is in insert mode, so editing an existing bill
    ''' keeps its stored statuses.
    ''' </summary>
    Private Sub Calcurator()
        Dim Sum_Item As Double = 0
        Dim GF_PriceCycle_Sum As Double = 0
        Sql = "select GF_Amount_Day,GF_Bath_Day,GF_PriceS_Net from TB_Gumoney Where Shop_ID=@Shop_ID AND GF_ID=@GF_ID"
        ' The contract in Txt_GF_Ful_ID must have a TB_Gumoney row for this shop, because Rows(0)
        ' is read below for every ticked row.
        Dim dtGumoNey As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GF_ID", Txt_GF_Ful_ID.Text))
        For rows As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(rows).Cells(0).Value = True Then '<<<<<เช็ก checkBox

                'คำนวณจำนวยวัน เดือน ปี โดยใช้ datedif
                Dim startDate As Date = DataGridView1.Rows(rows).Cells(3).Value
                Dim endDate As Date = DateTimePicker1.Value
                ' Whole days from the due date to the payment date, negative when paying early.
                ' Example: due 1 Jan and paid 11 Jan gives 10.
                Dim DifDay = DateDiff("d", startDate, endDate) '<<<<<<< "m"=Sum Month. "Y"=Sum Year , "D"=Sum Day , "yyyy-mm-dd"

                DataGridView1.Rows(rows).Cells(7).Value = DifDay '<<<<<<<จำนวนวัน เกิน ในการคินดอกเบี้ยปรับ 

                ' A late count above GF_Amount_Day is capped at that value. Example: 10 days with
                ' a limit of 7 stores '7'.
                If DataGridView1.Rows(rows).Cells(7).Value > CDbl(dtGumoNey.Rows(0).Item("GF_Amount_Day")) Then '<<<<<<<<<<<<<จำนวนวัน ที่เกิน น้อยกว่าจำนวน วันในประกาศ งดเว้นการคิดปรับ ดอกเบี้ย
                    DataGridView1.Rows(rows).Cells(7).Value = CDbl(dtGumoNey.Rows(0).Item("GF_Amount_Day")).ToString("#,##0")
                End If

                ' Any count of at least one day charges late days times GF_Bath_Day, shown in red;
                ' for example, 7 days at 20 gives 140 in column 8. Zero or negative counts,
                ' meaning on time or early, store a zero charge.
                If CDbl(DataGridView1.Rows(rows).Cells(7).Value) >= 1 Then '<<<<< ถ้าจำนวนวักเกิน >=1  คิดดอกเบี้ย
                    DataGridView1.Rows(rows).Cells(8).Value = CDbl(DataGridView1.Rows(rows).Cells(7).Value) * CDbl(dtGumoNey.Rows(0).Item("GF_Bath_Day"))
                    DataGridView1.Rows(rows).Cells(7).Style.ForeColor = Color.Red
                Else
                    DataGridView1.Rows(rows).Cells(7).Value = "0"
                    DataGridView1.Rows(rows).Cells(8).Value = "0.00"
                    DataGridView1.Rows(rows).Cells(7).Style.ForeColor = Color.Black
                End If

                Try
                    ' Row total is the instalment amount plus the late charge plus both extra
                    ' columns; for example, 500 + 140 + 0 + 0 stores 640.00 in column 11.
                    Sum_Item = CDbl(DataGridView1.Rows(rows).Cells(5).Value) + CDbl(DataGridView1.Rows(rows).Cells(8).Value) + CDbl(DataGridView1.Rows(rows).Cells(9).Value) + CDbl(DataGridView1.Rows(rows).Cells(10).Value)
                    DataGridView1.Rows(rows).Cells(11).Value = Sum_Item.ToString("#,##0.00") '<<<<<รวมยอดจ่องวด

                Catch ex As Exception
                    DataGridView1.Rows(rows).Cells(9).Value = "0.00"
                    DataGridView1.Rows(rows).Cells(10).Value = "0.00"
                    msg_confirm("กรุณาระบุข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End Try

                If btn_Save.Text = "บันทึกข้อมูล" Then
                    DataGridView1.Rows(rows).Cells(12).Value = "ชำระแล้ว" '<<<<<<<<<<<<สถานะชำระแล้ว บันทึกข้อมูล
                End If
            Else
                ' An unticked row adds nothing to the total. All its amounts are zeroed and, in
                ' insert mode, it is marked outstanding.
                DataGridView1.Rows(rows).Cells(7).Value = "0"
                DataGridView1.Rows(rows).Cells(7).Style.ForeColor = Color.Black
                DataGridView1.Rows(rows).Cells(8).Value = "0.00"
                DataGridView1.Rows(rows).Cells(9).Value = "0.00"
                DataGridView1.Rows(rows).Cells(10).Value = "0.00"
                DataGridView1.Rows(rows).Cells(11).Value = "0.00"
                If btn_Save.Text = "บันทึกข้อมูล" Then
                    DataGridView1.Rows(rows).Cells(12).Value = "ค้างชำระ" '<<<<<<<<<<<<สถานะค้างชำระ บันทึกข้อมูล
                End If
            End If
            ' Running total over the rows visited so far; unticked rows add 0.00.
            GF_PriceCycle_Sum = GF_PriceCycle_Sum + CDbl(DataGridView1.Rows(rows).Cells(11).Value)

            ' Once the running total reaches the contract's net principal, the whole grid is
            ' restamped in insert mode: unticked rows become closed and ticked rows paid, so later
            ' instalments no longer need paying. Example: with a net principal of 10,000, ticked
            ' totals reaching 10,200 close every unticked row.
            If GF_PriceCycle_Sum >= CDbl(dtGumoNey.Rows(0).Item("GF_PriceS_Net")) Then

                For rows2 As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
                    If DataGridView1.Rows(rows2).Cells(0).Value = False Then '<<<<<เช็ก checkBox
                        If btn_Save.Text = "บันทึกข้อมูล" Then
                            DataGridView1.Rows(rows2).Cells(12).Value = "ปิดงวด" '<<<<<<<<<<<<สถานะปิดงวด บันทึกข้อมูล
                        End If
                    Else
                        If btn_Save.Text = "บันทึกข้อมูล" Then
                            DataGridView1.Rows(rows2).Cells(12).Value = "ชำระแล้ว" '<<<<<<<<<<<<สถานะชำระแล้ว บันทึกข้อมูล
                        End If
                    End If
                Next

            End If

        Next

        ' The total is stored with thousands separators; Update_Status_TB_Gumoney_Sub and
        ' Sen_insert_to_TB_BOOK_Sub read it back with CDbl.
        Txt_T_Price_Cycle.Text = GF_PriceCycle_Sum.ToString("#,##0.00") '<<<<< บวกยอดรวมทัังหมดลง Text
    End Sub
    ''' <summary>
    ''' The caption selects the action. Insert mode validates the input and adds a new bill, while
    ''' edit mode only updates the existing TB_Bil_Pay row and its ticked instalments.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        If btn_Save.Text = "บันทึกข้อมูล" Then
            'เพิ่มข้อมูล

            Dim rowsDGV As Double = 0
            ' At least one ticked row is required before anything is written.
            For rows As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
                If DataGridView1.Rows(rows).Cells(0).Value = True Then '<<<<<เช็ก checkBox

                    rowsDGV = rowsDGV + 1
                End If
            Next

            If rowsDGV <= 0 Then

                msg_confirm("กรุณาเช็กบ๊อกเลือกรายการ !", "แจ้งเตือน")
                Exit Sub
            End If

            Sql = "select count (*) from TB_Bil_Pay Where Pay_ShopID=@Pay_ShopID AND Pay_Bil_ID=@Pay_Bil_ID"
            ' A bill number already stored for this shop is refused, and focus returns to the
            ' number box so it can be regenerated.
            If Query_Scalar(New SqlClient.SqlParameter("@Pay_ShopID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@Pay_Bil_ID", Txt_Pay_Bil_ID.Text)) > 0 Then '<<<<<<<<< นับตัวเลข = 1 จะเป็นการเพิ่ม Accunt ซ้ำ
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Pay_Bil_ID.Select()
            Else

                If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If

                ' RowsID was reserved when the number was generated. If another save for the shop
                ' has used it since, RowsID moves to the current maximum plus one. Only RowsID
                ' changes here; the number in Txt_Pay_Bil_ID keeps its earlier suffix.
                Sql = "select count (*) from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "' AND RowsID='" & RowsID & "'"
                If cmd_excuteScalar() > 0 Then '<<<<<<<<< นับตัวเลข = 1 จะเป็นการเพิ่ม Accunt ซ้ำ
                    Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "'"
                    Dim dt As DataTable = cmd_excuteTeDataTable()
                    RowsID = dt.Rows(0).Item("Maxid") + 1
                End If
                Insert_into() '<<<<เพิ่มข้อมูล

            End If
        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            'แก้ใขข้อมูล
            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Update_Table()
        End If
    End Sub

    ''' <summary>
    ''' Writes the bill header, then hands off to Update_Status_TB_Gumoney_Sub. The receipt and the
    ''' chat message look up instalments by GFS_BilPay_ID, so they must run after that update has
    ''' linked the rows to this bill. Closing the form at the end raises FormClosing, which resets
    ''' the fields again.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Bil_Pay (RowsID,Pay_Bil_ID,Pay_Date,Pay_EM_Money,Pay_ShopID,UserName,Pay_SlipID) values(@RowsID,@Pay_Bil_ID,@Pay_Date,@Pay_EM_Money,@Pay_ShopID,@UserName,@Pay_SlipID)"
        ' Every command here uses the same setting switch: an empty value selects Cn, anything
        ' else Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("Pay_Bil_ID", Txt_Pay_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Pay_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Pay_EM_Money", Combo1_EM_Money.Text)
        cmd.Parameters.AddWithValue("Pay_ShopID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("Pay_SlipID", Txt_Slip_Bilid.Text)
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else

            Update_Status_TB_Gumoney_Sub()
            ' Stops before the receipt, message, reset and close when an instalment update
            ' affected no rows.
            If Not GFS_Update_OK Then Exit Sub

            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            Print_Preview_RECEIPT()
            Line_Message_Post()

            Clear_TextBox()

            If Frm_Recive_Money_GU_List.Visible Then
                Frm_Recive_Money_GU_List.Search_Data()
            End If
            If Frm_Gu_List.Visible Then
                Frm_Gu_List.Search_Data_ListView2()
            End If
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Edit path. Updates the date, collector, user and slip of the bill matching Txt_Pay_Bil_ID
    ''' and the shop, then rewrites the ticked instalments. Unlike Insert_into, it prints no receipt
    ''' and sends no message.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update TB_Bil_Pay Set Pay_Date=@Pay_Date,Pay_EM_Money=@Pay_EM_Money,UserName=@UserName,Pay_SlipID=@Pay_SlipID Where Pay_Bil_ID=@Pay_Bil_ID AND Pay_ShopID=@Pay_ShopID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Pay_Bil_ID", Txt_Pay_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Pay_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Pay_EM_Money", Combo1_EM_Money.Text)
        cmd.Parameters.AddWithValue("Pay_ShopID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("Pay_SlipID", Txt_Slip_Bilid.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else

            Update_Status_TB_Gumoney_Sub()

            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

            If Frm_Recive_Money_GU_List.Visible Then
                Frm_Recive_Money_GU_List.Search_Data()
            End If
            If Frm_Gu_List.Visible Then
                Frm_Gu_List.Search_Data_ListView2()
            End If
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Writes the priced grid back to TB_Gumoney_Sub, closes leftover instalments when the contract
    ''' is fully covered, posts the book entry, then reloads the grid with only the instalments now
    ''' linked to this bill. Instalment rows are matched by shop, contract ID and the cycle value in
    ''' column 2. The flag starts true; the first update that affects no rows sets it false and
    ''' exits.
    ''' </summary>
    Private Sub Update_Status_TB_Gumoney_Sub() '<<<<<<<<<<< Sub ปิดงวด
        GFS_Update_OK = True
        With DataGridView1
            connect()
            Dim GF_Dt As DataTable : Dim Sum_GF As Double
            For i As Integer = 0 To .Rows.Count - 1 Step +1
                If .Rows(i).Cells(0).Value = True Then

                    ' Status comes from column 12, as last set by Calcurator or by the status
                    ' buttons.
                    Dim Status As String = .Rows(i).Cells(12).Value '<<<<<<<<<<<<รับค่าสถาน
                    Dim GFCycle As String = .Rows(i).Cells(2).Value '<<<<<<<<<<<<รับค่างวด

                    Sql = "Update TB_Gumoney_Sub SET GFS_Date_Over=@GFS_Date_Over,GFS_Bath_Chage=@GFS_Bath_Chage,GFS_Bath_Flo1=@GFS_Bath_Flo1,GFS_Bath_Flo2=@GFS_Bath_Flo2,GFS_TPriceCycle=@GFS_TPriceCycle,GFS_Remark=@GFS_Remark, GFS_Status=@GFS_Status,GFS_BilPay_ID=@GFS_BilPay_ID Where Shop_ID=@Shop_ID AND GFS_ID=@GFS_ID AND GFS_Cycle=@GFS_Cycle"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("GFS_Date_Over", CDbl(.Rows(i).Cells(7).Value))
                    cmd.Parameters.AddWithValue("GFS_Bath_Chage", CDbl(.Rows(i).Cells(8).Value))
                    cmd.Parameters.AddWithValue("GFS_Bath_Flo1", CDbl(.Rows(i).Cells(9).Value))
                    cmd.Parameters.AddWithValue("GFS_Bath_Flo2", CDbl(.Rows(i).Cells(10).Value))
                    cmd.Parameters.AddWithValue("GFS_TPriceCycle", CDbl(.Rows(i).Cells(11).Value))
                    cmd.Parameters.AddWithValue("GFS_Remark", .Rows(i).Cells(13).Value)
                    cmd.Parameters.AddWithValue("GFS_Status", Status)
                    cmd.Parameters.AddWithValue("GFS_BilPay_ID", Txt_Pay_Bil_ID.Text)
                    cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                    cmd.Parameters.AddWithValue("GFS_ID", Txt_GF_Ful_ID.Text)
                    cmd.Parameters.AddWithValue("GFS_Cycle", GFCycle)
                    If cmd.ExecuteNonQuery = 0 Then
                        msg_error("ดำเนินการ ไม่สำเร็จ !", "ผิดพลาด")
                        GFS_Update_OK = False
                        Exit Sub
                    End If
                End If
            Next

            '<<<<<<<<<<<<<<<<<<<<เช็กถ้าชำระเต็มเงื่อนไข งวดถัดไป ไม่ต้องส่งมาชำระ ให้ใส่สถานะ" ปิดงวด"
            Sql = "select GF_PriceS_Net from TB_Gumoney Where Shop_ID=@Shop_ID AND GF_ID=@GF_ID"
            Dim dtGumoney As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GF_ID", Txt_GF_Ful_ID.Text))
            ' Repeats Calcurator's test against the displayed total, so the unticked rows it
            ' marked closed are now stored with that status and this bill's number.
            If CDbl(Txt_T_Price_Cycle.Text) >= CDbl(dtGumoney.Rows(0).Item("GF_PriceS_Net")) Then '<<<<<<<<<<ถ้ายอดจ่าย ครบตามงวดค่าเงินต้น

                connect()
                For rows2 As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
                    If DataGridView1.Rows(rows2).Cells(0).Value = False Then '<<<<<เช็ก checkBox
                        Dim Status As String = .Rows(rows2).Cells(12).Value
                        Dim GFCycle As String = DataGridView1.Rows(rows2).Cells(2).Value
                        Sql = "Update TB_Gumoney_Sub SET GFS_BilPay_ID=@GFS_BilPay_ID, GFS_Status=@GFS_Status Where Shop_ID=@Shop_ID AND GFS_ID=@GFS_ID AND GFS_Cycle=@GFS_Cycle"

                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlClient.SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlClient.SqlCommand(Sql, Cn2)
                        End If
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("GFS_Status", Status)
                        cmd.Parameters.AddWithValue("GFS_BilPay_ID", Txt_Pay_Bil_ID.Text)
                        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                        cmd.Parameters.AddWithValue("GFS_ID", Txt_GF_Ful_ID.Text)
                        cmd.Parameters.AddWithValue("GFS_Cycle", GFCycle)
                        If cmd.ExecuteNonQuery = 0 Then
                            msg_error("ดำเนินการ ปิดงวด ไม่สำเร็จ !", "ผิดพลาด")
                            GFS_Update_OK = False
                            Exit Sub
                        End If

                    End If
                Next

            End If

            '<<<<<<<<<<<< Sen to BOOK
            Sen_insert_to_TB_BOOK_Sub()

            ' Reloads every instalment of this contract that carries this bill number, earliest
            ' due date first, with the due date formatted by the server for display.
            ' Sen_insert_to_TB_BOOK_Sub has already read Txt_T_Price_Cycle before the reload
            ' replaces it.
            Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Gumoney_Sub Where Shop_ID=@Shop_ID AND GFS_ID=@GFS_ID AND GFS_BilPay_ID=@GFS_BilPay_ID Order By GFS_CycleDate ASC")
            GF_Dt = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GFS_ID", Txt_GF_Ful_ID.Text), New SqlClient.SqlParameter("@GFS_BilPay_ID", Txt_Pay_Bil_ID.Text))

            '<<<<<<<<<<<<<<<<<<< ค้นตัวเเลขมาใส่ DataGripView
            .Rows.Clear()
            For rows As Integer = 0 To GF_Dt.Rows.Count - 1 Step +1
                ' Adds one row per record; index rows then addresses it, which relies on the grid
                ' having been cleared just before.
                .Rows.Add(1)

                .Font = New Font("Tahoma", 11, FontStyle.Regular)
                .Rows(rows).Height = 25

                .Rows(rows).Cells(1).Value = rows + 1
                .Rows(rows).Cells(2).Value = GF_Dt.Rows(rows).Item("GFS_Cycle").ToString
                .Rows(rows).Cells(3).Value = GF_Dt.Rows(rows).Item("GFS_CycleDateTH").ToString '<<<<<งวดวันที่
                .Rows(rows).Cells(4).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_PriceS")).ToString("#,##0.00") '<<<<<เงินต้น
                .Rows(rows).Cells(5).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_PriceCycle")).ToString("#,##0.00") '<<<<<ดอกเบี้ย
                .Rows(rows).Cells(6).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_PriceS_Net")).ToString("#,##0.00") '<<<<<เงินต้นคงเหลือ
                .Rows(rows).Cells(7).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_Date_Over")).ToString("#,##0") '<<<<<จำนวนวันค้าง
                .Rows(rows).Cells(8).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_Bath_Chage")).ToString("#,##0.00") '<<<<<จำนวนค่าปรับ
                .Rows(rows).Cells(9).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_Bath_Flo1")).ToString("#,##0.00") '<<<<<Flo1
                .Rows(rows).Cells(10).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_Bath_Flo2")).ToString("#,##0.00") '<<<<<Flo2
                .Rows(rows).Cells(11).Value = CDbl(GF_Dt.Rows(rows).Item("GFS_TPriceCycle")).ToString("#,##0.00") '<<<<<GFS_TPriceCycle
                .Rows(rows).Cells(11).Style.ForeColor = Color.Blue
                .Rows(rows).Cells(12).Value = GF_Dt.Rows(rows).Item("GFS_Status").ToString '<<<<<<สถาน
                .Rows(rows).Cells(12).Style.ForeColor = Color.Green
                .Rows(rows).Cells(13).Value = GF_Dt.Rows(rows).Item("GFS_Remark").ToString

                ' Columns 0, 9, 10 and 13 are left unlocked here.
                .Rows(rows).Cells(1).ReadOnly = True
                .Rows(rows).Cells(2).ReadOnly = True
                .Rows(rows).Cells(3).ReadOnly = True
                .Rows(rows).Cells(4).ReadOnly = True
                .Rows(rows).Cells(5).ReadOnly = True
                .Rows(rows).Cells(6).ReadOnly = True
                .Rows(rows).Cells(7).ReadOnly = True
                .Rows(rows).Cells(8).ReadOnly = True
                .Rows(rows).Cells(11).ReadOnly = True
                .Rows(rows).Cells(12).ReadOnly = True
            Next

            ' The total is recomputed from column 11 of the reloaded rows.
            Sum_GF = Sum_Column_DataGridView(DataGridView1, 11)
            Txt_T_Price_Cycle.Text = Sum_GF.ToString("#,##0.00") '<<<<< บวกยอดรวมทัังหมดลง Text
        End With

    End Sub
    ''' <summary>
    ''' The status buttons are enabled only when the row of the saved cycle is ticked. If no row
    ''' matches Cycle, the buttons keep their previous state.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening


        For rows As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(rows).Cells(2).Value = Cycle Then

                If DataGridView1.Rows(rows).Cells(0).Value = True Then

                    Btn_Status1.Enabled = True
                    Btn_Status2.Enabled = True
                    Btn_Status3.Enabled = True
                Else

                    Btn_Status1.Enabled = False
                    Btn_Status2.Enabled = False
                    Btn_Status3.Enabled = False
                End If
            End If

        Next


    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Only a click on a data row in the column headed with the status text opens the menu at
        ' the mouse pointer. The row's cycle is saved for the menu items.
        If e.RowIndex >= 0 AndAlso DataGridView1.Columns(e.ColumnIndex).HeaderText = "สถานะ" Then
            Cycle = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            Dim pos As System.Drawing.Point
            ' Obtain the pointer position
            pos = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
            ' Treat the context menu as a pop up
            ContextMenuStrip1.Show(pos)
        End If

    End Sub
    ''' <summary>
    ''' Forces every row of the saved cycle to paid. The next Calcurator run in insert mode rewrites
    ''' column 12 from the tick state, so a manual choice lasts only until then.
    ''' </summary>
    Private Sub Btn_Status1_Click(sender As Object, e As EventArgs) Handles Btn_Status1.Click
        For rows As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(rows).Cells(2).Value = Cycle Then
                DataGridView1.Rows(rows).Cells(12).Value = "ชำระแล้ว" '<<<<<<<<<<<<สถานะชำระแล้ว บันทึกข้อมูล
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same as the paid button, but sets the outstanding status.
    ''' </summary>
    Private Sub Btn_Status2_Click(sender As Object, e As EventArgs) Handles Btn_Status2.Click
        For rows As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(rows).Cells(2).Value = Cycle Then
                DataGridView1.Rows(rows).Cells(12).Value = "ค้างชำระ" '<<<<<<<<<<<<สถานะค้างชำระ บันทึกข้อมูล
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as the paid button, but sets the closed status.
    ''' </summary>
    Private Sub Btn_Status3_Click(sender As Object, e As EventArgs) Handles Btn_Status3.Click
        For rows As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(rows).Cells(2).Value = Cycle Then
                DataGridView1.Rows(rows).Cells(12).Value = "ปิดงวด" '<<<<<<<<<<<<สถานะปิดงวด บันทึกข้อมูล
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds the receipt from this bill's paid instalments, joined to the shop, contract and
    ''' customer. The same SQL is given to the report's data source and also run once here, and
    ''' dt.Rows(0) is read, so at least one paid instalment must be linked to the bill. More than
    ''' one paid row, or a single row when the Print_RECEIPT setting is empty, uses the A5 layout; a
    ''' single row with the setting filled uses the other layout, which fills each field twice.
    ''' </summary>
    Private Sub Print_Preview_RECEIPT()

        Dim frm_Print_Preview_4 = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        Sql = String.Format("select Format(TPY.Pay_Date,'dd MMMM yyyy','TH')as Pay_DateTH, Format(TGURS.GFS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Gumoney_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.GFS_BilPay_ID inner join TB_Gumoney TGUR ON TGURS.GFS_ID=TGUR.GF_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TPY.Pay_ShopID=@Pay_ShopID AND TPY.Pay_Bil_ID=@Pay_Bil_ID And GFS_Status='ชำระแล้ว' ORDER BY TGURS.GFS_CycleDate ASC")

        Dim sqlDataSource_1 As New Telerik.Reporting.SqlDataSource()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource_1.ConnectionString = Cn_Report
            sqlDataSource_1.SelectCommand = Sql
        Else
            sqlDataSource_1.ConnectionString = Cn_Report2
            sqlDataSource_1.SelectCommand = Sql
        End If
        ' The report parameter names match the placeholders in the SQL already stored in
        ' SelectCommand. Reassigning Sql below does not change that stored text.
        sqlDataSource_1.Parameters.Add("@Pay_ShopID", System.Data.DbType.String, Frm_main.Lbl_ShopID.Text)
        sqlDataSource_1.Parameters.Add("@Pay_Bil_ID", System.Data.DbType.String, Txt_Pay_Bil_ID.Text)
        Dim dt As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Pay_ShopID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@Pay_Bil_ID", Txt_Pay_Bil_ID.Text))

        Dim MoneyExt As New MoneyExt

        If dt.Rows.Count > 1 Then
            'ใบเสร็จ Digi ขายของ ถ้างวด >1
            Dim Print = New Print_Preview_Gu_RECEIPT_A5

            Sql = String.Format("select SUM(GFS_TPriceCycle)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID=@Shop_ID AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID=@GFS_BilPay_ID")
            Dim dt5 As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GFS_BilPay_ID", dt.Rows(0).Item("GFS_BilPay_ID").ToString))
            ' The amount in words is the sum of GFS_TPriceCycle over the paid rows, so it includes
            ' late charges and extras, converted by MoneyExt.NumberToThaiWord.
            Dim T_Thai_Bath As String = "( " & MoneyExt.NumberToThaiWord(dt5.Rows(0).Item("T_GFS_PriceCycle").ToString()) & " )"

            Print.T_Thai_Bath.Value = T_Thai_Bath

            ' The outstanding balance on the receipt is the sum of this contract's instalment
            ' amounts still marked outstanding, or 0 through isnull when none remain.
            Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID=@Shop_ID AND GFS_Status='ค้างชำระ' And GFS_ID=@GFS_ID")
            Dim dt2 As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GFS_ID", dt.Rows(0).Item("GFS_ID").ToString))
            Print.Txt_T_GFS_PriceCycle.Value = CDbl(dt2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
            ' The collector's user name is printed only when the Sinager_Name setting is not
            ' empty.
            If My.Settings.Sinager_Name <> "" Then
                Print.Txt_EM_Name_Money.Value = dt.Rows(0).Item("UserName").ToString
            End If
            Print.DataSource = sqlDataSource_1
            frm_Print_Preview_4.ReportViewer_PrintPreview.ReportSource = Print
            frm_Print_Preview_4.ReportViewer_PrintPreview.RefreshReport()
            frm_Print_Preview_4.ShowDialog()

        Else

            If My.Settings.Print_RECEIPT = "" Then

                'ใบเสร็จ Digi ขายของ
                Dim Print = New Print_Preview_Gu_RECEIPT_A5

                Sql = String.Format("select SUM(GFS_TPriceCycle)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID=@Shop_ID AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID=@GFS_BilPay_ID")
                Dim dt5 As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GFS_BilPay_ID", dt.Rows(0).Item("GFS_BilPay_ID").ToString))
                Dim T_Thai_Bath As String = "( " & MoneyExt.NumberToThaiWord(dt5.Rows(0).Item("T_GFS_PriceCycle").ToString()) & " )"
                Print.T_Thai_Bath.Value = T_Thai_Bath

                Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID=@Shop_ID AND GFS_Status='ค้างชำระ' And GFS_ID=@GFS_ID")
                Dim dt2 As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GFS_ID", dt.Rows(0).Item("GFS_ID").ToString))
                Print.Txt_T_GFS_PriceCycle.Value = CDbl(dt2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
                If My.Settings.Sinager_Name <> "" Then
                    Print.Txt_EM_Name_Money.Value = dt.Rows(0).Item("UserName").ToString
                End If
                Print.DataSource = sqlDataSource_1
                frm_Print_Preview_4.ReportViewer_PrintPreview.ReportSource = Print
                frm_Print_Preview_4.ReportViewer_PrintPreview.RefreshReport()
                frm_Print_Preview_4.ShowDialog()

            Else

                'ใบเสร็จ Digi ขายของ ถ้า = 1
                Dim Print = New Print_Preview_Gu_RECEIPT

                ' With a single paid row, the words come straight from that row's GFS_TPriceCycle,
                ' so no sum query is needed.
                Dim T_Thai_Bath As String = "( " & MoneyExt.NumberToThaiWord(dt.Rows(0).Item("GFS_TPriceCycle").ToString()) & " )"
                Print.T_Thai_Bath.Value = T_Thai_Bath
                Print.T_Thai_Bath2.Value = T_Thai_Bath

                Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID=@Shop_ID AND GFS_Status='ค้างชำระ' And GFS_ID=@GFS_ID")
                Dim dt2 As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GFS_ID", dt.Rows(0).Item("GFS_ID").ToString))
                Print.Txt_T_GFS_PriceCycle.Value = CDbl(dt2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
                Print.Txt_T_GFS_PriceCycle2.Value = CDbl(dt2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
                If My.Settings.Sinager_Name <> "" Then
                    Print.Txt_EM_Name_Money.Value = dt.Rows(0).Item("UserName").ToString
                    Print.Txt_EM_Name_Money2.Value = dt.Rows(0).Item("UserName").ToString
                End If
                Print.DataSource = sqlDataSource_1
                frm_Print_Preview_4.ReportViewer_PrintPreview.ReportSource = Print
                frm_Print_Preview_4.ReportViewer_PrintPreview.RefreshReport()
                frm_Print_Preview_4.ShowDialog()
            End If

        End If
        frm_Print_Preview_4 = Nothing
    End Sub
    ''' <summary>
    ''' Builds a text summary of the payment and sends it through Line_Message_Post_ShopToken. It
    ''' re-runs the receipt query, lists the paid cycles separated by two spaces (cycles 3 and 4
    ''' give '3  4  ') and adds up their GFS_PriceCycle values, so the paid amount here excludes
    ''' late charges and extras, unlike the receipt. The remaining debt is the sum of instalment
    ''' amounts still outstanding; when it is below 1, the account-closed line is appended.
    ''' </summary>
    Private Sub Line_Message_Post()
        Sql = String.Format("select Format(TPY.Pay_Date,'dd MMM yyyy','TH')as Pay_DateTH, Format(TGURS.GFS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Gumoney_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.GFS_BilPay_ID inner join TB_Gumoney TGUR ON TGURS.GFS_ID=TGUR.GF_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TPY.Pay_ShopID=@Pay_ShopID AND TPY.Pay_Bil_ID=@Pay_Bil_ID And GFS_Status='ชำระแล้ว' ORDER BY TGURS.GFS_CycleDate ASC")
        Dim dt3 As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Pay_ShopID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@Pay_Bil_ID", Txt_Pay_Bil_ID.Text))
        Dim Sum_Rest_Bath As Double

        Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID=@Shop_ID AND GFS_Status='ค้างชำระ' And GFS_ID=@GFS_ID")
        Dim dt4 As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@GFS_ID", dt3.Rows(0).Item("GFS_ID").ToString))
        Dim Sum_Rest As Double = CDbl(dt4.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
        Dim MsgCloseBill As String = ""

        Dim CycleItem As String

        For A As Integer = 0 To dt3.Rows.Count - 1
            CycleItem &= dt3.Rows(A).Item("GFS_Cycle").ToString & "  "
            Sum_Rest_Bath = Sum_Rest_Bath + dt3.Rows(A).Item("GFS_PriceCycle").ToString
        Next

        If Sum_Rest < 1 Then
            MsgCloseBill = vbCrLf & "*** ปิดบัญชี ***"
        End If

        Dim Message_Text = String.Format("{0}", vbCrLf & "**ชำระค่างวดสัญาเงินกู้**" & vbCrLf & "เลขที่สัญญา : " & dt3.Rows(0).Item("GF_ID").ToString & vbCrLf & "วันชำระ : " & dt3.Rows(0).Item("Pay_DateTH").ToString & vbCrLf & "ลูกค้า : " & dt3.Rows(0).Item("CS_Name").ToString & vbCrLf & "เงินต้น : " & CDbl(dt3.Rows(0).Item("GF_PriceS_Net")).ToString("#,##0.00") & vbCrLf & "การชำระ : " & dt3.Rows(0).Item("GF_Type_Cycle").ToString & vbCrLf & "งวดที่ : " & CycleItem.ToString & vbCrLf & "ยอดชำระ : " & Sum_Rest_Bath.ToString("#,##0.00") & vbCrLf & "ยอดหนี้คงเหลือ : " & Sum_Rest.ToString("#,##0.00")) & MsgCloseBill
        Line_Message_Post_ShopToken(Message_Text)

    End Sub

    ''' <summary>
    ''' Posts this payment as income in the chosen bank book. Book_ID is looked up from the combo's
    ''' book name, so a listed book must be selected. If Lbl_Bil_ID already names a TB_Book_Bank_Sub
    ''' row for the shop, that row's date, book, customer and amount are updated; otherwise a new
    ''' entry number is generated and a row is inserted. The amount comes from Txt_T_Price_Cycle.
    ''' </summary>
    Private Sub Sen_insert_to_TB_BOOK_Sub()

        Dim Bil_ID As String = Lbl_Bil_ID.Text

        'ค้นหา Book_ID
        Sql = "select Distinct Book_ID from TB_Book_Bank Where Shop_ID=@Shop_ID AND Book_Control='สัญญาเงินกู้' AND Book_Name=@Book_Name"
        Dim dt As DataTable = Query_DataTable(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@Book_Name", Combo_BookNameControl.Text))
        Dim Book_ID As String = dt.Rows(0).Item("Book_ID").ToString

        Sql = "select count(Bil_ID) from TB_Book_Bank_Sub Where Shop_ID=@Shop_ID AND Bil_ID=@Bil_ID"
        If Query_Scalar(New SqlClient.SqlParameter("@Shop_ID", Frm_main.Lbl_ShopID.Text), New SqlClient.SqlParameter("@Bil_ID", Bil_ID)) > 0 Then

            connect()

            Sql = "Update TB_Book_Bank_Sub Set Date1=@Date1, Book_ID=@Book_ID,Cus_ID=@Cus_ID,RCV=@RCV Where Shop_ID=@Shop_ID AND Bil_ID=@Bil_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Book_ID", Book_ID)
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_ID", Bil_ID)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Pay_Bil_ID.Text)
            cmd.Parameters.AddWithValue("RCV", CDbl(Txt_T_Price_Cycle.Text))

            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("อัพเดทยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
            End If

        Else

            Try
                Sql = "select count(RowsID) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                If cmd_excuteScalar() > 0 Then
                    ' The new entry number is the shop ID, '/MP', the server date as yyMMdd, '/'
                    ' and a six-digit sequence. Example: a max RowsID of 118 gives RowsID 119 and
                    ' the suffix '/000119'. This reuses the form's RowsID field, so the bill
                    ' sequence value held there is replaced.
                    Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                    Dim dt2 As DataTable = cmd_excuteTeDataTable()
                    Dim YYMMdd As String = dt2.Rows(0).Item("YYMMdd")
                    RowsID = dt2.Rows(0).Item("Maxid") + 1
                    Bil_ID = Frm_main.Lbl_ShopID.Text & "/MP" & YYMMdd & "/" & RowsID.ToString.PadLeft(6, "0")
                Else
                    RowsID = 1
                    Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim dt3 As DataTable = cmd_excuteTeDataTable()
                    Dim YYMMdd As String = dt3.Rows(0).Item("YYMMdd")
                    Bil_ID = Frm_main.Lbl_ShopID.Text & "/MP" & YYMMdd & "/" & "000001"
                End If
            Catch ex As Exception
                msg_error(" รันหมายเลข TB_Book_Bank_Sub ผิดพลาด !" & ex.Message, "ผิดพลาด")
                ' If numbering fails, no book row is written and the caller carries on.
                Exit Sub
            End Try

            connect()
            Sql = "insert into TB_Book_Bank_Sub(Shop_ID,Date1,Type1,Book_ID,Cus_ID,Bil_ID,Bil_Number,Bil_Detail,RCV) values(@Shop_ID,@Date1,@Type1,@Book_ID,@Cus_ID,@Bil_ID,@Bil_Number,@Bil_Detail,@RCV)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            ' Inserted rows are tagged as income with the loan-contract detail text and linked
            ' back to the payment through Bil_Number.
            cmd.Parameters.AddWithValue("Type1", "รายรับ")
            cmd.Parameters.AddWithValue("Book_ID", Book_ID)
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_ID", Bil_ID)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Pay_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Bil_Detail", "สัญญาเงินกู้")
            cmd.Parameters.AddWithValue("RCV", CDbl(Txt_T_Price_Cycle.Text))

            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("บันทึกยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Blocking typing limits the book combo to names from its list.
    ''' </summary>
    Private Sub Combo_BookNameControl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_BookNameControl.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Runs whatever query is in the shared Sql variable, so callers must set Sql first. connect()
    ''' runs before the command is built, and the connection follows the same settings switch. Each
    ''' call needs fresh SqlParameter objects, because a parameter can belong to only one command's
    ''' collection.
    ''' </summary>
    Private Function Query_DataTable(ParamArray prms() As SqlClient.SqlParameter) As DataTable
        connect()
        Dim dtQuery As New DataTable
        Using cmdQuery As New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmdQuery.Parameters.AddRange(prms)
            Using da As New SqlClient.SqlDataAdapter(cmdQuery)
                da.Fill(dtQuery)
            End Using
        End Using
        Return dtQuery
    End Function

    ''' <summary>
    ''' Same pattern for single-value queries: the first column of the first row is converted with
    ''' CInt, which suits the count queries this form sends.
    ''' </summary>
    Private Function Query_Scalar(ParamArray prms() As SqlClient.SqlParameter) As Integer
        connect()
        Using cmdQuery As New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmdQuery.Parameters.AddRange(prms)
            Return CInt(cmdQuery.ExecuteScalar())
        End Using
    End Function
End Class
