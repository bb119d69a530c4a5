''' <summary>
''' Shows a per-employee report of follow-ups on interested-party records, scored against a daily
''' target read from TB_Grand_Default_target. Load fills the employee and status combo boxes from
''' the database and appends the sentinel 'ทั้งหมด' to each as the no-filter choice. It then calls
''' Get_Data_To_GridView1, which the search button and user-made combo changes also call. That
''' method builds one SQL statement from the date pickers, status, search text and employee, runs it
''' through M_cd, and writes each result row into DataGridView1 as a daily row, a per-person summary
''' row or a grand-total row. CellPainting then colors the evaluation column from the text the fill
''' step put in it.
''' </summary>
Public Class frm_Kpi_count_follo_day
    ''' <summary>
    ''' Column index read in CellPainting to pick the color; it equals Columns._Columns1 and the
    ''' evaluation column filled at cell 6, so the cell being painted is also the one tested.
    ''' </summary>
    Dim cells_color1 As Integer = 6
    Private Sub frm_Kpi_count_follo_day_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' The code relies on seven designer columns by index: 0 running number, 1 date, 2
            ' name, 3 detail, 4 count, 5 percent, 6 evaluation. Column 3 gets no width here; with
            ' WrapMode on, it carries the multi-line Detail text joined by CRLF in the query.
            .Columns(0).Width = 40
            .Columns(1).Width = 70
            .Columns(2).Width = 110
            .Columns(4).Width = 60
            .Columns(5).Width = 60
            .Columns(6).Width = 120
            .ReadOnly = True
        End With

        ' Lists the distinct full names of users who own interest records. The concatenation
        ' FirstName + ' ' + LastName must match the expression compared in the employee filter in
        ' Get_Data_To_GridView1, or a chosen name would match no header row.
        M_cd.Sql = "SELECT DISTINCT
            (FirstName+' '+LastName)AS FullName 
            FROM TB_Home_Interested 
            LEFT JOIN tb_User_Account ON IR_user_id = user_id
	        ORDER BY FullName"

        ' M_cd.Sql is shared state: each query text has to be assigned just before the matching
        ' cmd_excute call, so this assignment and the one after it cannot be reordered.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_EM_Name)
        ' The sentinel is added after the database items, so it sits at the end of the list.
        ' Get_Data_To_GridView1 compares the combo text with this exact string to skip the
        ' employee filter and to keep the grand-total row.
        Combo_EM_Name.Items.Add("ทั้งหมด")
        Combo_EM_Name.Text = "ทั้งหมด"

        ' Status values come from the detail table itself, so the chosen text can be compared
        ' directly with Follo_Status in the status filter.
        M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Status)
        Combo_Status.Items.Add("ทั้งหมด")
        Combo_Status.Text = "ทั้งหมด"

        ' The first load uses whatever dates the DateTimePickers hold when the form opens.
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' Load sets Text and Items from code, which can raise SelectedIndexChanged. Requiring
        ' focus limits reloads to changes the user makes, so the grid is filled once by Load
        ' rather than again for each programmatic change.
        If Combo_EM_Name.Focused = False Then Exit Sub
        Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        If Combo_Status.Focused = False Then Exit Sub
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid on each call. The filters go into two places: WhereClause feeds the
    ''' two CTEs that read the detail table, while the employee filter narrows only CTE_Header, and
    ''' the inner joins on CTE_Header then drop other users' daily and summary rows.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Single quotes are doubled because the values are spliced into SQL literals. The
            ' emptiness test before the LIKE condition looks at the raw textbox text, not this
            ' cleaned value.
            Dim searchText As String = M_gn.CleanTextinput(Txt_Search.Text).Replace("'", "''")
            Dim WhereConditions As New List(Of String)

            ' -- 1. เงื่อนไขช่วงวันที่
            WhereConditions.Add("Follo_Date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'")

            ' -- 2. เงื่อนไขสถานะ
            If Combo_Status.Text <> "ทั้งหมด" Then
                ' Applied only when a real status is chosen; the sentinel leaves all statuses in.
                WhereConditions.Add("Follo_Status = '" & Combo_Status.Text.Replace("'", "''") & "'")
            End If

            ' -- 3. เงื่อนไขคำค้น
            If Not String.IsNullOrEmpty(Txt_Search.Text) Then
                ' One search term matches either the nickname or the contact field, so both
                ' columns are ORed inside parentheses to keep the AND joining intact.
                WhereConditions.Add("(IR_Nic_Name LIKE '%" & searchText & "%' OR IR_Contact LIKE '%" & searchText & "%')")
            End If

            ' -- 4. เงื่อนไขพนักงาน
            Dim em As String = ""
            ' The employee filter is kept out of WhereConditions. CTE_TotalWorkDays reads
            ' CTE_FolloCount, which this filter does not touch, so the grand-total day count still
            ' covers all users; the fill loop drops the grand-total row whenever an employee is
            ' chosen.
            If Combo_EM_Name.Text <> "ทั้งหมด" Then
                em = "WHERE (U.FirstName + ' ' + U.LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
            End If

            ' The date condition is always added, so the list is never empty and the WHERE prefix
            ' is always present.
            Dim WhereClause As String = If(WhereConditions.Count > 0, "WHERE " & String.Join(" AND ", WhereConditions), "")

            ' The result always holds at least one row, because CTE_GrandTotal aggregates without
            ' GROUP BY. Daily rows have rows_order 0, per-person summaries have rows_order 1, and
            ' the grand total has Is_Total_Row 1. The ORDER BY puts the grand total last and each
            ' person's daily rows before their summary. Example summary: target 10, 24 follow-ups
            ' over 3 days gives 24 / (10 × 3) × 100 = 80, rated 'มาก'. Daily and summary rows
            ' alike rate anything above 80 as 'มากที่สุด'.
            M_cd.Sql = $"
                -- CTE 1: ดึงชื่อผู้ใช้งาน
            WITH CTE_Header AS (
                SELECT 
                    IR_user_id,
                    U.FirstName, 
                    U.LastName
                FROM TB_Home_Interested H
                LEFT JOIN tb_User_Account U ON H.IR_user_id = U.user_id
                {em}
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
                {WhereClause}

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
                {WhereClause}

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
                IR_user_id,
                rows_order,
                Follo_Sort_Date;
                            "

            ' CTE_Target is cross joined, so with no 'ติดตามผู้สนใจ' target row no daily or
            ' summary rows come back. A target of 0 gives a percent of 0 and a NULL evaluation,
            ' which leaves the evaluation cell blank. Example daily row: 3 follow-ups against a
            ' target of 10 gives 3 / 10 × 100 = 30, rated 'น้อย'. For the grand total, WorkDays
            ' counts distinct user-and-date pairs: two users with 3 and 2 days give 5, so 40
            ' follow-ups at target 10 gives 40 / 50 × 100 = 80.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            With DataGridView1
                ' Clearing first makes each search replace the grid. Exactly one grid row is added
                ' per DataTable row, so index i addresses the same record in both.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    ' The target label comes from the first row. When nothing matches, only the
                    ' grand-total row returns; its target_value is NULL, and the label shows no
                    ' number.
                    lbl_target_AmontShow.Text = "เป้าการติดตาม " & dt.Rows(0)("target_value").ToString & " /วัน"
                    ' Running number for daily rows only; it keeps counting across users, and
                    ' summary and total rows leave cell 0 empty.
                    Dim cout As Integer = 0
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()

                        .Rows(i).Cells(1).Value = dt.Rows(i)("Follo_DateTH").ToString()
                        .Rows(i).Cells(3).Value = dt.Rows(i)("Detail").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("Follo_Count").ToString
                        ' Formats Percent_Achieved with the pattern #,##0.00 plus a percent sign,
                        ' so 80 shows as "80.00 %".
                        .Rows(i).Cells(5).Value = M_gn.SafeToDoubleString(dt.Rows(i)("Percent_Achieved"), "#,##0.00") & " %"
                        .Rows(i).Cells(6).Value = dt.Rows(i)("Evaluation_Result").ToString


                        ' A rows_order of 0 marks a daily row, the only kind that shows the
                        ' employee's name and number and gets the taller height that fits wrapped
                        ' detail text.
                        If dt.Rows(i)("rows_order").ToString() = 0 Then
                            cout += 1
                            .Rows(i).Height = 40
                            .Rows(i).Cells(0).Value = cout
                            .Rows(i).Cells(2).Value = dt.Rows(i)("FirstName").ToString() & " " & dt.Rows(i)("LastName").ToString()

                        ElseIf dt.Rows(i)("rows_order").ToString() = 1 And dt.Rows(i)("Is_Total_Row").ToString() = 0 Then

                            ' Per-person summary row: its NULL Detail is replaced by a label, and
                            ' it is shaded gray with bold count, percent and evaluation columns
                            ' (index 4 and up).
                            .Rows(i).Height = 25
                            .Rows(i).Cells(3).Value = "รวมติดตาม"
                            .Rows(i).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For col As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(col).Style.BackColor = Color.LightGray
                                If col >= 4 Then
                                    .Rows(i).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                End If
                            Next

                        ElseIf dt.Rows(i)("Is_Total_Row").ToString() = 1 Then
                            ' The grand-total row is kept only when no employee filter is set.
                            If Combo_EM_Name.Text = "ทั้งหมด" Then
                                .Rows(i).Height = 25
                                .Rows(i).Cells(3).Value = "รวมติดตามทั้งหมด"
                                .Rows(i).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                                For col As Integer = 0 To .Columns.Count - 1
                                    .Rows(i).Cells(col).Style.BackColor = Color.LightGray
                                    If col >= 4 Then
                                        .Rows(i).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                    End If
                                Next
                            Else
                                If .Rows.Count > 0 Then
                                    ' The row just added for the grand total is removed when one
                                    ' employee is selected. ORDER BY Is_Total_Row puts the grand
                                    ' total last, so the removed row is always the last one and no
                                    ' later index i is shifted.
                                    .Rows.RemoveAt(.Rows.Count - 1)
                                End If
                            End If
                        End If
                    Next
                End If
            End With

        Catch ex As Exception
            ' Any failure from building the query, running it or filling the grid ends up here,
            ' and the grid stays cleared or partly filled.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block so the cursor resets on both success and error.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Custom painting only for the evaluation column. Header cells (negative indexes) are left to
    ''' default painting.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try

            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                Exit Sub
            End If

            If e.ColumnIndex = Columns._Columns1 Then
                ' Marks the cell as handled so the grid skips its own painting of it, and the
                ' Bar.PintaDegradado2 calls below do the drawing.
                e.Handled = True
                Dim tamGraf As Double = 100
                Dim percent As Double = 100
                Dim paintColor As Color = Color.Orange

                paintColor = Color.White
                ' A full white pass is drawn first with percent and size both 100. A blank or
                ' unrecognized evaluation, such as the NULL from a zero target, keeps just this
                ' white fill.
                Bar.PintaDegradado2(paintColor, e, percent, tamGraf, Color.White)

                With DataGridView1
                    ' Each evaluation level maps to one color, from red for the lowest through
                    ' OrangeRed, Yellow and LightGreen to Green for the highest. Each one is
                    ' painted as a full bar over the white pass.
                    If .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อยที่สุด" Then
                        paintColor = Color.Red
                        Bar.PintaDegradado2(paintColor, e, percent, tamGraf, Color.Red)

                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อย" Then
                        paintColor = Color.OrangeRed
                        Bar.PintaDegradado2(paintColor, e, percent, tamGraf, Color.OrangeRed)

                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "ปานกลาง" Then
                        paintColor = Color.Yellow
                        Bar.PintaDegradado2(paintColor, e, percent, tamGraf, Color.Yellow)

                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มาก" Then
                        paintColor = Color.LightGreen
                        Bar.PintaDegradado2(paintColor, e, percent, tamGraf, Color.LightGreen)

                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มากที่สุด" Then
                        paintColor = Color.Green
                        Bar.PintaDegradado2(paintColor, e, percent, tamGraf, Color.Green)
                    End If
                End With

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Names the evaluation column index used in CellPainting; it must stay in step with
    ''' cells_color1 and the cell index written in Get_Data_To_GridView1.
    ''' </summary>
    Private Enum Columns
        _Columns1 = 6
    End Enum

End Class
