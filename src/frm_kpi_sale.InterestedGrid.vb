' Fills the follow-up KPI grid for house-interest records and lets the user drill into one status.
' Get_datagridview_Interested builds a SQL Server query from the two date pickers and the employee
' combo. The query works either per month, with monthly subtotals and a grand total, or over the
' whole range with one total, and each result row is written into DataGridView1_Interested, where
' the count cell of status rows becomes a link cell. Clicking such a link stores the row's status,
' and in monthly mode its month label, in the form-level fields Follo_Status and SelectMonthYear,
' then pops up ContextMenuStrip1. The menu's opening handler and its detail button read those
' fields, and the button sets the detail form's date range, employee and status before showing it
' modally.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.XtraEditors

Partial Public Class frm_kpi_sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs one of two aggregation queries, chosen by CheckEdit1_Interested_Month, and rebuilds the
    ''' grid from scratch. Both branches fill columns 0 and 2 to 7 the same way; only the monthly
    ''' branch fills and shows column 1.
    ''' </summary>
    Private Sub Get_datagridview_Interested()
        Cursor.Current = Cursors.WaitCursor 'เปลี่ยนเคอเซอร์
        ' Both group captions carry the current employee selection, so they change here even
        ' though only the interested grid is rebuilt.
        GroupControl1_Interested.Text = "1 KPI การติดตามผู้สนใจบ้าน (" & Combo_EM_Name.Text & ")"
        GroupControl2_Reservation.Text = "2 KPI เปิดใบจอง เปิดใบสัญญา (" & Combo_EM_Name.Text & ")"

        If CheckEdit1_Interested_Month.Checked Then 'รายเดือน

            ' The column side is reduced to year-month text before BETWEEN, so days are ignored
            ' and both end months are included whole. This relies on GetdateStart_Year_Month
            ' producing text in the same year-month form.
            Dim Qry_Mon As String = "FORMAT(Follo_Date, 'yyyy-MM') BETWEEN '" & GetdateStart_Year_Month(DateTimePicker1.Value) & "' AND '" & GetdateStart_Year_Month(DateTimePicker2.Value) & "'"

            Dim Follo_date_aPP As String = ""
            ' The all-employees entry ("ทั้งหมด") adds no filter. Any other choice must exactly
            ' equal first name, one space and last name, with single quotes doubled so the name
            ' stays inside the SQL string literal.
            If Not Combo_EM_Name.Text = "ทั้งหมด" Then
                Follo_date_aPP = " AND (us.FirstName + ' ' + us.LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
            End If

            ' Querys is spliced verbatim into the WHERE clause of the first CTE, so the date and
            ' name filters restrict every later CTE, including the user count.
            Dim Querys As String = Qry_Mon & Follo_date_aPP ' รวม 
            ' The pipeline counts follow-ups per status, user and day, and counts distinct users
            ' per month. It then joins enabled targets by status id and derives the per-user
            ' average rounded to a whole number, the percentage capped at 100, and a five-band
            ' rating split at 20, 40, 60 and 80 percent. Example: 30 follow-ups, 3 users and
            ' target 20 give average 10, then 10*100/20 = 50.00 %, which is the middle band. Users
            ' are counted before the target join, so users whose only records are untargeted
            ' statuses still lower the average.
            M_cd.Sql = $"
                WITH CTE_Interested AS (
                    SELECT 
                        IRD.Follo_Status,
                        IR.IR_user_id,
                        us.FirstName,
                        us.LastName,
                        FORMAT(IRD.Follo_Date, 'yyyy-MM') AS Month_Year, 
		                FORMAT(IRD.Follo_Date, 'MMM yyyy', 'th-TH') AS Month_YearTH,
                        COUNT(*) AS Status_Count
                    FROM TB_Home_Interested IR
                    INNER JOIN TB_Home_Interested_Detail IRD ON IR.Rows_ID = IRD.IR_ID
                    INNER JOIN tb_User_Account us ON IR.IR_user_id = us.user_id
                    WHERE {Querys}
                    GROUP BY IRD.Follo_Status, IR.IR_user_id, us.FirstName, us.LastName, FORMAT(IRD.Follo_Date, 'yyyy-MM'), IRD.Follo_Date
                ),
                CTE_UserCount AS (
                    SELECT Month_Year, COUNT(DISTINCT IR_user_id) AS user_count
                    FROM CTE_Interested
                    GROUP BY Month_Year
                ),
                CTE_Result AS (
                    SELECT 
                        CI.Month_Year,
                        CI.Month_YearTH,
                        CI.Follo_Status,
                        Tg.target_detail,
                        Tg.target_value,
                        SUM(CI.Status_Count) AS Total_Status_Count,
                        UC.user_count
                    FROM CTE_Interested CI
                    INNER JOIN TB_Home_Interested_target Tg ON CI.Follo_Status = Tg.target_id
                    INNER JOIN CTE_UserCount UC ON CI.Month_Year = UC.Month_Year
                    WHERE Tg.target_on_off = '1'
                    GROUP BY 
                        CI.Month_Year, CI.Month_YearTH, CI.Follo_Status, Tg.target_detail, Tg.target_value, UC.user_count
                ),
                CTE_WithCalc AS (
                    SELECT 
                        Month_Year,
                        Month_YearTH,
                        Follo_Status,
                        target_detail,
                        target_value,
                        Total_Status_Count,
                        CAST(Total_Status_Count * 1.0 / user_count AS DECIMAL(10,0)) AS Total_Status_Count_user,
                        CAST(
                            CASE 
                                WHEN target_value > 0 THEN
                                    CASE 
                                        WHEN (Total_Status_Count * 1.0 / user_count) * 100.0 / target_value > 100 THEN 100
                                        ELSE (Total_Status_Count * 1.0 / user_count) * 100.0 / target_value
                                    END
                                ELSE 0
                            END AS DECIMAL(10,2)
                        ) AS Percentage_Achieved,
                        CASE 
                            WHEN target_value > 0 THEN
                                CASE 
                                    WHEN (Total_Status_Count * 1.0 / user_count) * 100.0 / target_value <= 20 THEN 'น้อยที่สุด'
                                    WHEN (Total_Status_Count * 1.0 / user_count) * 100.0 / target_value <= 40 THEN 'น้อย'
                                    WHEN (Total_Status_Count * 1.0 / user_count) * 100.0 / target_value <= 60 THEN 'ปานกลาง'
                                    WHEN (Total_Status_Count * 1.0 / user_count) * 100.0 / target_value <= 80 THEN 'มาก'
                                    ELSE 'มากที่สุด'
                                END
                            ELSE NULL
                        END AS Evaluation_Result,
                        0 AS Rows_order
                    FROM CTE_Result
                ),
                CTE_TotalRow AS (
                    SELECT 
                        Month_Year,
                        NULL AS Month_YearTH,
                        CONCAT('รวม ', MAX(Month_YearTH)) AS Follo_Status,
                        NULL AS target_detail,
                        SUM(target_value) AS target_value,
                        SUM(Total_Status_Count) AS Total_Status_Count,
                        SUM(CAST(Total_Status_Count * 1.0 / NULLIF(user_count,0) AS DECIMAL(10,0))) AS Total_Status_Count_user,
                        CAST(
                            CASE 
                                WHEN SUM(target_value) > 0 THEN
                                    CASE 
                                        WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) > 100 THEN 100
                                        ELSE SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value)
                                    END
                                ELSE 0
                            END AS DECIMAL(10,2)
                        ) AS Percentage_Achieved,
                        CASE 
                            WHEN SUM(target_value) > 0 THEN
                                CASE 
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 20 THEN 'น้อยที่สุด'
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 40 THEN 'น้อย'
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 60 THEN 'ปานกลาง'
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 80 THEN 'มาก'
                                    ELSE 'มากที่สุด'
                                END
                            ELSE NULL
                        END AS Evaluation_Result,
                        1 AS Rows_order
                    FROM CTE_Result
                    GROUP BY Month_Year, Month_YearTH
                ),
                CTE_GrandTotal AS (
                    SELECT 
                        '9999-12' AS Month_Year,
                        NULL AS Month_YearTH,
                        N'รวมทั้งหมด' AS Follo_Status,
                        NULL AS target_detail,
                        SUM(target_value) AS target_value,
                        SUM(Total_Status_Count) AS Total_Status_Count,
                        SUM(CAST(Total_Status_Count * 1.0 / NULLIF(user_count,0) AS DECIMAL(10,0))) AS Total_Status_Count_user,
                        CAST(
                            CASE 
                                WHEN SUM(target_value) > 0 THEN
                                    CASE 
                                        WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) > 100 THEN 100
                                        ELSE SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value)
                                    END
                                ELSE 0
                            END AS DECIMAL(10,2)
                        ) AS Percentage_Achieved,
                        CASE 
                            WHEN SUM(target_value) > 0 THEN
                                CASE 
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 20 THEN 'น้อยที่สุด'
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 40 THEN 'น้อย'
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 60 THEN 'ปานกลาง'
                                    WHEN SUM(Total_Status_Count * 1.0 / user_count) * 100.0 / SUM(target_value) <= 80 THEN 'มาก'
                                    ELSE 'มากที่สุด'
                                END
                            ELSE NULL
                        END AS Evaluation_Result,
                        2 AS Rows_order
                    FROM CTE_Result
                )

                -- Final Output
                SELECT 
                    Month_Year,
                    Month_YearTH,
                    Follo_Status,
                    target_detail,
                    target_value,
                    Total_Status_Count,
                    Total_Status_Count_user,
                    Percentage_Achieved,
                    Evaluation_Result,
                    Rows_order
                FROM CTE_WithCalc

                UNION ALL

                SELECT 
                    Month_Year,
                    Month_YearTH,
                    Follo_Status,
                    target_detail,
                    target_value,
                    Total_Status_Count,
                    Total_Status_Count_user,
                    Percentage_Achieved,
                    Evaluation_Result,
                    Rows_order
                FROM CTE_TotalRow

                UNION ALL

                SELECT 
                    Month_Year,
                    Month_YearTH,
                    Follo_Status,
                    target_detail,
                    target_value,
                    Total_Status_Count,
                    Total_Status_Count_user,
                    Percentage_Achieved,
                    Evaluation_Result,
                    Rows_order
                FROM CTE_GrandTotal

                ORDER BY 
                    Month_Year, 
                    Rows_order,
                    Follo_Status;"

            ' Rows come back sorted by month, then by Rows_order: 0 for status rows, 1 for that
            ' month's subtotal. The grand total comes last because its Month_Year '9999-12' sorts
            ' after every real month. The subtotal puts the Thai month text into Follo_Status and
            ' leaves Month_YearTH null, so column 1 is blank on that row.
            Dim Mdt As DataTable = M_cd.cmd_excuteTeDataTable()

            With DataGridView1_Interested

                ' The month column is shown only in this mode; the range branch hides it.
                .Columns(1).Visible = True
                ' Clearing first keeps grid row i aligned with result row i, which every .Rows(i)
                ' below relies on.
                .Rows.Clear()
                If Mdt.Rows.Count > 0 Then
                    Try
                        For i As Integer = 0 To Mdt.Rows.Count - 1
                            .Rows.Add()
                            .Rows(i).Height = 25

                            .Rows(i).Cells(1).Value = Mdt.Rows(i)("Month_YearTH").ToString
                            .Rows(i).Cells(2).Value = Mdt.Rows(i)("Follo_Status").ToString
                            .Rows(i).Cells(3).Value = Mdt.Rows(i)("target_detail").ToString
                            .Rows(i).Cells(4).Value = Mdt.Rows(i)("target_value").ToString & " /เดือน"
                            ' With all employees selected, the count cell shows the total plus the
                            ' rounded per-user average; for a single employee only the count is
                            ' shown.
                            Dim txtaPP As String = Mdt.Rows(i)("Total_Status_Count").ToString & " เฉลี่ย/คน " & Mdt.Rows(i)("Total_Status_Count_user").ToString
                            Dim txt As String = Mdt.Rows(i)("Total_Status_Count").ToString
                            .Rows(i).Cells(5).Value = If(Combo_EM_Name.Text = "ทั้งหมด", txtaPP, txt)
                            .Rows(i).Cells(6).Value = Mdt.Rows(i)("Percentage_Achieved").ToString & " %"
                            .Rows(i).Cells(7).Value = Mdt.Rows(i)("Evaluation_Result").ToString

                            ' Status rows (Rows_order 0) get a running number and a link cell;
                            ' subtotal and grand-total rows get neither and are greyed and bolded
                            ' instead. The number is i + 1, so it counts every earlier grid row.
                            ' With three statuses per month, the first month is numbered 1 to 3,
                            ' its subtotal takes index 3 unnumbered, and the next month starts at
                            ' 5.
                            If Mdt.Rows(i)("Rows_order") = 0 Then
                                .Rows(i).Cells(0).Value = i + 1
                                ' Only link cells open the context menu, because the click handler
                                ' checks the cell type before showing it.
                                Dim CarcCell As New DataGridViewLinkCell() 'สร้าง Cell

                                CarcCell.LinkBehavior = LinkBehavior.NeverUnderline

                                If Combo_EM_Name.Text = "ทั้งหมด" Then
                                    CarcCell.Value = txtaPP

                                    ' In all-employees mode a status turns red when the rounded
                                    ' per-user average is below the target: average 8 against
                                    ' target 10 is red, 10 against 10 is not. Otherwise only the
                                    ' visited colour is set to blue, leaving the default link
                                    ' colour.
                                    If CDbl(Mdt.Rows(i)("Total_Status_Count_user")) < CDbl(Mdt.Rows(i)("target_value")) Then
                                        CarcCell.LinkColor = Color.Red
                                        CarcCell.VisitedLinkColor = Color.Red
                                    Else
                                        CarcCell.VisitedLinkColor = Color.Blue
                                    End If
                                Else
                                    CarcCell.Value = txt

                                    ' For a single employee the raw count is compared with the
                                    ' target instead of the average.
                                    If CDbl(Mdt.Rows(i)("Total_Status_Count")) < CDbl(Mdt.Rows(i)("target_value")) Then
                                        CarcCell.LinkColor = Color.Red
                                        CarcCell.VisitedLinkColor = Color.Red
                                    Else
                                        CarcCell.VisitedLinkColor = Color.Blue
                                    End If
                                End If
                                ' The link cell replaces the plain text cell set in column 5 above
                                ' and carries the same text. The row's cell count is then checked
                                ' against the grid's column count, and the cell at index 6 is
                                ' removed when the row holds more cells than there are columns.
                                .Rows(i).Cells(5) = CarcCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(6)
                                .Rows(i).Cells(5).Style.BackColor = Color.LightGray
                            Else
                                ' Summary rows are styled across every column, including the month
                                ' column.
                                For ii As Integer = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(ii).Style.BackColor = Color.LightGray
                                    .Rows(i).Cells(ii).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                Next
                            End If
                        Next

                    Catch ex As Exception
                        ' An exception stops filling at the failing row; rows already added stay
                        ' in the grid and the message is shown through M_cd.
                        M_cd.msg_confirm("รีเซ็ตรายเดือน ผิดพลาด! " & ex.Message, "แจ้งเตือน")
                    End Try
                End If

            End With


        Else

            ' Range mode compares Follo_Date itself with BETWEEN, which includes both ends,
            ' against the values GetdateStart returns for each picker.
            Dim Qry_equ_data As String = "Follo_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
            Dim Follo_date_aPP As String = ""
            If Not Combo_EM_Name.Text = "ทั้งหมด" Then
                Follo_date_aPP = " AND (us.FirstName + ' ' + us.LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
            End If

            Dim Querys As String = Qry_equ_data & Follo_date_aPP ' รวม 
            ' Here users are counted once across the whole range and cross-joined onto every
            ' status. The percentage divides the total count by target times users, which is the
            ' per-user average over the target without the rounding used in
            ' Total_Status_Count_user. Example: 45 follow-ups, target 10 and 3 users give
            ' 45*100/30 = 150, stored as 100.00 %. The rating uses the uncapped 150 and lands in
            ' the top band.
            M_cd.Sql = $"
                WITH CTE_Interested AS (
                    SELECT 
                        IRD.Follo_Status,
                        IR.IR_user_id,
                        us.FirstName,
                        us.LastName,
                        COUNT(*) AS Status_Count
                    FROM TB_Home_Interested IR
                    INNER JOIN TB_Home_Interested_Detail IRD ON IR.Rows_ID = IRD.IR_ID
                    INNER JOIN tb_User_Account us ON IR.IR_user_id = us.user_id
                    WHERE {Querys}
                    GROUP BY IRD.Follo_Status, IR.IR_user_id, us.FirstName, us.LastName
                ),
                CTE_UserCount AS (
                    SELECT COUNT(DISTINCT IR_user_id) AS user_count FROM CTE_Interested
                ),
                CTE_Result AS (
                    SELECT 
                        CI.Follo_Status,
                        Tg.target_detail,
                        Tg.target_value,
                        SUM(CI.Status_Count) AS Total_Status_Count,
                        UC.user_count
                    FROM CTE_Interested CI
                    INNER JOIN TB_Home_Interested_target Tg ON CI.Follo_Status = Tg.target_id
                    CROSS JOIN CTE_UserCount UC
                    WHERE Tg.target_on_off = '1'
                    GROUP BY CI.Follo_Status, Tg.target_detail, Tg.target_value, UC.user_count
                ),
                CTE_WithCalc AS (
                    SELECT 
                        Follo_Status,
                        target_detail,
                        target_value,
                        Total_Status_Count,
                        CAST(Total_Status_Count * 1.0 / user_count AS DECIMAL(10,0)) AS Total_Status_Count_user,
                CAST( 
                    CASE 
                        WHEN (target_value * user_count) > 0 THEN
                            CASE 
                                WHEN (Total_Status_Count * 100.0) / (target_value * user_count) > 100 THEN 100
                                ELSE (Total_Status_Count * 100.0) / (target_value * user_count)
                            END
                        ELSE 0
                    END AS DECIMAL(10,2)
                ) AS Percentage_Achieved,
                        CASE 
                            WHEN target_value > 0 THEN
                                CASE 
                                    WHEN (Total_Status_Count * 100.0) / (target_value * user_count) <= 20 THEN 'น้อยที่สุด'
                                    WHEN (Total_Status_Count * 100.0) / (target_value * user_count) <= 40 THEN 'น้อย'
                                    WHEN (Total_Status_Count * 100.0) / (target_value * user_count) <= 60 THEN 'ปานกลาง'
                                    WHEN (Total_Status_Count * 100.0) / (target_value * user_count) <= 80 THEN 'มาก'
                                    ELSE 'มากที่สุด'
                                END
                            ELSE NULL
                        END AS Evaluation_Result,
                        0 AS Rows_order
                    FROM CTE_Result
                ),
                CTE_TotalRow AS (
                    SELECT 
                        N'รวมสุทธิ' AS Follo_Status,
                        NULL AS target_detail,
                        SUM(target_value) AS target_value,
                        SUM(Total_Status_Count) AS Total_Status_Count,
                        SUM(Total_Status_Count_user) AS Total_Status_Count_user,
                        CAST(
                            CASE 
                                WHEN SUM(target_value) > 0 THEN
                                    CASE 
                                        WHEN SUM(Total_Status_Count_user) * 100.0 / SUM(target_value) > 100 THEN 100
                                        ELSE SUM(Total_Status_Count_user) * 100.0 / SUM(target_value)
                                    END
                                ELSE 0
                            END AS DECIMAL(10,2)
                        ) AS Percentage_Achieved,
                        CASE 
                            WHEN SUM(target_value) > 0 THEN
                                CASE 
                                    WHEN SUM(Total_Status_Count_user) * 100.0 / SUM(target_value) <= 20 THEN 'น้อยที่สุด'
                                    WHEN SUM(Total_Status_Count_user) * 100.0 / SUM(target_value) <= 40 THEN 'น้อย'
                                    WHEN SUM(Total_Status_Count_user) * 100.0 / SUM(target_value) <= 60 THEN 'ปานกลาง'
                                    WHEN SUM(Total_Status_Count_user) * 100.0 / SUM(target_value) <= 80 THEN 'มาก'
                                    ELSE 'มากที่สุด'
                                END
                            ELSE NULL
                        END AS Evaluation_Result,
                        1 AS Rows_order
                    FROM CTE_WithCalc
                )

                -- Final Output
                SELECT 
                    Follo_Status,
                    target_detail,
                    target_value,
                    Total_Status_Count,
                    Total_Status_Count_user,
                    Percentage_Achieved,
                    Evaluation_Result,
                    Rows_order
                FROM CTE_WithCalc

                UNION ALL

                SELECT 
                    Follo_Status,
                    target_detail,
                    target_value,
                    Total_Status_Count,
                    Total_Status_Count_user,
                    Percentage_Achieved,
                    Evaluation_Result,
                    Rows_order
                FROM CTE_TotalRow

                ORDER BY Rows_order, Follo_Status;"

            ' A single total row follows the status rows. It sums the rounded per-user averages
            ' and the targets and rates their ratio, so its percentage can differ from the mean of
            ' the status percentages; Rows_order 1 puts it last.
            Dim Mdt As DataTable = M_cd.cmd_excuteTeDataTable()

            With DataGridView1_Interested

                ' This result has no month label, so column 1 is hidden and never written.
                .Columns(1).Visible = False
                .Rows.Clear()
                If Mdt.Rows.Count > 0 Then
                    Try
                        For i As Integer = 0 To Mdt.Rows.Count - 1
                            .Rows.Add()
                            .Rows(i).Height = 25

                            .Rows(i).Cells(2).Value = Mdt.Rows(i)("Follo_Status").ToString
                            .Rows(i).Cells(3).Value = Mdt.Rows(i)("target_detail").ToString
                            .Rows(i).Cells(4).Value = Mdt.Rows(i)("target_value").ToString & " /เดือน"
                            Dim txtaPP As String = Mdt.Rows(i)("Total_Status_Count").ToString & " เฉลี่ย/คน " & Mdt.Rows(i)("Total_Status_Count_user").ToString
                            Dim txt As String = Mdt.Rows(i)("Total_Status_Count").ToString
                            .Rows(i).Cells(5).Value = If(Combo_EM_Name.Text = "ทั้งหมด", txtaPP, txt)
                            .Rows(i).Cells(6).Value = Mdt.Rows(i)("Percentage_Achieved").ToString & " %"
                            .Rows(i).Cells(7).Value = Mdt.Rows(i)("Evaluation_Result").ToString

                            ' Same numbering, link-cell and colouring rules as the monthly branch;
                            ' only the last row is a summary here, so numbers run 1 to n without
                            ' gaps.
                            If Mdt.Rows(i)("Rows_order") = 0 Then
                                .Rows(i).Cells(0).Value = i + 1
                                Dim CarcCell As New DataGridViewLinkCell() 'สร้าง Cell

                                CarcCell.LinkBehavior = LinkBehavior.NeverUnderline

                                If Combo_EM_Name.Text = "ทั้งหมด" Then
                                    CarcCell.Value = txtaPP

                                    If CDbl(Mdt.Rows(i)("Total_Status_Count_user")) < CDbl(Mdt.Rows(i)("target_value")) Then
                                        CarcCell.LinkColor = Color.Red
                                        CarcCell.VisitedLinkColor = Color.Red
                                    Else
                                        CarcCell.VisitedLinkColor = Color.Blue
                                    End If
                                Else
                                    CarcCell.Value = txt

                                    If CDbl(Mdt.Rows(i)("Total_Status_Count")) < CDbl(Mdt.Rows(i)("target_value")) Then
                                        CarcCell.LinkColor = Color.Red
                                        CarcCell.VisitedLinkColor = Color.Red
                                    Else
                                        CarcCell.VisitedLinkColor = Color.Blue
                                    End If
                                End If
                                .Rows(i).Cells(5) = CarcCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(6)
                                .Rows(i).Cells(5).Style.BackColor = Color.LightGray
                            Else
                                For ii As Integer = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(ii).Style.BackColor = Color.LightGray
                                    .Rows(i).Cells(ii).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                Next
                            End If
                        Next

                    Catch ex As Exception
                        M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด! " & ex.Message, "แจ้งเตือน")
                    End Try
                End If

            End With

        End If


    End Sub

    ''' <summary>
    ''' Only column 5 is handled. Negative row indexes, which header clicks produce, are skipped.
    ''' </summary>
    Private Sub DataGridView1_Interested_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_Interested.CellContentClick
        If e.ColumnIndex = 5 Then
            If e.RowIndex >= 0 Then
                With DataGridView1_Interested
                    ' Follo_Status and SelectMonthYear are form-level state, read later by the
                    ' menu's opening handler and the detail button. They are assigned before the
                    ' link-cell check, so clicking the text of a summary row also overwrites them
                    ' without showing the menu.
                    Follo_Status = .Rows(e.RowIndex).Cells(2).Value
                    If CheckEdit1_Interested_Month.Checked Then
                        ' The Thai month label is taken only in monthly mode; in range mode the
                        ' field keeps its earlier value, which the detail button then ignores.
                        SelectMonthYear = .Rows(e.RowIndex).Cells(1).Value?.ToString()
                    End If
                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects, so the menu opens at the pointer.
                    Dim location As New Point(MousePosition.X, MousePosition.Y) 'กำหนด location
                    Dim cell = .Rows(e.RowIndex).Cells(e.ColumnIndex)

                    If TypeOf cell Is DataGridViewLinkCell Then 'คลิก

                        ContextMenuStrip1.Show(location) 'แสดง Menu

                    End If
                End With
            End If
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Runs on every opening, so the item caption always names the status of the most recently
        ' clicked row.
        btn_Shows_detail.Text = "1. แสดงข้อมูล (" & Follo_Status & ")"
    End Sub

    ''' <summary>
    ''' Sets the detail form's date range, employee and status from this form's state and shows it
    ''' modally.
    ''' </summary>
    Private Sub btn_Shows_detail_Click(sender As Object, e As EventArgs) Handles btn_Shows_detail.Click

        With frm_kpi_sale_Shows_detail

            If CheckEdit1_Interested_Month.Checked Then

                ' An empty label skips the date setup, leaving the detail form's pickers as they
                ' were.
                If Not String.IsNullOrEmpty(SelectMonthYear) Then
                    ' If parsing fails, the exception is swallowed, the pickers keep their values,
                    ' and the dialog still opens.
                    Try
                        Dim cultureThai As New CultureInfo("th-TH")  ' สร้างวัฒนธรรมแบบไทย
                        ' The label came from the query's FORMAT with 'MMM yyyy' and 'th-TH', so
                        ' it is parsed with the same pattern and culture to recover the year and
                        ' month. The range then spans the whole month: for a label that parses to
                        ' February 2024, DaysInMonth returns 29, giving 1 to 29 February.
                        Dim parsedDate As DateTime = DateTime.ParseExact(SelectMonthYear, "MMM yyyy", cultureThai) ' แปลงปี และเดือนแบบไทย
                        Dim year As Integer = parsedDate.Year
                        Dim month As Integer = parsedDate.Month
                        Dim DaysInMonth As Integer = DateTime.DaysInMonth(year, month)
                        Dim FirstofMonth As New DateTime(year, month, 1)
                        Dim LastofMonth As New DateTime(year, month, DaysInMonth)
                        .DateTimePicker1.Value = FirstofMonth
                        .DateTimePicker2.Value = LastofMonth
                    Catch ex As Exception

                    End Try
                End If

            Else

                ' Range mode passes this form's range unchanged.
                .DateTimePicker1.Value = DateTimePicker1.Value
                .DateTimePicker2.Value = DateTimePicker2.Value

            End If

            ' The employee text, which may be the all-employees entry, and the stored status are
            ' handed over as display text.
            .Txt_EM_Name.Text = Combo_EM_Name.Text
            .Txt_Status.Text = Follo_Status

            ' ShowDialog blocks until the detail form closes.
            .ShowDialog()
        End With

    End Sub

End Class
