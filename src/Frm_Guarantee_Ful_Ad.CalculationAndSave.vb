' Prices an instalment sale, builds its payment schedule and saves it to TB_Guarantee_Ful.
' Calculator turns cost, markup percent and down payment into the sale price, the net amount
' financed and one instalment, and the text and selection handlers rerun it as inputs change.
' Calcurator_Cycle rebuilds DataGridView1 from that net amount: one row per period with due date,
' interest, principal, payment and running balance, then a totals row. btn_Save_Click picks insert
' or update from the save button's caption and checks for an empty schedule, duplicate IDs and
' paid instalments. Insert_into or Update_Table then writes the header and calls
' inser_TB_Guarantee_Ful_Sub, and Clear_TextBox puts the form back into insert mode.
Partial Public Class Frm_Guarantee_Ful_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds the whole schedule from scratch each time, so earlier rows are never kept. It reads
    ''' the cycle count, start date, cycle type, interest type and rate from the form, and the net
    ''' amount that Calculator last wrote to Txt_PriceS_Net.
    ''' </summary>
    Friend Sub Calcurator_Cycle()
        '///////////////////////////////////กรอกจำนวนเงิน
        Txt_PriceC.Focus()
        Txt_PriceC.SelectAll()

        With DataGridView1
            .Rows.Clear()

            ' The cycle count must be numeric text or CInt throws. Cycle_Day, the gap in days
            ' between rows, only matters for daily plans.
            Dim Cycle_Amount As Integer = CInt(ComboBox2_Cycle.Text)
            Dim DueDateStage = DateTimePicker2.Value     '#Start date#
            Dim Cycle_Day As Integer = If(ComboBo1_Type_Cycle.Text = "รายวัน", CInt(Combo3_Amout_Day.Text), 1)
            For i As Integer = 0 To Cycle_Amount - 1 '#วนลูปงวด
                .Rows.Add()
                .Rows(i).Height = 25

                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(9).Value = "ค้างชำระ"

                Dim Cal_DueDateStage As DateTime = DueDateStage
                ' Daily plans begin on the start date itself: row 0 is the start date and row 1 is
                ' Cycle_Day days later. Monthly and yearly plans begin one period after the start:
                ' with a monthly plan starting 15 Jan, row 0 is 15 Feb. Any other type text leaves
                ' every row on the start date.
                Select Case ComboBo1_Type_Cycle.Text
                    Case "รายวัน"
                        Cal_DueDateStage = DueDateStage.AddDays(i * Cycle_Day)
                    Case "รายเดือน"
                        Cal_DueDateStage = DueDateStage.AddMonths((i + 1))
                    Case "รายปี"
                        Cal_DueDateStage = DueDateStage.AddYears((i + 1))
                End Select
                .Rows(i).Cells(2).Value = Cal_DueDateStage.ToString("dd MMM yyyy")
            Next
            '///////////////////////////////////คำนวณ////////////////////////////
            Dim Txt_ProjectC As Double = Txt_PriceS_Net.Text
            ' Here the rate is always divided by 100, as in Calculator.
            Dim Cycle_Dok As Double = Combo_Dok_Persen.Text / 100
            Dim Formart_Number As String = "###,###,##0.00"
            ' Running balance: it starts at the full net amount and drops by each row's principal.
            Dim sum_num_d_balance As Double = Txt_ProjectC

            For i As Integer = 0 To .Rows.Count - 1
                Dim Cal_Payment, Interest, Principal As Double
                ' Flat interest charges the same interest every period. Example with net 12000,
                ' rate 12% and 12 cycles: SumDokYear = 12000 × 0.12 × (12/12) = 1440, so each row
                ' shows interest 120.00, principal 1000.00 and payment 1120.00.
                If Combo_Type_Dok.Text = "ดอกเบี้ยคงที่" Then
                    Dim SumDokYear As Double = Txt_ProjectC * Cycle_Dok * (Cycle_Amount / 12)
                    Interest = SumDokYear / Cycle_Amount
                    Cal_Payment = (Txt_ProjectC + SumDokYear) / Cycle_Amount
                    Principal = Txt_ProjectC / Cycle_Amount
                Else
                    ' Reducing balance uses a monthly rate of r/12 over Cycle_Amount periods. The
                    ' present value is passed as negative so IPmt and PPmt come back positive, and
                    ' their sum is the level payment. Example with net 10000, rate 12% and 12
                    ' cycles: row 1 has interest 100.00, principal 788.49 and payment 888.49.
                    Interest = Financial.IPmt(Cycle_Dok / 12, i + 1, Cycle_Amount, -Txt_ProjectC, 0, DueDate.EndOfPeriod)
                    Principal = Financial.PPmt(Cycle_Dok / 12, i + 1, Cycle_Amount, -Txt_ProjectC, 0, DueDate.EndOfPeriod)
                    Cal_Payment = Interest + Principal
                End If

                ' Cell 3 is the balance before this row's principal and cell 8 the balance after
                ' it, so each row's cell 8 equals the next row's cell 3.
                .Rows(i).Cells(3).Value = Format(sum_num_d_balance, Formart_Number)
                .Rows(i).Cells(4).Value = (Cycle_Dok * 100).ToString("#,##0.00") + " %"
                .Rows(i).Cells(5).Value = Format(Interest, Formart_Number)
                .Rows(i).Cells(6).Value = Format(Principal, Formart_Number)
                .Rows(i).Cells(7).Value = Format(Cal_Payment, Formart_Number)
                sum_num_d_balance = sum_num_d_balance - Principal
                .Rows(i).Cells(8).Value = Format(sum_num_d_balance, Formart_Number)
            Next


            ' Column 5 holds interest, 6 principal and 7 payment, so these totals are taken in
            ' that order. They are summed before the totals row is added, so that row is not
            ' counted in its own sums.
            Dim sum_profix_rate As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 5)
            Dim sum_payment As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 6)
            Dim sum_balance As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 7)
            Dim NewRowIndexs As Integer = .Rows.Count
            .Rows.Add()
            .Rows(NewRowIndexs).Height = 25
            ' The label goes under the rate column (cell 4), and the three totals sit under their
            ' own columns (5 to 7).
            .Rows(NewRowIndexs).Cells(1 + 3).Value = "ยอดรวม"
            .Rows(NewRowIndexs).Cells(2 + 3).Value = Format(sum_profix_rate, Formart_Number)
            .Rows(NewRowIndexs).Cells(3 + 3).Value = Format(sum_payment, Formart_Number)
            .Rows(NewRowIndexs).Cells(4 + 3).Value = Format(sum_balance, Formart_Number)
            ' Every column of the totals row is shaded and bolded so it stands apart from the
            ' instalment rows.
            For col As Integer = 0 To .Columns.Count - 1
                .Rows(NewRowIndexs).Cells(col).Style.BackColor = Color.LightGray
                .Rows(NewRowIndexs).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Next

        End With
    End Sub

    ''----------------------------------------------------------------------------
    Private Sub Txt_PriceC_TextChanged(sender As Object, e As EventArgs) Handles Txt_PriceC.TextChanged

        ' Empty text is skipped here. Calculator also checks each field with IsNumeric, so partly
        ' typed values do no harm.
        If Txt_PriceC.Text <> "" Then
            Calculator()
        End If
    End Sub
    Private Sub ComboBox1_Persen_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1_Persen.TextChanged
        If ComboBox1_Persen.Text <> "" Then
            Calculator()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the box with thousands separators, using Money_Dow, the last numeric value
    ''' Calculator read. Setting Text fires TextChanged, which runs Calculator again with the same
    ''' value.
    ''' </summary>
    Private Sub Txt_Money_Dow_Leave(sender As Object, e As EventArgs) Handles Txt_Money_Dow.Leave
        Txt_Money_Dow.Text = Money_Dow.ToString("#,##0.00")
    End Sub

    Private Sub Txt_Money_Dow_TextChanged(sender As Object, e As EventArgs) Handles Txt_Money_Dow.TextChanged
        If Txt_Money_Dow.Text <> "" Then
            Calculator()
        End If

    End Sub

    ''' <summary>
    ''' Runs even when the text is empty, because Calculator ignores non-numeric inputs.
    ''' </summary>
    Private Sub ComboBox1_Persen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1_Persen.SelectedIndexChanged
        Calculator()
    End Sub

    Private Sub ComboBox2_Cycle_TextChanged(sender As Object, e As EventArgs) Handles ComboBox2_Cycle.TextChanged
        Calculator()
    End Sub
    ''' <summary>
    ''' Updates only the summary boxes (sale price, net price and one instalment) and does not touch
    ''' the grid. PriceC, Persen and Money_Dow keep their last numeric values between calls.
    ''' </summary>
    Private Sub Calculator()

        ' Non-numeric text leaves the previous value in place instead of resetting it to zero.
        If IsNumeric(Txt_PriceC.Text) Then
            PriceC = Txt_PriceC.Text
        End If
        If IsNumeric(ComboBox1_Persen.Text) Then
            Persen = ComboBox1_Persen.Text
        End If
        If IsNumeric(Txt_Money_Dow.Text) Then
            Money_Dow = Txt_Money_Dow.Text
        End If

        ' Example: cost 10000 with 20% markup gives PricePersen 2000 and T_PriceS 12000. A down
        ' payment of 2000 then leaves a net price of 10000.
        PricePersen = PriceC * Persen / 100
        T_PriceS = PriceC + PricePersen
        Txt_PriceS.Text = T_PriceS.ToString("#,##0.00")

        Dim NetPrice As Double
        NetPrice = T_PriceS - Money_Dow
        Txt_PriceS_Net.Text = NetPrice.ToString("#,##0.00")

        '---------------------------------------------------------------------คำนวณจำนวนงวดชำระ
        If IsNumeric(ComboBox2_Cycle.Text) Then
            If IsNumeric(Combo_Dok_Persen.Text) Then
                ' Uses the same flat formula as Calcurator_Cycle, so for equal inputs this value
                ' matches each grid row's payment.
                If Combo_Type_Dok.Text = "ดอกเบี้ยคงที่" Then
                    Dim p, r, n As Double
                    n = ComboBox2_Cycle.Text
                    r = Combo_Dok_Persen.Text
                    ' The rate is always read as a percent and divided by 100.
                    r = r / 100
                    Dim t As Double = n / 12
                    Dim sumDok As Double = Txt_PriceS_Net.Text * r * t
                    Dim pmti As Double
                    pmti = (Txt_PriceS_Net.Text + sumDok) / n
                    Txt_Price_Cycle.Text = pmti.ToString("#,##0.00")
                Else
                    'Select Option (ผ่อนแบบลดต้นลดดอก หรือ ผ่อนแบบคงที่ ดอกเบี้ยคงที่ ลดต้นทุกงวด)
                    Dim NumCycle As Double = ComboBox2_Cycle.Text
                    Dim FormatNum As String = "###,###,##0.00"
                    Dim Futute_value As Double = 0.0
                    Dim r, Pv, Pmi, Ip, PCip As Double
                    r = Combo_Dok_Persen.Text
                    r = r / 100

                    Pv = Txt_PriceS_Net.Text
                    'Pmt
                    Pmi = Financial.Pmt(r / 12, NumCycle, -Pv, Futute_value)
                    Ip = Financial.IPmt(r / 12, 1, NumCycle, -Pv, Futute_value)
                    PCip = Financial.PPmt(r / 12, 1, NumCycle, -Pv, Futute_value)
                    Txt_Price_Cycle.Text = Pmi.ToString("#,##0.00")

                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Checks the schedule and control account first, then branches on the button caption. Each
    ''' branch asks for confirmation before writing anything.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        ' A schedule must have been generated, because the saved instalment rows come from the
        ' grid.
        If DataGridView1.Rows.Count = 0 Then
            msg_confirm("ยังไม่มีรายการงวดชำระ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Combo_BookNameControl.Text = "" Then
            msg_confirm("กรุณา ชื่อบัญชีควบคุม !", "แจ้งเตือน")
            Combo_BookNameControl.Focus()
            Exit Sub
        End If

        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        If btn_Save.Text = "บันทึกข้อมูล" Then

            ' Bill IDs must be unique within a shop. Apostrophes are doubled so the text stays
            ' inside the SQL string literal.
            Sql = "select count (*) from TB_Guarantee_Ful Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND GF_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If
            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' If the current RowsID is already used in this shop, the next free one is taken as
            ' the shop's highest plus one. Example: if the max is 57, RowsID becomes 58.
            Sql = "select count (*) from TB_Guarantee_Ful Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND RowsID='" & RowsID & "'"
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Guarantee_Ful Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
                Dim dt As DataTable
                dt = cmd_excuteTeDataTable()
                RowsID = dt.Rows(0).Item("Maxid") + 1
            End If
            ' Clear_TextBox runs last because it empties the inputs and generates a new ID, and
            ' the steps before it still use the current form data.
            Insert_into() ' บันทึกข้อมูล
            Line_Message_Post()
            Print_Preview_Guarantee_Ful()
            Clear_TextBox()
            '////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            ' Editing is refused once any instalment of this bill has status "ชำระแล้ว". New
            ' schedule rows start as "ค้างชำระ".
            Sql = "select count (*) from TB_Guarantee_Ful_Sub Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND GFS_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "' AND GFS_Status='ชำระแล้ว'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ไม่สามารถแก้ใขข้อมูล ! " & vbCrLf & vbCrLf & "เนื่องจากมีการ รับชำระค่างวดไปแล้ว", "แจ้งเตือน")
                Exit Sub
            End If
            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' On failure the method stops before the preview and clear, so the user's edits stay
            ' on screen.
            If Not Update_Table() Then Exit Sub
            Print_Preview_Guarantee_Ful()
            Clear_TextBox()
        End If
        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        ' My.Settings.Swicht_ConnectionString_Control decides the connection: empty uses Cn,
        ' anything else uses Cn2.
        connect()
        Sql = "insert into TB_Guarantee_Ful (RowsID,GF_ID,GF_AddID,GF_Date,GF_Date2,GF_TypeID,GF_CusID,GF_SaleID,GF_SaleID2,GF_SaleID3,GF_Product,GF_Prd_Detail,GF_PriceC,GF_Persen,GF_PriceS,GF_Money_Dow,GF_PriceS_Net,GF_Type_Cycle,GF_Amount_Day,GF_Cycle,GF_Price_Cycle,UserName,GF_TypeDok,GF_DokPersen,Shop_ID) values(@RowsID,@GF_ID,@GF_AddID,@GF_Date,@GF_Date2,@GF_TypeID,@GF_CusID, @GF_SaleID,@GF_SaleID2,@GF_SaleID3,@GF_Product,@GF_Prd_Detail,@GF_PriceC,@GF_Persen,@GF_PriceS,@GF_Money_Dow,@GF_PriceS_Net,@GF_Type_Cycle,@GF_Amount_Day,@GF_Cycle,@GF_Price_Cycle,@UserName,@GF_TypeDok,@GF_DokPersen,@Shop_ID)"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        ' Parameters are matched by name, so the order they are added in need not follow the SQL
        ' column list.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("GF_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("GF_AddID", Txt_Add_ID.Text)
        cmd.Parameters.AddWithValue("GF_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("GF_Date2", GetdateStart(DateTimePicker2.Value))
        cmd.Parameters.AddWithValue("GF_TypeID", Txt_Type_ID.Text)
        cmd.Parameters.AddWithValue("GF_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("GF_SaleID", Txt_EM_ID.Text)
        cmd.Parameters.AddWithValue("GF_SaleID2", Txt_EM_ID2.Text)
        cmd.Parameters.AddWithValue("GF_SaleID3", Txt_EM_ID3.Text)
        cmd.Parameters.AddWithValue("GF_Product", Txt_Product_Name.Text)
        cmd.Parameters.AddWithValue("GF_Prd_Detail", Txt_Product_Detail.Text)
        ' CDbl needs numeric text in these boxes or it throws. Calculator writes them formatted
        ' with group separators.
        cmd.Parameters.AddWithValue("GF_PriceC", CDbl(Txt_PriceC.Text))
        cmd.Parameters.AddWithValue("GF_Persen", CDbl(ComboBox1_Persen.Text))
        cmd.Parameters.AddWithValue("GF_PriceS", CDbl(Txt_PriceS.Text))
        cmd.Parameters.AddWithValue("GF_Money_Dow", CDbl(Txt_Money_Dow.Text))
        cmd.Parameters.AddWithValue("GF_PriceS_Net", CDbl(Txt_PriceS_Net.Text))
        cmd.Parameters.AddWithValue("GF_Type_Cycle", ComboBo1_Type_Cycle.Text)
        ' The day gap and the interest rate are stored as the raw text of their combo boxes, not
        ' converted to numbers.
        cmd.Parameters.AddWithValue("GF_Amount_Day", Combo3_Amout_Day.Text)
        cmd.Parameters.AddWithValue("GF_Cycle", CDbl(ComboBox2_Cycle.Text))
        cmd.Parameters.AddWithValue("GF_Price_Cycle", CDbl(Txt_Price_Cycle.Text))
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("GF_TypeDok", Combo_Type_Dok.Text)
        cmd.Parameters.AddWithValue("GF_DokPersen", Combo_Dok_Persen.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        Dim ret As Integer = cmd.ExecuteNonQuery
        ' When no row is inserted, the method stops here, so inser_TB_Guarantee_Ful_Sub and the
        ' success message are skipped.
        If ret = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        inser_TB_Guarantee_Ful_Sub()

        msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")


    End Sub
    Private Function Update_Table() As Boolean
        Cursor.Current = Cursors.WaitCursor
        connect()


        ' Every header column except RowsID is overwritten. The row is found by GF_ID together
        ' with Shop_ID.
        Sql = "Update TB_Guarantee_Ful SET GF_AddID=@GF_AddID,GF_Date=@GF_Date,GF_Date2=@GF_Date2,GF_TypeID=@GF_TypeID,GF_CusID=@GF_CusID,GF_SaleID=@GF_SaleID,GF_SaleID2=@GF_SaleID2,GF_SaleID3=@GF_SaleID3,GF_Product=@GF_Product,GF_Prd_Detail=@GF_Prd_Detail,GF_PriceC=@GF_PriceC,GF_Persen=@GF_Persen,GF_PriceS=@GF_PriceS,GF_Money_Dow=@GF_Money_Dow,GF_PriceS_Net=@GF_PriceS_Net,GF_Type_Cycle=@GF_Type_Cycle,GF_Amount_Day=@GF_Amount_Day,GF_Cycle=@GF_Cycle,GF_Price_Cycle=@GF_Price_Cycle,UserName=@UserName,GF_TypeDok=@GF_TypeDok,GF_DokPersen=@GF_DokPersen Where GF_ID=@GF_ID And Shop_ID=@Shop_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("GF_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("GF_AddID", Txt_Add_ID.Text)
        cmd.Parameters.AddWithValue("GF_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("GF_Date2", GetdateStart(DateTimePicker2.Value))
        cmd.Parameters.AddWithValue("GF_TypeID", Txt_Type_ID.Text)
        cmd.Parameters.AddWithValue("GF_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("GF_SaleID", Txt_EM_ID.Text)
        cmd.Parameters.AddWithValue("GF_SaleID2", Txt_EM_ID2.Text)
        cmd.Parameters.AddWithValue("GF_SaleID3", Txt_EM_ID3.Text)
        cmd.Parameters.AddWithValue("GF_Product", Txt_Product_Name.Text)
        cmd.Parameters.AddWithValue("GF_Prd_Detail", Txt_Product_Detail.Text)
        cmd.Parameters.AddWithValue("GF_PriceC", CDbl(Txt_PriceC.Text))
        cmd.Parameters.AddWithValue("GF_Persen", CDbl(ComboBox1_Persen.Text))
        cmd.Parameters.AddWithValue("GF_PriceS", CDbl(Txt_PriceS.Text))
        cmd.Parameters.AddWithValue("GF_Money_Dow", CDbl(Txt_Money_Dow.Text))
        cmd.Parameters.AddWithValue("GF_Type_Cycle", ComboBo1_Type_Cycle.Text)
        cmd.Parameters.AddWithValue("GF_Amount_Day", Combo3_Amout_Day.Text)
        cmd.Parameters.AddWithValue("GF_PriceS_Net", CDbl(Txt_PriceS_Net.Text))
        cmd.Parameters.AddWithValue("GF_Cycle", CDbl(ComboBox2_Cycle.Text))
        cmd.Parameters.AddWithValue("GF_Price_Cycle", CDbl(Txt_Price_Cycle.Text))
        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("GF_TypeDok", Combo_Type_Dok.Text)
        cmd.Parameters.AddWithValue("GF_DokPersen", Combo_Dok_Persen.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)

        ' Zero affected rows means no bill with this ID exists in the shop. The function returns
        ' False so the caller skips the preview and clear.
        Dim ret As Integer = cmd.ExecuteNonQuery
        If ret = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return False
        End If
        ' Runs only after the header update matched a row, the same as after an insert.
        inser_TB_Guarantee_Ful_Sub()
        msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
        Return True
    End Function
    Private Sub Clear_TextBox()
        Txt_Add_ID.Text = ""
        Txt_Cus_ID.Text = ""
        Txt_EM_ID.Text = ""
        Txt_EM_Name.Text = ""
        Txt_EM_ID2.Text = ""
        Txt_EM_Name2.Text = ""
        Txt_EM_ID3.Text = ""
        Txt_EM_Name3.Text = ""
        Txt_Product_Name.Text = ""
        Txt_Product_Detail.Text = ""
        ' Setting these boxes to "0.00" fires their TextChanged handlers, so Calculator reruns and
        ' the summary boxes follow the reset. ComboBox1_Persen and ComboBox2_Cycle keep their
        ' values.
        Txt_PriceC.Text = "0.00"
        Txt_PriceS.Text = "0.00"
        Txt_Money_Dow.Text = "0.00"
        Combo_Dok_Persen.Text = "0.00"
        Txt_Add_Name.Text = ""
        Txt_Cus_Name.Text = ""
        Txt_Type_ID.Text = ""
        Txt_Type_Name.Text = ""
        ' Empties the schedule, so a new one must be generated before btn_Save_Click will save
        ' again.
        Me.DataGridView1.Rows.Clear()
        Btn_Reset_Cycle.Enabled = True
        ' A fresh bill ID is generated, and the button goes back to the insert caption that
        ' btn_Save_Click checks for.
        genarate_ID_Auto()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        btn_Save.Enabled = True
        ' The Integer 1 is converted to the text "1", which Calcurator_Cycle later reads back with
        ' CInt.
        Combo3_Amout_Day.Text = 1
        ComboBo1_Type_Cycle.Text = "รายเดือน"
    End Sub


End Class
