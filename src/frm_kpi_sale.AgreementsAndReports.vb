' Shows a salesperson KPI table for purchase agreements on this form and builds printable KPI
' reports for follow-ups and reservations. Get_datagridview_Agreement queries agreements per month
' and salesperson, writes a grade text into column 8 and turns the count cell into a link cell.
' The CellPainting handler then colours column 8 from that grade text. Clicking a link cell stores
' the row's name and Thai month in the form fields EM_name and SelectMonthYear and opens a context
' menu, whose button passes them to a detail form as a first-to-last-day date range. The print
' handlers build SQL from the date pickers and employee combo, hand it to a Telerik SqlDataSource,
' add shop details and show the report in a modal preview.
Imports System.Globalization

Partial Public Class frm_kpi_sale
    Inherits DevExpress.XtraEditors.XtraForm

#Region "เปิดใบจองใหม่"
    ''' <summary>
    ''' Opens the reservation detail form for the month held in SelectMonthYear and the salesperson
    ''' in EM_name. When SelectMonthYear is empty, the detail form's pickers keep whatever range
    ''' they already had.
    ''' </summary>
    Private Sub btn_Shows_Reservation_detail_Click(sender As Object, e As EventArgs) Handles btn_Shows_Reservation_detail.Click
        ' Using the form's type name as a value gives VB's default instance, so the same form
        ' object and its picker values persist between openings.
        Dim F As frm_kpi_sale_Reservation_detail = frm_kpi_sale_Reservation_detail

        ' 1. Parse ค่าเดือน-ปี ไทย
        If Not String.IsNullOrEmpty(SelectMonthYear) Then
            Try
                Dim thaiCulture As New CultureInfo("th-TH")
                ' th-TH uses the Thai Buddhist calendar, so the year in the text is read as a
                ' Buddhist-era year and stored as Gregorian. For example, January 2567 becomes 1
                ' Jan 2024. The pattern and culture match the 'MMM yyyy', 'th-TH' format the
                ' queries write into Month_YearTH, so a value copied from grid column 1 parses
                ' back.
                Dim selectedDate = DateTime.ParseExact(SelectMonthYear, "MMM yyyy", thaiCulture)

                Dim year = selectedDate.Year
                Dim month = selectedDate.Month
                ' DaysInMonth accounts for leap years, so February 2024 gives 29 and lastDay
                ' becomes 29 Feb 2024.
                Dim daysInMonth = DateTime.DaysInMonth(year, month)

                ' วันแรกและวันสุดท้ายของเดือน
                Dim firstDay = New DateTime(year, month, 1)
                Dim lastDay = New DateTime(year, month, daysInMonth)

                ' กำหนดค่าวันใน DateTimePicker
                F.DateTimePicker1.Value = firstDay
                F.DateTimePicker2.Value = lastDay
            Catch ex As Exception
                ' กรณีเลือกวันไม่สำเร็จ
                F.DateTimePicker1.Value = Me.DateTimePicker1.Value
                ' Any text that does not match the pattern lands here, and the range of this
                ' form's own pickers is copied across instead.
                F.DateTimePicker2.Value = Me.DateTimePicker2.Value
            End Try
        End If

        ' 3. กำหนดค่าชื่อพนักงานขาย
        F.Txt_EM_Name.Text = Me.EM_name

        ' 4. แสดง Form
        F.ShowDialog()
    End Sub


    ''' <summary>
    ''' Fills DataGridView4_Agreement from one query. Receipts are summed per Bil_Tax_SaleID in a
    ''' subquery before the join, so each agreement meets at most one receipt row and COUNT(*) still
    ''' counts agreements. The percentage is capped at 100 and is 0 when the target is not positive:
    ''' 3 agreements against a target of 4 give 75.00, while 6 against 4 give 150, stored as 100.
    ''' The UNION ALL row sums all groups without a cap and takes next month's Year_Month from
    ''' GETDATE, so it sorts after rows from earlier months.
    ''' </summary>
    Private Sub Get_datagridview_Agreement()
        Cursor.Current = Cursors.WaitCursor
        ' กำหนดช่วงวันที่จาก DateTimePicker
        Dim startDate As String = "TA.Pu_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        ' กำหนดเงื่อนไขการกรองเพิ่มเติม
        Dim additionalCondition As String = ""

        ' เพิ่มเงื่อนไขการกรองตามชื่อพนักงาน
        If Combo_EM_Name.Text <> "ทั้งหมด" Then
            ' Choosing the combo's "ทั้งหมด" entry leaves the filter empty. Otherwise the text is
            ' compared with first and last name joined by one space, with single quotes doubled so
            ' a name containing an apostrophe stays inside the SQL literal.
            additionalCondition = " AND (Tus.FirstName + ' ' + Tus.LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
        End If


        ' SQL Query โดยใช้ CTE และปรับปรุงให้ Percentage ไม่เกิน 100%
        M_cd.Sql = $"
                WITH CTE_Agreement AS (
                    SELECT  
                        TA.kpi_target_id,
                        FORMAT(TA.Pu_date, 'yyyy MM', 'EN') AS Year_Month,
                        FORMAT(TA.Pu_date, 'MMM yyyy', 'th-TH') AS Month_YearTH,
                        Tus.FirstName,
                        Tus.LastName,
                        CONCAT(Tus.FirstName, ' ', Tus.LastName) AS FullName,
                        SUM(TA.Pu_H_Deposit) AS Pu_H_Deposit, 
                        SUM(ISNULL(Tiv.Bil_Tax_PriceSNext_Vat, 0)) AS Bil_Tax_PriceSNext_Vat, 
                        COUNT(*) AS Agreement_Count
                    FROM TB_Purchase_agreement TA 
                        LEFT JOIN (SELECT Bil_Tax_SaleID, SUM(Bil_Tax_PriceSNext_Vat) AS Bil_Tax_PriceSNext_Vat FROM tbl_receipt GROUP BY Bil_Tax_SaleID) Tiv ON TA.Pu_ID = Tiv.Bil_Tax_SaleID 
                        LEFT JOIN TB_Reservation Tre ON TA.Re_ID = Tre.Re_ID 
                        LEFT JOIN tb_User_Account Tus ON Tre.User_EM = Tus.Username
                    WHERE 
                        {startDate} {additionalCondition}
                    GROUP BY 
                        FORMAT(TA.Pu_date, 'yyyy MM', 'EN'),
                        FORMAT(TA.Pu_date, 'MMM yyyy', 'th-TH'),
                        TA.kpi_target_id,
                        Tus.FirstName,
                        Tus.LastName
                )
                SELECT 
                    CA.*,
                    Tg.target_detail,
                    Tg.target_value,
                    CASE 
                        WHEN Tg.target_value > 0 THEN 
                            CASE 
                                WHEN CAST(CA.Agreement_Count * 100.0 / Tg.target_value AS DECIMAL(10, 2)) > 100 THEN 100
                                ELSE CAST(CA.Agreement_Count * 100.0 / Tg.target_value AS DECIMAL(10, 2))
                            END
                        ELSE 0
                    END AS Percentage_Achieved -- ค่าเปอร์เซ็นต์ที่ทำได้ (ไม่เกิน 100%)
                FROM CTE_Agreement CA 
                INNER JOIN TB_Grand_Default_target Tg 
                    ON CA.kpi_target_id = Tg.target_id

                -- เพิ่มแถวผลรวม
                UNION ALL

                SELECT 
                    NULL AS kpi_target_id,
                    FORMAT(DATEADD(MONTH, 1, GETDATE()), 'yyyy MM', 'EN') AS Year_Month, -- บวกเพิ่ม 1 เดือนเพื่อให้เรียงลงมาบรรทัดสุดท้าย
                    'รวมทั้งหมด' AS Month_YearTH,
                    NULL AS FirstName,
                    NULL AS LastName,
                    NULL AS FullName,
                    SUM(CA.Pu_H_Deposit) AS Pu_H_Deposit,
                    SUM(CA.Bil_Tax_PriceSNext_Vat) AS Bil_Tax_PriceSNext_Vat,
                    SUM(CA.Agreement_Count) AS Agreement_Count,
                    NULL AS target_detail,  
					SUM(Tg.target_value) AS target_value, 
					CAST(SUM(CA.Agreement_Count) * 100.0 / SUM(Tg.target_value) AS DECIMAL(10, 2)) AS Percentage_Achieved 
                FROM CTE_Agreement CA 
				INNER JOIN TB_Grand_Default_target Tg 
    ON CA.kpi_target_id = Tg.target_id

                ORDER BY 
                    Year_Month, -- เรียงลำดับตามเดือน-ปี
                    FirstName ASC;"
        ' ดึงข้อมูลจากฐานข้อมูล
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Column 8 receives the grade text. The CellPainting handler reads the same index, so the
        ' two must change together.
        Dim index As Integer = 8 ' เรียงลำดับคอลัมน์
        Dim dgv4 As DataGridView = Me.DataGridView4_Agreement
        ' Clearing first lets repeated calls replace rather than append, and keeps grid row i
        ' aligned with DataTable row i.
        dgv4.Rows.Clear()

        ' ตรวจสอบว่า DataTable มีข้อมูลหรือไม่
        If dt.Rows.Count > 0 Then
            ' The caption uses the first row's target_detail. An aggregate SELECT without GROUP BY
            ' always returns a row, so when nothing matches, the total row comes back alone and
            ' the caption shows empty parentheses.
            Me.GroupBox4_Agreement.Text = "2. KPI การเปิดใบสัญญาซื้อขาย (" & dt.Rows(0)("target_detail").ToString() & ")"
            Try

                ' เพิ่มแถวสำหรับข้อมูลทั้งหมด
                For i As Integer = 0 To dt.Rows.Count - 1
                    dgv4.Rows.Add()
                    dgv4.Rows(i).Height = 25

                    ' Cells are filled by position: 0 running number, 1 Thai month, 2 name, 3
                    ' target, 4 count, 5 percentage, 6 deposit, 7 receipt amount.
                    dgv4.Rows(i).Cells(0).Value = i + 1
                    dgv4.Rows(i).Cells(1).Value = dt.Rows(i)("Month_YearTH").ToString
                    dgv4.Rows(i).Cells(2).Value = dt.Rows(i)("FullName").ToString
                    dgv4.Rows(i).Cells(3).Value = dt.Rows(i)("target_value").ToString

                    dgv4.Rows(i).Cells(4).Value = dt.Rows(i)("Agreement_Count").ToString

                    ' DBNull or non-numeric values leave the cell empty. Otherwise the value gets
                    ' thousands separators and two decimals, so 1234.5 becomes "1,234.50", and the
                    ' percentage also gets " %".
                    dgv4.Rows(i).Cells(5).Value = If(Not IsDBNull(dt.Rows(i)("Percentage_Achieved")) AndAlso IsNumeric(dt.Rows(i)("Percentage_Achieved")), CDbl(dt.Rows(i)("Percentage_Achieved")).ToString("#,##0.00") & " %", "")

                    dgv4.Rows(i).Cells(6).Value = If(Not IsDBNull(dt.Rows(i)("Pu_H_Deposit")) AndAlso IsNumeric(dt.Rows(i)("Pu_H_Deposit")), CDbl(dt.Rows(i)("Pu_H_Deposit")).ToString("#,##0.00"), "")
                    dgv4.Rows(i).Cells(7).Value = If(Not IsDBNull(dt.Rows(i)("Bil_Tax_PriceSNext_Vat")) AndAlso IsNumeric(dt.Rows(i)("Bil_Tax_PriceSNext_Vat")), CDbl(dt.Rows(i)("Bil_Tax_PriceSNext_Vat")).ToString("#,##0.00"), "")


                    ' ตรวจสอบว่าแถวนี้ไม่ใช่ Total Row ก่อนทำ Progress Bar
                    If dt.Rows(i)("target_detail") IsNot DBNull.Value Then
                        ' แปลงค่าจาก SQL ให้เป็นตัวเลข Double (ปัดเศษมาแล้วจาก SQL)
                        Dim percentage As Double = CDbl(dt.Rows(i)("Percentage_Achieved").ToString())

                        ' ตรวจสอบและกำหนดค่าประเมิน (VB Logic)
                        If percentage >= 0 And percentage <= 20 Then
                            ' Only data rows reach this chain, since the total row is recognised
                            ' by its NULL target_detail. Bands are 0–20, 20.01–40, 40.01–50,
                            ' 50.01–70 and 70.01–100. The SQL already rounds to two decimals and
                            ' caps at 100, so each value falls in one band: 75.00 gets the top
                            ' grade and 45.00 the middle one.
                            dgv4.Rows(i).Cells(index).Value = "น้อยที่สุด"
                        ElseIf percentage >= 20.01 And percentage <= 40 Then
                            dgv4.Rows(i).Cells(index).Value = "น้อย"
                        ElseIf percentage >= 40.01 And percentage <= 50 Then
                            dgv4.Rows(i).Cells(index).Value = "ปานกลาง"
                        ElseIf percentage >= 50.01 And percentage <= 70 Then
                            dgv4.Rows(i).Cells(index).Value = "มาก"
                        ElseIf percentage >= 70.01 And percentage <= 100 Then
                            dgv4.Rows(i).Cells(index).Value = "มากที่สุด"

                        End If

                        ' เปลี่ยนคอลัมน์เป็น LinkCell เพื่อให้สามารถใส่ข้อความสีแดง
                        Dim linkCell As New DataGridViewLinkCell()
                        ' The count moves into a new link cell that replaces cell 4. This lets
                        ' CellContentClick tell data rows, which get link cells, from the total
                        ' row, which keeps a plain text cell.
                        linkCell.Value = dt.Rows(i)("Agreement_Count").ToString
                        linkCell.LinkBehavior = LinkBehavior.NeverUnderline ' ให้ข้อความใน LinkCell เหมือน Cell ปกติ

                        ' ตรวจสอบเงื่อนไขว่าค่าใน LinkCell น้อยกว่าเป้าหมายหรือไม่
                        If CDbl(dt.Rows(i)("Agreement_Count")) < CDbl(dt.Rows(i)("target_value")) Then
                            ' The text turns red when the count is below target, for example 3
                            ' agreements against a target of 4.
                            linkCell.LinkColor = Color.Red ' กำหนดสีข้อความเป็นสีแดง (LinkColor)
                            linkCell.VisitedLinkColor = Color.Red
                        Else
                            ' When the count meets the target, only VisitedLinkColor is set and
                            ' LinkColor keeps its default.
                            linkCell.VisitedLinkColor = Color.Blue ' ข้อความปกติเมื่ออยู่เหนือเป้าหมาย
                        End If

                        ' แทนที่ Cell เดิมใน Row นี้
                        dgv4.Rows(i).Cells(4) = linkCell : If dgv4.Rows(i).Cells.Count > dgv4.Rows(i).DataGridView.ColumnCount Then dgv4.Rows(i).Cells.RemoveAt(5)
                        ' The background is set after the replacement; a style set on the old cell
                        ' would have been discarded with it.
                        dgv4.Rows(i).Cells(4).Style.BackColor = Color.LightGray

                    Else
                        ' กรณีเป็น Total Row ให้ใส่สีพื้นหลังทั้งแถว
                        For col As Integer = 1 To dgv4.Columns.Count - 1
                            ' The total row is shaded from column 1 onward, so column 0 keeps its
                            ' default background.
                            dgv4.Rows(i).Cells(col).Style.BackColor = Color.LightGray
                        Next
                    End If
                Next
            Catch ex As Exception
                ' The exception text is shown in a message, and rows added before the failure stay
                ' in the grid.
                M_cd.msg_confirm("รีเซ็ตรายการ ใบสัญญา ผิดพลาด! " & ex.Message, "แจ้งเตือน")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Custom-draws column 8 and marks the event handled so the default cell drawing is skipped. It
    ''' calls Bar.PintaDegradado2 once with white, then again with a colour picked from the grade
    ''' text, running red, orange-red, yellow, light green and green from lowest to highest grade.
    ''' The total row has no grade text, so only the white call runs there. Any exception during
    ''' painting is discarded.
    ''' </summary>
    Private Sub DataGridView4_Agreement_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView4_Agreement.CellPainting
        Try
            With DataGridView4_Agreement
                ' ตรวจสอบว่าแถวไม่ใช่ Header หรือไม่
                If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

                ' ตรวจสอบว่าคอลัมน์คือ Progress Bar หรือไม่ (สมมุติว่าเป็น Index 8)
                If e.ColumnIndex = 8 Then
                    e.Handled = True ' ระงับการวาดค่าเริ่มต้น

                    Dim pw As Double = 100 ' ความยาวของ ProgressBar
                    Dim ph As Double = 100 ' ความสูงของ ProgressBar
                    Dim index As Integer = 8 ' Index คอลัมน์ที่ใช้แสดง Progress Bar
                    Dim color As Color = Color.Orange ' สีพื้นหลัง Progress Bar

                    color = Color.White

                    Bar.PintaDegradado2(color, e, ph, pw, Color.White)

                    ' วาดสีพื้นหลัง Progress Bar
                    ' ตรวจสอบเงื่อนไขสี
                    If .Rows(e.RowIndex).Cells(index).Value = "น้อยที่สุด" Then
                        color = Color.Red
                        Bar.PintaDegradado2(color, e, ph, pw, Color.Red)
                    ElseIf .Rows(e.RowIndex).Cells(index).Value = "น้อย" Then
                        color = Color.OrangeRed
                        Bar.PintaDegradado2(color, e, ph, pw, Color.OrangeRed)
                    ElseIf .Rows(e.RowIndex).Cells(index).Value = "ปานกลาง" Then
                        color = Color.Yellow
                        Bar.PintaDegradado2(color, e, ph, pw, Color.Yellow)
                    ElseIf .Rows(e.RowIndex).Cells(index).Value = "มาก" Then
                        color = Color.LightGreen
                        Bar.PintaDegradado2(color, e, ph, pw, Color.LightGreen)
                    ElseIf .Rows(e.RowIndex).Cells(index).Value = "มากที่สุด" Then
                        color = Color.Green
                        Bar.PintaDegradado2(color, e, ph, pw, Color.Green)
                    End If

                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only link cells in column 4 open the menu, so clicking the total row's count shows nothing.
    ''' Both fields are written before the type check, however, so that click still overwrites
    ''' EM_name and SelectMonthYear.
    ''' </summary>
    Private Sub DataGridView4_Agreement_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4_Agreement.CellContentClick
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then ' ตรวจสอบคอลัมน์และแถว
            With DataGridView4_Agreement
                ' ดึงข้อมูลจากแถวที่เลือก
                EM_name = .Rows(e.RowIndex).Cells(2).Value ' ชื่อพนักงาน
                ' The null-conditional call leaves SelectMonthYear as Nothing for an empty cell,
                ' which the detail buttons treat as "no month".
                Me.SelectMonthYear = .Rows(e.RowIndex).Cells(1).Value?.ToString() ' เดือน-ปี (TH)

                ' แสดง ContextMenuStrip ที่ตำแหน่งเมาส์
                Dim mousePos As Point = New Point(Windows.Forms.Control.MousePosition.X, Windows.Forms.Control.MousePosition.Y)
                ' MousePosition is in screen coordinates, which is what
                ' ContextMenuStrip.Show(Point) expects.
                Dim currentCell As DataGridViewCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)

                If TypeOf currentCell Is DataGridViewLinkCell Then
                    ContextMenuStrip4.Show(mousePos)
                End If

            End With
        End If
    End Sub

    Private Sub ContextMenuStrip4_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip4.Opening
        ' The caption is rebuilt on every opening, so it always names the salesperson from the
        ' most recently clicked row.
        Me.btn_Shows_Agreement_detail.Text = "1. แสดงข้อมูลใบสัญญา (" & EM_name & ")"
    End Sub

    ''' <summary>
    ''' Opens the agreement detail form with the month range and salesperson taken from the last
    ''' clicked grid row, reusing the default instance like the reservation button does.
    ''' </summary>
    Private Sub btn_Shows_Agreement_detail_Click(sender As Object, e As EventArgs) Handles btn_Shows_Agreement_detail.Click
        Dim F As frm_kpi_sale_Agreement_detail = frm_kpi_sale_Agreement_detail

        ' 1. Parse ค่าเดือน-ปี ไทย
        If Not String.IsNullOrEmpty(SelectMonthYear) Then
            Try
                Dim thaiCulture As New CultureInfo("th-TH")
                ' The parse follows the same Buddhist-calendar rule as the reservation button, so
                ' one month string yields the same first and last day in both detail forms.
                Dim selectedDate = DateTime.ParseExact(SelectMonthYear, "MMM yyyy", thaiCulture)

                Dim year = selectedDate.Year
                Dim month = selectedDate.Month
                Dim daysInMonth = DateTime.DaysInMonth(year, month)

                ' วันแรกและวันสุดท้ายของเดือน
                Dim firstDay = New DateTime(year, month, 1)
                Dim lastDay = New DateTime(year, month, daysInMonth)

                ' กำหนดค่าวันใน DateTimePicker
                F.DateTimePicker1.Value = firstDay
                F.DateTimePicker2.Value = lastDay
            Catch ex As Exception
                ' กรณีเลือกวันไม่สำเร็จ
                F.DateTimePicker1.Value = Me.DateTimePicker1.Value
                ' This fallback also copies this form's picker range when the stored month text
                ' cannot be parsed.
                F.DateTimePicker2.Value = Me.DateTimePicker2.Value
            End Try
        End If

        ' 3. กำหนดค่าชื่อพนักงานขาย
        F.Txt_EM_Name.Text = Me.EM_name

        ' 4. แสดง Form
        F.ShowDialog()
    End Sub
#End Region
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' The print menu pops up at the cursor, with the position in screen coordinates.
        Dim mousePos As Point = New Point(Windows.Forms.Control.MousePosition.X, Windows.Forms.Control.MousePosition.Y)
        ContextMenuStrip5_Print_report.Show(mousePos)
    End Sub

    Private Sub btn_Print_report_follo_day_Click(sender As Object, e As EventArgs) Handles btn_Print_report_follo_day.Click
        ' The current search text, status, employee and date range are passed through unchanged.
        M_bil.Fuc_Print_Report_Kpi_follo_day(Txt_Search.Text, Combo_Status.Text, Combo_EM_Name.Text, DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    Private Sub btn_Print_report_Interested_Click(sender As Object, e As EventArgs) Handles btn_Print_report_Interested.Click
        print_report_Interested()
    End Sub

    ''' <summary>
    ''' Builds the follow-up KPI report. The CTE counts follow-up rows per day, status and user; the
    ''' outer query groups by month and status only, so those counts are summed across all users and
    ''' days. Status is matched to target_id, and only targets whose target_on_off is '1' are kept.
    ''' </summary>
    Private Sub print_report_Interested()
        Cursor.Current = Cursors.WaitCursor
        Dim startDate As String = "IRD.Follo_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        ' กำหนดเงื่อนไขการกรองเพิ่มเติม
        Dim additionalCondition As String = ""

        ' เพิ่มเงื่อนไขการกรองตามชื่อพนักงาน
        If Combo_EM_Name.Text <> "ทั้งหมด" Then
            ' CONCAT_WS joins with a space and skips NULL name parts, whereas the + joins in the
            ' other queries yield NULL when either part is NULL.
            additionalCondition = " AND CONCAT_WS(' ', FirstName, LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
        End If

        Dim sqlConditions As String = startDate & additionalCondition

        ' Percentage_Achieved is capped at 100, but Evaluation_Result uses the uncapped ratio with
        ' cut-offs at 20, 40, 60 and 80. For example, 30 follow-ups against a target of 25 give
        ' 120, stored as 100 with the top grade, while 10 against 25 give 40 and the second grade.
        ' A target of zero or less yields 0 and the lowest grade.
        M_cd.Sql = $"
                WITH CTE_Interested AS (
                    SELECT 
                        FORMAT(IRD.Follo_Date, 'yyyy MM', 'EN') AS Year_Month,
                        FORMAT(IRD.Follo_Date, 'MMM yyyy', 'th-TH') AS Month_YearTH,
                        IRD.Follo_Status,
                        IRD.Follo_Date,
                        IR.IR_user_id,
                        us.FirstName,
                        us.LastName,
                        COUNT(*) AS Status_Count
                    FROM TB_Home_Interested IR
                        INNER JOIN TB_Home_Interested_Detail IRD ON IR.Rows_ID = IRD.IR_ID
                        INNER JOIN tb_User_Account us ON IR.IR_user_id = us.user_id
                    WHERE {sqlConditions}
                    GROUP BY 
                        FORMAT(IRD.Follo_Date, 'yyyy MM', 'EN'),
                        FORMAT(IRD.Follo_Date, 'MMM yyyy', 'th-TH'),
                        IRD.Follo_Status,
                        IRD.Follo_Date,
                        IR.IR_user_id,
                        us.FirstName,
                        us.LastName
                )
                SELECT 
                    Year_Month,
                    Month_YearTH,
                    CI.Follo_Status,
                    Tg.target_detail,
                    Tg.target_value,
                    SUM(CI.Status_Count) AS Total_Status_Count, 

                    -- คำนวณ Percentage
                    CASE 
                        WHEN Tg.target_value > 0 THEN 
                            CASE 
                                WHEN CAST(SUM(CI.Status_Count) * 100.0 / Tg.target_value AS DECIMAL(10, 2)) > 100 THEN 100
                                ELSE CAST(SUM(CI.Status_Count) * 100.0 / Tg.target_value AS DECIMAL(10, 2))
                            END
                        ELSE 0
                    END AS Percentage_Achieved,

                    -- คำนวณผลประเมินซ้ำ (ไม่ใช้ alias)
                    CASE 
                        WHEN Tg.target_value > 0 THEN 
                            CASE 
                                WHEN (SUM(CI.Status_Count) * 100.0 / Tg.target_value) <= 20 THEN 'น้อยที่สุด'
                                WHEN (SUM(CI.Status_Count) * 100.0 / Tg.target_value) <= 40 THEN 'น้อย'
                                WHEN (SUM(CI.Status_Count) * 100.0 / Tg.target_value) <= 60 THEN 'ปานกลาง'
                                WHEN (SUM(CI.Status_Count) * 100.0 / Tg.target_value) <= 80 THEN 'มาก'
                                ELSE 'มากที่สุด'
                            END
                        ELSE 'น้อยที่สุด'
                    END AS Evaluation_Result

                FROM CTE_Interested CI
                INNER JOIN TB_Home_Interested_target Tg
                    ON CI.Follo_Status = Tg.target_id
                WHERE Tg.target_on_off = '1' 
                GROUP BY CI.Year_Month, CI.Month_YearTH, CI.Follo_Status, Tg.target_detail, Tg.target_value
                ORDER BY CI.Year_Month, CI.Follo_Status;
                "

        Dim reportKpi_Interested As New Print_ReportKpi_Interested
        Dim sdsKpi_Interested As New Telerik.Reporting.SqlDataSource
        ' An empty setting selects Cn_Report, otherwise Cn_Report2. The same SQL text goes into
        ' SelectCommand either way.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sdsKpi_Interested.ConnectionString = M_cnreport.Cn_Report
            sdsKpi_Interested.SelectCommand = M_cd.Sql
        Else
            sdsKpi_Interested.ConnectionString = M_cnreport.Cn_Report2
            sdsKpi_Interested.SelectCommand = M_cd.Sql
        End If

        ' M_cd.Sql is reused only after its text was copied into SelectCommand. Reordering these
        ' steps would feed the report the shop query.
        M_cd.Sql = ($"select * from tb_Shop")
        Dim dt As DataTable
        dt = M_cd.cmd_excuteTeDataTable

        ' The shop name and address line come from the first tb_Shop row, with both address parts
        ' and the phone joined by single spaces.
        reportKpi_Interested.txt_shop_name.Value = dt.Rows.Item(0).Item("Shop_Name").ToString
        reportKpi_Interested.txt_shop_add.Value = dt.Rows.Item(0).Item("Shop_Address").ToString & " " & dt.Rows.Item(0).Item("Shop_Address2").ToString & " " & dt.Rows.Item(0).Item("Shop_Phone").ToString

        Dim pic As Byte()
        Try
            ' If Pic is DBNull or not a readable image, the exception is swallowed and the report
            ' keeps its designed picture.
            pic = dt.Rows.Item(0).Item("Pic")
            reportKpi_Interested.PictureBox1.Value = Image.FromStream(New System.IO.MemoryStream(pic))
        Catch ex As Exception
        End Try

        ' The employee box shows the combo text as is, including the "ทั้งหมด" entry when no one
        ' is selected.
        reportKpi_Interested.Txt_name.Value = Combo_EM_Name.Text
        reportKpi_Interested.Txt_From_Day.Value = M_gn.FormatDateTH(DateTimePicker1.Value) & " ถึง " & M_gn.FormatDateTH(DateTimePicker2.Value)
        ' The data source is attached before the viewer is refreshed, so the refresh runs the KPI
        ' query. ShowDialog then blocks until the preview closes.
        reportKpi_Interested.DataSource = sdsKpi_Interested
        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = reportKpi_Interested
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub


    Private Sub btn_Print_Report_Reservation_Click(sender As Object, e As EventArgs) Handles btn_Print_Report_Reservation.Click
        print_report_Reservation()
    End Sub

    ''' <summary>
    ''' Builds the reservation KPI report per month, salesperson and KPI target, with receipts
    ''' pre-summed per sale ID and joined on Re_ID. Casting to DECIMAL(10, 0) rounds to whole
    ''' percentages, so 2 of 3 gives 66.67 and then 67, capped at 100. Unlike the agreement grid
    ''' query, no total row is added.
    ''' </summary>
    Private Sub print_report_Reservation()
        Cursor.Current = Cursors.WaitCursor
        ' กำหนดช่วงวันที่จาก DateTimePicker
        Dim startDate As String = "TR.Re_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        ' กำหนดเงื่อนไขการกรองเพิ่มเติม
        Dim additionalCondition As String = ""

        ' เพิ่มเงื่อนไขการกรองตามชื่อพนักงาน
        If Combo_EM_Name.Text <> "ทั้งหมด" Then
            ' The name filter uses + concatenation, the same form as the agreement grid.
            additionalCondition = " AND (Tus.FirstName + ' ' + Tus.LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
        End If

        ' SQL Query โดยใช้ CTE
        M_cd.Sql = $"
                WITH CTE_Reservation AS (
                    SELECT 
                        FORMAT(TR.Re_date, 'yyyy MM', 'EN') AS Year_Month,
                        FORMAT(TR.Re_date, 'MMM yyyy', 'th-TH') AS Month_YearTH,
                        Tus.FirstName,
                        Tus.LastName,
                        CONCAT(Tus.FirstName, ' ', Tus.LastName) AS FullName,
                        TR.kpi_target_id,
                        COUNT(*) AS Reservation_Count,
                        SUM(TR.Re_Price) AS Re_Price,
                        SUM(ISNULL(Tiv.Bil_Tax_PriceSNext_Vat, 0)) AS Bil_Tax_PriceSNext_Vat
                    FROM TB_Reservation TR 
                        LEFT JOIN (SELECT Bil_Tax_SaleID, SUM(Bil_Tax_PriceSNext_Vat) AS Bil_Tax_PriceSNext_Vat FROM tbl_receipt GROUP BY Bil_Tax_SaleID) Tiv ON TR.Re_ID = Tiv.Bil_Tax_SaleID 
                        LEFT JOIN tb_User_Account Tus ON TR.User_EM = Tus.Username
                    WHERE 
                         {startDate} {additionalCondition}
                    GROUP BY 
                        TR.kpi_target_id, 
                        Tus.FirstName, 
                        Tus.LastName, 
                        FORMAT(TR.Re_date, 'yyyy MM', 'EN'),
                        FORMAT(TR.Re_date, 'MMM yyyy', 'th-TH') 
                )
                SELECT 
                    CR.*,
                    Tg.target_detail,
                    Tg.target_value,
                    CASE 
                        WHEN Tg.target_value > 0 THEN 
                            CASE 
                                WHEN CAST(CR.Reservation_Count * 100.0 / Tg.target_value AS DECIMAL(10, 0)) > 100 THEN 100
                                ELSE CAST(CR.Reservation_Count * 100.0 / Tg.target_value AS DECIMAL(10, 0))
                            END
                        ELSE 0
                    END AS Percentage_Achieved -- ค่าเปอร์เซ็นต์ที่ทำได้ (ไม่เกิน 100%)
                FROM CTE_Reservation CR 
                INNER JOIN TB_Grand_Default_target Tg 
                    ON CR.kpi_target_id = Tg.target_id

                ORDER BY 
                    Year_Month, -- เรียงลำดับตามเดือน-ปี
                    FirstName ASC;"

        Dim reportKpi_Reservation As New Print_ReportKpi_Reservation
        Dim sdsKpi_Reservation As New Telerik.Reporting.SqlDataSource
        ' The connection is chosen by the same setting test as the follow-up report.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sdsKpi_Reservation.ConnectionString = M_cnreport.Cn_Report
            sdsKpi_Reservation.SelectCommand = M_cd.Sql
        Else
            sdsKpi_Reservation.ConnectionString = M_cnreport.Cn_Report2
            sdsKpi_Reservation.SelectCommand = M_cd.Sql
        End If

        ' Safe to overwrite now, because SelectCommand already holds a copy of the reservation
        ' query text.
        M_cd.Sql = ($"select * from tb_Shop")
        Dim dt As DataTable
        dt = M_cd.cmd_excuteTeDataTable

        reportKpi_Reservation.txt_shop_name.Value = dt.Rows.Item(0).Item("Shop_Name").ToString
        reportKpi_Reservation.txt_shop_add.Value = dt.Rows.Item(0).Item("Shop_Address").ToString & " " & dt.Rows.Item(0).Item("Shop_Address2").ToString & " " & dt.Rows.Item(0).Item("Shop_Phone").ToString

        Dim pic As Byte()
        Try
            pic = dt.Rows.Item(0).Item("Pic")
            reportKpi_Reservation.PictureBox1.Value = Image.FromStream(New System.IO.MemoryStream(pic))
        Catch ex As Exception
        End Try

        ' This report receives only the formatted date range; no employee name is written into it.
        reportKpi_Reservation.Txt_From_Day.Value = M_gn.FormatDateTH(DateTimePicker1.Value) & " ถึง " & M_gn.FormatDateTH(DateTimePicker2.Value)
        reportKpi_Reservation.DataSource = sdsKpi_Reservation
        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = reportKpi_Reservation
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_Print_Report_Agreement_Click(sender As Object, e As EventArgs) Handles btn_Print_Report_Agreement.Click
        print_report_Agreement()
    End Sub

End Class
