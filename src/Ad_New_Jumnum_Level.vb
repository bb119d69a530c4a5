''' <summary>
''' Captures or changes one period row of a bill stored in tb_Jumnum and tb_Jumnum_Sub, with the
''' Btn_Confirm caption choosing the mode. บันทึกข้อมูล saves a new bill through Ad_New_Jumnum.
''' ต่อดอก stamps the latest period and adds the next one. แก้ไขข้อมูล rewrites the current period,
''' and ไถ่ถอน stamps it with that status and locks further actions. The date pickers and the
''' principal box feed Calcula_day_End and Calulator_Price, which derive the end date, interest per
''' period, overdue penalty, interest due and total; manual edits to the penalty, interest and
''' other-charge boxes re-total through Calcurato_Total_Price. Much of the shared state sits on the
''' Ad_New_Jumnum form, whose bill number, interest type and payment type boxes are read here and
''' whose insert, list and message methods run after saving. Bill-scoped queries go through
''' Bil_Command, which binds Bil_ID and Shop_ID to whatever SQL is in M_cd.Sql at call time, so each
''' caller assigns M_cd.Sql first.
''' </summary>
Public Class Ad_New_Jumnum_Level
    ''' <summary>
    ''' Permission flags copied as text from the signed-in user's tb_User_Account row; the load
    ''' handler compares them with "1".
    ''' </summary>
    Private CHK_4 As String
    Private CHK_5 As String
    Private CHK_6 As String
    ''' <summary>
    ''' Term length in whole days, refreshed from Txt_Qty_Day by Calcula_day_End and by the
    ''' start-date handler before an end date is derived from it.
    ''' </summary>
    Dim Qty_day As Integer
    ''' <summary>
    ''' Fills the alert-day, receiver and remark combos from distinct values already stored in
    ''' tb_Jumnum_Sub for the current shop, then applies the signed-in user's permissions. The user
    ''' lookup reads Rows(0) directly, so with no matching tb_User_Account row an
    ''' IndexOutOfRangeException is raised.
    ''' </summary>
    Private Sub Ad_New_Jumnum_Level_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shop and username come from status labels on Frm_main, so every lookup here is limited
        ' to the shop shown there.
        M_cd.Sql = "select Distinct Alert_Day from tb_Jumnum_Sub Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Alert_Day ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Alert)

        M_cd.Sql = "select Distinct EM_Money from tb_Jumnum_Sub Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by EM_Money ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_EM_Reciev_Money)

        M_cd.Sql = "select Distinct Remark from tb_Jumnum_Sub Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Remark ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Remark)

        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt_AD As DataTable = M_cd.cmd_excuteTeDataTable
        ' The receiver defaults to the signed-in user's own first and last name joined by a space.
        Txt_EM_Reciev_Money.Text = dt_AD.Rows(0)("FirstName") & " " & dt_AD.Rows(0)("LastName")
        CHK_4 = dt_AD.Rows(0)("Chk_4").ToString()
        CHK_5 = dt_AD.Rows(0)("Chk_5").ToString()
        CHK_6 = dt_AD.Rows(0)("Chk_6").ToString()
        ' Chk_4 = "1" lets the user change the receiver and Chk_6 = "1" lets them edit the
        ' interest box; any other value, an empty column included, disables the control.
        If CHK_4 = "1" Then
            Txt_EM_Reciev_Money.Enabled = True
        Else
            Txt_EM_Reciev_Money.Enabled = False
        End If
        If CHK_6 = "1" Then
            Txt_Dok_Bath.Enabled = True
        Else
            Txt_Dok_Bath.Enabled = False
        End If
        ' Runs after the name default and reloads the receiver list with every shop user whose
        ' Chk_4 is "1", sorted by the combined name.
        M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname from tb_User_Account Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Chk_4='1' Order by Name_Lastname ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_EM_Reciev_Money)

    End Sub

    ''' <summary>
    ''' Derives the interest per period and, for a bill that already has period rows, the overdue
    ''' penalty, interest due and total for the ต่อดอก or ไถ่ถอน caption. Called when the principal
    ''' box is left and, outside the save and edit modes, when the service date changes.
    ''' </summary>
    Friend Sub Calulator_Price()
        With Ad_New_Jumnum

            ' Runs first because it re-derives the end date and zeroes Txt_Over_Day and
            ' Txt_Total_Price, which the steps below then fill again.
            Call Calcula_day_End()
            ' Copies the principal back onto Ad_New_Jumnum so both forms show the same figure.
            Ad_New_Jumnum.Txt_Prd_Price.Text = Txt_Prd_Price.Text

            ' Interest per period is principal × percent ÷ 100; 10,000 at 3 gives 300, written as
            ' "300.00". Later steps read this formatted text back as a number.
            Dim Perent_Price As Double = Txt_Prd_Price.Text * Txt_Persen_Price.Text / 100
            Txt_Prd_PriceNext.Text = Perent_Price.ToString("#,##0.00")
            ' Only a bill with at least one period row goes further; for a bill not yet saved the
            ' count is 0 and only the per-period interest above is produced. Bil_Scalar runs
            ' whatever M_cd.Sql holds, so the query is assigned first.
            M_cd.Sql = "select count(*) from tb_Jumnum A inner join tb_Jumnum_Sub B ON A.Bil_ID=B.Bil_ID Where B.Bil_ID=@Bil_ID AND B.Shop_ID =@Shop_ID"
            If Bil_Scalar(.txt_Bil_ID.Text) > 0 Then
                ' Latest period of the bill, picked by the highest Level_ID; its Date_Start
                ' anchors the day count for ตามวัน interest.
                M_cd.Sql = "select TOP(1) A.Bil_type_Dok,B.Level_ID,B.Date_Start ,DATEDIFF(DAY, B.Date_Start , getdate()) AS Amount_Day from tb_Jumnum A inner join tb_Jumnum_Sub B ON A.Bil_ID=B.Bil_ID where B.Bil_ID=@Bil_ID AND B.Shop_ID =@Shop_ID Order By B.Level_ID DESC"
                Dim dt_type = Bil_DataTable(.txt_Bil_ID.Text)

                Try
                    ' Non-numeric boxes and an empty dt_type both end in the catch below, which
                    ' reports the message and leaves the boxes as far as they got.
                    Dim Type_Dok As String = Ad_New_Jumnum.Txt_Type_Dok.Text

                    ' ต่อดอก counts overdue days from the start picker to the service date,
                    ' whereas the ไถ่ถอน branch counts from the end picker.
                    If Btn_Confirm.Text = "ต่อดอก" Then

                        '--------------------------- วันที่เบี้ยปรับ-----------------
                        Dim dayNow As Date = M_gn.AdjustDateForLeapYear(DateTimePicker3_Service.Value)
                        Dim dayStart As Date = M_gn.AdjustDateForLeapYear(DateTimePicker1_Start.Value)
                        ' A service date before the start gives a negative difference, which
                        ' becomes 0 so no negative penalty arises.
                        Dim DateDif As Integer = DateDiff(DateInterval.Day, dayStart, dayNow)
                        If DateDif > 0 Then
                            Txt_Over_Day.Text = DateDif
                        Else
                            Txt_Over_Day.Text = 0
                        End If

                        ' Penalty is rate per day × overdue days; 20 per day over 5 days gives
                        ' 100.
                        Dim Over_Price As Double = Txt_Bath_Day.Text * Txt_Over_Day.Text
                        Dim Dok_Bath As Double
                        If Type_Dok = "ตามวัน" Then
                            Lbl_Prd_PriceNextBath.Text = "บาท/วัน"
                            ' Daily interest charges the days from the latest stored Date_Start to
                            ' the service date, capped at the term and floored at 0. With a 30-day
                            ' term and 40 days elapsed, 30 days are charged; at 300 per day that
                            ' is 9,000.
                            Dim old_Amount_Day As Integer = DateDiff(DateInterval.Day, M_gn.AdjustDateForLeapYear(CDate(dt_type.Rows(0)("Date_Start"))), M_gn.AdjustDateForLeapYear(DateTimePicker3_Service.Value))
                            Dim Amount_Day As Double
                            If old_Amount_Day > Txt_Qty_Day.Text Then
                                Amount_Day = Txt_Qty_Day.Text
                            ElseIf old_Amount_Day < 0 Then
                                Amount_Day = 0
                            Else
                                Amount_Day = old_Amount_Day
                            End If
                            Lbl_L_Type_Dok.Text = "คิด" & Type_Dok & " (" & Amount_Day & " วัน) ดอกเบี้ย :"
                            Dok_Bath = Txt_Prd_PriceNext.Text * Amount_Day
                        ElseIf Type_Dok = "ตามงวด" Then
                            Lbl_Prd_PriceNextBath.Text = "บาท/งวด"
                            Lbl_L_Type_Dok.Text = "(คิด" & Type_Dok & ") ดอกเบี้ย :"
                            Dok_Bath = Txt_Prd_PriceNext.Text

                        ElseIf Type_Dok = "ตามเดือน" Then
                            Lbl_Prd_PriceNextBath.Text = "บาท/เดือน"
                            Lbl_L_Type_Dok.Text = "(คิด" & Type_Dok & ") ดอกเบี้ย :"
                            Dok_Bath = Txt_Prd_PriceNext.Text

                        End If

                        Txt_Over_Day_Bath.Text = Over_Price.ToString("#,##0.00")
                        Txt_Dok_Bath.Text = Dok_Bath.ToString("#,##0.00")

                        ' Continuing leaves the principal out: total = interest + penalty, e.g.
                        ' 300 + 100 = 400.00.
                        Dim Total_price As Double = Dok_Bath + Over_Price
                        Txt_Total_Price.Text = Total_price.ToString("#,##0.00")

                    ElseIf Btn_Confirm.Text = "ไถ่ถอน" Then

                        ' ไถ่ถอน counts overdue days from the end picker to the service date,
                        ' clamped at 0 in the same way.
                        Dim dayNow As Date = M_gn.AdjustDateForLeapYear(DateTimePicker3_Service.Value)
                        Dim dayStart As Date = M_gn.AdjustDateForLeapYear(DateTimePicker2_END.Value)
                        Dim DateDif As Integer = DateDiff(DateInterval.Day, dayStart, dayNow)
                        If DateDif > 0 Then
                            Txt_Over_Day.Text = DateDif
                        Else
                            Txt_Over_Day.Text = 0
                        End If

                        Dim Over_Price As Double = Txt_Bath_Day.Text * Txt_Over_Day.Text

                        Txt_Over_Day_Bath.Text = Over_Price.ToString("#,##0.00")
                        Dim Dok_Bath As Double
                        ' Interest is derived exactly as in the ต่อดอก branch, so a change to one
                        ' branch usually needs the same change in the other.
                        If Type_Dok = "ตามวัน" Then
                            Lbl_Prd_PriceNextBath.Text = "บาท/วัน"
                            Dim old_Amount_Day As Integer = DateDiff(DateInterval.Day, M_gn.AdjustDateForLeapYear(CDate(dt_type.Rows(0)("Date_Start"))), M_gn.AdjustDateForLeapYear(DateTimePicker3_Service.Value))
                            Dim Amount_Day As Double
                            If old_Amount_Day > Txt_Qty_Day.Text Then
                                Amount_Day = Txt_Qty_Day.Text
                            ElseIf old_Amount_Day < 0 Then
                                Amount_Day = 0
                            Else
                                Amount_Day = old_Amount_Day
                            End If
                            Lbl_L_Type_Dok.Text = "คิด" & Type_Dok & " (" & Amount_Day & " วัน) ดอกเบี้ย :"
                            Dok_Bath = Txt_Prd_PriceNext.Text * Amount_Day
                        ElseIf Type_Dok = "ตามงวด" Then
                            Lbl_Prd_PriceNextBath.Text = "บาท/งวด"
                            Lbl_L_Type_Dok.Text = "(คิด" & Type_Dok & ") ดอกเบี้ย :"
                            Dok_Bath = Txt_Prd_PriceNext.Text

                        ElseIf Type_Dok = "ตามเดือน" Then
                            Lbl_Prd_PriceNextBath.Text = "บาท/เดือน"
                            Lbl_L_Type_Dok.Text = "(คิด" & Type_Dok & ") ดอกเบี้ย :"
                            Dok_Bath = Txt_Prd_PriceNext.Text
                        End If

                        ' When the payment type on Ad_New_Jumnum is หักดอก the interest box shows
                        ' 0 and the total is principal + penalty; otherwise the interest is added
                        ' too. Principal 10,000, penalty 100 and interest 300 give 10,100.00
                        ' versus 10,400.00.
                        If Ad_New_Jumnum.Txt_Type_pay.Text = "หักดอก" Then
                            Dim Total_price As Double = Txt_Prd_Price.Text + Over_Price
                            Txt_Dok_Bath.Text = 0.ToString("#,##0.00")
                            Txt_Total_Price.Text = Total_price.ToString("#,##0.00")
                        Else
                            Dim Total_price As Double = Txt_Prd_Price.Text + (Dok_Bath + Over_Price)
                            Txt_Dok_Bath.Text = Dok_Bath.ToString("#,##0.00")
                            Txt_Total_Price.Text = Total_price.ToString("#,##0.00")

                        End If

                    Else
                        ' Any other caption, such as บันทึกข้อมูล or แก้ไขข้อมูล, gets no total
                        ' here.
                        Txt_Total_Price.Text = "0.00"
                    End If
                Catch ex As Exception
                    M_cd.msg_confirm("คำนวนดอกเบี้ย ผิดพลาด " & ex.Message, "แจ้งเตือน")
                End Try
            End If

        End With
    End Sub
    ''' <summary>
    ''' Validates the inputs, then acts on the Btn_Confirm caption. Validation failures and a No
    ''' answer return early and keep the form open; every other path ends by closing it.
    ''' </summary>
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        Dim dayNow As Date
        Dim dayStart As Date
        Dim DateDif As Integer
        ' Start and end must be at least one day apart after M_gn.GetdateStart is applied to each;
        ' an exception in this check is swallowed and the checks below still run.
        Try
            dayStart = M_gn.GetdateStart(DateTimePicker1_Start.Value)
            dayNow = M_gn.GetdateStart(DateTimePicker2_END.Value)
            DateDif = DateDiff(DateInterval.Day, dayStart, dayNow)
            If DateDif < 1 Then
                DateTimePicker1_Start.Select()
                M_cd.msg_confirm("ระยะวันเริ่มต้นงวด-กับวันสิ้นสุดไม่ถูกต้อง ไม่ควรน้อยกว่า 1 วัน  !", "แจ้งเตือน")
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        ' Clear_texbox leaves the text "0" here, so this catches a term that was never chosen. The
        ' chained checks stop at the first failing box and focus it.
        If Txt_Qty_Day.Text = "0" Then
            M_cd.msg_confirm("จำนวนวันเป็น 0 กรุณาเลือก อัตราค่าบริการ !", "แจ้งเตือน")

        ElseIf Not IsNumeric(Txt_Prd_Alert.Text) Then
            M_cd.msg_confirm("กรุณาใส่ จำนวน วันแจ้เตือนก่อนครบกำหนด ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Prd_Alert.Focus()
            Txt_Prd_Alert.SelectAll()

        ElseIf Not IsNumeric(Txt_Over_Day.Text) Then
            M_cd.msg_confirm("กรุณาใส่ จำนวน วันที่เกินมา ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Over_Day.Focus()
            Txt_Over_Day.SelectAll()

        ElseIf Not IsNumeric(Txt_Over_Day_Bath.Text) Then
            M_cd.msg_confirm("กรุณาใส่ค่าปรับ ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Over_Day_Bath.Focus()
            Txt_Over_Day_Bath.SelectAll()
        ElseIf Txt_Over_Day_Bath.Text < 0 Then
            M_cd.msg_confirm("กรุณาใส่ค่าปรับ ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Over_Day_Bath.Focus()
            Txt_Over_Day_Bath.SelectAll()
        ElseIf Not IsNumeric(Txt_Orther_Bath.Text) Then
            M_cd.msg_confirm("กรุณาใส่ ค่าอื่นๆ ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Orther_Bath.Focus()
            Txt_Orther_Bath.SelectAll()
        ElseIf Not IsNumeric(Txt_Total_Price.Text) Then
            M_cd.msg_confirm("กรุณาใส่ ราคาค่ายริการ + ค่าปรับ ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Total_Price.Focus()
            Txt_Total_Price.SelectAll()
        Else
            ' Only ต่อดอก requires a receiver name before going on.
            If Btn_Confirm.Text = "ต่อดอก" Then
                If Not Txt_EM_Reciev_Money.Text <> "" Then
                    Txt_EM_Reciev_Money.Focus()
                    M_cd.msg_confirm("กรุณาใส่ ชื่อผู้รับเงิน !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If

            ' For a new bill, principal and per-period interest must each be at least 1.
            If Btn_Confirm.Text = "บันทึกข้อมูล" Then

                If Txt_Prd_Price.Text < 1 Then
                    Txt_Prd_Price.Focus()
                    Txt_Prd_Price.SelectAll()
                    M_cd.msg_confirm("กรุณากรอกข้อมูล ราคาเงินต้น-กู้ยืม หรือ ฝากขาย !", "แจ้งเตือน")
                    Exit Sub
                End If
                If Txt_Prd_PriceNext.Text < 1 Then
                    M_cd.msg_confirm("ไม่พบการคำนวนดอกเบี้ย 0.00 !", "แจ้งเตือน")
                    Exit Sub
                End If
                With Ad_New_Jumnum
                    'มีเลขบิลหรือยัง
                    If .txt_Bil_ID.Text = "" Then
                        ' With no bill number yet, Ad_New_Jumnum generates one before the
                        ' duplicate check below.
                        M_cd.msg_confirm("ยังไม่พบเลขที่บิล ระบบจะรันเลขใหม่", "แจ้งเตือน")
                        .genarate_ID_Auto()
                        .genarate_Auto_number()
                    End If
                    ' A number already present in tb_Jumnum for this shop is cleared and generated
                    ' afresh.
                    M_cd.Sql = "select count(Bil_ID) from tb_Jumnum Where Bil_ID=@Bil_ID AND Shop_ID =@Shop_ID"
                    If Bil_Scalar(.txt_Bil_ID.Text) > 0 Then
                        M_cd.msg_confirm("เลขที่บิลนี้มีอยู่แล้วหรือถูกใช้ไปแล้วก่อนน่านี้ ระบบจะรันเลขใหม่", "แจ้งเตือน")
                        .txt_Bil_ID.Text = ""
                        .genarate_ID_Auto()
                        .genarate_Auto_number()
                    End If
                    ' The contract number is refreshed from the start date once the bill number is
                    ' settled and before the user confirms.
                    .RefreshNewContractNumber(DateTimePicker1_Start.Value)
                    If M_cd.confirm("คุณต้องการ " & Btn_Confirm.Text & "  ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                        Exit Sub
                    End If
                    ' If the insert reports failure the handler stops here, so nothing is
                    ' previewed and the form stays open.
                    If Not .insert_into_tb_Jumnum_With_Sub_Transaction Then Exit Sub
                    .Check_Listview_NO_items()
                    .Line_Post_Messege1()


                    ' After a successful save the full agreement is previewed, a separate payment
                    ' bill is added for หักดอก, and the bill number box is locked.
                    M_bil.Fuc_Preview_Agreement_Full(.txt_Bil_ID.Text)
                    If .Txt_Type_pay.Text = "หักดอก" Then
                        M_bil.Fuc_Preview_Bil_type_pay_bath(.txt_Bil_ID.Text)
                    End If

                    .Text_bill_number.Enabled = False

                End With

            ElseIf Btn_Confirm.Text = "ต่อดอก" Then

                If M_cd.confirm("คุณต้องการ " & Btn_Confirm.Text & "  ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                    Exit Sub
                End If

                With Ad_New_Jumnum

                    ' Level count shown on this form; the row updated below is numbered one lower,
                    ' so 3 here updates Level_ID "2", passed as text.
                    Dim count_Level_ID_Sub As Integer = txt_Count_Level_ID.Text
                    M_cd.Sql = "select count (*) from Tb_Jumnum_Sub Where Bil_ID =@Bil_ID AND Shop_ID =@Shop_ID"
                    ' The update runs only when the bill already has rows in Tb_Jumnum_Sub; the
                    ' next period is inserted either way.
                    If Bil_Scalar(.txt_Bil_ID.Text) > 0 Then
                        M_cd.connect()
                        ' Stamps the existing period as ต่อดอก with service date, receiver,
                        ' penalty, interest, total and other charges; that row's dates, term and
                        ' principal stay as stored.
                        M_cd.Sql = "Update Tb_Jumnum_Sub Set Date_Service=@Date_Service,Remark=@Remark,EM_Money=@EM_Money,Status=@Status, Over_Day=@Over_Day, Total_Price=@Total_Price,Over_day_Bath=@Over_day_Bath,Dok_Bath=@Dok_Bath,DateTime_at=@DateTime_at,Orther_detail=@Orther_detail,Orther_bath=@Orther_bath Where Bil_ID =@Bil_ID AND Shop_ID =@Shop_ID AND Level_ID =@Level_ID"
                        ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn,
                        ' anything else M_cd.Cn2, the same rule Bil_Command uses.
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If

                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Date_Service", M_gn.GetdateStart(DateTimePicker3_Service.Value))
                        M_cd.cmd.Parameters.AddWithValue("EM_Money", Txt_EM_Reciev_Money.Text)
                        M_cd.cmd.Parameters.AddWithValue("Status", "ต่อดอก")
                        M_cd.cmd.Parameters.AddWithValue("Remark", Txt_Remark.Text)
                        M_cd.cmd.Parameters.AddWithValue("Over_Day", CDbl(Txt_Over_Day.Text))
                        M_cd.cmd.Parameters.AddWithValue("Total_Price", CDbl(Txt_Total_Price.Text))
                        M_cd.cmd.Parameters.AddWithValue("Over_day_Bath", CDbl(Txt_Over_Day_Bath.Text))
                        M_cd.cmd.Parameters.AddWithValue("Dok_Bath", CDbl(Txt_Dok_Bath.Text))
                        M_cd.cmd.Parameters.AddWithValue("DateTime_at", Now)
                        ' The other-charge description is stored only when the amount is at least
                        ' 1; otherwise an empty string goes in.
                        If Txt_Orther_Bath.Text < 1 Then
                            M_cd.cmd.Parameters.AddWithValue("Orther_detail", "")
                        Else
                            M_cd.cmd.Parameters.AddWithValue("Orther_detail", Lbl_Orther_Bath.Text)
                        End If
                        M_cd.cmd.Parameters.AddWithValue("Orther_bath", CDbl(Txt_Orther_Bath.Text))
                        M_cd.cmd.Parameters.AddWithValue("Bil_ID", .txt_Bil_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("Level_ID", CStr(count_Level_ID_Sub - 1))
                        If M_cd.cmd.ExecuteNonQuery = 0 Then
                        End If
                    End If

                    ' Order matters: the old period is updated before
                    ' Ad_New_Jumnum.insert_into_tb_Jumnum_Sub adds the next one, with the list
                    ' reset and the new-level button disabled in between.
                    .Reset_Listview()
                    .Btn_New_Level.Enabled = False

                    .insert_into_tb_Jumnum_Sub()

                    .Check_Listview_NO_items()
                    .Line_Post_Messege2()

                End With

                'พิมพ์ บิล ต่อดอก 
                If My.Settings.Print_Titon = "" Then
                    ' An empty Print_Titon setting selects A5, "1" A4 and "2" the 80 label; any
                    ' other value prints nothing. The continuation print uses the level count
                    ' minus one, the row just updated.
                    Print_Preview2_Mini_A5()
                ElseIf My.Settings.Print_Titon = "1" Then
                    Print_Preview2_Mini_A4()
                ElseIf My.Settings.Print_Titon = "2" Then
                    Print_Preview2_Mini_Lable80()
                End If
            ElseIf Btn_Confirm.Text = "แก้ไขข้อมูล" Then
                If M_cd.confirm("คุณต้องการ " & Btn_Confirm.Text & "  ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                    Exit Sub
                End If
                M_cd.connect()
                With Ad_New_Jumnum
                    ' Rewrites every editable column of the current period, including dates, term,
                    ' alert days, principal, percent and the status from Txt_Status. It targets
                    ' Level_ID equal to txt_Count_Level_ID itself, not one lower as ต่อดอก does.
                    M_cd.Sql = "Update Tb_Jumnum_Sub Set Date_Service=@Date_Service,Date_Start=@Date_Start,Date_END=@Date_END,Qty_Day=@Qty_Day,Alert_Day=@Alert_Day,Prd_Price=@Prd_Price,Persen_Price=@Persen_Price,Prd_Price_Next=@Prd_Price_Next,Remark=@Remark,EM_Money=@EM_Money,Status=@Status,Over_Day=@Over_Day,Over_day_Bath=@Over_day_Bath, Total_Price=@Total_Price, Dok_Bath=@Dok_Bath,DateTime_at=@DateTime_at,Orther_detail=@Orther_detail,Orther_bath=@Orther_bath Where Bil_ID =@Bil_ID AND Level_ID =@Level_ID AND Shop_ID =@Shop_ID"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Date_Service", M_gn.GetdateStart(DateTimePicker3_Service.Value))
                    M_cd.cmd.Parameters.AddWithValue("Date_Start", M_gn.GetdateStart(DateTimePicker1_Start.Value))
                    M_cd.cmd.Parameters.AddWithValue("Date_END", M_gn.GetdateStart(DateTimePicker2_END.Value))
                    M_cd.cmd.Parameters.AddWithValue("Qty_Day", Txt_Qty_Day.Text)
                    M_cd.cmd.Parameters.AddWithValue("Alert_Day", Txt_Prd_Alert.Text)
                    M_cd.cmd.Parameters.AddWithValue("Prd_Price", CDbl(Txt_Prd_Price.Text))
                    M_cd.cmd.Parameters.AddWithValue("Persen_Price", CDbl(Txt_Persen_Price.Text))
                    M_cd.cmd.Parameters.AddWithValue("Prd_Price_Next", CDbl(Txt_Prd_PriceNext.Text))
                    M_cd.cmd.Parameters.AddWithValue("EM_Money", Txt_EM_Reciev_Money.Text)
                    M_cd.cmd.Parameters.AddWithValue("Status", Txt_Status.Text)
                    M_cd.cmd.Parameters.AddWithValue("Remark", Txt_Remark.Text)
                    M_cd.cmd.Parameters.AddWithValue("Over_Day", CDbl(Txt_Over_Day.Text))
                    M_cd.cmd.Parameters.AddWithValue("Over_day_Bath", CDbl(Txt_Over_Day_Bath.Text))
                    M_cd.cmd.Parameters.AddWithValue("Total_Price", CDbl(Txt_Total_Price.Text))
                    M_cd.cmd.Parameters.AddWithValue("Dok_Bath", CDbl(Txt_Dok_Bath.Text))
                    M_cd.cmd.Parameters.AddWithValue("DateTime_at", Now)
                    If Txt_Orther_Bath.Text < 1 Then
                        M_cd.cmd.Parameters.AddWithValue("Orther_detail", "")
                    Else
                        M_cd.cmd.Parameters.AddWithValue("Orther_detail", Lbl_Orther_Bath.Text)
                    End If

                    M_cd.cmd.Parameters.AddWithValue("Orther_bath", CDbl(Txt_Orther_Bath.Text))
                    M_cd.cmd.Parameters.AddWithValue("Bil_ID", .txt_Bil_ID.Text)
                    M_cd.cmd.Parameters.AddWithValue("Level_ID", txt_Count_Level_ID.Text)
                    M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

                    If M_cd.cmd.ExecuteNonQuery = 0 Then
                    End If
                    .Reset_Listview()
                    ' The bill list is refreshed only while Jumnum_List_Bil is visible.
                    If Jumnum_List_Bil.Visible Then
                        Jumnum_List_Bil.Searcth_Listview(True)
                    End If

                    .Check_Listview_NO_items()

                    ' A หลุดสัญญา status disables the add-level and exit buttons on Ad_New_Jumnum.
                    If Txt_Status.Text = "หลุดสัญญา" Then
                        .Btn_Ad_Level.Enabled = False
                        .Btn_Out_Off_Bill_Exit.Enabled = False

                    End If

                End With
            ElseIf Btn_Confirm.Text = "ไถ่ถอน" Then
                If M_cd.confirm("คุณต้องการ " & Btn_Confirm.Text & "  ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                    Exit Sub
                End If

                With Ad_New_Jumnum
                    M_cd.Sql = "select count (*) from Tb_Jumnum_Sub Where Bil_ID =@Bil_ID AND Shop_ID =@Shop_ID"
                    If Bil_Scalar(.txt_Bil_ID.Text) > 0 Then
                        M_cd.connect()
                        ' Stamps the current period, Level_ID equal to txt_Count_Level_ID, with
                        ' ไถ่ถอน and the final amounts.
                        M_cd.Sql = "Update Tb_Jumnum_Sub Set Date_Service=@Date_Service,Remark=@Remark,EM_Money=@EM_Money,Status=@Status,Over_Day=@Over_Day,Over_day_Bath=@Over_day_Bath, Total_Price=@Total_Price, Dok_Bath=@Dok_Bath,DateTime_at=@DateTime_at,Orther_detail=@Orther_detail,Orther_bath=@Orther_bath Where Bil_ID =@Bil_ID AND Level_ID =@Level_ID AND Shop_ID =@Shop_ID"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If

                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Date_Service", M_gn.GetdateStart(DateTimePicker3_Service.Value))
                        M_cd.cmd.Parameters.AddWithValue("EM_Money", Txt_EM_Reciev_Money.Text)
                        M_cd.cmd.Parameters.AddWithValue("Status", "ไถ่ถอน")
                        M_cd.cmd.Parameters.AddWithValue("Remark", Txt_Remark.Text)
                        M_cd.cmd.Parameters.AddWithValue("Over_Day", CDbl(Txt_Over_Day.Text))
                        M_cd.cmd.Parameters.AddWithValue("Over_day_Bath", CDbl(Txt_Over_Day_Bath.Text))
                        M_cd.cmd.Parameters.AddWithValue("Total_Price", CDbl(Txt_Total_Price.Text))
                        M_cd.cmd.Parameters.AddWithValue("Dok_Bath", CDbl(Txt_Dok_Bath.Text))
                        M_cd.cmd.Parameters.AddWithValue("DateTime_at", Now)
                        If Txt_Orther_Bath.Text < 1 Then
                            M_cd.cmd.Parameters.AddWithValue("Orther_detail", "")
                        Else
                            M_cd.cmd.Parameters.AddWithValue("Orther_detail", Lbl_Orther_Bath.Text)
                        End If

                        M_cd.cmd.Parameters.AddWithValue("Orther_bath", CDbl(Txt_Orther_Bath.Text))
                        M_cd.cmd.Parameters.AddWithValue("Bil_ID", .txt_Bil_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("Level_ID", txt_Count_Level_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

                        If M_cd.cmd.ExecuteNonQuery = 0 Then
                        End If
                    End If

                    ' After ไถ่ถอน the new-level, add-level and exit buttons on Ad_New_Jumnum are
                    ' all disabled.
                    .Line_Post_Messege3()

                    .Reset_Listview()

                    .Btn_New_Level.Enabled = False
                    .Btn_Ad_Level.Enabled = False
                    .Btn_Out_Off_Bill_Exit.Enabled = False
                End With

                If Jumnum_List_Bil.Visible Then
                    Jumnum_List_Bil.Searcth_Listview(True)
                End If

                ' An empty setting prints A5 through Print_Preview2_Mini_Report2_2_Titon, "1"
                ' prints A4 through Print_Preview2_Mini_A4 and "2" prints the 80 label; each uses
                ' txt_Count_Level_ID without subtracting one.
                If My.Settings.Print_Titon = "" Then
                    Print_Preview2_Mini_Report2_2_Titon()
                ElseIf My.Settings.Print_Titon = "1" Then
                    Print_Preview2_Mini_A4()
                ElseIf My.Settings.Print_Titon = "2" Then
                    Print_Preview2_Mini_Report2_2_Titon_Lable80()
                End If

            End If

            ' Also reached when the caption matches none of the four modes, in which case the form
            ' simply closes.
            Call Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Every close goes through Clear_texbox, which returns all inputs to their defaults.
    ''' </summary>
    Private Sub Ad_New_Jumnum_Level_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call Clear_texbox()
    End Sub

    ''' <summary>
    ''' Defaults: all dates now, term "0" (which the confirm handler rejects), alert days 3, amounts
    ''' "0.00", empty receiver, status and remark, editable overdue boxes, a visible price group and
    ''' a 550 × 670 window.
    ''' </summary>
    Private Sub Clear_texbox()
        DateTimePicker1_Start.Value = Now
        DateTimePicker2_END.Value = Now
        DateTimePicker3_Service.Value = Now
        Txt_Qty_Day.Text = "0"
        Txt_Prd_Alert.Text = "3"
        Txt_Prd_Price.Text = "0.00"
        Txt_Persen_Price.Text = "0.00"
        Txt_Bath_Day.Text = "0.00"
        Txt_Prd_PriceNext.Text = "0.00"
        Txt_EM_Reciev_Money.Text = ""
        Txt_Status.Text = ""
        Txt_Remark.Text = ""
        Txt_Over_Day.Text = "0"
        Txt_Over_Day_Bath.Text = "0.00"
        Txt_Over_Day.Enabled = True
        Txt_Over_Day_Bath.Enabled = True
        Txt_Total_Price.Text = "0.00"
        Lbl_Overday.Text = "เกินระยะไป(วัน) :"
        Lbl_L_Type_Dok.Text = "ดอกเบี้ย :"
        Txt_Dok_Bath.Text = "0.00"
        Lbl_Orther_Bath.Text = "ค่าอื่นๆ.."
        Txt_Orther_Bath.Text = "0.00"
        GroupBox3_Price.Visible = True
        Me.Size = New System.Drawing.Size(550, 670)
    End Sub

    ''' <summary>
    ''' Enter in the principal box jumps to the confirm button; Handled keeps the key out of the
    ''' text box.
    ''' </summary>
    Private Sub Txt_Prd_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Price.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Confirm.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A non-numeric principal is reported and focus is pulled back; a valid one is rewritten with
    ''' thousands separators and two decimals, and everything is recalculated.
    ''' </summary>
    Private Sub Txt_Prd_Price_Leave(sender As Object, e As EventArgs) Handles Txt_Prd_Price.Leave
        If Not IsNumeric(Txt_Prd_Price.Text) Then
            M_cd.msg_confirm("กรุณาใส่ ราคา ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Prd_Price.Focus()
            Txt_Prd_Price.SelectAll()
        Else
            Dim Price As Double = Txt_Prd_Price.Text
            Txt_Prd_Price.Text = Price.ToString("#,##0.00")
            Call Calulator_Price()
        End If
    End Sub

    ''' <summary>
    ''' Derives the end date from the start date and term and sets the term and rate labels for the
    ''' interest type on Ad_New_Jumnum. It also zeroes overdue days and total, so callers
    ''' recalculate afterwards.
    ''' </summary>
    Friend Sub Calcula_day_End()
        ' CDbl first lets formatted text such as "30.00" through, then CInt rounds it to whole
        ' days.
        Qty_day = CInt(CDbl(Txt_Qty_Day.Text))
        If Ad_New_Jumnum.Txt_Type_Dok.Text = "ตามเดือน" Then

            ' A monthly bill ends one calendar month after the start and its term becomes 1;
            ' AddMonths clamps to month end, so 31 January ends on the last day of February.
            DateTimePicker2_END.Value = DateTimePicker1_Start.Value.AddMonths(1)
            Dim dt As Date = M_gn.AdjustDateForLeapYear(DateTimePicker2_END.Value)
            DateTimePicker2_END.Value = dt
            Txt_Over_Day.Text = 0
            Txt_Total_Price.Text = "0.00"
            Lbl_Prd_PriceNextBath.Text = "บาท/เดือน"
            Lbl_Qty_Day.Text = "ระยะเวลา/เดือน"
            Txt_Qty_Day.Text = 1
            Lbl_Qty_Day_unit.Text = "เดือน"
        Else
            ' Daily and per-period bills end Qty_day days after the start; 1 March with a 30-day
            ' term ends 31 March.
            DateTimePicker2_END.Value = DateTimePicker1_Start.Value.AddDays(Qty_day)
            Dim dt As Date = M_gn.AdjustDateForLeapYear(DateTimePicker2_END.Value)
            DateTimePicker2_END.Value = dt
            Txt_Over_Day.Text = 0
            Txt_Total_Price.Text = "0.00"
            Lbl_Qty_Day_unit.Text = "วัน"
            If Ad_New_Jumnum.Txt_Type_Dok.Text = "ตามงวด" Then
                Lbl_Qty_Day.Text = "ระยะเวลา/งวด"
                Lbl_Prd_PriceNextBath.Text = "บาท/งวด"
            Else
                Lbl_Prd_PriceNextBath.Text = "บาท/วัน"
                Lbl_Qty_Day.Text = "ระยะเวลา/วัน"
            End If
        End If


    End Sub

    ''' <summary>
    ''' In save mode the contract number follows the start date. In save and edit modes the end date
    ''' is re-derived by Calcula_day_End; otherwise it moves with the start and overdue days are
    ''' counted against the database server's current date.
    ''' </summary>
    Private Sub DateTimePicker1_Start_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1_Start.ValueChanged
        If Btn_Confirm.Text = "บันทึกข้อมูล" Then
            Ad_New_Jumnum.RefreshNewContractNumber(DateTimePicker1_Start.Value)
        End If

        Qty_day = CInt(CDbl(Txt_Qty_Day.Text))
        If Btn_Confirm.Text = "บันทึกข้อมูล" Or Btn_Confirm.Text = "แก้ไขข้อมูล" Then
            Call Calcula_day_End()
        Else
            DateTimePicker2_END.Value = DateTimePicker1_Start.Value.AddDays(Qty_day)
            '///////วันที่เกิน//////////////////////////////////////////////////////////////
            M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd')as YMD"
            ' Today comes from the database server via getdate(), not the local clock; only the
            ' To_day column is read.
            Dim dt_Now As DataTable = M_cd.cmd_excuteTeDataTable()

            Dim dayNow As Date = dt_Now.Rows(0)("To_day")
            Dim DayEnd As Date = DateTimePicker2_END.Value
            ' Overdue days run from the new end date to server today. A 30-day term started 35
            ' days back ends 5 days ago, so 5 overdue days; at 20 per day and 300 interest the
            ' total becomes 400.00.
            Dim DateDif As Integer = DateDiff(DateInterval.Day, DayEnd, dayNow)
            If DateDif > 0 Then
                ' Writing Txt_Over_Day raises its TextChanged handler, which in ต่อดอก mode
                ' re-totals; the lines below then overwrite Txt_Total_Price with interest +
                ' penalty.
                Txt_Over_Day.Text = DateDif
                Try
                    DateTimePicker2_END.Value = DateTimePicker1_Start.Value.AddDays(Qty_day)
                    Dim Perent_Price As Double = Txt_Prd_Price.Text * Txt_Persen_Price.Text / 100
                    Txt_Prd_PriceNext.Text = Perent_Price.ToString("#,##0.00")
                    Dim Over_Day As Double = Txt_Over_Day.Text
                    Dim Over_Price As Double = Txt_Bath_Day.Text * Over_Day
                    Dim Total_price As Double = Txt_Prd_PriceNext.Text + Over_Price
                    Txt_Total_Price.Text = Total_price.ToString("#,##0.00")
                Catch ex As Exception
                    M_cd.msg_confirm("คำนวนราคา เมื่อมีการแก้วันที่เริ่มย้อนหลัง ผิดพลาด " & ex.Message, "แจ้งเตือน")
                End Try
            Else
                ' When not overdue, days and total are reset to zero rather than recalculated.
                Txt_Over_Day.Text = 0
                Txt_Total_Price.Text = "0.00"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Every key press is swallowed, so the status text can't be typed into.
    ''' </summary>
    Private Sub Txt_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Status.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' ต่อดอก prints the period just stamped, level count minus one; ไถ่ถอน prints the current
    ''' level. Any other caption prints nothing.
    ''' </summary>
    Private Sub Print_Preview2_Mini_A4()
        With Ad_New_Jumnum
            If Btn_Confirm.Text = "ต่อดอก" Then
                M_bil.Print_Mini_A4(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text) - 1)

            ElseIf Btn_Confirm.Text = "ไถ่ถอน" Then
                M_bil.Print_Titon_A4(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text))
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same level rule as the A4 printer, with the A5 layouts.
    ''' </summary>
    Private Sub Print_Preview2_Mini_A5()
        With Ad_New_Jumnum
            If Btn_Confirm.Text = "ต่อดอก" Then
                M_bil.Print_Mini_A5(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text) - 1)

            ElseIf Btn_Confirm.Text = "ไถ่ถอน" Then
                M_bil.Print_Titon_A5(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text))
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same level rule as the A4 printer, with the 80 label layouts.
    ''' </summary>
    Private Sub Print_Preview2_Mini_Lable80()
        With Ad_New_Jumnum
            If Btn_Confirm.Text = "ต่อดอก" Then
                M_bil.Print_Mini_Lable80(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text) - 1)

            ElseIf Btn_Confirm.Text = "ไถ่ถอน" Then
                M_bil.Print_Titon_Lable80(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text))
            End If
        End With

    End Sub

    ''' <summary>
    ''' This and the label version print the ไถ่ถอน document whatever the caption.
    ''' </summary>
    Private Sub Print_Preview2_Mini_Report2_2_Titon()
        With Ad_New_Jumnum

            M_bil.Print_Titon_A5(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text))


        End With

    End Sub

    Private Sub Print_Preview2_Mini_Report2_2_Titon_Lable80()
        With Ad_New_Jumnum

            M_bil.Print_Titon_Lable80(.txt_Bil_ID.Text, CInt(txt_Count_Level_ID.Text))


        End With

    End Sub


    ''' <summary>
    ''' In save and edit modes the service date is copied into the start date, whose own
    ''' ValueChanged handler runs first, and the end date is derived again; otherwise the bill is
    ''' re-priced as of the new service date.
    ''' </summary>
    Private Sub DateTimePicker3_Service_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker3_Service.ValueChanged
        If Btn_Confirm.Text = "บันทึกข้อมูล" Or Btn_Confirm.Text = "แก้ไขข้อมูล" Then
            DateTimePicker1_Start.Value = DateTimePicker3_Service.Value
            Call Calcula_day_End()
        Else
            Call Calulator_Price()
        End If
    End Sub

    ''' <summary>
    ''' An empty box is allowed silently while typing; other non-numeric text is reported. In ต่อดอก
    ''' mode a numeric value re-derives penalty, interest due and total from the latest stored
    ''' period.
    ''' </summary>
    Private Sub Txt_Over_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Over_Day.TextChanged

        If Not IsNumeric(Txt_Over_Day.Text) Then
            If Txt_Over_Day.Text <> "" Then
                Txt_Over_Day.Focus()
                Txt_Over_Day.SelectAll()
                M_cd.msg_confirm("กรุณาใส่ ค่า ให้ถูกต้อง !", "แจ้งเตือน")

            End If
        Else

            If Btn_Confirm.Text = "ต่อดอก" Then
                Try
                    ' Any failure below, such as a bill with no period row, is swallowed and
                    ' leaves the earlier figures in place.
                    M_cd.Sql = "select TOP(1) A.Bil_type_Dok,B.Level_ID,B.Date_Start ,DATEDIFF(DAY, B.Date_Start , getdate()) AS Amount_Day from tb_Jumnum A inner join tb_Jumnum_Sub B ON A.Bil_ID=B.Bil_ID where B.Bil_ID=@Bil_ID AND B.Shop_ID =@Shop_ID Order By B.Level_ID DESC"
                    Dim dt_type = Bil_DataTable(Ad_New_Jumnum.txt_Bil_ID.Text)

                    Dim Over_Price As Double = Txt_Bath_Day.Text * Txt_Over_Day.Text

                    Txt_Over_Day_Bath.Text = Over_Price.ToString("#,##0.00")
                    Dim Dok_Bath As Double
                    Dim Total_price As Double
                    If dt_type.Rows(0)("Bil_type_Dok").ToString = "ตามวัน" Then
                        Lbl_Prd_PriceNextBath.Text = "บาท/วัน"
                        ' Both dates pass through M_gn.GetdateStart here, while Calulator_Price
                        ' uses M_gn.AdjustDateForLeapYear; the clamp to between 0 and the term is
                        ' the same.
                        Dim old_Amount_Day As Integer = DateDiff(DateInterval.Day, CDate(M_gn.GetdateStart(CDate(dt_type.Rows(0)("Date_Start")))), CDate(M_gn.GetdateStart(DateTimePicker3_Service.Value)))
                        Dim Amount_Day As Double
                        If old_Amount_Day > Txt_Qty_Day.Text Then
                            Amount_Day = Txt_Qty_Day.Text
                        ElseIf old_Amount_Day < 0 Then
                            Amount_Day = 0
                        Else
                            Amount_Day = old_Amount_Day
                        End If
                        Lbl_L_Type_Dok.Text = "คิด" & dt_type.Rows(0)("Bil_type_Dok").ToString & " (" & Amount_Day & " วัน) ดอกเบี้ย :"
                        Dok_Bath = Txt_Prd_PriceNext.Text * Amount_Day
                    Else
                        ' Every type other than ตามวัน, ตามเดือน included, charges one flat period
                        ' here and gets the บาท/งวด label.
                        Lbl_Prd_PriceNextBath.Text = "บาท/งวด"
                        Lbl_L_Type_Dok.Text = "(คิด" & dt_type.Rows(0)("Bil_type_Dok").ToString & ") ดอกเบี้ย :"
                        Dok_Bath = Txt_Prd_PriceNext.Text
                    End If
                    Txt_Dok_Bath.Text = Dok_Bath.ToString("#,##0.00")
                    Total_price = Dok_Bath + Over_Price
                    Txt_Total_Price.Text = Total_price.ToString("#,##0.00")
                Catch ex As Exception

                End Try

            End If

        End If

    End Sub

    Private Sub Txt_Over_Day_Bath_TextChanged(sender As Object, e As EventArgs) Handles Txt_Over_Day_Bath.TextChanged
        ' Focused is the property, not the Focus method. The total is recalculated only when this
        ' box already has input focus.
        If Txt_Over_Day_Bath.Focused Then

            ' An emptied box is skipped, so clearing it while typing raises no warning.
            If Txt_Over_Day_Bath.Text <> "" Then
                Call Calcurato_Total_Price()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same focus guard: only typing in the interest box itself re-totals.
    ''' </summary>
    Private Sub Txt_Dok_Bath_TextChanged(sender As Object, e As EventArgs) Handles Txt_Dok_Bath.TextChanged
        If Txt_Dok_Bath.Focused Then
            If Txt_Dok_Bath.Text <> "" Then
                Call Calcurato_Total_Price()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same focus guard for the other-charge amount.
    ''' </summary>
    Private Sub Txt_Orther_Bath_TextChanged(sender As Object, e As EventArgs) Handles Txt_Orther_Bath.TextChanged
        If Txt_Orther_Bath.Focused Then
            If Txt_Orther_Bath.Text <> "" Then
                Call Calcurato_Total_Price()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-totals after a manual edit. ต่อดอก and แก้ไขข้อมูล add interest, penalty and other
    ''' charges; ไถ่ถอน adds the principal too, e.g. 10,000 + 300 + 100 + 50 = 10,450.00. In
    ''' บันทึกข้อมูล mode nothing changes.
    ''' </summary>
    Private Sub Calcurato_Total_Price()
        ' Only the interest and other-charge boxes are checked; if either is non-numeric and at
        ' least one is non-empty, focus goes to the interest box. A non-numeric penalty makes CDbl
        ' throw inside the Try below, leaving the total as it was.
        If Not IsNumeric(Txt_Dok_Bath.Text) Or Not IsNumeric(Txt_Orther_Bath.Text) Then
            If Txt_Dok_Bath.Text <> "" Or Txt_Orther_Bath.Text <> "" Then
                Txt_Dok_Bath.Focus()
                Txt_Dok_Bath.SelectAll()
                M_cd.msg_confirm("กรุณาใส่ ค่า ให้ถูกต้อง !", "แจ้งเตือน")

            End If
        Else

            If Btn_Confirm.Text = "ต่อดอก" Or Btn_Confirm.Text = "แก้ไขข้อมูล" Then

                Try
                    Dim Total_price As Double = CDbl(Txt_Dok_Bath.Text) + CDbl(Txt_Over_Day_Bath.Text) + CDbl(Txt_Orther_Bath.Text)
                    Txt_Total_Price.Text = Total_price.ToString("#,##0.00")
                Catch ex As Exception

                End Try

            ElseIf Btn_Confirm.Text = "ไถ่ถอน" Then
                Try
                    Dim Total_price As Double = CDbl(Txt_Prd_Price.Text) + CDbl(Txt_Dok_Bath.Text) + CDbl(Txt_Over_Day_Bath.Text) + CDbl(Txt_Orther_Bath.Text)
                    Txt_Total_Price.Text = Total_price.ToString("#,##0.00")
                Catch ex As Exception

                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter walks the amount boxes in order: overdue days, penalty, interest, other charges,
    ''' total, then the confirm button.
    ''' </summary>
    Private Sub Txt_Over_Day_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Over_Day.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Over_Day_Bath.Focus()
            Txt_Over_Day_Bath.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Clicking selects the whole other-charge description so it can be overwritten at once; the
    ''' confirm handler stores this text as Orther_detail.
    ''' </summary>
    Private Sub Lbl_Orther_Bath_Click(sender As Object, e As EventArgs) Handles Lbl_Orther_Bath.Click
        Lbl_Orther_Bath.SelectAll()
    End Sub

    ''' <summary>
    ''' A numeric amount is rewritten with two decimals. Under 1 the description returns to its
    ''' default text on a WhiteSmoke background; from 1 up the background turns white. Non-numeric
    ''' text makes the comparison throw, which is swallowed.
    ''' </summary>
    Private Sub Txt_Orther_Bath_Leave(sender As Object, e As EventArgs) Handles Txt_Orther_Bath.Leave
        Try

            If IsNumeric(Txt_Orther_Bath.Text) Then
                Dim bath As Double = (Txt_Orther_Bath.Text)
                Txt_Orther_Bath.Text = bath.ToString("#,##0.00")
            End If
            If Txt_Orther_Bath.Text < 1 Then
                Lbl_Orther_Bath.BackColor = Color.WhiteSmoke
                Lbl_Orther_Bath.Text = "ค่าอื่นๆ.."
            Else
                Lbl_Orther_Bath.BackColor = Color.White
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The interest is rewritten only when numeric; other text is left for Calcurato_Total_Price
    ''' and the confirm checks to report.
    ''' </summary>
    Private Sub Txt_Dok_Bath_Leave(sender As Object, e As EventArgs) Handles Txt_Dok_Bath.Leave
        If IsNumeric(Txt_Dok_Bath.Text) Then
            Dim bath As Double = (Txt_Dok_Bath.Text)
            Txt_Dok_Bath.Text = bath.ToString("#,##0.00")
        End If

    End Sub

    Private Sub Txt_Over_Day_Bath_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Over_Day_Bath.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Dok_Bath.Focus()
            Txt_Dok_Bath.SelectAll()
        End If
    End Sub

    Private Sub Txt_Dok_Bath_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Dok_Bath.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Orther_Bath.Focus()
            Txt_Orther_Bath.SelectAll()
        End If
    End Sub

    Private Sub Txt_Orther_Bath_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Orther_Bath.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Total_Price.Focus()
            Txt_Total_Price.SelectAll()
        End If
    End Sub


    Private Sub Txt_Total_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Total_Price.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Confirm.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Builds a command from the SQL currently in M_cd.Sql with Bil_ID and the current shop bound,
    ''' so callers assign M_cd.Sql before calling Bil_Scalar or Bil_DataTable. The connection
    ''' follows the same setting rule as the updates in the confirm handler.
    ''' </summary>
    Private Function Bil_Command(ByVal bilID As String) As SqlClient.SqlCommand
        M_cd.connect()
        Dim cmd As SqlClient.SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        cmd.Parameters.AddWithValue("Bil_ID", bilID)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        Return cmd
    End Function

    ''' <summary>
    ''' Converts the first column of the first row to Integer; the callers here use count queries,
    ''' which return one row. The command is disposed afterwards.
    ''' </summary>
    Private Function Bil_Scalar(ByVal bilID As String) As Integer
        Using cmd As SqlClient.SqlCommand = Bil_Command(bilID)
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Fills a new table with every row of the current query; an empty result gives a table with no
    ''' rows, so a caller reading Rows(0) then throws.
    ''' </summary>
    Private Function Bil_DataTable(ByVal bilID As String) As DataTable
        Dim dt As New DataTable
        Using cmd As SqlClient.SqlCommand = Bil_Command(bilID)
            Using da As New SqlClient.SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function
End Class
