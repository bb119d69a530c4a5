''' <summary>
''' Lets the user pick an SMS credit package, request a top-up, and review top-ups, usage and the
''' active balance for the machine and project held in cmb and pjname. On load it builds one button
''' per row of tb_sms_cupong, then fills the top-up grid, the usage grid for the chosen date range
''' and the totals grid. Clicking a package button loads its credit into Txt_money and its price
''' into cp_price, which Btn_ad_credit_Click later passes to Send_SMS. Each database step is skipped
''' when InternetConnecttion returns False, and each query is placed in the shared SqlR before
''' cmd_excuteTeDataTableR runs it and returns a DataTable.
''' </summary>
Class frm_SMS_adcredit
    ''' <summary>
    ''' Price text of the last picked package. Get_money sets it, Btn_ad_credit_Click converts it
    ''' with CDbl for the confirm prompt and sends it, and FormClosing clears it.
    ''' </summary>
    Dim cp_price As String

    'Credit
    Dim Btn_H_ID As String
    Dim Btn_H_Name As String

    ''' <summary>
    ''' Grid fonts are set first, then the pickers default to the first and last day of the current
    ''' month before List_cut_credit runs, because that list reads both pickers to bound its query.
    ''' </summary>
    Private Sub frm_SMS_adcredit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        '-------------
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
        End With
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
        End With
        With DataGridView3
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
        End With
        '--------------
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        '-----------------
        cupong_credit()
        '-----------
        List_ad_credit()
        '------
        List_cut_credit()
        Total_credit()
        '--------
        Lbl_comname.Text = comname
    End Sub
    ''' <summary>
    ''' Clears the picked price when the form closes, so a later showing of this form does not carry
    ''' over the previous package's price.
    ''' </summary>
    Private Sub Jumnum_Line_Post_adcredit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        cp_price = ""
    End Sub
    ''' <summary>
    ''' All three layout radio buttons share this pattern: the panel is rebuilt only when the
    ''' clicked button ends up checked, so the new flow direction takes effect.
    ''' </summary>
    Private Sub RadioButton1_Left_Ligth_Click(sender As Object, e As EventArgs) Handles RadioButton1_Left_Ligth.Click
        If RadioButton1_Left_Ligth.Checked = True Then
            cupong_credit()
        End If
    End Sub
    Private Sub RadioButton2_Top_Dow_Click(sender As Object, e As EventArgs) Handles RadioButton2_Top_Dow.Click
        If RadioButton2_Top_Dow.Checked = True Then
            cupong_credit()
        End If
    End Sub
    Private Sub RadioButton3_BottomUp_Click(sender As Object, e As EventArgs) Handles RadioButton3_BottomUp.Click
        If RadioButton3_BottomUp.Checked = True Then
            cupong_credit()
        End If
    End Sub
#Region "ปุ่มเลือกเครดิต"
    ''' <summary>
    ''' Rebuilds the package panel. Flow direction comes from the radio buttons, with BottomUp used
    ''' when neither of the first two is checked. One 240x145 button is added per package row, and
    ''' every button is wired to Get_money.
    ''' </summary>
    Private Sub cupong_credit()
        Cursor.Current = Cursors.WaitCursor
        If RadioButton1_Left_Ligth.Checked = True Then
            FlowLayoutPanel2.FlowDirection = FlowDirection.LeftToRight
        ElseIf RadioButton2_Top_Dow.Checked = True Then
            FlowLayoutPanel2.FlowDirection = FlowDirection.TopDown
        Else
            FlowLayoutPanel2.FlowDirection = FlowDirection.BottomUp
        End If
        ' The panel is cleared before the connection check, so with no connection it is left empty
        ' rather than showing stale buttons.
        FlowLayoutPanel2.Controls.Clear()
        '-------------------------
        Cursor.Current = Cursors.WaitCursor
        If InternetConnecttion() = True Then
        Else
            Exit Sub
        End If
        '-----------------------------
        SqlR = "select * from tb_sms_cupong"
        Dim dt As DataTable = cmd_excuteTeDataTableR()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim Btn_H As New Button
            ' Get_money reads this Name back from sender to look the package up again, so it must
            ' stay the rows_id.
            Btn_H.Name = dt(i)("rows_id").ToString()
            Btn_H.Text = dt(i)("cp_name").ToString()
            Btn_H.Height = 145
            Btn_H.Width = 240
            Dim aOrgImage As System.Drawing.Image = My.Resources.sms_pic2
            ' The shared resource image is scaled to 150x100 for each button, leaving room for the
            ' bottom-aligned text inside the 145-pixel height.
            Btn_H.Image = ResizeImage(aOrgImage, 150, 100)
            Btn_H.BackgroundImageLayout = ImageLayout.Stretch
            Btn_H.Font = New Font("Tahoma", 12, FontStyle.Bold)
            Btn_H.ForeColor = Color.Blue
            Btn_H.TextAlign = ContentAlignment.BottomCenter
            FlowLayoutPanel2.Controls.Add(Btn_H)
            Btn_H.Cursor = Cursors.Hand
            AddHandler Btn_H.Click, AddressOf Get_money
        Next
    End Sub
    ''' <summary>
    ''' Click handler for every package button. It reads Name and Text late-bound from sender,
    ''' queries that package's credit and price, and uses the first returned row. Writing Txt_money
    ''' fires its TextChanged, which enables Btn_ad_credit when the value is above zero. Example:
    ''' cp_credit 1000 shows "1,000.00" in the box and "1,000" in the fade-out alert.
    ''' </summary>
    Public Sub Get_money(ByVal sender As Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.WaitCursor
        Btn_H_ID = ""
        Btn_H_Name = ""
        Btn_H_ID = sender.NAME
        Btn_H_Name = sender.TEXT
        '-----------------------------
        SqlR = "select cp_credit,cp_price from tb_sms_cupong where rows_id='" & Replace(Btn_H_ID, "'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTableR()
        Txt_money.Text = CDbl(dt.Rows(0)("cp_credit")).ToString("#,##0.00")
        cp_price = dt.Rows(0)("cp_price").ToString()
        '----------------
        With frm_Alert_Fade_in_Fade_Out
            .Lbl_Alert.Text = "เลือก ( " & CDbl(dt.Rows(0)("cp_credit")).ToString("#,##0") & " ) เครดิต"
            .Show()
        End With
    End Sub
#End Region
    ''' <summary>
    ''' Returns both tab controls to their first pages. Setting "0.00" disables Btn_ad_credit
    ''' through TextChanged. The top-up list and totals reload only while the order panel checkbox
    ''' is on.
    ''' </summary>
    Private Sub Btn_reset_Click(sender As Object, e As EventArgs) Handles Btn_reset.Click
        XtraTabControl1.SelectedTabPage = XtraTabPage1_1
        XtraTabControl2.SelectedTabPage = XtraTabPage2_1
        Txt_money.Text = "0.00"
        If CheckEdit_show_order.Checked = True Then
            List_ad_credit()
            Call Total_credit()
        End If
    End Sub
    ''' <summary>
    ''' The top-up button is enabled only for an amount above zero; "0.00" from reset disables it.
    ''' </summary>
    Private Sub Txt_money_TextChanged(sender As Object, e As EventArgs) Handles Txt_money.TextChanged
        If CDbl(Txt_money.Text) > 0 Then
            Btn_ad_credit.Enabled = True
        Else
            Btn_ad_credit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only shows or hides the order panel; the grids are not reloaded here.
    ''' </summary>
    Private Sub CheckEdit_show_order_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_show_order.CheckedChanged
        If CheckEdit_show_order.Checked = True Then
            PanelControl_order.Visible = True
        Else
            PanelControl_order.Visible = False
        End If
    End Sub

#Region "รายการที่เติม"
    ''' <summary>
    ''' Lists top-up rows (cr_in &gt; 0) in time order, joining registration to SMS rows on machine
    ''' id and project name under a case-insensitive collation. Status "ON" with day_end above zero
    ''' shows green, "ON" with day_end of zero or less shows red, and any other status shows red.
    ''' Example: date_end tomorrow gives day_end 1 (green); date_end today gives 0 (red). A bold
    ''' total row is then appended.
    ''' </summary>
    Private Sub List_ad_credit()
        If InternetConnecttion() = True Then
        Else
            Exit Sub
        End If
        '---------------------------------
        SqlR = "select format(T2.date_time,'dd MMM yyyy HH:mm','TH')as date_time ,T2.cr_in,T2.status,DATEDIFF(DAY, getdate(), date_end) AS day_end
from tb_Register T1 left join tb_sms T2 ON T1.Cpu_Mb COLLATE SQL_Latin1_General_CP1_CI_AS =T2.cpu_mb COLLATE SQL_Latin1_General_CP1_CI_AS AND T1.Project_Name COLLATE SQL_Latin1_General_CP1_CI_AS = T2.pj_name COLLATE SQL_Latin1_General_CP1_CI_AS 
where T1.Cpu_Mb= '" & Replace(cmb, "'", "''") & "' and T1.Project_Name='" & Replace(pjname, "'", "''") & "' AND cr_in>0 order by T2.date_time"
        Dim dt As DataTable = cmd_excuteTeDataTableR()
        With DataGridView1
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = (i + 1)
                    .Rows(i).Cells(1).Value = dt(i)("date_time").ToString
                    .Rows(i).Cells(2).Value = CDbl(dt(i)("cr_in")).ToString("#,##0.00")
                    .Rows(i).Cells(2).Style.ForeColor = Color.Green
                    If dt(i)("status").ToString = "ON" Then
                        If CDbl(dt(i)("day_end")) > 0 Then
                            .Rows(i).Cells(3).Value = "เปิดใช้"
                            .Rows(i).Cells(3).Style.ForeColor = Color.Green
                        Else
                            .Rows(i).Cells(3).Value = "หมดอายุ"
                            .Rows(i).Cells(3).Style.ForeColor = Color.Red
                        End If
                    Else
                        .Rows(i).Cells(3).Value = "รอการเปิด"
                        .Rows(i).Cells(3).Style.ForeColor = Color.Red
                    End If
                Next
                '--------------
                Dim SumTotal As Double = 0.0
                Dim ssf As String
                ' The sum is taken before the total row is added, so the total is not counted into
                ' itself.
                SumTotal = Sum_Column_DataGridView(DataGridView1, 2)
                '---------------
                ssf = "###,###,##0.00"
                ' The count before Rows.Add is the index of the row about to be added.
                Dim Cc As Integer = .Rows.Count
                .Rows.Add()
                .Rows(Cc).Height = 25
                .Rows(Cc).Cells(1).Value = "ยอดรวม"
                .Rows(Cc).Cells(1).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(Cc).Cells(2).Value = Format(SumTotal, ssf)
                .Rows(Cc).Cells(1).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(Cc).Cells(2).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(Cc).Cells(2).Style.ForeColor = Color.Green
            End If
        End With

        'เช็คสถานะว่าการเติมเครติดหรือไม่
        SqlR = "select T2.status,T2.cp_price
from tb_Register T1 left join tb_sms T2 ON T1.Cpu_Mb COLLATE SQL_Latin1_General_CP1_CI_AS =T2.cpu_mb COLLATE SQL_Latin1_General_CP1_CI_AS AND T1.Project_Name COLLATE SQL_Latin1_General_CP1_CI_AS = T2.pj_name COLLATE SQL_Latin1_General_CP1_CI_AS 
where T1.Cpu_Mb= '" & Replace(cmb, "'", "''") & "' and T1.Project_Name='" & Replace(pjname, "'", "''") & "' AND status='OFF'"
        Dim dt2 As DataTable = cmd_excuteTeDataTableR()
        ' Only the first OFF row's cp_price is shown; with no OFF rows the label is hidden.
        If dt2.Rows.Count > 0 Then
            Lbl_price_show.Visible = True
            Lbl_price_show.Text = "ยอดที่ต้องโอน " & CDbl(dt2.Rows(0)("cp_price")).ToString("#,##0.00") & " บาท"
        Else
            Lbl_price_show.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Blocks a new top-up while any credited row is still OFF: it switches the order panel on and
    ''' shows a warning. Otherwise it asks for confirmation using Txt_money and cp_price, then calls
    ''' Send_SMS with the credit text, the price, cmb, comname and two empty strings.
    ''' </summary>
    Private Sub Btn_ad_credit_Click(sender As Object, e As EventArgs) Handles Btn_ad_credit.Click
        If InternetConnecttion() = True Then
        Else
            Exit Sub
        End If
        '--------------------------
        SqlR = "select T2.status
from tb_Register T1 left join tb_sms T2 ON T1.Cpu_Mb COLLATE SQL_Latin1_General_CP1_CI_AS =T2.cpu_mb COLLATE SQL_Latin1_General_CP1_CI_AS AND T1.Project_Name COLLATE SQL_Latin1_General_CP1_CI_AS = T2.pj_name COLLATE SQL_Latin1_General_CP1_CI_AS 
where T1.Cpu_Mb= '" & Replace(cmb, "'", "''") & "' and T1.Project_Name='" & Replace(pjname, "'", "''") & "' AND cr_in>0 AND T2.status='OFF'"
        Dim dt As DataTable = cmd_excuteTeDataTableR()
        If dt.Rows.Count > 0 Then
            If CheckEdit_show_order.Checked = False Then
                CheckEdit_show_order.Checked = True
            End If
            msg_confirm("กรุณาส่งหลักฐานการโอนเงินรายการสถานะ (รอการเปิด)" & vbCrLf & " ก่อนทำรายการต่อไป !", "แจ้งเตือน")
            Exit Sub
        End If
        '------------------------------------------------
        If confirm("คุณต้องการเติมเครดิต (" & Txt_money.Text & ")" & vbCrLf & vbCrLf & "ยอดที่ต้องโอน " & CDbl(cp_price).ToString("#,##0.00") & " บาท" & vbCrLf & vbCrLf & "คุณต้องการดำเนินการใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        '-----------------------------
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim credit As String = Txt_money.Text
            Dim mb As String = cmb
            Dim pr As String = ""
            Dim pj_fail As String = ""
            ' Send_SMS returns a numeric code as text, listed in the note below; only 1, 6, 7 and
            ' 2 are tested here.
            Dim getss As String = Send_SMS(credit, cp_price, mb, comname, pr, pj_fail)
            ''0=ปกติ,1=ผิดพลาดตัดเครติดไม่ได้,2=การส่งไม่สำเร็จ,3=ไม่สามารถบันทึกค่าลงระบบได้,4=destination_number ต้องไม่ใช่ค่าว่าง !, ,5=project_name ต้องไม่ใช่ค่าว่าง !,6=สำเร็จ,7=มีการบันทึกข้อมูลไปบางส่วนแล้ว !
            If CDbl(getss) = 1 Then
                msg_confirm("การเติมเครดิตผิดพลาด ! (การบันทึกค่าผิดพลาด) Then", "แจ้งเตือน")
            ElseIf CDbl(getss) = 6 Then
                ' On code 6 the top-up list is reloaded, so the new row and the amount-to-transfer
                ' label appear before the user sees the success message.
                List_ad_credit()
                '-----------
                msg_ok("เติมเครดิต sms เครื่อง  " & comname & vbCrLf & vbCrLf & "** กรุณาส่งหลักฐานการโอนเงิน แล้วรอการอนุมัติอีกครั้ง **", "สำเร็จ")
                '--------------
                XtraTabControl1.SelectedTabPage = XtraTabPage1_2
                '--------
            ElseIf CDbl(getss) = 7 Then
                ' Code 7 shows the same save-error text as code 1. Code 2 and any untested code
                ' end without a message.
                msg_confirm("การเติมเครดิตผิดพลาด ! (การบันทึกค่าผิดพลาด)", "แจ้งเตือน")
            ElseIf CDbl(getss) = 2 Then
            End If
        Catch ex As Exception
            msg_confirm("เกิดความผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_search_Click(sender As Object, e As EventArgs) Handles Btn_search.Click
        Call List_cut_credit()
    End Sub
#End Region

#Region "รายการที่ใช้ไป"
    ''' <summary>
    ''' Lists usage rows (cr_out &gt; 0) between the two pickers. The upper bound is the day after
    ''' DateTimePicker2, compared with a strict "&lt;", so rows on the chosen end date fall inside
    ''' the range. Example: a range of the 1st to the 31st queries from the 1st up to, but not
    ''' including, the next month's 1st.
    ''' </summary>
    Private Sub List_cut_credit()
        If InternetConnecttion() = True Then
        Else
            Exit Sub
        End If
        '--------------------------------
        SqlR = "select format(T2.date_time,'dd MMM yyyy HH:mm','TH')as date_time,T2.phone ,T2.cr_out
From tb_Register T1 left Join tb_sms T2 ON T1.Cpu_Mb COLLATE SQL_Latin1_General_CP1_CI_AS =T2.cpu_mb COLLATE SQL_Latin1_General_CP1_CI_AS And T1.Project_Name COLLATE SQL_Latin1_General_CP1_CI_AS = T2.pj_name COLLATE SQL_Latin1_General_CP1_CI_AS 
Where T2.date_time >= '" & GetdateStart(DateTimePicker1.Value) & "' AND T2.date_time < '" & GetdateStart(DateTimePicker2.Value.AddDays(1)) & "' AND T1.Cpu_Mb= '" & Replace(cmb, "'", "''") & "' and T1.Project_Name='" & Replace(pjname, "'", "''") & "' AND cr_out>0 order by T2.date_time"
        Dim dt As DataTable = cmd_excuteTeDataTableR()
        With DataGridView2
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = (i + 1)
                    .Rows(i).Cells(1).Value = dt(i)("date_time").ToString
                    .Rows(i).Cells(2).Value = dt(i)("phone").ToString
                    .Rows(i).Cells(3).Value = CDbl(dt(i)("cr_out")).ToString("#,##0.00")
                    .Rows(i).Cells(3).Style.ForeColor = Color.Red
                Next
                '--------------
                Dim SumTotal As Double = 0.0
                Dim ssf As String
                ' Column 3 holds the used credit. As in the top-up list, it is summed before the
                ' total row is appended.
                SumTotal = Sum_Column_DataGridView(DataGridView2, 3)
                '---------------
                ssf = "###,###,##0.00"
                ' The index of the total row equals the row count before it is added.
                Dim Cc As Integer = .Rows.Count
                .Rows.Add()
                .Rows(Cc).Height = 25
                .Rows(Cc).Cells(2).Value = "ยอดรวม"
                .Rows(Cc).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(Cc).Cells(3).Value = Format(SumTotal, ssf)
                .Rows(Cc).Cells(2).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(Cc).Cells(3).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(Cc).Cells(3).Style.ForeColor = Color.Red
            End If
        End With
    End Sub
    ''' <summary>
    ''' Sums cr_in, cr_out and balanch only over rows with status ON whose date_end is still more
    ''' than zero days away, grouped by machine, computer name and project. The WHERE test on
    ''' T2.status drops registrations that have no matching SMS rows. In that case the Else branch
    ''' shows a single row of zeros, so the grid is never empty.
    ''' </summary>
    Private Sub Total_credit()
        If InternetConnecttion() = True Then
        Else
            Exit Sub
        End If
        '--------------------------------
        SqlR = "select T1.Cpu_Mb,T1.ComputerName,T1.Project_Name ,isnull(SUM(T2.cr_in),0)as cr_in,isnull(SUM(T2.cr_out),0)as cr_out,isnull(SUM(T2.balanch),0)as balanch
from tb_Register T1 left join tb_sms T2 ON T1.Cpu_Mb COLLATE SQL_Latin1_General_CP1_CI_AS =T2.cpu_mb COLLATE SQL_Latin1_General_CP1_CI_AS AND T1.Project_Name COLLATE SQL_Latin1_General_CP1_CI_AS = T2.pj_name COLLATE SQL_Latin1_General_CP1_CI_AS  
where T1.Cpu_Mb= '" & Replace(cmb, "'", "''") & "' and T1.Project_Name='" & Replace(pjname, "'", "''") & "' AND T2.status='ON' AND DATEDIFF(DAY, getdate(), date_end)>0 GROUP BY T1.Cpu_Mb,T1.ComputerName,T1.Project_Name"
        Dim dt As DataTable = cmd_excuteTeDataTableR()
        With DataGridView3
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 30
                    .Rows(i).Cells(0).Value = CDbl(dt(i)("cr_in")).ToString("#,##0.00")
                    .Rows(i).Cells(1).Value = CDbl(dt(i)("cr_out")).ToString("#,##0.00")
                    .Rows(i).Cells(2).Value = CDbl(dt(i)("balanch")).ToString("#,##0.00")
                    .Rows(i).Cells(0).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                    .Rows(i).Cells(1).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                    .Rows(i).Cells(2).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                    .Rows(i).Cells(0).Style.ForeColor = Color.Green
                    .Rows(i).Cells(1).Style.ForeColor = Color.Red
                    .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                Next
            Else
                ' This loop runs exactly once, adding the single zero row at index 0 with the same
                ' fonts and colors as real data.
                For i = 0 To 0
                    .Rows.Add()
                    .Rows(i).Height = 30
                    .Rows(i).Cells(0).Value = CDbl(0).ToString("#,##0.00")
                    .Rows(i).Cells(1).Value = CDbl(0).ToString("#,##0.00")
                    .Rows(i).Cells(2).Value = CDbl(0).ToString("#,##0.00")
                    .Rows(i).Cells(0).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                    .Rows(i).Cells(1).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                    .Rows(i).Cells(2).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                    .Rows(i).Cells(0).Style.ForeColor = Color.Green
                    .Rows(i).Cells(1).Style.ForeColor = Color.Red
                    .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                Next
            End If

        End With
    End Sub
#End Region
End Class
