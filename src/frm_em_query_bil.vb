''' <summary>
''' Lists employee evaluation bills whose date falls in a chosen range, optionally narrowed by
''' employee category and by a name or phone fragment, and shows each bill's weighted average score,
''' its rating band and a final grand-total row. Activated loads the category list and the bill list
''' once per activation cycle, gated by LoadErrorShown. Clicking a bill row stores its number in
''' QR_bill, and the detail grid, the context-menu edit and delete actions and the single-bill print
''' all read that shared field. DataGridView1 and DataGridView2 both put the rating text in column
''' 8, and their CellPainting handlers colour that column from the text.
''' </summary>
Public Class frm_em_query_bil
    ''' <summary>
    ''' Read by DataGridView1_CellPainting to fetch the rating text that picks the fill colour, so
    ''' it must match the column Get_Data_To_GridView1 writes Evaluation_Result into.
    ''' </summary>
    Private cells_color1 As Integer = Columns.ResultColumn1 'กำหนดให้ใช้ดัชนีคอลัมน์ = 8 สำหรับใส่สีผลประเมิน
    ''' <summary>
    ''' Same role for DataGridView2_CellPainting, matching the column Get_Data_To_GridView2 writes
    ''' Evaluation_Result into.
    ''' </summary>
    Private cells_color2 As Integer = Columns.ResultColumn2
    ''' <summary>
    ''' The painting handlers compare e.ColumnIndex with these members, and both members equal 8
    ''' because both grids place the rating text in the ninth column.
    ''' </summary>
    Private Enum Columns 'กำหนดคอลัมม์เพื่อดัก สี
        ResultColumn1 = 8
        ResultColumn2 = 8
    End Enum
    ''' <summary>
    ''' Bill number of the row last clicked in DataGridView1, set only by DataGridView1_CellClick
    ''' and Nothing until then. Get_Data_To_GridView2, Btn_Edit_Click, Btn_Delete_Click and
    ''' btn_print_bill_score_Click all act on this value, not on the current selection.
    ''' </summary>
    Private QR_bill As String
    ''' <summary>
    ''' While True, the Activated handler returns at once. It is set True before a load and cleared
    ''' only when Get_Data_To_GridView1 finishes without an exception, so a failed load is not
    ''' retried and its error message is not repeated each time the form is re-activated.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    ''' <summary>
    ''' Prepares the UI only. No bill data is fetched here, because the first load happens in the
    ''' Activated handler.
    ''' </summary>
    Private Sub frm_em_bil_score_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Runs before the user can touch CheckEdit2_Ex_colum, so the score columns of
        ' DataGridView2 start out matching the checkbox's initial state.
        datagrid_Visible_colums()

        ' The add-score button starts disabled and labelled as restricted, and it is enabled only
        ' when the logged-in user holds permission chk_25.
        Btn_ad_score_em.Enabled = False
        Btn_ad_score_em.Text = "(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_25") Then
            Btn_ad_score_em.Enabled = True
            Btn_ad_score_em.Text = "+ คะแนน"
        End If
        ' The range defaults to the current month, and both pickers feed the date filter of the
        ' grid query and of the printed report.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)


        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Fill is the layout that CheckEdit1_ShowDetail restores when the detail view is
            ' switched off.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 are kept narrow, and column 1 receives the row sequence number.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
        End With
    End Sub

    ''' <summary>
    ''' Handles each activation but does work only while LoadErrorShown is False. It rebuilds the
    ''' category list and then reloads the bill list.
    ''' </summary>
    Private Sub frm_interested_in_Home_List_ALL_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        ' Returns only the categories in which the current user has can_view_all = 1. CInt turns
        ' the login id into a plain number before it is placed in the SQL text.
        M_cd.Sql = "
        DECLARE @current_user_id INT = " & CInt(M_permiss.Login_userid) & ";
        SELECT 
            cat.category_name
        FROM TB_Emproyee_Category cat
        INNER JOIN TB_Emproyee_Category_access uc 
            ON uc.category_id = cat.category_id
        WHERE uc.user_id = @current_user_id AND can_view_all=1
        ORDER BY cat.category_name;"

        ' The all-categories entry is added after the query results, so it sits last in the list.
        ' Selecting it makes Get_Data_To_GridView1 skip the category condition.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)
        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"
        ' Called after Combo_category.Text is set, so the first load uses no category filter.
        Get_Data_To_GridView1()
    End Sub

