' Builds the daily follow-up KPI grid and paints its rating column.
' Get_Data_To_GridView_count_folloDay turns the date pickers, status combo, search box and
' employee combo into SQL filters. It runs one query that returns per-day rows, a summary row per
' employee and a grand total row, then copies them into DataGridView_count_folloDay and styles
' each row by its rows_order and Is_Total_Row values. The CellPainting handler then colors column
' 6 from the rating text that the fill wrote into each row. Toggling the monthly checkbox re-runs
' Get_datagridview_Interested.
Partial Public Class frm_kpi_sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds the whole grid on every call. The cursor is reset after the Try block rather than
    ''' inside it, so it returns to default even after the error dialog.
    ''' </summary>
    Friend Sub Get_Data_To_GridView_count_folloDay()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim words As String = M_gn.CleanTextinput(Txt_Search.Text)
            Dim Filter_condition As New List(Of String)

            ' Both picker values go through the same GetdateStart helper. This condition is always
            ' added first, so whereClause below always begins with WHERE and the other filters are
            ' appended with AND.
            Filter_condition.Add("Follo_Date BETWEEN '" & M_gn.GetdateStart(Me.DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(Me.DateTimePicker2.Value) & "'")

            ' เพิ่มเงื่อนไขสถานะ
            If Combo_Status.Text <> "ทั้งหมด" Then
                ' The status is matched exactly, and the all entry adds no condition. Apostrophes
                ' are doubled so the combo text stays inside the literal.
                Filter_condition.Add("Follo_Status = '" & Combo_Status.Text.Replace("'", "''") & "'")
            End If

            ' ค้นหาชื่อหรือเบอร์
            If Not String.IsNullOrEmpty(Txt_Search.Text) Then
                ' The cleaned text may appear anywhere in the nickname or the contact, so part of
                ' a phone number is enough to find a record.
                Filter_condition.Add("(IR_Nic_Name LIKE '%" & words & "%' OR IR_Contact LIKE '%" & words & "%')")
            End If

            ' The employee filter goes only into CTE_Header ({0}). The counting CTEs get
            ' whereClause instead, and their inner joins to CTE_Header drop other employees from
            ' the day and summary rows.
            Dim Emp_User As String = ""

            If Combo_EM_Name.Text <> "ทั้งหมด" Then
                Emp_User = "WHERE (U.FirstName + ' ' + U.LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
            End If

            ' The same clause fills {1} and {2}, so the daily counts and the joined detail text
            ' are always drawn from the same follow-ups.
            Dim whereClause As String = If(Filter_condition.Count > 0, "WHERE " & String.Join(" AND ", Filter_condition), "")

            ' UNION ALL returns three kinds of row: day rows (rows_order 0), one summary per
            ' employee (rows_order 1, Is_Total_Row 0) and one grand total (Is_Total_Row 1).
            ' Sorting by Is_Total_Row, FirstName, rows_order and date lists each employee's days
            ' in date order, then that employee's summary, with the grand total last. A day
            ' percentage is count / target × 100, so 3 follow-ups against a target of 5 give 60,
            ' the third band. A summary divides by target × days followed, so 12 follow-ups over 3
            ' days give 12 / 15 = 80, the fourth band. A zero target gives 0 % and no rating.
            M_cd.Sql = String.Format("
                -- CTE 1: ดึงชื่อผู้ใช้งาน
            WITH CTE_Header AS (
                SELECT 
                    IR_user_id,
                    U.FirstName, 
                    U.LastName
                FROM TB_Home_Interested H
                LEFT JOIN tb_User_Account U ON H.IR_user_id = U.user_id
                {0}
                GROUP BY IR_user_id, U.FirstName, U.LastName
            ),

            -- CTE 2: นับจำนวนครั้งที่มีการติดตามต่อวัน
            CTE_FolloCount AS (
                SELECT  
                    Follo_Date,
                    IR_user_id,
                    COUNT(Follo_Date) AS Follo_Count
                FROM TB_Home_Interested 
                INNER JOIN TB_Home_Interested_Detail ON Rows_ID = IR_ID
                {1}

                GROUP BY Follo_Date, IR_user_id
            ),

            -- CTE 3: รวมรายละเอียดข้อความติดตามแบบรวมบรรทัด
            CTE_FolloInterlested AS (
                SELECT  
                    Follo_Date,
                    IR_user_id,
                    STRING_AGG(
                        CAST(
                            LTRIM(RTRIM(IR_Nic_Name + ' ' + IR_Contact + ' ' + Follo_Detail + ' ' + Follo_Status))
                            AS NVARCHAR(MAX)
                        ),
                        CHAR(13) + CHAR(10)
                    ) WITHIN GROUP (ORDER BY Follo_Date ASC) AS Detail
                FROM TB_Home_Interested 
                INNER JOIN TB_Home_Interested_Detail ON Rows_ID = IR_ID
                {2}

                GROUP BY Follo_Date, IR_user_id
            ),

            -- CTE 4: เป้าหมายที่กำหนดไว้
            CTE_Target AS (
                SELECT 
                    target_id,
                    target_detail,
                    target_value 
                FROM TB_Grand_Default_target
                WHERE target_id = 'ติดตามผู้สนใจ'
            ),

            -- CTE 5: รวมผลลัพธ์รายวันต่อผู้ใช้
            CTE_Main AS (
                SELECT
                    FORMAT(C.Follo_Date, 'dd MMM yy', 'TH') AS Follo_DateTH,
                    C.Follo_Date AS Follo_Sort_Date,
                    H.IR_user_id,
                    H.FirstName, 
                    H.LastName,
                    C.Follo_Count,
                    T.target_value,
                    CASE 
                        WHEN T.target_value = 0 THEN 0
                        ELSE ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2)
                    END AS Percent_Achieved,
                    CASE 
                        WHEN T.target_value = 0 THEN NULL
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 20 THEN 'น้อยที่สุด'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 40 THEN 'น้อย'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 60 THEN 'ปานกลาง'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 80 THEN 'มาก'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 500 THEN 'มากที่สุด'
                        ELSE 'มากที่สุด'
                    END AS Evaluation_Result,
                    D.Detail,
                    0 AS rows_order,
					0 AS Is_Total_Row
                FROM CTE_Header H
                INNER JOIN CTE_FolloCount C ON H.IR_user_id = C.IR_user_id
                INNER JOIN CTE_FolloInterlested D ON H.IR_user_id = D.IR_user_id AND C.Follo_Date = D.Follo_Date
                CROSS JOIN CTE_Target T
            ),

            -- CTE 6: นับจำนวนวันติดตามจริงต่อคน
            CTE_CountDays AS (
                SELECT 
                    IR_user_id,
                    COUNT(*) AS TotalDays
                FROM (
                    SELECT DISTINCT C.Follo_Date, H.IR_user_id
                    FROM CTE_Header H
                    LEFT JOIN CTE_FolloCount C ON H.IR_user_id = C.IR_user_id
                ) AS Sub
                GROUP BY IR_user_id
            ),

            -- CTE 7: สรุปผลรวมต่อผู้ใช้งาน
            CTE_Summary AS (
                SELECT
                    NULL AS Follo_DateTH,
                    NULL AS Follo_Sort_Date,
                    H.IR_user_id,
                    FirstName,
                    NULL AS LastName,
                    SUM(C.Follo_Count) AS Follo_Count,
                    MAX(T.target_value) AS target_value, 
                    D.TotalDays,
                    CASE 
                        WHEN MAX(T.target_value) = 0 OR D.TotalDays = 0 THEN 0
                        ELSE ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2)
                    END AS Percent_Achieved,
                    CASE 
                        WHEN MAX(T.target_value) = 0 OR D.TotalDays = 0 THEN NULL
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 20 THEN 'น้อยที่สุด'
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 40 THEN 'น้อย'
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 60 THEN 'ปานกลาง'
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 80 THEN 'มาก'
                        ELSE 'มากที่สุด'
                    END AS Evaluation_Result,
                    NULL AS Detail,
                    1 AS rows_order,
					0 AS Is_Total_Row
                FROM CTE_Header H
                INNER JOIN CTE_FolloCount C ON H.IR_user_id = C.IR_user_id
                INNER JOIN CTE_CountDays D ON H.IR_user_id = D.IR_user_id
                CROSS JOIN CTE_Target T

                GROUP BY H.IR_user_id, H.FirstName, H.LastName, T.target_value, D.TotalDays
            ),

            -- CTE 8: นับจำนวนวันที่มีการติดตามทั้งหมด (ใช้รวมสุทธิ)
            CTE_TotalWorkDays AS (
                SELECT COUNT(DISTINCT IR_user_id + '_' + CONVERT(VARCHAR, Follo_Date, 120)) AS WorkDays
                FROM CTE_FolloCount
            ),

            -- CTE 9: รวมสุทธิทั้งหมด
            CTE_GrandTotal AS (
                SELECT
                    NULL AS Follo_DateTH,
                    NULL AS Follo_Sort_Date,
                    NULL AS IR_user_id,
                    NULL AS FirstName,
                    NULL AS LastName,
                    SUM(Follo_Count) AS Follo_Count,
                    MAX(target_value) AS target_value,  
                    (SELECT WorkDays FROM CTE_TotalWorkDays) AS TotalDays,
                    CASE 
                        WHEN MAX(target_value) = 0 OR (SELECT WorkDays FROM CTE_TotalWorkDays) = 0 THEN 0
                        ELSE ROUND((CAST(SUM(Follo_Count) AS FLOAT) / (MAX(target_value) * (SELECT WorkDays FROM CTE_TotalWorkDays))) * 100, 2)
                    END AS Percent_Achieved,
                    CASE 
                        WHEN MAX(target_value) = 0 OR (SELECT WorkDays FROM CTE_TotalWorkDays) = 0 THEN NULL
                        WHEN ROUND((CAST(SUM(Follo_Count) AS FLOAT) / (MAX(target_value) * (SELECT WorkDays FROM CTE_TotalWorkDays))) * 100, 2) <= 20 THEN 'น้อยที่สุด'
                        WHEN ROUND((CAST(SUM(Follo_Count) AS FLOAT) / (MAX(target_value) * (SELECT WorkDays FROM CTE_TotalWorkDays))) * 100, 2) <= 40 THEN 'น้อย'
                        WHEN ROUND((CAST(SUM(Follo_Count) AS FLOAT) / (MAX(target_value) * (SELECT WorkDays FROM CTE_TotalWorkDays))) * 100, 2) <= 60 THEN 'ปานกลาง'
                        WHEN ROUND((CAST(SUM(Follo_Count) AS FLOAT) / (MAX(target_value) * (SELECT WorkDays FROM CTE_TotalWorkDays))) * 100, 2) <= 80 THEN 'มาก'
                        ELSE 'มากที่สุด'
                    END AS Evaluation_Result,
                    NULL AS Detail,
                    1 AS rows_order,
					1 AS Is_Total_Row
                FROM CTE_Summary
            )


            -- รวมผลลัพธ์จากทั้ง 3 ระดับ: รายวัน / สรุปต่อคน / รวมสุทธิ
            SELECT 
                Follo_DateTH,
                IR_user_id,
                FirstName,
                LastName,
                Follo_Count,
                target_value,
                Percent_Achieved,
                Evaluation_Result,
                Detail,
                Follo_Sort_Date,
                rows_order,
				Is_Total_Row
            FROM CTE_Main

            UNION ALL

            SELECT 
                Follo_DateTH,
                IR_user_id,
                FirstName,
                LastName,
                Follo_Count,
                target_value,
                Percent_Achieved,
                Evaluation_Result,
                Detail,
                Follo_Sort_Date,
                rows_order,
				Is_Total_Row
            FROM CTE_Summary

            UNION ALL

            SELECT 
                Follo_DateTH,
                IR_user_id,
                FirstName,
                LastName,
                Follo_Count,
                target_value,
                Percent_Achieved,
                Evaluation_Result,
                Detail,
                Follo_Sort_Date,
                rows_order,
				Is_Total_Row
            FROM CTE_GrandTotal

            ORDER BY 
                Is_Total_Row,
                FirstName,
                rows_order,
                Follo_Sort_Date;", Emp_User, whereClause, whereClause)


            ' Executes the statement just assigned to M_cd.Sql.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            With DataGridView_count_folloDay
                ' The grid is cleared first so that Rows(i) is the grid row just added for table
                ' row i.
                .Rows.Clear()

                ' CTE_GrandTotal aggregates without GROUP BY, so it returns a row even when
                ' nothing matches. In that case it is the only row, and its target is NULL.
                If dt.Rows.Count > 0 Then

                    ' Every row takes its target from the single cross-joined CTE_Target row, so
                    ' the first row's value stands for the whole grid.
                    lbl_target_AmontShow.Text = "เป้าการติดตาม " & dt.Rows(0)("target_value").ToString & " /วัน"

                    ' Only day rows increment this counter, so summary and total rows do not use
                    ' up a number.
                    Dim numberCounter As Integer = 0

                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()

                        .Rows(i).Cells(1).Value = dt.Rows(i)("Follo_DateTH").ToString
                        ' On day rows, Detail holds that day's follow-ups joined with CR LF, one
                        ' line each. The taller day rows give that text room.
                        .Rows(i).Cells(3).Value = dt.Rows(i)("Detail").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("Follo_Count").ToString
                        ' The SQL has already rounded the percentage to two places. This call only
                        ' formats it for display.
                        .Rows(i).Cells(5).Value = M_gn.SafeToDoubleString(dt.Rows(i)("Percent_Achieved"), "#,##0.00") & " %"
                        .Rows(i).Cells(6).Value = dt.Rows(i)("Evaluation_Result").ToString


                        ' Day rows are the only rows that show a name and a running number. Each
                        ' employee's summary row then reads as the footer of the days above it.
                        If dt.Rows(i)("rows_order").ToString = 0 Then
                            numberCounter += 1

                            .Rows(i).Height = 40
                            .Rows(i).Cells(0).Value = numberCounter
                            .Rows(i).Cells(2).Value = dt.Rows(i)("FirstName").ToString() & " " & dt.Rows(i)("LastName").ToString

                        ElseIf dt.Rows(i)("rows_order").ToString = 1 And dt.Rows(i)("Is_Total_Row").ToString = 0 Then

                            ' Per-employee summary row. The label replaces the empty Detail text,
                            ' and bold starts at column 4 so the count, percentage and rating
                            ' stand out against the gray row.
                            .Rows(i).Height = 25
                            .Rows(i).Cells(3).Value = "รวมติดตาม"
                            .Rows(i).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For cell As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(cell).Style.BackColor = Color.LightGray
                                If cell >= 4 Then
                                    .Rows(i).Cells(cell).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                End If
                            Next

                        ElseIf dt.Rows(i)("Is_Total_Row").ToString = 1 Then

                            ' The grand total is kept and styled only in the all-staff view.
                            If Combo_EM_Name.Text = "ทั้งหมด" Then
                                .Rows(i).Height = 25
                                .Rows(i).Cells(3).Value = "รวมติดตามทั้งหมด"
                                .Rows(i).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                                For cell As Integer = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(cell).Style.BackColor = Color.LightGray
                                    If cell >= 4 Then
                                        .Rows(i).Cells(cell).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                    End If
                                Next
                            Else
                                ' When a single employee is chosen, the grand total row is removed
                                ' again. It is the final result row, so removing it shifts no
                                ' later row's index.
                                If .Rows.Count > 0 Then .Rows.RemoveAt(.Rows.Count - 1)

                            End If

                        End If

                    Next

                End If
            End With
        Catch ex As Exception
            ' A failure in either the query or the fill is reported here. Rows already added
            ' before the failure stay in the grid.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only column 6, the rating column, is custom painted. Header cells, whose row or column index
    ''' is -1, are skipped. Setting Handled stops the default painting, so the PintaDegradado2 calls
    ''' are the only drawing for this cell.
    ''' </summary>
    Private Sub DataGridView_count_folloDay_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView_count_folloDay.CellPainting
        ' Any exception raised during painting is swallowed, and the cell keeps whatever was drawn
        ' up to that point.
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            If e.ColumnIndex = 6 Then
                e.Handled = True
                Dim x As Double = 100
                Dim y As Double = 100
                Dim cl_start As Color = Color.Orange
                ' The white pass always runs. A row whose rating matches none of the five texts,
                ' such as a row with a NULL rating, is therefore still painted.
                cl_start = Color.White
                Bar.PintaDegradado2(cl_start, e, y, x, Color.White)

                With DataGridView_count_folloDay

                    ' The rating text, read from column cells_color1 of the same row, picks a
                    ' second pass over the white one. The colors run from red for the lowest band
                    ' through orange-red, yellow and light green to green for the highest band.
                    If .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อยที่สุด" Then
                        cl_start = Color.Red
                        Bar.PintaDegradado2(cl_start, e, y, x, Color.Red)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อย" Then
                        cl_start = Color.OrangeRed
                        Bar.PintaDegradado2(cl_start, e, y, x, Color.OrangeRed)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "ปานกลาง" Then
                        cl_start = Color.Yellow
                        Bar.PintaDegradado2(cl_start, e, y, x, Color.Yellow)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มาก" Then
                        cl_start = Color.LightGreen
                        Bar.PintaDegradado2(cl_start, e, y, x, Color.LightGreen)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มากที่สุด" Then
                        cl_start = Color.Green
                        Bar.PintaDegradado2(cl_start, e, y, x, Color.Green)
                    End If

                End With

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the interested-buyer fill, which reads this checkbox to choose between the monthly
    ''' and range queries and to show or hide the month column.
    ''' </summary>
    Private Sub CheckEdit1_Interested_Month_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_Interested_Month.CheckedChanged
        Get_datagridview_Interested()
    End Sub
End Class
