' Builds a loan's installment schedule in DataGridView1, shows the per-installment amount as a
' preview, and validates and saves the contract. Calculator only refreshes Txt_Price_Cycle, and it
' runs whenever the payment type or the cycle count changes. Calcurator_Cycle rebuilds the whole
' grid in three steps: a due date for each row by period type, then the amount columns by payment
' type, carrying the remaining balance from row to row, and last a bold totals row. btn_Save_Click
' requires that grid and the filled fields in a fixed order. It then either inserts, after
' checking the ID and reassigning RowsID when that number is taken, or it updates, which is
' refused once any installment is paid. Both paths end by printing, posting and clearing.
Partial Public Class Frm_Gu_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Calcurator_Cycle()

        With DataGridView1

            .Rows.Clear()

            ' One row per installment. A cycle box of "12" gives i from 0 to 11, which is 12 rows.
            For i As Integer = 0 To CInt(CDbl(ComboBox2_Cycle.Text) - 1)

                ' The grid was just cleared, so the row added here has index i.
                .Rows.Add(1)
                .Font = New System.Drawing.Font("Tahoma", 11, FontStyle.Regular)

                .Rows(i).Height = 25

                .Rows(i).Cells(0).Value = i + 1
                ' Column 1 holds the installment number again, and the interest-only branch
                ' compares it with the cycle count to find the last row.
                .Rows(i).Cells(1).Value = i + 1
                ' Every installment starts with the unpaid status.
                .Rows(i).Cells(9).Value = "ค้างชำระ"

                ' Calcurator Amout_Date Compare Cycle
                If ComboBo1_Type_Cycle.Text = "รายวัน" Then

                    ' With an interval of 1 day, the first installment falls on the start date
                    ' itself and each later one falls one day after the one before.
                    If CDbl(Combo3_Amout_Day.Text) = 1 Then
                        Dim Dates As Date = DateTimePicker2.Value.AddDays(i)
                        .Rows(i).Cells(2).Value = Format(Dates, "dd MMM yyyy")
                    Else
                        Dim Days As Integer = 1
                        ' For an interval of N days, the offset i + (1 + i) * (N - 1) works out to
                        ' (i + 1) * N - 1. With N = 7 the rows fall 6, 13 and 20 days after the
                        ' start.
                        Days = CInt((Days + i) * (CDbl(Combo3_Amout_Day.Text) - 1))
                        Dim Dates As Date = DateTimePicker2.Value.AddDays(i + Days)
                        .Rows(i).Cells(2).Value = Format(Dates, "dd MMM yyyy")

                    End If

                ElseIf ComboBo1_Type_Cycle.Text = "รายเดือน" Then

                    ' Monthly installments begin one month after the start. AddMonths keeps the
                    ' day of the month but moves it back to the last valid day, so Jan 31 becomes
                    ' Feb 28 or 29.
                    Dim Dates As Date = DateTimePicker2.Value.AddMonths(i + 1)

                    .Rows(i).Cells(2).Value = Format(Dates, "dd MMM yyyy")

                ElseIf ComboBo1_Type_Cycle.Text = "รายปี" Then
                    ' Yearly installments begin one year after the start, and Feb 29 moves to Feb
                    ' 28 in a non-leap year.
                    Dim Dates As Date = DateTimePicker2.Value.AddYears(i + 1)

                    .Rows(i).Cells(2).Value = Format(Dates, "dd MMM yyyy")

                End If

            Next

            ' Calcurator Stylet Dokbeed

            Dim total As Double = 0
            ' In all three branches this variable holds the number of cycles, not a price.
            Dim Total_Price_Dokbeed As Double = 0

            ' Format
            Dim Format_Str As String = "###,###,##0.00"

            ' total is the running balance before each row, starting at the full principal.
            total = CDbl(Txt_PriceS_Net.Text)

            For h As Integer = 0 To .Rows.Count - 1

                ' The pay type is checked first, and only when it is not interest does the
                ' interest type choose between flat-rate and Pmt amortization.
                ' Combo_Type_Pay_SelectedIndexChanged forces the interest type to flat whenever
                ' the pay type is interest.
                If Combo_Type_Pay.Text = "ดอกเบี้ย" Then

                    Dim Cycle As Double
                    Dim Price_Dokbeed As Double
                    Dim Dok_Num_Date As Double
                    Dim Dok_D_Year As Double
                    Dim Dok_Num_Mount As Double
                    Dim D_Mount As Double

                    Cycle = CDbl(Combo_Dok_Persen.Text)

                    Cycle = Cycle / 100  'Sum Percent

                    ' Sum Total Dok
                    Total_Price_Dokbeed = CDbl(ComboBox2_Cycle.Text)

                    ' Each cycle counts as one month. For example, 10,000 at 12% over 6 cycles
                    ' gives 10,000 × 0.12 × 6/12 = 600 in interest, or 100 per installment.
                    D_Mount = Total_Price_Dokbeed / 12
                    Price_Dokbeed = CDbl(Txt_PriceS_Net.Text) * Cycle * D_Mount

                    Dok_Num_Mount = Price_Dokbeed / Total_Price_Dokbeed

                    Dok_D_Year = (CDbl(Txt_PriceS_Net.Text) + Price_Dokbeed) / Total_Price_Dokbeed

                    Dok_Num_Date = CDbl(Txt_PriceS_Net.Text) / Total_Price_Dokbeed

                    ' In this branch the principal is repaid only at the end, so cell 3 stays at
                    ' the full principal on every row but the last.
                    .Rows(h).Cells(3).Value = Format(total, Format_Str)

                    .Rows(h).Cells(4).Value = CDbl(Combo_Dok_Persen.Text).ToString("#,##0.00") & " %"

                    .Rows(h).Cells(5).Value = Format(Dok_Num_Mount, Format_Str)

                    .Rows(h).Cells(6).Value = "0.00"

                    ' Only the final installment repays the principal. In the example above it
                    ' pays 100 + 10,000 = 10,100.00, shown in blue, and leaves a balance of 0.00.
                    If .Rows(h).Cells(1).Value = CDbl(ComboBox2_Cycle.Text) Then

                        ' The interest is parsed back from its formatted text, so the sum matches
                        ' the 2-decimal value shown in cell 5.
                        .Rows(h).Cells(7).Value = (CDbl(Format(Dok_Num_Mount, Format_Str)) + total).ToString("#,##0.00")
                        .Rows(h).Cells(7).Style.ForeColor = Color.Blue
                        .Rows(h).Cells(8).Value = "0.00"

                    Else
                        .Rows(h).Cells(7).Value = Format(Dok_Num_Mount, Format_Str)
                        .Rows(h).Cells(8).Value = total.ToString("#,##0.00")
                    End If

                    ' The next row's opening balance is read back from the text in cell 8.
                    total = CDbl(.Rows(h).Cells(8).Value)

                ElseIf Combo_Type_Dok.Text = "ดอกเบี้ยคงที่" Then

                    ' Under flat-rate interest every row has the same interest, principal and
                    ' payment. The example 10,000 at 12% over 6 cycles gives interest 100.00,
                    ' principal 1,666.67 and payment 1,766.67 per row.
                    Dim Cycle As Double
                    Dim Price_Dokbeed As Double
                    Dim Dok_Num_Date As Double
                    Dim Dok_D_Year As Double
                    Dim Dok_Num_Mount As Double
                    Dim D_Mount As Double

                    Cycle = CDbl(Combo_Dok_Persen.Text)

                    Cycle = Cycle / 100  'Sum Percent

                    ' Sum Total Dok
                    Total_Price_Dokbeed = CDbl(ComboBox2_Cycle.Text)

                    D_Mount = Total_Price_Dokbeed / 12
                    Price_Dokbeed = CDbl(Txt_PriceS_Net.Text) * Cycle * D_Mount

                    Dok_Num_Mount = Price_Dokbeed / Total_Price_Dokbeed

                    Dok_D_Year = (CDbl(Txt_PriceS_Net.Text) + Price_Dokbeed) / Total_Price_Dokbeed

                    Dok_Num_Date = CDbl(Txt_PriceS_Net.Text) / Total_Price_Dokbeed

                    .Rows(h).Cells(3).Value = Format(total, Format_Str)

                    .Rows(h).Cells(4).Value = CDbl(Combo_Dok_Persen.Text).ToString("#,##0.00") & " %"

                    .Rows(h).Cells(5).Value = Format(Dok_Num_Mount, Format_Str)

                    .Rows(h).Cells(6).Value = Format(Dok_Num_Date, Format_Str)

                    .Rows(h).Cells(7).Value = Format(Dok_D_Year, Format_Str)

                    ' The balance goes down by the rounded principal shown in cell 6, so 10,000.00
                    ' becomes 8,333.33 after the first row.
                    .Rows(h).Cells(8).Value = (CDbl(.Rows(h).Cells(3).Value) - CDbl(.Rows(h).Cells(6).Value)).ToString("#,##0.00")
                    total = CDbl(.Rows(h).Cells(8).Value)

                Else

                    ' Each amortized row recomputes a level payment from the current balance and
                    ' the cycles still left, using the monthly rate (the yearly percent divided by
                    ' 12).
                    If h = 0 Then

                        Dim Date_On_M As Double = 0

                        Dim Cycle_Per As Double

                        Cycle_Per = CDbl(Combo_Dok_Persen.Text)

                        Cycle_Per = Cycle_Per / 100  'Sum Percent

                        total = CDbl(Txt_PriceS_Net.Text) ' Ticket This Cal Start @ Total value

                        Total_Price_Dokbeed = CDbl(ComboBox2_Cycle.Text) ' Ticket This Cal Start @ Cycle value

                        ' The principal is passed as a negative present value with a future value
                        ' of 0, so the payment comes out positive. 10,000 at 12% over 12 cycles
                        ' gives a rate of 0.01 and a Pmt of 888.49, of which period 1 holds 100.00
                        ' interest and 788.49 principal.
                        Dim Sum_Pmt As Double = Pmt(Cycle_Per / 12, Total_Price_Dokbeed, -total, Date_On_M)
                        Dim Sum_IPmt As Double = IPmt(Cycle_Per / 12, 1, Total_Price_Dokbeed, -total, Date_On_M)
                        Dim Sum_PPmt As Double = PPmt(Cycle_Per / 12, 1, Total_Price_Dokbeed, -total, Date_On_M)

                        .Rows(h).Cells(3).Value = Format(total, Format_Str)

                        .Rows(h).Cells(4).Value = CDbl(Combo_Dok_Persen.Text).ToString("#,##0.00") & " %"

                        .Rows(h).Cells(5).Value = Format(Sum_IPmt, Format_Str)

                        .Rows(h).Cells(6).Value = Format(Sum_PPmt, Format_Str)

                        .Rows(h).Cells(7).Value = Format(Sum_Pmt, Format_Str)

                        .Rows(h).Cells(8).Value = (CDbl(.Rows(h).Cells(3).Value) - CDbl(.Rows(h).Cells(6).Value)).ToString("#,##0.00")
                        ' The new balance, 9,211.51 in the example, becomes the principal for the
                        ' next row's Pmt.
                        total = CDbl(.Rows(h).Cells(8).Value)

                        ' The next row sees one period fewer, 11 in the example.
                        Total_Price_Dokbeed = CDbl(ComboBox2_Cycle.Text) - (h + 1)

                    Else

                        Dim Date_On_M As Double = 0

                        Dim Cycle_Per As Double

                        Cycle_Per = CDbl(Combo_Dok_Persen.Text)

                        Cycle_Per = Cycle_Per / 100  'Sum Percent

                        ' Number Cycle
                        Dim Sum_Pmt As Double = Pmt(Cycle_Per / 12, Total_Price_Dokbeed, -total, Date_On_M)
                        Dim Sum_IPmt As Double = IPmt(Cycle_Per / 12, 1, Total_Price_Dokbeed, -total, Date_On_M)
                        Dim Sum_PPmt As Double = PPmt(Cycle_Per / 12, 1, Total_Price_Dokbeed, -total, Date_On_M)

                        .Rows(h).Cells(3).Value = Format(total, Format_Str)

                        .Rows(h).Cells(4).Value = CDbl(Combo_Dok_Persen.Text).ToString("#,##0.00") & " %"

                        .Rows(h).Cells(5).Value = Format(Sum_IPmt, Format_Str)

                        .Rows(h).Cells(6).Value = Format(Sum_PPmt, Format_Str)

                        .Rows(h).Cells(7).Value = Format(Sum_Pmt, Format_Str)

                        .Rows(h).Cells(8).Value = (CDbl(.Rows(h).Cells(3).Value) - CDbl(.Rows(h).Cells(6).Value)).ToString("#,##0.00")
                        total = CDbl(.Rows(h).Cells(8).Value)

                        ' This keeps the remaining-period count in step with the row index, so the
                        ' last row's Pmt runs over a single period.
                        Total_Price_Dokbeed = CDbl(ComboBox2_Cycle.Text) - (h + 1)

                    End If

                End If
            Next

            ' Caculator View Sum Data Row

            Dim Sum_cycle_r As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 5))
            ' The sums are taken before the totals row exists, so they cover only the installment
            ' rows: the total interest, the total principal and the total of payments.
            Dim Sum_PPmt_All As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 6))
            Dim Sum_Pmt_Total As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 7))

            With DataGridView1

                Dim RowDG As Integer

                RowDG = .Rows.Count

                ' The totals row goes after the last installment and has no installment number or
                ' date, only the label in column 4 and the three sums.
                .Rows.Add(1)
                .Rows(RowDG).Height = 25
                .Rows(RowDG).Cells(4).Value = "ยอดรวม"
                .Rows(RowDG).Cells(5).Value = Format(Sum_cycle_r, Format_Str)
                .Rows(RowDG).Cells(6).Value = Format(Sum_PPmt_All, Format_Str)
                .Rows(RowDG).Cells(7).Value = Format(Sum_Pmt_Total, Format_Str)

                .Rows(RowDG).Cells(4).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                .Rows(RowDG).Cells(5).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                .Rows(RowDG).Cells(6).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                .Rows(RowDG).Cells(7).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)

            End With

        End With

    End Sub

    ''' <summary>
    ''' Choosing interest-only locks the interest type to flat-rate, which matches the branch order
    ''' in Calcurator_Cycle. Every change refreshes the preview amount.
    ''' </summary>
    Private Sub Combo_Type_Pay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Type_Pay.SelectedIndexChanged

        If Combo_Type_Pay.Text = "ดอกเบี้ย" Then
            Combo_Type_Dok.Text = "ดอกเบี้ยคงที่"
            Combo_Type_Dok.Enabled = False
        Else
            Combo_Type_Dok.Enabled = True
        End If

        Call Calculator()

    End Sub

    ''' <summary>
    ''' Each change to the cycle text, including partial typing, refreshes the preview. Calculator
    ''' skips the calculation while the text is not numeric.
    ''' </summary>
    Private Sub ComboBox2_Cycle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2_Cycle.TextChanged

        Call Calculator()

    End Sub

    ''' <summary>
    ''' Calculator only sets Txt_Price_Cycle and leaves the grid unchanged. A non-numeric price is
    ''' treated as 0, and the price box is rewritten in formatted form, so "10000" becomes
    ''' "10,000.00".
    ''' </summary>
    Private Sub Calculator()

        Dim PriceS_Net As Double = 0

        'Amount
        If IsNumeric(Txt_PriceS_Net.Text) Then
            PriceS_Net = CDbl(Txt_PriceS_Net.Text)
        End If

        ' Show Textbox
        Txt_PriceS_Net.Text = PriceS_Net.ToString("#,##0.00")

        ' If the cycles or the percent are not numeric, Txt_Price_Cycle keeps whatever value it
        ' had before.
        If IsNumeric(ComboBox2_Cycle.Text) Then
            If IsNumeric(Combo_Dok_Persen.Text) Then

                If Combo_Type_Pay.Text = "ดอกเบี้ย" Then

                    Dim Cycle As Double
                    Dim Dok_Persent As Double
                    Dim Sum_Price_Dok As Double
                    Dim Total_Mount As Double
                    Dim Show_Dok As Double

                    Cycle = CDbl(ComboBox2_Cycle.Text)

                    Dok_Persent = CDbl(Combo_Dok_Persen.Text)

                    Dok_Persent = Dok_Persent / 100  ' Calculater Dok

                    ' Calculator
                    Total_Mount = Cycle / 12
                    Sum_Price_Dok = CDbl(Txt_PriceS_Net.Text) * Dok_Persent * Total_Mount
                    ' For interest-only this is the interest per installment, 100.00 for 10,000 at
                    ' 12% over 6 cycles.
                    Show_Dok = Sum_Price_Dok / CDbl(ComboBox2_Cycle.Text)
                    Txt_Price_Cycle.Text = Show_Dok.ToString("#,##0.00")

                ElseIf Combo_Type_Dok.Text = "ดอกเบี้ยคงที่" Then

                    Dim Cycle As Double
                    Dim Dok_Persent As Double
                    Dim Sum_Price_Dok As Double
                    Dim Total_Mount As Double
                    Dim Show_Dok As Double

                    Cycle = CDbl(ComboBox2_Cycle.Text)

                    Dok_Persent = CDbl(Combo_Dok_Persen.Text)

                    Dok_Persent = Dok_Persent / 100  ' Calculater Dok

                    ' Calculator
                    Total_Mount = Cycle / 12
                    Sum_Price_Dok = CDbl(Txt_PriceS_Net.Text) * Dok_Persent * Total_Mount
                    ' For flat-rate this is the principal plus interest spread evenly over the
                    ' cycles, 1,766.67 in the same example.
                    Show_Dok = (CDbl(Txt_PriceS_Net.Text) + Sum_Price_Dok) / Cycle
                    Txt_Price_Cycle.Text = Show_Dok.ToString("#,##0.00")

                Else

                    ' Calculater Price Per Cycle

                    Dim DCycle As Double = CDbl(ComboBox2_Cycle.Text)

                    Dim Format_Str As String = "###,###,##0.00"

                    Dim Pv As Double = 0

                    Dim Dok_Persent As Double

                    Dok_Persent = CDbl(Combo_Dok_Persen.Text)

                    Dok_Persent = Dok_Persent / 100  'Sum Percent

                    Dim Dok_Total As Double = CDbl(Txt_PriceS_Net.Text)

                    ' For amortization this is the level payment, 888.49 for 10,000 at 12% over 12
                    ' cycles.
                    Dim Sum_Pmt As Double = Pmt(Dok_Persent / 12, DCycle, -Dok_Total, Pv)
                    Dim Sum_IPmt As Double = IPmt(Dok_Persent / 12, 1, DCycle, -Dok_Total, Pv)
                    Dim Sum_PPmt As Double = PPmt(Dok_Persent / 12, 1, DCycle, -Dok_Total, Pv)

                    Txt_Price_Cycle.Text = Sum_Pmt.ToString("#,##0.00")

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' A schedule must already be built, then the fields are checked in order. Each failure focuses
    ''' its field and stops the save.
    ''' </summary>
    Private Sub btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        If DataGridView1.Rows.Count = 0 Then
            M_cd.msg_confirm("ยังไม่มีรายการงวดชำระ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Bil_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            Txt_Bil_ID.Focus()
            Exit Sub
        End If

        If Txt_Add_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล สถานที่ทำส้ญญา !", "แจ้งเตือน")
            Txt_Add_ID.Focus()
            Exit Sub
        End If
        If Txt_Cus_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ผู้ค้ำประกัน !", "แจ้งเตือน")
            Txt_Cus_ID.Focus()
            Exit Sub
        End If
        If Txt_EM_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ผู้ขาย !", "แจ้งเตือน")
            Txt_EM_ID.Focus()
            Exit Sub
        End If
        If Txt_EM_ID2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล พยาน !", "แจ้งเตือน")
            Txt_EM_ID2.Focus()
            Exit Sub
        End If
        If Txt_EM_ID3.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล พยาน2 !", "แจ้งเตือน")
            Txt_EM_ID3.Focus()
            Exit Sub
        End If
        If Combo_BookNameControl.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ชื่อบัญชีควบคุม !", "แจ้งเตือน")
            Combo_BookNameControl.Focus()
            Exit Sub
        End If
        If IsNumeric(Txt_PriceS_Net.Text) = False Then
            Txt_PriceS_Net.Focus()
            M_cd.msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The loan must be above 1000, so 1000 is rejected and 1000.01 passes.
        If CDbl(Txt_PriceS_Net.Text) <= 1000 Then
            Txt_PriceS_Net.Focus()
            M_cd.msg_confirm("กรุณาระบุเงินกู้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If IsNumeric(Txt_Bath_Day.Text) = False Then
            Txt_Bath_Day.Focus()
            M_cd.msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        If IsNumeric(ComboBox2_Cycle.Text) = False Then
            ComboBox2_Cycle.Focus()
            M_cd.msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' At least 3 installments are required.
        If CDbl(ComboBox2_Cycle.Text) <= 2 Then
            ComboBox2_Cycle.Focus()
            M_cd.msg_confirm("กรุณาระบุข้อมูลจำนวนงวดมากกว่า 2 งวด  !", "แจ้งเตือน")
            Exit Sub
        End If

        If IsNumeric(Combo3_Amout_Day.Text) = False Then
            Combo3_Amout_Day.Focus()
            M_cd.msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        If IsNumeric(Combo_Dok_Persen.Text) = False Then
            Combo_Dok_Persen.Focus()
            M_cd.msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The button caption selects insert or edit. Any other caption ends the method after
        ' validation without saving.
        If btn_Save.Text = "บันทึกข้อมูล" Then

            ' #Insert
            M_cd.Sql = "select count (*) from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GF_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"

            ' A contract ID that this shop already uses is refused before asking for confirmation.
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If

            ' add confirm

            If M_cd.confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ' check ID Fast
            M_cd.Sql = "select count (*) from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND RowsID='" & RowsID & "'"

            ' If the sequence number RowsID, set when the ID was generated, has since been taken,
            ' it moves to the shop's highest RowsID plus one, for example 41 becomes 42.
            ' Txt_Bil_ID keeps its text.
            If M_cd.cmd_excuteScalar > 0 Then

                M_cd.Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                Dim dt1 As DataTable = CType(M_cd.cmd_excuteTeDataTable, DataTable)
                RowsID = dt1.Rows(0).Item("Maxid") + 1
            End If

            ' Insert_into runs first, then Print_Preview_Guarantee_Ful, Line_Message_Post and
            ' Clear_TextBox, in that order.
            Call Insert_into()

            ' Print
            Call Print_Preview_Guarantee_Ful()
            Call Line_Message_Post()
            Call Clear_TextBox()

        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then

            ' Edit
            M_cd.Sql = "select count (*) from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "' AND GFS_Status='ชำระแล้ว'"

            ' Editing is refused once any installment under this contract ID has the paid status.
            ' Btn_Reset_Cycle applies the same rule.
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("ไม่สามารถแก้ใขข้อมูล ! " & vbCrLf & vbCrLf & "เนื่องจากมีการ รับชำระค่างวดไปแล้ว", "แจ้งเตือน")
                Exit Sub

            End If

            ' Confirm Edit

            If M_cd.confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ' Update Table
            If Not Update_Table() Then Exit Sub

            ' Update_Table must have returned True for the code to reach this point, so printing,
            ' posting and clearing happen only after an update.
            Call Print_Preview_Guarantee_Ful()
            Call Line_Message_Post()
            Call Clear_TextBox()

        End If

    End Sub

End Class