#Region "ปุ่มปรับแต่ง หน้าแสดง ซ่อน คอลลั่ม datagried"
    ''' <summary>
    ''' Acts only while the checkbox has focus, so only a user click, not a programmatic change of
    ''' Checked, switches the layout. When checked, it shows the detail panel, sizes columns to
    ''' their content and freezes columns 0 to 4, so the number, date, bill and employee columns
    ''' stay in view during horizontal scrolling.
    ''' </summary>
    Private Sub CheckEdit1_ShowDetail_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_ShowDetail.CheckedChanged
        If CheckEdit1_ShowDetail.Focused() Then 'กรณีหน้า datagried นี้ เเสดงการใช้ CheckEdit1_ShowDetail
            If CheckEdit1_ShowDetail.Checked Then 'เเสดงรายละเอียด จัดรูปแบบขนาด 
                GroupControl2_Detail.Visible = True 'เเสดงส่วน กรอบดูบิลรายละเอียด
                With DataGridView1
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
                    For i = 0 To .Columns.Count - 1
                        ' Index 4 is the name and phone column, so columns 0 through 4 are frozen
                        ' and every later column scrolls.
                        If i <= 4 Then
                            .Columns(i).Frozen = True
                        Else
                            .Columns(i).Frozen = False
                        End If
                    Next
                End With
            Else 'สำหรับ ปกติถ้ายกเลิกเลือก show ... 
                GroupControl2_Detail.Visible = False
                With DataGridView1
                    ' Every column is unfrozen before Fill is restored, so no column stays pinned
                    ' once the detail panel is hidden.
                    For i = 0 To .Columns.Count - 1
                        .Columns(i).Frozen = False
                    Next
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                End With
            End If
        End If

    End Sub
    Private Sub CheckEdit2_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2_Ex_colum.CheckedChanged
        datagrid_Visible_colums()
    End Sub
    ''' <summary>
    ''' Columns 2 to 6 of DataGridView2 hold the five per-level score cells filled by
    ''' Get_Data_To_GridView2. Their visibility follows CheckEdit2_Ex_colum, and the other columns
    ''' are never changed. With no columns defined, the loop does nothing.
    ''' </summary>
    Private Sub datagrid_Visible_colums()
        With DataGridView2
            For i = 0 To .Columns.Count - 1
                If i >= 2 AndAlso i <= 6 Then
                    .Columns(i).Visible = CheckEdit2_Ex_colum.Checked
                End If
            Next
        End With
    End Sub

#End Region
    ''' <summary>
    ''' The ContainsFocus check stops the reload when Activated sets Combo_category.Text, so only a
    ''' choice the user makes triggers a query.
    ''' </summary>
    Private Sub Combo_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        If Combo_category.ContainsFocus Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search, and setting Handled keeps the key from reaching the text box.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Builds a WHERE clause from the date pickers, the category and the search text, runs one
    ''' query that returns the filtered bills plus a grand-total row, and rewrites DataGridView1 row
    ''' by row.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        ' The detail grid is cleared first, so the breakdown of a previously clicked bill is not
        ' left next to a refreshed list.
        DataGridView2.Rows.Clear()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim searchText As String = M_gn.CleanTextinput(Txt_Search.Text)

            ' The conditions are joined with AND. The date condition is always added, so
            ' whereClause is never empty, and the query relies on that because it inserts it after
            ' a literal AND in two places.
            Dim conditions As New List(Of String)

            ' เงื่อนไขวันที่
            conditions.Add("QR_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'")

            ' เงื่อนไข Combo_category
            If Combo_category.Text.Trim() <> "" AndAlso Combo_category.Text <> "ทั้งหมด" Then
                ' The category is matched by name, and single quotes are doubled so a name
                ' containing an apostrophe stays inside the SQL string literal.
                conditions.Add("cat.category_name= '" & Combo_category.Text.Replace("'", "''") & "'")
            End If

            ' เงื่อนไขค้นหาชื่อ/เบอร์โทร
            If Not String.IsNullOrWhiteSpace(searchText) Then
                ' Quotes are doubled for the same reason before the text is placed inside the LIKE
                ' patterns.
                searchText = searchText.Replace("'", "''")
                ' Matches the fragment anywhere in either field. For example, 081 matches every
                ' phone number containing 081 as well as any name containing it.
                conditions.Add("(em.Em_Name LIKE '%" & searchText & "%' OR em.Em_Phone LIKE '%" & searchText & "%')")
            End If

            ' รวมเงื่อนไขทั้งหมด
            Dim whereClause As String = String.Join(" AND ", conditions)

            ' A bill is visible when its user_id is the current user's, or when it belongs to a
            ' user who shares a category in which the current user has can_view_all = 1. This
            ' test, together with whereClause, filters both the bill rows and the grand total.
            With DataGridView1
                ' The weighted average is the sum of count × level over levels 1 to 5, divided by
                ' the total answers. For example, one answer at level 3 and one at level 5 gives
                ' (3 + 5) / 2 = 4, which is the band above 3.5 and up to 4.5. NULLIF turns a zero
                ' total into NULL instead of raising a division error. The grand row pools every
                ' answer rather than averaging the bill averages, so bills with 1 answer at level
                ' 5 and 3 answers at level 1 give (5 + 3) / 4 = 2, not 3.
                M_cd.Sql = String.Format("
            DECLARE @current_user_id INT = " & CInt(M_permiss.Login_userid) & "; --userid ที่ล็อกอินเข้าใช้งาน
              -- 1. คำนวณคะแนนแต่ละบิล
                WITH cte_score_row AS (
                    SELECT  
                        QR_bill,
                        SUM(SF_Total_score) AS Total_score,
                        (
                            (SUM(SF_score1) * 1) +
                            (SUM(SF_score2) * 2) +
                            (SUM(SF_score3) * 3) +
                            (SUM(SF_score4) * 4) +
                            (SUM(SF_score5) * 5)
                        ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG
                    FROM TB_Emproyee_Query_sub 
                    GROUP BY QR_bill
                ),

                -- 2. คำนวณคะแนนรวม
                calculat_Grand_total AS (
                    SELECT 
                        SUM(sub.SF_Total_score) AS Total_score_grand,
                        (
                            (SUM(sub.SF_score1) * 1) +
                            (SUM(sub.SF_score2) * 2) +
                            (SUM(sub.SF_score3) * 3) +
                            (SUM(sub.SF_score4) * 4) +
                            (SUM(sub.SF_score5) * 5)
                        ) / NULLIF(SUM(sub.SF_Total_score), 0) AS Total_Grand_AVG
                    FROM TB_Emproyee_Query_sub sub
                    INNER JOIN TB_Emproyee_Query_bil bill ON sub.QR_bill = bill.QR_bill
	                LEFT JOIN TB_Emproyee em ON bill.QR_em_id = em.Em_ID
	                INNER JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id
	                LEFT JOIN cte_score_row scr ON bill.QR_bill = scr.QR_bill
	                LEFT JOIN tb_User_Account us ON bill.user_id = us.user_id
	                LEFT JOIN tb_User_Account us_recorde ON bill.userid_recorde = us_recorde.user_id
                    WHERE 
                        (bill.user_id = @current_user_id
                        OR bill.user_id IN (
                            SELECT owner.user_id
                            FROM TB_Emproyee_Category_access viewer
                            JOIN TB_Emproyee_Category_access owner 
                                ON viewer.category_id = owner.category_id
                            WHERE viewer.user_id = @current_user_id
                              AND viewer.can_view_all = 1
                        ))
		                AND {0} --สำหรับผลรวม
                ),

                -- 3. รวมข้อมูลจริง + แถวรวมไว้ใน CTE สุดท้าย
                cte_final AS (
                    -- ข้อมูลบิลปกติ
                    SELECT  
                        FORMAT(bill.QR_date, 'dd MMM yyyy', 'TH') AS QR_dateTH,
                        bill.QR_bill,
                        bill.QR_em_id,
                        bill.QR_date,
                        bill.userid_recorde,
                        bill.user_id,
                        bill.QR_Remark,
                        em.Em_Name,
                        em.Em_Phone,
                        cat.category_name,
                        scr.Total_score,
                        scr.Total_AVG,
                        CASE 
                            WHEN scr.Total_AVG >= 1.0 AND scr.Total_AVG <= 1.5 THEN 'น้อยที่สุด'
                            WHEN scr.Total_AVG > 1.5 AND scr.Total_AVG <= 2.5 THEN 'น้อย'
                            WHEN scr.Total_AVG > 2.5 AND scr.Total_AVG <= 3.5 THEN 'ปานกลาง'
                            WHEN scr.Total_AVG > 3.5 AND scr.Total_AVG <= 4.5 THEN 'มาก'
                            WHEN scr.Total_AVG > 4.5 AND scr.Total_AVG <= 5 THEN 'มากที่สุด'
                            ELSE NULL
                        END AS Evaluation_Result,
                        ISNULL(us_recorde.FirstName,'ไม่พบยูเชอร์นี้') AS Recorder_FirstName
                    FROM TB_Emproyee_Query_bil bill
                    LEFT JOIN TB_Emproyee em ON bill.QR_em_id = em.Em_ID
                    INNER JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id
                    LEFT JOIN cte_score_row scr ON bill.QR_bill = scr.QR_bill
                    LEFT JOIN tb_User_Account us ON bill.user_id = us.user_id
                    LEFT JOIN tb_User_Account us_recorde ON bill.userid_recorde = us_recorde.user_id
                    WHERE 
                        (bill.user_id = @current_user_id
                        OR bill.user_id IN (
                            SELECT owner.user_id
                            FROM TB_Emproyee_Category_access viewer
                            JOIN TB_Emproyee_Category_access owner 
                                ON viewer.category_id = owner.category_id
                            WHERE viewer.user_id = @current_user_id
                              AND viewer.can_view_all = 1
                    ))
	                AND {0}
                    UNION ALL

                    -- แถวรวมท้ายสุด
                SELECT  
                    'รวมทั้งหมด' AS QR_dateTH,
                    NULL AS QR_bill,
                    NULL AS QR_em_id,
                    NULL AS QR_date,
                    NULL AS userid_recorde,
                    NULL AS user_id,
                    NULL AS QR_Remark,
                    NULL AS Em_Name,
                    NULL AS Em_Phone,
                    NULL AS category_name,
                    gt.Total_score_grand AS Total_score,
                    gt.Total_Grand_AVG AS Total_AVG,
                    CASE 
                        WHEN gt.Total_Grand_AVG >= 1.0 AND gt.Total_Grand_AVG <= 1.5 THEN 'น้อยที่สุด'
                        WHEN gt.Total_Grand_AVG > 1.5 AND gt.Total_Grand_AVG <= 2.5 THEN 'น้อย'
                        WHEN gt.Total_Grand_AVG > 2.5 AND gt.Total_Grand_AVG <= 3.5 THEN 'ปานกลาง'
                        WHEN gt.Total_Grand_AVG > 3.5 AND gt.Total_Grand_AVG <= 4.5 THEN 'มาก'
                        WHEN gt.Total_Grand_AVG > 4.5 AND gt.Total_Grand_AVG <= 5 THEN 'มากที่สุด'
                        ELSE NULL
                    END AS Evaluation_Result,
                    NULL AS Recorder_FirstName
                FROM calculat_Grand_total gt
                )

                -- 4. Select Final พร้อม Order By ได้เต็มที่
                SELECT *
                FROM cte_final
                ORDER BY 
                    CASE WHEN QR_dateTH = 'รวมทั้งหมด' THEN 1 ELSE 0 END,  -- ให้รวมทั้งหมดไปท้ายสุด
                    QR_date,
                    QR_bill;", whereClause)
                ' calculat_Grand_total aggregates without GROUP BY, so it always yields exactly
                ' one row, even when no bill matches. The result therefore holds at least the
                ' total row, and the ORDER BY CASE places that row last.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        ' The grid was just cleared, so the new row's index equals i and each grid
                        ' row lines up with result row i.
                        .Rows.Add()
                        .Rows(i).Height = 25

                        ' The total row also receives a sequence number, one more than the last
                        ' bill.
                        .Rows(i).Cells(1).Value = i + 1 'ลำดับ
                        .Rows(i).Cells(2).Value = dt.Rows(i)("QR_dateTH").ToString()
                        ' On the total row QR_bill is NULL, and ToString turns that into an empty
                        ' string. DataGridView1_CellClick checks for that empty string to ignore
                        ' clicks on the total row.
                        .Rows(i).Cells(3).Value = dt.Rows(i)("QR_bill").ToString()
                        ' Name and phone share one cell. On the total row both are NULL, so the
                        ' cell holds a single space.
                        .Rows(i).Cells(4).Value = dt.Rows(i)("Em_name").ToString() & " " & dt.Rows(i)("Em_Phone").ToString()
                        .Rows(i).Cells(5).Value = dt.Rows(i)("Recorder_FirstName").ToString()
                        .Rows(i).Cells(6).Value = dt.Rows(i)("QR_Remark").ToString()
                        ' The average is passed as the raw database value to
                        ' M_gn.SafeToDoubleString with a two-decimal thousands pattern.
                        .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(dt.Rows(i)("Total_AVG"), "#,##0.00")
                        ' DataGridView1_CellPainting reads this column back to choose the fill
                        ' colour.
                        .Rows(i).Cells(8).Value = dt.Rows(i)("Evaluation_Result").ToString()
                        ' ใส่สีเฉพาะแถวสุดท้าย = รวมทั้งหมด
                        If i = dt.Rows.Count - 1 Then
                            For col = 0 To .Columns.Count - 1
                                .Rows(i).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                .Rows(i).Cells(col).Style.BackColor = Color.LightGray
                            Next
                        End If
                    Next
                End If
            End With
            ' Cleared only on success, so the next activation may reload the list.
            LoadErrorShown = False
        Catch ex As Exception
            ' On failure LoadErrorShown stays True, so re-activating the form does not retry the
            ' load.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block, so the cursor is restored whether or not the load failed.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Paints only column 8 of data rows. Setting e.Handled stops the grid's own painting of that
    ''' cell, so the cell shows only what Bar.PintaDegradado2 draws. Any exception is swallowed, so
    ''' a painting error never interrupts the grid's repaint.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            ' ตรวจสอบว่าไม่ใช่ Header หรือโดนการคลิกหัวคอลัม
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            ' ตรวจสอบปิดเซล ค่าประเมิน
            If e.ColumnIndex = Columns.ResultColumn1 Then
                e.Handled = True

                Dim MaxValue As Double = 100
                Dim ValorActual As Double = 100 ' ให้ค่าสูงสุดเท่ากับขนาดของช่อง (รางน้ำหนัก)

                Dim ColorFondoExterior As Color = Color.Orange

                ColorFondoExterior = Color.White

                ' A white pass is always drawn first, so a cell whose text matches no case, such
                ' as an empty rating, stays white. Each matching case then paints its colour over
                ' it.
                Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.White)

                With DataGridView1
                    ' The cell value is compared with the five rating texts written by
                    ' Get_Data_To_GridView1. These texts must stay identical to the labels
                    ' produced by the SQL CASE.
                    Select Case (.Rows(e.RowIndex).Cells(cells_color1).Value)
                        Case "น้อยที่สุด"
                            ColorFondoExterior = Color.Red
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.Red)
                        Case "น้อย"
                            ColorFondoExterior = Color.OrangeRed
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.OrangeRed)
                        Case "ปานกลาง"
                            ColorFondoExterior = Color.Yellow
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.Yellow)
                        Case "มาก"
                            ColorFondoExterior = Color.LightGreen
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.LightGreen)
                        Case "มากที่สุด"
                            ColorFondoExterior = Color.Green
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.Green)
                    End Select
                End With

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors DataGridView1_CellPainting for the detail grid. The extra label the detail query
    ''' returns for an average outside every band matches no case here, so those cells keep the
    ''' white fill.
    ''' </summary>
    Private Sub DataGridView2_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView2.CellPainting
        Try
            ' ตรวจสอบว่าไม่ใช่ Header หรือโดนการคลิกหัวคอลัม
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            ' ตรวจสอบปิดเซล ค่าประเมิน
            If e.ColumnIndex = Columns.ResultColumn2 Then
                e.Handled = True

                Dim MaxValue As Double = 100
                Dim ValorActual As Double = 100 ' ให้ค่าสูงสุดเท่ากับขนาดของช่อง (รางน้ำหนัก)

                Dim ColorFondoExterior As Color = Color.Orange

                ColorFondoExterior = Color.White

                Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.White)

                With DataGridView2
                    ' cells_color2 and ResultColumn2 both resolve to column 8, the column where
                    ' Get_Data_To_GridView2 writes Evaluation_Result.
                    Select Case (.Rows(e.RowIndex).Cells(cells_color2).Value)
                        Case "น้อยที่สุด"
                            ColorFondoExterior = Color.Red
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.Red)
                        Case "น้อย"
                            ColorFondoExterior = Color.OrangeRed
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.OrangeRed)
                        Case "ปานกลาง"
                            ColorFondoExterior = Color.Yellow
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.Yellow)
                        Case "มาก"
                            ColorFondoExterior = Color.LightGreen
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.LightGreen)
                        Case "มากที่สุด"
                            ColorFondoExterior = Color.Green
                            Bar.PintaDegradado2(ColorFondoExterior, e, ValorActual, MaxValue, Color.Green)
                    End Select
                End With

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Records the clicked row's bill number and then either opens the edit and delete menu or
    ''' loads the breakdown. Which one happens depends on the clicked column and on whether the
    ''' detail panel is shown.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        'ตรวจสอบ์บุคคลก่อน แล้วค่อยเพิ่ม เเก้ไข 
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then 'ตรวจสอบว่าคลิกในเซลล์ที่มีข้อมูล
            With DataGridView1
                Dim countrow As Integer = .Rows.Count 'จำนวนเเถว 
                QR_bill = "" 'เคลียข้อมูล
                ' Column 3 holds the bill number written by Get_Data_To_GridView1. For the
                ' grand-total row it holds an empty string.
                QR_bill = .Rows(e.RowIndex).Cells(3).Value

                ' An empty value, which comes from the total row, leaves both the menu and the
                ' detail grid untouched. QR_bill then stays empty until another row is clicked.
                If Not String.IsNullOrEmpty(QR_bill) Then
                    ' The menu column is recognised by its header text, so renaming that header
                    ' would stop the menu from opening.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim punt As Point
                        ' MousePosition is in screen coordinates, which is what
                        ' ContextMenuStrip.Show(Point) expects, so the menu opens at the cursor.
                        punt = New Point(MousePosition.X, MousePosition.Y)
                        ' ตำแหน่งการแสดงเมนู 
                        ContextMenuStrip1.Show(punt)
                    Else
                        ' The breakdown loads only while the detail panel is switched on, so
                        ' clicks in the plain list cost no extra query.
                        If CheckEdit1_ShowDetail.Checked Then
                            Get_Data_To_GridView2()
                        End If
                    End If
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Shows the bill's number and employee name above the detail grid, then fills DataGridView2
    ''' with one row per question of bill QR_bill and a final summary row.
    ''' </summary>
    Private Sub Get_Data_To_GridView2()
        M_cd.Sql = "SELECT QR_bill,em.Em_Name FROM TB_Emproyee_Query_bil bil
INNER JOIN TB_Emproyee em ON bil.QR_em_id=em.Em_ID where QR_bill='" & Replace(QR_bill, "'", "''") & "'"
        ' If the bill is not found, txt_bill_shows keeps its previous text.
        Dim dt0 As DataTable = M_cd.cmd_excuteTeDataTable
        If dt0.Rows.Count > 0 Then
            txt_bill_shows.Text = "เลขที่ " & dt0.Rows(0)("QR_bill").ToString & " " &
                "ชื่อ " & dt0.Rows(0)("Em_Name").ToString
        End If
        With DataGridView2
            ' Per question, the average is the weighted sum divided by that question's answer
            ' count. The summary row averages these question averages. For example, questions
            ' averaging 5 and 3 give 4, which is rounded to 2 decimals. The summary aggregates
            ' without GROUP BY, so it exists even for a bill with no answers, with zeros and the
            ' cannot-evaluate label. The ORDER BY puts it last and sorts questions from the
            ' highest average down.
            M_cd.Sql = String.Format("WITH calculat AS ( 
                SELECT
                    SUM(SF_score1) AS Score1,
                    SUM(SF_score2) AS Score2,
                    SUM(SF_score3) AS Score3,
                    SUM(SF_score4) AS Score4,
                    SUM(SF_score5) AS Score5,
                    SUM(SF_Total_score) AS Total_score,
                    (
                        (SUM(SF_score1) * 1) +
                        (SUM(SF_score2) * 2) +
                        (SUM(SF_score3) * 3) +
                        (SUM(SF_score4) * 4) +
                        (SUM(SF_score5) * 5)
                    ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG,
                    QR_bill,
                    qs.QR_ID,
					df.QR_Detail
                FROM TB_Emproyee_Query_sub qs
				INNER JOIN TB_Emproyee_Query_default df ON qs.QR_ID=df.QR_ID
                GROUP BY QR_bill, qs.QR_ID, df.QR_Detail
            ),

            summary AS (
                SELECT
                ISNULL(SUM(Score1), 0) AS Score1,
                ISNULL(SUM(Score2), 0) AS Score2,
                ISNULL(SUM(Score3), 0) AS Score3,
                ISNULL(SUM(Score4), 0) AS Score4,
                ISNULL(SUM(Score5), 0) AS Score5,
                ISNULL(SUM(Total_score), 0) AS Total_score,
                ROUND(ISNULL(AVG(Total_AVG), 0), 2) AS Total_AVG,
                    '" & Replace(QR_bill, "'", "''") & "' AS QR_bill,
                    N'รวมผลประเมิน' AS QR_Detail,
                    CASE
                        WHEN ISNULL(AVG(Total_AVG), 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN ISNULL(AVG(Total_AVG), 0) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                        WHEN ISNULL(AVG(Total_AVG), 0) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                        WHEN ISNULL(AVG(Total_AVG), 0) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                        WHEN ISNULL(AVG(Total_AVG), 0) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                        ELSE N'ไม่สามารถประเมินได้'
                    END AS Evaluation_Result
                FROM calculat
                WHERE QR_bill = '" & Replace(QR_bill, "'", "''") & "'
            ),

            all_rows AS (
                SELECT 
                    QR_bill, Score1, Score2, Score3, Score4, Score5, Total_score,
                    ROUND(Total_AVG, 2) AS Total_AVG,
                    CASE
                        WHEN ISNULL(Total_AVG, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN ISNULL(Total_AVG, 0) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                        WHEN ISNULL(Total_AVG, 0) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                        WHEN ISNULL(Total_AVG, 0) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                        WHEN ISNULL(Total_AVG, 0) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                        ELSE N'ไม่สามารถประเมินได้'
                    END AS Evaluation_Result,
                    QR_Detail
                FROM calculat
                WHERE QR_bill = '" & Replace(QR_bill, "'", "''") & "'

                UNION ALL

                SELECT 
                    QR_bill, Score1, Score2, Score3, Score4, Score5, Total_score,
                    Total_AVG, Evaluation_Result, QR_Detail
                FROM summary
            )

            SELECT * FROM all_rows
            ORDER BY 
                CASE WHEN QR_Detail = N'รวมผลประเมิน' THEN 1 ELSE 0 END,
                Total_AVG DESC;")
            ' The result always contains the summary row, so the loop runs at least once and its
            ' last pass is always the summary.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For d = 0 To dt.Rows.Count - 1
                    .Rows.Add() 'เพิ่มเเถว
                    .Rows(d).Height = 28
                    ' Only question rows are numbered, and the summary row's number cell stays
                    ' blank.
                    If Not d = dt.Rows.Count - 1 Then
                        .Rows(d).Cells(0).Value = d + 1
                    End If
                    .Rows(d).Cells(1).Value = dt.Rows(d)("QR_Detail").ToString 'รายละเอียด

                    ' Convert.ToBoolean turns any non-zero count into True. For example, Score4 =
                    ' 1 ticks the fourth-level box for that question, while 0 leaves it clear.
                    .Rows(d).Cells(2).Value = Convert.ToBoolean(dt.Rows(d)("Score1")) 'score 1 เเปลงค่าของ คะแนน score 1 = จริง หรือ เท็จ
                    .Rows(d).Cells(3).Value = Convert.ToBoolean(dt.Rows(d)("Score2"))
                    .Rows(d).Cells(4).Value = Convert.ToBoolean(dt.Rows(d)("Score3"))
                    .Rows(d).Cells(5).Value = Convert.ToBoolean(dt.Rows(d)("Score4"))
                    .Rows(d).Cells(6).Value = Convert.ToBoolean(dt.Rows(d)("Score5"))
                    .Rows(d).Cells(7).Value = M_gn.SafeToDoubleString(dt.Rows(d)("Total_AVG"), "#,##0.00")
                    .Rows(d).Cells(8).Value = dt.Rows(d)("Evaluation_Result").ToString()

                    ' On the summary row, a tick cannot show how many answers fell at each level,
                    ' so cells 2 to 6 are replaced below with text cells that hold the counts. For
                    ' example, Score3 = 2 shows 2.
                    If d = dt.Rows.Count - 1 Then
                        ' 2. ใส่ค่า Score1-5 จาก DB แทน
                        Dim scoreColumns = New String() {"Score1", "Score2", "Score3", "Score4", "Score5"}

                        For c = 0 To scoreColumns.Length - 1
                            Dim cell As New DataGridViewTextBoxCell()
                            cell.Value = dt.Rows(d)(scoreColumns(c)).ToString()
                            ' The new text cell is assigned at position 2 + c. If that leaves the
                            ' row with more cells than the grid has columns, the cell just after
                            ' it is removed so the count matches again.
                            .Rows(d).Cells(2 + c) = cell : If .Rows(d).Cells.Count > .Rows(d).DataGridView.ColumnCount Then .Rows(d).Cells.RemoveAt(2 + c + 1)
                        Next

                        ' Summary row styling matches the total row of DataGridView1: bold Tahoma
                        ' on a light grey background.
                        For k = 0 To .Columns.Count - 1
                            .Rows(d).Cells(k).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            .Rows(d).Cells(k).Style.BackColor = Color.LightGray
                        Next
                    End If
                Next
            End If
        End With
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Fills the shared frm_Emproyee_ad_score instance with the header and answers of bill QR_bill
    ''' and opens it as a modal dialog. The bill number box is disabled, so the key being edited
    ''' cannot be changed.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        With frm_Emproyee_ad_score
            ' The header comes from the bill joined to its employee, the employee's user account
            ' and the category. Rows(0) below reads only the first match.
            M_cd.Sql = "select bil.*, em.*,cat.category_name from TB_Emproyee_Query_bil bil 
                LEFT JOIN TB_Emproyee em ON em.Em_ID=bil.QR_em_id
                LEFT JOIN tb_User_Account us ON em.Em_ID=us.EM_ID
                LEFT JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                where bil.QR_bill = '" & Replace(QR_bill, "'", "''") & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            .Txt_Bil_QR_ID.Text = dt.Rows(0)("QR_bill").ToString
            .Lbl_Em_id.Text = dt.Rows(0)("Em_id").ToString
            .lbl_user_id.Text = dt.Rows(0)("user_id").ToString
            .txt_Name_Last.Text = dt.Rows(0)("Em_name").ToString
            ' The seven address parts are joined with single spaces, so empty parts leave extra
            ' spaces between the words.
            .Txt_add.Text = dt.Rows(0)("Em_ad1").ToString & " " & dt.Rows(0)("Em_ad2").ToString & " " & dt.Rows(0)("Em_ad3").ToString & " " & dt.Rows(0)("Em_ad4").ToString & " " & dt.Rows(0)("Em_ad5").ToString & " " & dt.Rows(0)("Em_ad6").ToString & " " & dt.Rows(0)("Em_ad7").ToString
            .Txt_Phone.Text = dt.Rows(0)("Em_phone").ToString
            ' Because the same form instance is reused, each caller sets Enabled explicitly.
            ' Btn_ad_score_Click sets it back to True for a new bill.
            .Txt_Bil_QR_ID.Enabled = False
            .txt_category.Text = dt.Rows(0)("category_name").ToString
            ' Returns one row per question of the bill with its question text and the five
            ' per-level answer counts.
            M_cd.Sql = String.Format("
            SELECT 
	            QR_em_id, 
	            QR_bill, 
	            df.QR_Detail, 
	            SF_score1, 
	            SF_score2, 
	            SF_score3, 
	            SF_score4, 
	            SF_score5
                FROM TB_Emproyee_Query_sub qs
				INNER JOIN TB_Emproyee_Query_default df ON qs.QR_ID=df.QR_ID
            WHERE QR_bill='" & Replace(QR_bill, "'", "''") & "'")
            Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable
            With .DataGridView1
                ' Rows from a previous opening of the reused form are removed before the bill's
                ' answers are written.
                .Rows.Clear()

                For i = 0 To dt2.Rows.Count - 1
                    .Rows.Add() 'เพิ่มเเถว
                    .Rows(i).Height = 28
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt2.Rows(i)("QR_bill").ToString
                    .Rows(i).Cells(2).Value = dt2.Rows(i)("QR_Detail").ToString
                    ' Each count becomes a tick through > 0, so 0 leaves the box clear and any
                    ' positive count ticks it.
                    .Rows(i).Cells(3).Value = Convert.ToInt32(dt2.Rows(i)("SF_score1")) > 0
                    .Rows(i).Cells(4).Value = Convert.ToInt32(dt2.Rows(i)("SF_score2")) > 0
                    .Rows(i).Cells(5).Value = Convert.ToInt32(dt2.Rows(i)("SF_score3")) > 0
                    .Rows(i).Cells(6).Value = Convert.ToInt32(dt2.Rows(i)("SF_score4")) > 0
                    .Rows(i).Cells(7).Value = Convert.ToInt32(dt2.Rows(i)("SF_score5")) > 0
                Next
            End With
            ' The list is not reloaded directly here. The next Activated of this form reloads it
            ' only while LoadErrorShown is False.
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Both menu items are reset to disabled and restricted on every opening, so rights are checked
    ''' again each time. Edit needs chk_64 and delete needs chk_65.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False

        Btn_Edit.Text = "1. แก้ไขใบประเมิน(จำกัดสิทธ์)"
        Btn_Delete.Text = "2. ลบใบประเมิน(จำกัดสิทธ์)"
        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Text = "1. แก้ไขใบประเมิน"
            Btn_Edit.Enabled = True
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบใบประเมิน"
        End If

    End Sub
    ''' <summary>
    ''' Prepares the shared entry form for a new bill: today's date, an editable bill number and
    ''' whatever genarate_ID_Auto fills in, before showing it modally.
    ''' </summary>
    Private Sub Btn_ad_score_Click(sender As Object, e As EventArgs) Handles Btn_ad_score_em.Click
        With frm_Emproyee_ad_score
            .DateTimePicker1.Value = Today
            .Txt_Bil_QR_ID.Enabled = True
            .genarate_ID_Auto()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Deletes bill QR_bill after the user confirms. The header row is deleted first, and the
    ''' answer rows are deleted only if that step removed something.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("คุณต้องการลบข้อมูลบิล (" & QR_bill & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        M_cd.Sql = "delete from TB_Emproyee_Query_bil where QR_bill = '" & Replace(QR_bill, "'", "''") & "'"
        ' A count of 0, for example when the bill no longer exists, is reported as an error and
        ' the answer rows are left alone.
        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            ' Errors while deleting the answer rows are swallowed, so the refresh and the success
            ' message still follow.
            Try
                '----------- ลบ ใบประเมินแบบสอบถาม -----------
                M_cd.Sql = "delete from TB_Emproyee_Query_sub where QR_bill = '" & Replace(QR_bill, "'", "''") & "'"
                M_cd.cmd_excuteNonquery()
            Catch ex As Exception

            End Try
            ' The list is refreshed before the success message, so the deleted bill has already
            ' disappeared when the message appears.
            Get_Data_To_GridView1()
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub
#Region "พิมพ์รายงาน"
    ''' <summary>
    ''' Builds the report query for Report_bill_em_score_detail. The condition is placed in the
    ''' all_rows WHERE clause, whose row source is the Document_header alias d, so callers must
    ''' write conditions against d columns (for example d.QR_bill or d.category_name).
    ''' </summary>
    Private Function GenerateScoreReportSql(condition As String) As String
        ' Returns one row per bill and question, carrying the question average, the bill average
        ' and the grand average, each with its band label. calculat_Grand_total is filtered only
        ' by the date pickers, so the grand figure covers every bill in that range regardless of
        ' the condition or the access test. LEFT JOIN ON 1 = 1 attaches that single grand row to
        ' every output row.
        Return String.Format("
        WITH calculat_score AS (  
            SELECT
                SUM(SF_score1) AS Score1,
                SUM(SF_score2) AS Score2,
                SUM(SF_score3) AS Score3,
                SUM(SF_score4) AS Score4,
                SUM(SF_score5) AS Score5,
                SUM(SF_Total_score) AS Total_score,
                (
                    (SUM(SF_score1) * 1) +
                    (SUM(SF_score2) * 2) +
                    (SUM(SF_score3) * 3) +
                    (SUM(SF_score4) * 4) +
                    (SUM(SF_score5) * 5)
                ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG_detail,
                QR_bill,
                qs.QR_ID,
				df.QR_Detail
                FROM TB_Emproyee_Query_sub qs
				INNER JOIN TB_Emproyee_Query_default df ON qs.QR_ID=df.QR_ID
                GROUP BY QR_bill, qs.QR_ID, df.QR_Detail
        ),

        calculat_header AS (
            SELECT  
                QR_bill,
                SUM(SF_Total_score) AS Total_score_Bil,
                (
                    (SUM(SF_score1) * 1) +
                    (SUM(SF_score2) * 2) +
                    (SUM(SF_score3) * 3) +
                    (SUM(SF_score4) * 4) +
                    (SUM(SF_score5) * 5)
                ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG_bil
            FROM TB_Emproyee_Query_sub
            GROUP BY QR_bill
        ),

        calculat_Grand_total AS (
            SELECT 
                SUM(SF_Total_score) AS Total_score_grand,
                (
                    (SUM(SF_score1) * 1) +
                    (SUM(SF_score2) * 2) +
                    (SUM(SF_score3) * 3) +
                    (SUM(SF_score4) * 4) +
                    (SUM(SF_score5) * 5)
                ) / NULLIF(SUM(SF_Total_score), 0) AS Total_Grand_AVG
            FROM TB_Emproyee_Query_sub sub
            INNER JOIN TB_Emproyee_Query_bil bil ON sub.QR_bill = bil.QR_bill
            WHERE bil.QR_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'
        ),

        Document_header AS (    
            SELECT 
		        bil.user_id,
                bil.QR_bill, 
                bil.QR_date,
                bil.QR_Remark,
                em.Em_Name,
		        em.Em_Phone,
                cat.category_name,
                us.FirstName,
                us.LastName 
            FROM TB_Emproyee_Query_bil bil
            LEFT JOIN TB_Emproyee em ON bil.QR_em_id = em.Em_ID
            LEFT JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id
            LEFT JOIN tb_User_Account us ON bil.userid_recorde = us.user_id
	        LEFT JOIN tb_User_Account us_recorde ON bil.userid_recorde = us_recorde.user_id
        ),

        all_rows AS (
            SELECT 
                c.QR_bill,d.user_id, d.Em_Name,d.Em_Phone, c.Score1, c.Score2, c.Score3, c.Score4, c.Score5, c.Total_score,
                ROUND(c.Total_AVG_detail, 2) AS Total_AVG_detail,
                CASE
                    WHEN ISNULL(c.Total_AVG_detail, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN ISNULL(c.Total_AVG_detail, 0) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN ISNULL(c.Total_AVG_detail, 0) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN ISNULL(c.Total_AVG_detail, 0) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN ISNULL(c.Total_AVG_detail, 0) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N'ไม่สามารถประเมินได้'
                END AS Evaluation_Result,
                c.QR_Detail,
                FORMAT(d.QR_date,'dd MMM yy','th-TH') AS QR_dateTH,
                d.QR_Remark,
                d.category_name,
                d.FirstName,
                d.LastName,
                ROUND(h.Total_AVG_bil, 2) AS Total_AVG_bil,
                CASE
                    WHEN ISNULL(h.Total_AVG_bil, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN ISNULL(h.Total_AVG_bil, 0) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN ISNULL(h.Total_AVG_bil, 0) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN ISNULL(h.Total_AVG_bil, 0) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN ISNULL(h.Total_AVG_bil, 0) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N'ไม่สามารถประเมินได้'
                END AS Evaluation_Result_bil,
                ROUND(g.Total_Grand_AVG, 2) AS Total_Grand_AVG,
                CASE
                    WHEN g.Total_Grand_AVG BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN g.Total_Grand_AVG BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN g.Total_Grand_AVG BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN g.Total_Grand_AVG BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN g.Total_Grand_AVG BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N'ไม่สามารถประเมินได้'
                END AS Evaluation_Result_Grand
            FROM calculat_score c
            LEFT JOIN Document_header d ON c.QR_bill = d.QR_bill
            LEFT JOIN calculat_header h ON c.QR_bill = h.QR_bill
            LEFT JOIN calculat_Grand_total g ON 1 = 1
            WHERE 
                (d.user_id = " & CInt(M_permiss.Login_userid) & "
                OR d.user_id IN (
                    SELECT owner.user_id
                    FROM TB_Emproyee_Category_access viewer
                    JOIN TB_Emproyee_Category_access owner 
                        ON viewer.category_id = owner.category_id
                    WHERE viewer.user_id = " & CInt(M_permiss.Login_userid) & "
                      AND viewer.can_view_all = 1
                ))
            AND {0}
        )
        SELECT * FROM all_rows
        ORDER BY QR_bill, Total_AVG_detail DESC;", condition)
    End Function
    ''' <summary>
    ''' Prints every bill that matches the current screen filters, using the same date, category and
    ''' search rules as Get_Data_To_GridView1 but against the report query's d columns.
    ''' </summary>
    Private Sub Btn_Print_report_Click(sender As Object, e As EventArgs) Handles Btn_Print_report.Click
        Try
            Cursor.Current = Cursors.WaitCursor

            ' สร้าง SearchText
            Dim searchText As String = M_gn.CleanTextinput(Txt_Search.Text)

            Dim conditions As New List(Of String)
            ' The same date condition as the grid, so the printed period matches what the list
            ' shows.
            conditions.Add("d.QR_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'")

            If Combo_category.Text.Trim() <> "" AndAlso Combo_category.Text <> "ทั้งหมด" Then
                conditions.Add("d.category_name= '" & Combo_category.Text.Replace("'", "''") & "'")
            End If

            If Not String.IsNullOrWhiteSpace(searchText) Then
                searchText = searchText.Replace("'", "''")
                conditions.Add("(d.Em_Name LIKE '%" & searchText & "%' OR d.Em_Phone LIKE '%" & searchText & "%')")
            End If

            Dim whereClause As String = String.Join(" AND ", conditions)

            ' สร้าง SQL
            Dim sql As String = GenerateScoreReportSql(whereClause)

            ' --- เปิด Report
            With frm_Repot_Print_Preview
                ' --- สำหรับพิมพ์ทั่วไป
                Dim R As New Report_bill_em_score_detail
                Dim sqlDataS As New Telerik.Reporting.SqlDataSource()
                ' An empty setting selects Cn_Report, and any other value selects Cn_Report2.
                If My.Settings.Swicht_ConnectionString_Control = "" Then 'เชื่อมต่อเน็ตของควบคุม
                    sqlDataS.ConnectionString = M_cnreport.Cn_Report
                Else 'เชื่อมต่อหลังบ้าน
                    sqlDataS.ConnectionString = M_cnreport.Cn_Report2
                End If
                ' The report runs this SQL itself through its own connection string, not through
                ' M_cd.
                sqlDataS.SelectCommand = sql
                ' The first row of tb_Shop supplies the shop name, address and phone for the
                ' report header.
                M_cd.Sql = "SELECT * FROM tb_Shop"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                R.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString
                R.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString & " " & dt.Rows(0)("Shop_Address2").ToString & " " & dt.Rows(0)("Shop_Phone").ToString

                ' If the Pic value cannot be read as a byte array or decoded as an image, the
                ' error is ignored and the report prints without a logo.
                Try
                    Dim byteArray As Byte() = CType(dt.Rows(0)("Pic"), Byte())
                    Dim resizeImageBytearray = byteArray
                    R.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(resizeImageBytearray))
                Catch ex As Exception

                End Try
                ' The period text uses the same dd MMM yy pattern as the query's date column.
                R.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  ถึง  " & Format(DateTimePicker2.Value, "dd MMM yy")
                R.DataSource = sqlDataS
                .ReportViewer_PrintPreview.ReportSource = R
                .ReportViewer_PrintPreview.RefreshReport()
                ' The preview form is shown modally, so the wait cursor is reset only after it
                ' closes.
                .ShowDialog()
            End With

        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Prints the report for bill QR_bill alone by passing a d.QR_bill condition to the shared
    ''' query builder, otherwise following the same report setup as Btn_Print_report_Click.
    ''' </summary>
    Private Sub btn_print_bill_score_Click(sender As Object, e As EventArgs) Handles btn_print_bill_score.Click
        Try
            Cursor.Current = Cursors.WaitCursor

            ' QR_bill comes from the last clicked row, and its single quotes are doubled before
            ' being placed in the condition.
            Dim conditions As String = "d.QR_bill = '" & Replace(QR_bill, "'", "''") & "'"

            ' สร้าง SQL
            Dim sql As String = GenerateScoreReportSql(conditions)

            ' --- เปิด Report
            With frm_Repot_Print_Preview
                ' --- สำหรับพิมพ์ทั่วไป
                Dim R As New Report_bill_em_score_detail
                Dim sqlDataS As New Telerik.Reporting.SqlDataSource()
                If My.Settings.Swicht_ConnectionString_Control = "" Then 'เชื่อมต่อเน็ตของควบคุม
                    sqlDataS.ConnectionString = M_cnreport.Cn_Report
                Else 'เชื่อมต่อหลังบ้าน
                    sqlDataS.ConnectionString = M_cnreport.Cn_Report2
                End If
                sqlDataS.SelectCommand = sql
                M_cd.Sql = "SELECT * FROM tb_Shop"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                R.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString
                R.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString & " " & dt.Rows(0)("Shop_Address2").ToString & " " & dt.Rows(0)("Shop_Phone").ToString

                Try
                    Dim byteArray As Byte() = CType(dt.Rows(0)("Pic"), Byte())
                    Dim resizeImageBytearray = byteArray
                    R.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(resizeImageBytearray))
                Catch ex As Exception

                End Try
                ' The period label and the grand-total panel are hidden for a single bill, and the
                ' period text is not set here.
                R.Lbl_From_Day.Visible = False
                R.Panel_total_score.Visible = False

                ' Binding the data source last means the report queries only after its header
                ' fields and logo have been filled in.
                R.DataSource = sqlDataS
                .ReportViewer_PrintPreview.ReportSource = R
                .ReportViewer_PrintPreview.RefreshReport()
                .ShowDialog()
            End With

        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
#End Region
End Class
