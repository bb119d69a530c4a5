' Lists employees with their average evaluation score in DataGridView1, shows a per-criterion
' breakdown for the clicked employee in DataGridView2, and launches add, edit, delete, salary and
' print actions for that employee. Each query is assigned to Sql and executed by the cmd_ helper
' called right after it, which takes no query argument, so every assignment must directly precede
' its call. Get_Data_To_GridView1 reads the search box and both filter combos, which Get_combo
' fills during Load, before the first Activated reload. A cell click stores the row's id, name and
' division in form fields, and the detail grid, context menu actions and per-employee reports all
' read those fields rather than the current selection. Both grids end with a grey summary row that
' the SQL itself produces.
Imports System.IO
Imports Telerik.ReportViewer.WinForms
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.ComponentModel

Public Class frm_em_list
    'สีของ header เกณฑ์ประเมิน
    Dim cells_color1 As Integer = CInt(Columns._Columns1)
    ''' <summary>
    ''' Column indexes of the evaluation label: 10 in DataGridView1 and 8 in DataGridView2. The
    ''' paint handlers filter on these values and also read the cell text from the same index, so
    ''' each cell is coloured by its own value.
    ''' </summary>
    Dim cells_color2 As Integer = CInt(Columns._Columns2)
    ''' <summary>
    ''' Moving the label column in the designer means changing these values, because both the column
    ''' filter and the cell read come from them.
    ''' </summary>
    Private Enum Columns
        _Columns1 = 10
        _Columns2 = 8
    End Enum
    ''' <summary>
    ''' Selected-employee state, set by DataGridView1_CellClick from cells 3, 4 and 5 of the clicked
    ''' row. Edit, delete, salary, detail and report actions read these fields instead of the grid,
    ''' so they keep pointing at the last clicked row even after the grid reloads.
    ''' </summary>
    Dim EM_id As String
    Dim Em_name As String
    Dim EM_Division As String
    Dim Responsi_id As String
    ''' <summary>
    ''' Guards the Activated reload. It is set before each automatic load and cleared only when
    ''' Get_Data_To_GridView1 finishes without an exception, so after a failed load later
    ''' activations skip reloading until a search or filter change succeeds.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    ''' <summary>
    ''' Styles both grids and then fills the filter combos. Load runs before the first Activated
    ''' event, so the combos already show their 'ทั้งหมด' defaults when the first data load reads
    ''' them.
    ''' </summary>
    Private Sub frm_em_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '--ปรับรูปแบบ Gridview1 Main
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            With .ColumnHeadersDefaultCellStyle
                .Font = New Font("Tahoma", 10, FontStyle.Regular)
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With
            ' Fill is the normal layout. CheckEdit1_ShowDetail switches it to DisplayedCells and
            ' back again.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .Columns(1).Width = 30
            .Columns(2).Width = 70
        End With

        '--ปรับรูปแบบ Gridview2 sub
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            With .ColumnHeadersDefaultCellStyle
                .Font = New Font("Tahoma", 10, FontStyle.Regular)
                .Alignment = DataGridViewContentAlignment.MiddleCenter
            End With
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' The detail grid stays in Fill mode; only DataGridView1's layout is toggled.
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With

        Get_combo()
    End Sub


    ''' <summary>
    ''' Switches DataGridView1 between a compact layout beside the detail panel and the full-width
    ''' list. Only toggles made while the check box has focus are acted on, so setting Checked from
    ''' code leaves the layout alone.
    ''' </summary>
    Private Sub CheckEdit1_ShowDetail_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_ShowDetail.CheckedChanged
        If CheckEdit1_ShowDetail.Focused = True Then
            If CheckEdit1_ShowDetail.Checked = True Then
                GroupControl2_Detail.Visible = True
                With DataGridView1
                    ' With the panel shown, columns size to their displayed content, and columns 2
                    ' and 4 (date and id) are hidden. The hidden cells still hold their values, so
                    ' CellClick can still read the id.
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
                    Dim i As Integer = .Columns.Count - 1
                    Dim ii As Integer
                    For ii = 0 To i
                        If ii = 2 OrElse ii = 4 Then
                            .Columns(ii).Visible = False 'ซ่อนหมายเลขประจำตัวพนักงาน
                        End If
                        ' Freezing columns 0 to 5 keeps the row number, category and name in view
                        ' while the wider columns scroll. The loop expects the grid to have at
                        ' least six columns.
                        If ii <= 5 Then
                            .Columns(ii).Frozen = True
                        Else
                            .Columns(ii).Frozen = False
                        End If
                    Next
                End With
            Else
                ' Undoes every change made in the checked branch: all columns are unfrozen,
                ' columns 2 and 4 are shown again, and Fill mode is restored after the loop.
                GroupControl2_Detail.Visible = False
                With DataGridView1
                    Dim i As Integer = .Columns.Count - 1
                    Dim ii As Integer
                    For ii = 0 To i
                        .Columns(ii).Frozen = False
                        If ii = 2 OrElse ii = 4 Then
                            .Columns(ii).Visible = True 'แสดงหมายเลขประจำตัว
                        End If
                    Next
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills both filter combos from the database, appends the 'ทั้งหมด' entry after the fetched
    ''' values and selects it. Get_Data_To_GridView1 and Btn_print1_Click treat exactly that text as
    ''' "no filter", so the entry and their comparisons must stay identical.
    ''' </summary>
    Private Sub Get_combo()
        'เพิ่มสถาณะ
        Sql = "select Distinct Em_status from TB_Emproyee Order by Em_status ASC"
        ' Statuses come from DISTINCT over the employee rows, so each stored status appears once,
        ' in ascending order.
        cmd_excuteComboBoxAndListBox(Combo_status)
        Combo_status.Items.Add("ทั้งหมด")
        ' Setting Text here can raise SelectedIndexChanged, but the handlers below ignore it
        ' because the combo does not hold focus during Load.
        Combo_status.Text = "ทั้งหมด"

        Sql = "select category_name from TB_Emproyee_Category Order by category_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_category_division)
        Combo_category_division.Items.Add("ทั้งหมด")
        Combo_category_division.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' Reloads the list each time the form becomes active. This includes the moment a modal add,
    ''' edit or salary dialog closes, so saved changes show up then.
    ''' </summary>
    Private Sub frm_interested_in_Home_List_ALL_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        ' Set before loading. A successful load clears it again, while a failed one leaves it set,
        ' so the next activation does nothing.
        LoadErrorShown = True
        Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_status.SelectedIndexChanged
        ' The reload happens only on a user selection; ContainsFocus is false while Get_combo sets
        ' the default text.
        If Combo_status.ContainsFocus = True Then Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category_division.SelectedIndexChanged
        If Combo_category_division.ContainsFocus = True Then Get_Data_To_GridView1()

    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter (character 13) runs the search. Marking the key as handled keeps the text box from
        ' processing it any further.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1 from a query filtered by the search text and both combos. It is
    ''' Friend, so code elsewhere in the project can also trigger a refresh.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        'เคลีย gridview2
        DataGridView2.Rows.Clear()

        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Emptying the detail grid keeps a previous employee's breakdown from sitting beside a
            ' list it may no longer match.
            With Me.DataGridView2
                .Rows.Clear()
            End With

            With Me.DataGridView1

                ' สร้างเงื่อนไขค้นหาข้อมูล
                Dim conditions As New List(Of String)
                ' The search text passes through CleanTextinput and SqlQuote and is matched
                ' anywhere in the name or the phone. An empty box gives LIKE '%%', which matches
                ' every row whose name or phone is not NULL.
                Dim keyword_SearchText As String =
                "em.Em_Name Like '%" & SqlQuote(M_gn.CleanTextinput(Txt_Search.Text)) & "%' OR em.Em_Phone Like '%" & SqlQuote(M_gn.CleanTextinput(Txt_Search.Text)) & "%'"


                ' คอมโบ สถานะ
                If Combo_status.Text <> "ทั้งหมด" Then
                    ' A condition is added only when the combo shows something other than
                    ' 'ทั้งหมด'. The text must equal Em_status exactly.
                    conditions.Add($"em.Em_status = '{SqlQuote(Combo_status.Text)}'")
                End If

                ' คอมโบ หมวดหมู่/ฝ่าย
                If Combo_category_division.Text <> "ทั้งหมด" Then
                    ' Conditions are joined with AND, and the search pair is wrapped in
                    ' parentheses so its OR stays inside them. For status X, category 'ทั้งหมด'
                    ' and search ab, the result is em.Em_status = 'X' AND (em.Em_Name Like '%ab%'
                    ' OR em.Em_Phone Like '%ab%').
                    conditions.Add($"category_name = '{SqlQuote(Combo_category_division.Text)}'")
                End If
                ' รวมเงื่อนไขขั้นสุดท้าย
                Dim finalWhere As String = If(conditions.Count > 0,
                    String.Join(" AND ", conditions) & " AND (" & keyword_SearchText & ")",
                    keyword_SearchText)

                ' cte_score computes one weighted mean per employee, (1×score1 + … + 5×score5) /
                ' total. For sums 0, 1, 0, 1, 0 and a total of 2, it gives (2 + 4) / 2 = 3, which
                ' lands in the ปานกลาง band. The filter {0} applies inside cte_main, so the grand
                ' average covers only the listed employees, with unscored ones counted as 0 and
                ' given an empty label. CASE takes the first true WHEN, so a boundary value such
                ' as 1.5 gets the lower band. The summary row carries SortOrder 2, which keeps it
                ' last.
                Sql = String.Format("
                WITH cte_score AS (
                    SELECT  
                        SUM(SF_Total_score) AS Total_score, 
                        ((SUM(SF_score1) * 1) + (SUM(SF_score2) * 2) + (SUM(SF_score3) * 3) + 
                         (SUM(SF_score4) * 4) + (SUM(SF_score5) * 5)) / SUM(SF_Total_score) AS Total_AVG,  
                        QR_em_id 
                    FROM TB_Emproyee_Query_sub 
                    GROUP BY QR_em_id 
                ),
                cte_main AS (
                    SELECT 
                        FORMAT(Em_date_ad, 'dd MMM yy', 'TH') AS Em_date_adTH, 
                        em.Em_ID,
                        em.Em_Name,
                        em.Em_ad1,
                        em.Em_ad2,
                        em.Em_ad3,
                        em.Em_ad4,
                        em.Em_ad5,
                        em.Em_ad6,
                        em.Em_ad7,
                        em.Em_Phone,
                        em.Em_Email,
                        em.Em_Remark,
                        cat.category_name,
                        ISNULL(scr.Total_AVG, 0) AS Total_AVG,
                        CASE
                            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.5 AND 2.5 THEN N'น้อย'
                            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 2.5 AND 3.5 THEN N'ปานกลาง'
                            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 3.5 AND 4.5 THEN N'มาก'
                            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 4.5 AND 5.0 THEN N'มากที่สุด'
                            ELSE N''
                        END AS Evaluation_Result
                    FROM TB_Emproyee em 
                    LEFT JOIN cte_score scr ON em.Em_id = scr.QR_em_id
                    INNER JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id
	                WHERE {0}
                ),
                cte_grand_avg AS (
                    SELECT 
                        SUM(Total_AVG) * 1.0 / NULLIF(COUNT(*), 0) AS Grand_Total_AVG
                    FROM cte_main
                )

                -- รวมข้อมูลพนักงานกับแถวสรุป Grand Total
                SELECT 
                    Em_date_adTH,
                    Em_ID,
                    Em_Name,
                    Em_ad1,
                    Em_ad2,
                    Em_ad3,
                    Em_ad4,
                    Em_ad5,
                    Em_ad6,
                    Em_ad7,
                    Em_Phone,
                    Em_Email,
                    Em_Remark,
                    category_name,
                    Total_AVG,
                    Evaluation_Result,
	                1 AS SortOrder
                FROM cte_main

                UNION ALL

                SELECT 
                    NULL AS Em_date_adTH,
                    NULL AS Em_ID,
                    N'ผลรวมทั้งหมด' AS Em_Name,
                    NULL, NULL, NULL, NULL, NULL, NULL, NULL,
                    NULL AS Em_Phone,
                    NULL AS Em_Email,
                    NULL AS Em_Remark,
                    NULL AS category_name,
                    g.Grand_Total_AVG AS Total_AVG,
                    CASE
                        WHEN g.Grand_Total_AVG BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN g.Grand_Total_AVG BETWEEN 1.5 AND 2.5 THEN N'น้อย'
                        WHEN g.Grand_Total_AVG BETWEEN 2.5 AND 3.5 THEN N'ปานกลาง'
                        WHEN g.Grand_Total_AVG BETWEEN 3.5 AND 4.5 THEN N'มาก'
                        WHEN g.Grand_Total_AVG BETWEEN 4.5 AND 5.0 THEN N'มากที่สุด'
                        ELSE N'น้อยที่สุด'
                    END AS Evaluation_Result,
	                2 AS SortOrder  -- ผลรวมอยู่ท้ายสุด
                FROM cte_grand_avg g

                ORDER BY SortOrder,category_name, Em_Name ASC;", finalWhere)

                'ปรับRowตรงจุดนี้กิดเร็วขึ้น-ไม่กระตุก
                .Rows.Clear()
                ' The result always holds at least the summary row, because cte_grand_avg
                ' aggregates without GROUP BY and so yields one row even when no employee matches.
                ' Its NULL average then falls to the ELSE label. The last DataTable row is
                ' therefore always the summary, and the loop relies on this.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                If dt.Rows.Count > 0 Then
                    For ii As Integer = 0 To dt.Rows.Count - 1
                        ' Rows are added in order right after Rows.Clear, so each new row's index
                        ' equals ii and its cells can be addressed by that index.
                        .Rows.Add()
                        .Rows(ii).Height = 25
                        ' Only employee rows get a running number in column 1; the summary row's
                        ' number cell stays blank.
                        If ii <> dt.Rows.Count - 1 Then
                            .Rows(ii).Cells(1).Value = ii + 1
                        End If
                        ' NULL columns of the summary row become empty strings through ToString.
                        ' Its id cell in column 4 is therefore empty, which is what keeps
                        ' CellClick from acting on it.
                        .Rows(ii).Cells(2).Value = dt.Rows(ii)("Em_date_adTH").ToString
                        .Rows(ii).Cells(3).Value = dt.Rows(ii)("category_name").ToString
                        .Rows(ii).Cells(4).Value = dt.Rows(ii)("Em_ID").ToString
                        .Rows(ii).Cells(5).Value = dt.Rows(ii)("Em_Name").ToString
                        ' The seven address parts are joined with single spaces, so empty parts
                        ' leave extra spaces instead of being skipped.
                        .Rows(ii).Cells(6).Value = dt.Rows(ii)("Em_ad1").ToString & " " &
                            dt.Rows(ii)("Em_ad2").ToString & " " &
                            dt.Rows(ii)("Em_ad3").ToString & " " &
                            dt.Rows(ii)("Em_ad4").ToString & " " &
                            dt.Rows(ii)("Em_ad5").ToString & " " &
                            dt.Rows(ii)("Em_ad6").ToString & " " &
                            dt.Rows(ii)("Em_ad7").ToString

                        .Rows(ii).Cells(7).Value = dt.Rows(ii)("Em_Phone").ToString & " " & dt.Rows(ii)("Em_Email").ToString
                        .Rows(ii).Cells(8).Value = dt.Rows(ii)("Em_Remark").ToString

                        'ค่าเฉลี่ย
                        .Rows(ii).Cells(9).Value = SafeToDoubleString(dt.Rows(ii)("Total_AVG"))

                        'ผลการประเมิน
                        .Rows(ii).Cells(10).Value = dt.Rows(ii)("Evaluation_Result").ToString
                        .Rows(ii).Cells(5).Style.ForeColor = Color.Blue

                        ' The summary row is bolded and greyed from column 1 onward; column 0
                        ' keeps its default style.
                        If ii = dt.Rows.Count - 1 Then
                            For i As Integer = 1 To .Columns.Count - 1
                                .Rows(ii).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                .Rows(ii).Cells(i).Style.BackColor = Color.LightGray
                            Next
                        End If
                    Next
                End If
            End With
            ' Reached only when no exception was thrown. Clearing the flag lets the next
            ' activation reload again.
            LoadErrorShown = False

        Catch ex As Exception
            ' Any rows added before the failure stay in the grid, and the flag remains set.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        'ยกเลิกสถานะโหลด
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Custom-draws the evaluation column (index 10) of DataGridView1 according to its label text.
    ''' Header cells (row -1) and every other column return early and are painted by the grid as
    ''' usual.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            With DataGridView1

                ' ตรวจสอบว่าค่า RowIndex และ ColumnIndex เป็นค่าที่ถูกต้อง (ป้องกันข้อผิดพลาด)
                If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

                ' ตรวจสอบว่าเป็นคอลัมน์ที่ต้องการ (Column="10" สำหรับผลประเมิน)
                If e.ColumnIndex <> CInt(Columns._Columns1) Then Return
                ' Marking the event handled stops the grid's own painting of this cell, so what
                ' appears comes only from the Bar.PintaDegradado2 calls below.
                e.Handled = True

                ' Valid Value การประเมิน
                Dim Validate As Double = 100
                ' Both values are fixed at 100 for every cell; the label text, not a number,
                ' decides the colour.
                Dim Promotion As Double = 100

                Dim result As Color = Color.Orange

                ' กำหนดค่าสี Gradient (ค่าเริ่มต้น)
                result = Color.White
                ' This white call runs for every painted evaluation cell. A second call with a
                ' band colour follows only when the text matches one of the five labels, so an
                ' empty label (an unscored employee) gets just the white call.
                Bar.PintaDegradado2(result, e, Promotion, Validate, Color.White)

                ' กำหนดสีตามเงื่อนไข
                If .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อยที่สุด" Then
                    ' Label-to-colour mapping: lowest band red, then orange-red, yellow and light
                    ' green, with green for the highest band.
                    result = Color.Red
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.Red)
                ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อย" Then
                    result = Color.OrangeRed
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.OrangeRed)
                ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "ปานกลาง" Then
                    result = Color.Yellow
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.Yellow)
                ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มาก" Then
                    result = Color.LightGreen
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.LightGreen)
                ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มากที่สุด" Then
                    result = Color.Green
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.Green)
                Else
                End If

            End With

        Catch ex As Exception
            ' กรณีเกิดข้อผิดพลาด (log หรือแจ้งเตือน)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the same drawing as DataGridView1_CellPainting to column 8 of the detail grid. This
    ''' includes the summary row, whose column 8 holds the overall label.
    ''' </summary>
    Private Sub DataGridView2_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView2.CellPainting
        Try
            With DataGridView2

                ' ตรวจสอบว่าค่า RowIndex และ ColumnIndex เป็นค่าที่ถูกต้อง (ป้องกันข้อผิดพลาด)
                If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

                ' ตรวจสอบว่าเป็นคอลัมน์ที่ต้องการ (Column="8" สำหรับผลประเมิน)
                If e.ColumnIndex <> CInt(Columns._Columns2) Then Return
                e.Handled = True

                ' Valid Value การประเมิน
                Dim Validate As Double = 100
                Dim Promotion As Double = 100

                Dim result As Color = Color.Orange

                ' กำหนดค่าสี Gradient (ค่าเริ่มต้น)
                result = Color.White
                Bar.PintaDegradado2(result, e, Promotion, Validate, Color.White)

                If .Rows(e.RowIndex).Cells(cells_color2).Value = "น้อยที่สุด" Then
                    result = Color.Red
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.Red)
                ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "น้อย" Then
                    result = Color.OrangeRed
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.OrangeRed)
                ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "ปานกลาง" Then
                    result = Color.Yellow
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.Yellow)
                ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "มาก" Then
                    result = Color.LightGreen
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.LightGreen)
                ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "มากที่สุด" Then
                    result = Color.Green
                    Bar.PintaDegradado2(result, e, Promotion, Validate, Color.Green)
                Else
                End If

            End With

        Catch ex As Exception
            ' กรณีเกิดข้อผิดพลาด (log หรือแจ้งเตือน)
        End Try
    End Sub

    ''' <summary>
    ''' Records the clicked row's division, id and name into the form fields. It then either opens
    ''' the action menu (for the column headed "...") or, when the detail check box is ticked, loads
    ''' that employee's breakdown. Clicks on headers (row -1) and on row headers (column -1) are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            If e.ColumnIndex >= 0 Then
                With DataGridView1
                    ' Cells are read from fixed indexes 3, 4 and 5, matching the order in which
                    ' Get_Data_To_GridView1 fills them, and they are read even while those columns
                    ' are hidden.
                    EM_Division = .Rows(e.RowIndex).Cells(3).Value
                    EM_id = .Rows(e.RowIndex).Cells(4).Value
                    Em_name = .Rows(e.RowIndex).Cells(5).Value
                    Dim row_count As Integer = .Rows.Count

                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        ' VB treats Nothing as equal to an empty string here, so both the summary
                        ' row's blank id and an unset id skip the menu.
                        If EM_id <> "" Then
                            Dim p As Point =
                                    New Point(MousePosition.X, MousePosition.Y)
                            ContextMenuStrip2.Show(p)
                        End If
                    Else
                        'แสดง Gridview2 sub
                        If CheckEdit1_ShowDetail.Checked = True Then
                            If EM_id <> "" Then
                                GroupControl2_Detail.Text = " รายละเอียดผลประเมิน" & " (" & Em_name & ")"
                                Get_Data_To_GridView2()
                            End If
                        End If
                    End If
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills DataGridView2 with one row per evaluation criterion (SF_Detail) for EM_id, plus a
    ''' summary row, and puts the employee's name in txt_em_name_shows.
    ''' </summary>
    Private Sub Get_Data_To_GridView2()

        Sql = "select Em_ID,Em_Name from TB_Emproyee where EM_ID = '" & SqlQuote(EM_id) & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' The name label changes only when the id is found; otherwise the previous text stays.
        If dt.Rows.Count > 0 Then
            txt_em_name_shows.Text = "ชื่อ " & dt.Rows(0)("Em_Name").ToString
        End If

        ' cte_score groups by employee and criterion, so each SF_Detail gets its own weighted
        ' mean, rounded to two places, and T_avg then averages those means. For two criteria at
        ' 3.00 and 4.00: the sum is 7.00, the count 2 and AVG_RESULT 3.50, which is below 3.51 and
        ' so labelled ปานกลาง. The overall bands use >= and < with .51 steps, unlike the BETWEEN
        ' bands used per criterion.
        With Me.DataGridView2

            'Step1 aggregation CTE เตรียมข้อมูล แน่ใจว่า GROUP BY QR_em_id, SF_Detail ถูกต้อง เพราะต้องการเก็บ มากที่สุด จำนวน.... Score...
            Sql = String.Format("WITH cte_score AS (   
                SELECT 
                    SUM(SF_score1) AS Score1, 
                    SUM(SF_score2) AS Score2, 
                    SUM(SF_score3) AS Score3, 
                    SUM(SF_score4) AS Score4, 
                    SUM(SF_score5) AS Score5, 
                    SUM(SF_Total_score) AS Total_score, 
                    ROUND(((SUM(SF_score1) * 1) + (SUM(SF_score2) * 2) + (SUM(SF_score3) * 3) + (SUM(SF_score4) * 4) + (SUM(SF_score5) * 5)) 
                          / SUM(SF_Total_score), 2) AS Total_AVG,
                    QR_em_id,
                    SF_Detail 
                FROM TB_Emproyee_Query_sub
                GROUP BY QR_em_id, SF_Detail
            ),
            T_avg AS (
                SELECT 
                    QR_em_id,
                    ROUND(SUM(Total_AVG), 2) AS Total_AVG_Sum, 
                    COUNT(*) AS Count_id,
                    ROUND(SUM(Total_AVG) / COUNT(*), 2) AS AVG_RESULT
                FROM cte_score 
                GROUP BY QR_em_id
            ),
            final_result AS (
                SELECT 
                    scr.QR_em_id,
                    scr.SF_Detail,
                    scr.Score1,
                    scr.Score2,
                    scr.Score3,
                    scr.Score4,
                    scr.Score5,
                    scr.Total_score,
                    ROUND(ISNULL(scr.Total_AVG, 0), 2) AS Total_AVG,
                    CASE
                        WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.5 AND 2.5 THEN N'น้อย'
                        WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 2.5 AND 3.5 THEN N'ปานกลาง'
                        WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 3.5 AND 4.5 THEN N'มาก'
                        WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 4.5 AND 5.0 THEN N'มากที่สุด'
                        ELSE N'น้อยที่สุด'
                    END AS Evaluation_Result,
                    ROUND(T_avg.Total_AVG_Sum / NULLIF(T_avg.Count_id, 0), 2) AS Total_AVG_Sum,
                    CASE
                        WHEN ISNULL(T_avg.AVG_RESULT, 0) >= 1.0 AND T_avg.AVG_RESULT < 1.51 THEN N'น้อยที่สุด'
                        WHEN T_avg.AVG_RESULT >= 1.51 AND T_avg.AVG_RESULT < 2.51 THEN N'น้อย'
                        WHEN T_avg.AVG_RESULT >= 2.51 AND T_avg.AVG_RESULT < 3.51 THEN N'ปานกลาง'
                        WHEN T_avg.AVG_RESULT >= 3.51 AND T_avg.AVG_RESULT < 4.51 THEN N'มาก'
                        WHEN T_avg.AVG_RESULT >= 4.51 THEN N'มากที่สุด'
                        ELSE N'ไม่สามารถคำนวณได้'
                    END AS Evaluation_Result_sum
                FROM cte_score scr
                INNER JOIN TB_Emproyee Tem ON scr.QR_em_id = Tem.Em_ID 
                LEFT JOIN TB_Emproyee_pic Tpic ON scr.QR_em_id = Tpic.Em_ID 
                INNER JOIN T_avg ON scr.QR_em_id = T_avg.QR_em_id
                WHERE scr.QR_em_id = '{0}'
            )

            --บรรทัดรวม
            SELECT * FROM final_result

            UNION ALL

            SELECT 
                'รวมทั้งหมด', -- QR_em_id
                NULL,       -- SF_Detail
                SUM(Score1),
                SUM(Score2),
                SUM(Score3),
                SUM(Score4),
                SUM(Score5),
                SUM(Total_score),
                NULL,          -- Total_AVG
                NULL,         -- Evaluation_Result
                MAX(Total_AVG_Sum),  --Total_AVG_Sum (โดยใช้ MAX เพราะค่ามีค่าเดียวต่อ QR_em_id)
                MAX(Evaluation_Result_sum)  --Evaluation_Result_sum (โดยใช้ MAX หรือ MIN)
            FROM final_result", SqlQuote(EM_id))


            ' The summary SELECT matches final_result's twelve columns by position, so any column
            ' added to final_result needs a matching entry there. It aggregates without GROUP BY
            ' and so returns one row even for an employee with no scores, with NULL sums. MAX
            ' picks the overall average, which is the same on every row of one employee.
            dt = cmd_excuteTeDataTable()

            ' Clearing just before the loop keeps each added row's index equal to ii.
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For ii As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(ii).Height = 28
                    ' Column 0 numbers the criterion rows; the summary row gets no number.
                    If ii <> dt.Rows.Count - 1 Then
                        .Rows(ii).Cells(0).Value = ii + 1
                    End If
                    .Rows(ii).Cells(1).Value = dt.Rows(ii)("SF_Detail").ToString


                    ' Score sums pass through FormatThaiScale, so large counts show in Thai units
                    ' and a NULL sum on the summary row shows as 0.
                    .Rows(ii).Cells(2).Value = FormatThaiScale(dt.Rows(ii)("Score1"))
                    .Rows(ii).Cells(3).Value = FormatThaiScale(dt.Rows(ii)("Score2"))
                    .Rows(ii).Cells(4).Value = FormatThaiScale(dt.Rows(ii)("Score3"))
                    .Rows(ii).Cells(5).Value = FormatThaiScale(dt.Rows(ii)("Score4"))
                    .Rows(ii).Cells(6).Value = FormatThaiScale(dt.Rows(ii)("Score5"))

                    'ค่าเฉลี่ย
                    .Rows(ii).Cells(7).Value = SafeToDoubleString(dt.Rows(ii)("Total_AVG"))

                    'ผลการประเมิน
                    .Rows(ii).Cells(8).Value = dt.Rows(ii)("Evaluation_Result").ToString


                    ' On the summary row, the query leaves the per-criterion average and label
                    ' NULL. Columns 7 and 8 are therefore overwritten with the overall average and
                    ' its label, and every column from 0 onward is greyed.
                    If ii = dt.Rows.Count - 1 Then
                        .Rows(ii).Cells(7).Value = SafeToDoubleString(dt.Rows(ii)("Total_AVG_Sum"))
                        .Rows(ii).Cells(8).Value = dt.Rows(ii)("Evaluation_Result_sum").ToString

                        For iii As Integer = 0 To .Columns.Count - 1
                            .Rows(ii).Cells(iii).Style.BackColor = Color.LightGray
                        Next
                    End If


                Next
            End If

        End With

        'ยกเลิกสถานะโหลด
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Formats a numeric value with the default pattern #,##0.00, so 3 becomes 3.00 and 1234.5
    ''' becomes 1,234.50, using the current culture's separators. DBNull, Nothing or non-numeric
    ''' input returns "0" with no decimals.
    ''' </summary>
    Private Function SafeToDoubleString(value As Object, Optional format As String = "#,##0.00") As String
        If IsDBNull(value) OrElse value Is Nothing OrElse Not IsNumeric(value) Then
            Return "0"
        Else
            Return CDbl(value).ToString(format)
        End If
    End Function

    ''' <summary>
    ''' Divides a number by the largest Thai unit it reaches (million, hundred thousand, ten
    ''' thousand, thousand, hundred) and prints two decimals followed by the unit word. For example,
    ''' 250000 gives 2.50 แสน and 1500 gives 1.50 พัน. Null or non-numeric input returns "0".
    ''' </summary>
    Private Function FormatThaiScale(value As Object) As String
        If IsDBNull(value) OrElse value Is Nothing OrElse Not IsNumeric(value) Then
            Return "0"
        End If

        Dim num As Double = CDbl(value)

        ' Thresholds are checked from the largest down, so each number stops at the first one it
        ' meets; 1000000 gives 1.00 ล้าน, not 10.00 แสน.
        If num >= 1000000 Then
            Return (num / 1000000).ToString("N2") & " ล้าน"
        ElseIf num >= 100000 Then
            Return (num / 100000).ToString("N2") & " แสน"
        ElseIf num >= 10000 Then
            Return (num / 10000).ToString("N2") & " หมื่น"
        ElseIf num >= 1000 Then
            Return (num / 1000).ToString("N2") & " พัน"
        ElseIf num >= 100 Then
            Return (num / 100).ToString("N2") & " ร้อย"
        Else
            ' Values below 100, including negatives, are rounded to a whole number, so 99.6 shows
            ' as 100 and -5000 shows as -5000.
            Return CDbl(value).ToString("0")
        End If
    End Function

    'ป้องกันเครื่องหมาย ' ในคำสั่ง SQL
    Private Function SqlQuote(value As String) As String
        ' Nothing becomes an empty string, so callers can concatenate the result straight into a
        ' quoted literal. For other input, each ' is doubled; O'Neil becomes O''Neil.
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function


    ''' <summary>
    ''' Opens frm_em_ad in add mode. frm_em_ad is the VB default instance, so its state lasts
    ''' between uses; this method clears the text boxes, reloads the category combo and resets the
    ''' lock and button state that Btn_Edit_Click changes.
    ''' </summary>
    Private Sub Btn_Em_ad_Click(sender As Object, e As EventArgs) Handles Btn_Em_ad.Click
        With frm_em_ad
            'เคลียร์ค่าของ Textbox
            .Clear_TextBox()
            Sql = "select category_name from TB_Emproyee_Category Order by category_name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_category_Division)

            'เพิ่มสถาณะ
            .Combo_status.Items.Clear()
            ' The status choices are fixed here rather than read from the table. The list is
            ' cleared first so that repeated openings do not duplicate them.
            .Combo_status.Items.Add("ทดลองงาน")
            .Combo_status.Items.Add("ทำงาน")
            .Combo_status.Items.Add("ลาออก")

            '---ปลดlock รับรอง
            .txt_Em_ID.Enabled = True
            ' ID entry and Btn_SMT_Open are enabled only in add mode; Btn_Edit_Click disables
            ' both.
            .Btn_SMT_Open.Enabled = True
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            ' ShowDialog blocks until the dialog closes, after which the Activated handler reloads
            ' the list.
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Loads the selected employee's full record into frm_em_ad and opens it in edit mode.
    ''' dt.Rows(0) and the CDate and CBool conversions require EM_id to exist with a matching
    ''' category and the date and flag columns to hold convertible text; otherwise an exception is
    ''' raised before the dialog opens.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        With frm_em_ad

            ' Because of the INNER JOIN, an employee whose category_id has no category row returns
            ' no rows here.
            Sql = String.Format("SELECT em.* , cat.category_name 
                from TB_Emproyee em 
                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                Where em.Em_id='" & SqlQuote(EM_id) & "'")
            Dim dt = cmd_excuteTeDataTable()

            '------Step1 รายละเอียดเบื้องต้น-------
            .txt_Em_ID.Text = dt.Rows(0)("Em_ID").ToString
            .txt_Name_Last.Text = dt.Rows(0)("Em_Name").ToString
            .Txt_SmartCard_ID.Text = dt.Rows(0)("Em_Smart_ID").ToString
            .Txt_Add1.Text = dt.Rows(0)("Em_ad1").ToString
            .Txt_Add2.Text = dt.Rows(0)("Em_ad2").ToString
            .Txt_Add3.Text = dt.Rows(0)("Em_ad3").ToString
            .Txt_Add4.Text = dt.Rows(0)("Em_ad4").ToString
            .Txt_Add5.Text = dt.Rows(0)("Em_ad5").ToString
            .Txt_Add6.Text = dt.Rows(0)("Em_ad6").ToString
            .Txt_Add7.Text = dt.Rows(0)("Em_ad7").ToString
            .txt_Phone.Text = dt.Rows(0)("Em_Phone").ToString
            .txt_Email.Text = dt.Rows(0)("Em_Email").ToString
            .Txt_Post_ID.Text = dt.Rows(0)("Em_Post_ID").ToString
            '------รายละเอียดบัญชี-------
            .Txt_Book_Name.Text = dt.Rows(0)("Em_BookName").ToString
            .Txt_Book_Number.Text = dt.Rows(0)("Em_BookNumber").ToString
            .Txt_Bank_Name.Text = dt.Rows(0)("Em_BankName").ToString
            'วันเกิด
            .DateTime_Date_Of_Bridth.Value = CDate(dt.Rows(0)("Em_Birth").ToString)
            'วันที่ออกบัตร
            .DateTime_IssueDate.Value = CDate(dt.Rows(0)("Em_Issue").ToString)
            '------หมวดหมู่ของพนักงาน-------
            'สถานภาพ
            .Combo_status.Items.Clear()
            .Combo_status.Items.Add("ทดลองงาน")
            .Combo_status.Items.Add("ทำงาน")
            .Combo_status.Items.Add("ลาออก")
            .Combo_status.Text = dt.Rows(0)("Em_status").ToString
            .txt_remark.Text = dt.Rows(0)("Em_Remark").ToString

            'รายละเอียดหนังสือ
            .CheckEdit1.Checked = CBool(dt.Rows(0)("Em_1").ToString)
            .CheckEdit2.Checked = CBool(dt.Rows(0)("Em_2").ToString)
            .CheckEdit3.Checked = CBool(dt.Rows(0)("Em_3").ToString)
            .CheckEdit4.Checked = CBool(dt.Rows(0)("Em_4").ToString)
            '------ใบอนุญาตขับขี่-------
            .TextBox5.Text = dt.Rows(0)("Em_5").ToString
            .TextBox6.Text = dt.Rows(0)("Em_6").ToString
            .TextBox7.Text = dt.Rows(0)("Em_7").ToString
            .TextBox8.Text = dt.Rows(0)("Em_8").ToString
            .DateTimePicker9_drive_end.Value = CDate(dt.Rows(0)("Em_9").ToString)
            '-----register----
            'หมวดหมู่พนักงาน
            Sql = "select category_name from TB_Emproyee_Category Order by category_name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_category_Division)
            .Combo_category_Division.Text = dt.Rows(0)("category_name").ToString
            .lbl_category_id.Text = dt.Rows(0)("category_id").ToString

            ' Em_11 shows 0.00 when it is NULL or empty; otherwise it is shown with thousands
            ' separators and two decimals, so 15000 becomes 15,000.00.
            If IsDBNull(dt.Rows(0)("Em_11")) OrElse dt.Rows(0)("Em_11").ToString = "" Then
                .TextBox11.Text = "0.00"
            Else
                .TextBox11.Text = CDbl(dt.Rows(0)("Em_11")).ToString("#,##0.00")
            End If
            .DateTimePicker12_job_start.Value = CDate(dt.Rows(0)("Em_12").ToString)

            'รูปภาพ
            .PictureBox1.Image = Nothing
            ' The picture box is emptied first and the image is loaded in its own Try. An employee
            ' without a picture row, or with bytes that are not an image, therefore shows an empty
            ' box instead of the previous employee's picture.
            Try
                Sql = String.Format("select * from TB_Emproyee_pic Where Em_ID='" & SqlQuote(EM_id) & "'")
                Dim dts = cmd_excuteTeDataTable()
                Dim img As Byte()
                img = dts.Rows(0)("Em_Pic")
                .PictureBox1.Image = Image.FromStream(New IO.MemoryStream(img))
            Catch ex As Exception

            End Try
            'Gridview2
            .Reset_gridview()


            '---ปิดlock ยืนยัน
            .txt_Em_ID.Enabled = False
            ' The reverse of Btn_Em_ad_Click: ID entry and Btn_SMT_Open are locked, and the save
            ' button shows red edit-mode text.
            .Btn_SMT_Open.Enabled = False
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Runs every time the action menu opens. Both restricted items are first disabled with their
    ''' restricted captions and then re-enabled from the current permissions, so nothing from a
    ''' previous opening carries over.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2.Opening
        '======จำกัด สิทธิ
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Edit.Text = "3. แก้ไขข้อมูล พนง.(จำกัดสิทธิ์)"
        Btn_Delete.Text = "4. ลบรายชื่อออก(จำกัดสิทธิ์)"
        ' chk_64 enables editing and chk_65 enables deleting; without the matching permission, the
        ' item stays disabled.
        If M_permiss.HasPermission("chk_64") Then 'แก้ไขข้อมูล พนง.
            Btn_Edit.Enabled = True
            Btn_Edit.Text = "3. แก้ไขข้อมูล พนง."
        Else
        End If
        If M_permiss.HasPermission("chk_65") Then 'ลบรายชื่อออก
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "4. ลบรายชื่อออก"
        Else
        End If
    End Sub
    Private Sub Btn_Print_from_Click(sender As Object, e As EventArgs) Handles Btn_Print_from.Click
        print_from_EM1()
    End Sub
    ''' <summary>
    ''' Builds the Preview_Emproyee report with only the shop header and logo filled in and all four
    ''' check boxes set to "0"; this method sets no employee data.
    ''' </summary>
    Private Sub print_from_EM1()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim report = New Preview_Emproyee
            report.CheckBox1.Value = "0"
            report.CheckBox2.Value = "0"
            report.CheckBox3.Value = "0"
            report.CheckBox4.Value = "0"

            'ข้อมูลบริษัท
            Sql = String.Format("select * from tb_Shop")
            Dim dt = cmd_excuteTeDataTable()
            ' Only the first tb_Shop row is used, and at least one row must exist.
            report.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString
            report.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString & " " &
                dt.Rows(0)("Shop_Address2").ToString & " " &
                dt.Rows(0)("Shop_Phone").ToString & " " &
                dt.Rows(0)("Shop_Email").ToString

            ' A missing or unreadable logo is ignored, and the report is shown without it.
            Try
                Dim img As Byte()
                img = dt.Rows(0)("Pic")
                report.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(img))
            Catch ex As Exception
            End Try

            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_print_em1_Click(sender As Object, e As EventArgs) Handles btn_print_em1.Click
        ' Passes the id saved by the last row click.
        Fuc_Print_job_apication_from_EM(EM_id)
    End Sub
    Private Sub Btn_ad_Em_Click(sender As Object, e As EventArgs) Handles Btn_ad_Em.Click
        Dim p As Point =
            New Point(MousePosition.X, MousePosition.Y)
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(Point)
        ' expects, so the menu opens at the cursor.
        ContextMenuStrip1.Show(p)
    End Sub

    ''' <summary>
    ''' Deletes the selected employee and related records after two checks: an employee referenced
    ''' by tb_User_Account is refused, and the user must confirm once. Related tables are cleared
    ''' first and the TB_Emproyee row last, and only that final delete's row count decides which
    ''' message is shown.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        Sql = "select count (*) from tb_User_Account where EM_ID = '" & SqlQuote(EM_id) & "'"
        ' Any linked login account stops the deletion before anything is removed.
        If cmd_excuteScalar() > 0 Then
            msg_error("ชื่อ (" & Em_name & ") มีการสร้างยูเชอร์ล็อกอินเข้าใช้งานในระบบแล้ว" & vbCrLf & vbCrLf &
                   " ไม่สามารถลบข้อมูลนี้ได้ !", "ผิดพลาด")
            Exit Sub
        End If

        ' รวมคำเตือนทั้งหมดด้วย newLine เพื่อให้เห็นชื่อใน message
        Dim msg As String = ""
        ' The message lists what will be removed and ends with the employee's name, so the user
        ' can see which row was picked.
        msg &= "ข้อมูลที่เกี่ยวข้องจะถูกลบทั้งหมดดังนี้:" & vbCrLf & vbCrLf
        msg &= "1. ข้อมูลการบันทึกทั่วไปทั้งหมด" & vbCrLf
        msg &= "2. ข้อมูลเกี่ยวกับการประเมินคะแนน" & vbCrLf
        msg &= "3. ข้อมูลเกี่ยวกับเงินเดือน: " & Em_name & vbCrLf & vbCrLf
        msg &= "คุณต้องการลบข้อมูลนี้ ใช่หรือไม่ ?"

        ' แสดง confirm dialog เพียงครั้งเดียว
        If confirm(msg, "ยืนยันการลบข้อมูล ใช่หรือไม่ ?") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' ลบข้อมูลทั้งหมดโดยไม่เรียก confirm ซ้ำ
        DeleteIfExists("TB_Emproyee_G1", "Em_ID", EM_id)
        ' The key column name differs between tables (Em_ID, em_id, QR_em_id, Em_id), so each call
        ' names its own key column.
        DeleteIfExists("TB_Emproyee_G2", "Em_ID", EM_id)
        DeleteIfExists("TB_Emproyee_G3", "Em_ID", EM_id)
        DeleteIfExists("TB_Emproyee_Responsi_s", "em_id", EM_id)
        DeleteIfExists("TB_Emproyee_Query_bil", "QR_em_id", EM_id)
        DeleteIfExists("TB_Emproyee_Query_sub", "QR_em_id", EM_id)
        DeleteIfExists("TB_Emproyee_salary_start", "Em_id", EM_id)
        DeleteIfExists("TB_Emproyee_salary_bil", "Em_id", EM_id)
        DeleteIfExists("TB_Emproyee_salary_sub", "Em_id", EM_id)
        DeleteIfExists("TB_Emproyee_compensation_record", "Em_ID", EM_id)

        '--ลบข้อมูลหลัก TB_Emproyee--
        Sql = "delete from TB_Emproyee where Em_ID = '" & SqlQuote(EM_id) & "'"

        ' On success the list is reloaded without the deleted row. EM_id and the other selection
        ' fields keep their old values until another row is clicked.
        If cmd_excuteNonquery() > 0 Then
            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        Else
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Dim p As Point =
          New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip3.Show(p)
    End Sub

    ''' <summary>
    ''' Opens frm_em_salary_start filled from the selected employee's record, with the address parts
    ''' joined by spaces and the name box locked against editing.
    ''' </summary>
    Private Sub Btn_salary_start_Click(sender As Object, e As EventArgs) Handles Btn_salary_start.Click
        With frm_em_salary_start
            Sql = String.Format("SELECT em.* , cat.category_name 
                from TB_Emproyee em 
                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                where em.EM_id = '" & SqlQuote(EM_id) & "'")
            ' As in Btn_Edit_Click, dt.Rows(0) is read directly, so the id must exist and have a
            ' matching category.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            .Lbl_Em_id.Text = dt.Rows(0)("Em_id").ToString
            .txt_Name_Last.Text = dt.Rows(0)("Em_name").ToString
            .Txt_Division.Text = dt.Rows(0)("category_name").ToString
            .Txt_Phone.Text = dt.Rows(0)("Em_Phone").ToString

            .Txt_add.Text = dt.Rows(0)("Em_ad1").ToString & " " &
                                dt.Rows(0)("Em_ad2").ToString & " " &
                                dt.Rows(0)("Em_ad3").ToString & " " &
                                dt.Rows(0)("Em_ad4").ToString & " " &
                                dt.Rows(0)("Em_ad5").ToString & " " &
                                dt.Rows(0)("Em_ad6").ToString & " " &
                                dt.Rows(0)("Em_ad7").ToString
            .Txt_Phone.Text = dt.Rows(0)("Em_phone").ToString
            .txt_Name_Last.Enabled = False '--ชื่อล็อคห้ามแก้ไขหน้านี้

            .ShowDialog()
        End With
    End Sub

    'Print Main
    Private Sub Btn_print1_Click(sender As Object, e As EventArgs) Handles Btn_print1.Click
        ' Prints the employee list using the same search and combo filters as the grid, but the
        ' report runs its own query through a Telerik SqlDataSource rather than the DataTable
        ' helpers. This SQL has no summary row, and it gives unscored employees (average 0) the
        ' lowest label instead of an empty one.
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            '--คำสั่งค้นหา--
            ' ตัดเครื่องหมายออก
            Dim keyword As String = SqlQuote(CleanTextinput(Txt_Search.Text))
            Dim searchClause As String = ""

            ' สร้างเงื่อนไขค้นหาข้อมูล
            Dim conditions As New List(Of String)
            ' The search pair is already parenthesised here, so the extra parentheses added when
            ' combining change nothing. The category filter is qualified as cat.category_name.
            Dim keyword_SearchText As String =
                $"(em.Em_Name LIKE '%{keyword}%' OR em.Em_Phone LIKE '%{keyword}%')"

            ' คอมโบ หมวดหมู่/ฝ่าย
            If Combo_category_division.Text <> "ทั้งหมด" Then
                conditions.Add($"cat.category_name = '{SqlQuote(Combo_category_division.Text)}'")
            End If

            ' คอมโบ สถานะ
            If Combo_status.Text <> "ทั้งหมด" Then
                conditions.Add($"em.Em_status = '{SqlQuote(Combo_status.Text)}'")
            End If

            ' รวมเงื่อนไขขั้นสุดท้าย
            Dim finalWhere As String = If(conditions.Count > 0,
                    String.Join(" AND ", conditions) & " AND (" & keyword_SearchText & ")",
                    keyword_SearchText)


            ' pic.* adds every TB_Emproyee_pic column, and the LEFT JOIN keeps employees who have
            ' no picture row. Rows are ordered by category only.
            Sql = String.Format("
                WITH cte_score AS (
                    SELECT 
                        SUM(SF_Total_score) AS Total_score,
                        ((SUM(SF_score1)*1)+(SUM(SF_score2)*2)+(SUM(SF_score3)*3)+(SUM(SF_score4)*4)+(SUM(SF_score5)*5)) / SUM(SF_Total_score) AS Total_AVG,
                        QR_em_id
                    FROM TB_Emproyee_Query_sub 
                    GROUP BY QR_em_id
                )
                SELECT 
                    FORMAT(Em_date_ad, 'dd MMM yy', 'TH') AS Em_date_adTH, 
					em.Em_ID,
					em.Em_Name,
					em.Em_Phone,
					em.Em_Email,
					    -- ที่อยู่ (แยกตามส่วน)
					em.Em_ad1,
					em.Em_ad2,
					em.Em_ad3,
					em.Em_ad4,
					em.Em_ad5,
					em.Em_ad6,
					em.Em_ad7,
					em.Em_Post_ID,
					    -- ข้อมูลบัญชีธนาคาร
					em.Em_BookName,
					em.Em_BookNumber,
					em.Em_BankName,
					    -- หมายเหตุ
					em.Em_Remark,
					    -- หมวดหมู่พนักงาน
					em.category_id,
					cat.category_name,
					em.Em_status,
                    pic.*,  
                    ISNULL(scr.Total_AVG, 0) AS Total_AVG,
						CASE
				            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
				            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.5 AND 2.5 THEN N'น้อย'
				            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 2.5 AND 3.5 THEN N'ปานกลาง'
				            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 3.5 AND 4.5 THEN N'มาก'
				            WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 4.5 AND 5.0 THEN N'มากที่สุด'
				            ELSE N'น้อยที่สุด'
			            END AS Evaluation_Result
                FROM TB_Emproyee em
                LEFT JOIN cte_score scr ON em.Em_id = scr.QR_em_id
				INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                LEFT JOIN TB_Emproyee_pic pic ON em.Em_ID = pic.Em_ID
                WHERE {0}
                ORDER BY category_name ASC", finalWhere)

            Dim ReportEMs = New Report_Emproyee()
            Dim sdsEMs = New Telerik.Reporting.SqlDataSource()

            '----SQL server Local--Class---
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' An empty Swicht_ConnectionString_Control setting selects Cn_Report and any other
                ' value selects Cn_Report2; the query text is the same in both branches.
                sdsEMs.ConnectionString = Cn_Report
                sdsEMs.SelectCommand = Sql
            Else
                'SQL Server VPN-Server
                sdsEMs.ConnectionString = Cn_Report2
                sdsEMs.SelectCommand = Sql
            End If

            'ที่อยู่บริษัท
            Sql = String.Format("select * from tb_Shop")
            ' Sql is overwritten here, after both SelectCommand branches have taken the report
            ' query. Moving this line earlier would send the shop query to the report.
            Dim dt2 = cmd_excuteTeDataTable()
            ReportEMs.txt_shop_name.Value = dt2.Rows(0)("Shop_Name").ToString
            ReportEMs.txt_shop_add.Value = dt2.Rows(0)("Shop_Address").ToString &
                " " & dt2.Rows(0)("Shop_Address2").ToString &
                " " & dt2.Rows(0)("Shop_Phone").ToString
            '' show image
            Try
                Dim img As Byte()
                img = dt2.Rows(0)("Pic")
                ReportEMs.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(img))

            Catch ex As Exception

            End Try

            ' The data source is attached last, and RefreshReport then processes the report
            ' against the chosen connection.
            ReportEMs.DataSource = sdsEMs
            .ReportViewer_PrintPreview.ReportSource = ReportEMs
            .ReportViewer_PrintPreview.RefreshReport()


            .ShowDialog()
        End With
    End Sub

    'รายงานผลประเมินper
    Private Sub btn_print_score_em_Click(sender As Object, e As EventArgs) Handles btn_print_score_em.Click
        ' Prints the per-criterion evaluation of the employee stored by the last row click. It
        ' uses the same cte_score and T_avg logic as Get_Data_To_GridView2 but without its summary
        ' UNION, and adds name, phone and picture columns for the report.
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview

            ' The INNER JOINs drop score rows whose id has no employee record, while the LEFT JOIN
            ' keeps rows for employees without a picture. T_avg supplies the same overall average
            ' and label on every criterion row.
            Sql = String.Format("WITH cte_score AS (  
            SELECT 
                SUM(SF_score1) AS Score1, 
                SUM(SF_score2) AS Score2, 
                SUM(SF_score3) AS Score3, 
                SUM(SF_score4) AS Score4, 
                SUM(SF_score5) AS Score5, 
                SUM(SF_Total_score) AS Total_score, 
                ROUND(((SUM(SF_score1) * 1) + (SUM(SF_score2) * 2) + (SUM(SF_score3) * 3) + (SUM(SF_score4) * 4) + (SUM(SF_score5) * 5)) 
                      / SUM(SF_Total_score), 2) AS Total_AVG,
                QR_em_id,
                SF_Detail 
            FROM TB_Emproyee_Query_sub
            GROUP BY QR_em_id, SF_Detail
        ),
     T_avg AS (
         SELECT 
             QR_em_id,
             ROUND(SUM(Total_AVG), 2) AS Total_AVG_Sum, 
             COUNT(*) AS Count_id,
             ROUND(SUM(Total_AVG) / COUNT(*), 2) AS AVG_RESULT
         FROM cte_score 
         GROUP BY QR_em_id
        )
        SELECT 
            scr.QR_em_id,
			scr.SF_Detail,
			scr.Score1,
			scr.Score2,
			scr.Score3,
			scr.Score4,
			scr.Score5,
			scr.Total_score,
			ROUND(ISNULL(scr.Total_AVG, 0),2) AS Total_AVG,
			CASE
				WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
				WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 1.5 AND 2.5 THEN N'น้อย'
				WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 2.5 AND 3.5 THEN N'ปานกลาง'
				WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 3.5 AND 4.5 THEN N'มาก'
				WHEN ISNULL(scr.Total_AVG, 0) BETWEEN 4.5 AND 5.0 THEN N'มากที่สุด'
				ELSE N'น้อยที่สุด'
			END AS Evaluation_Result,
            Tem.Em_Name, 
            Tem.Em_Phone, 
            Tpic.Em_pic, 
            ROUND(T_avg.Total_AVG_Sum / NULLIF(T_avg.Count_id, 0), 2) AS Total_AVG_Sum,
			CASE
				WHEN ISNULL(T_avg.AVG_RESULT, 0) >= 1.0 AND T_avg.AVG_RESULT < 1.51 THEN N'น้อยที่สุด'
				WHEN T_avg.AVG_RESULT >= 1.51 AND T_avg.AVG_RESULT < 2.51 THEN N'น้อย'
				WHEN T_avg.AVG_RESULT >= 2.51 AND T_avg.AVG_RESULT < 3.51 THEN N'ปานกลาง'
				WHEN T_avg.AVG_RESULT >= 3.51 AND T_avg.AVG_RESULT < 4.51 THEN N'มาก'
				WHEN T_avg.AVG_RESULT >= 4.51 THEN N'มากที่สุด'
				ELSE N'ไม่สามารถคำนวณได้'
			END AS Evaluation_Result_sum
        FROM cte_score scr
        INNER JOIN TB_Emproyee Tem ON scr.QR_em_id = Tem.Em_ID 
        LEFT JOIN TB_Emproyee_pic Tpic ON scr.QR_em_id = Tpic.Em_ID 
        INNER JOIN T_avg ON scr.QR_em_id = T_avg.QR_em_id Where scr.QR_em_id='" & SqlQuote(EM_id) & "'")

            Dim ReportEMs = New Emproyee_score()
            Dim sdsEMs = New Telerik.Reporting.SqlDataSource()

            '----SQL server Local--Class---
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' The connection choice follows the same setting as in Btn_print1_Click.
                sdsEMs.ConnectionString = Cn_Report
                sdsEMs.SelectCommand = Sql
            Else
                'SQL Server VPN-Server
                sdsEMs.ConnectionString = Cn_Report2
                sdsEMs.SelectCommand = Sql
            End If

            'ที่อยู่บริษัท
            Sql = String.Format("select * from tb_Shop")
            ' Sql is reused for the shop lookup only after SelectCommand has taken the report
            ' query.
            Dim dt2 = cmd_excuteTeDataTable()
            ReportEMs.txt_shop_name.Value = dt2.Rows(0)("Shop_Name").ToString
            ReportEMs.txt_shop_add.Value = dt2.Rows(0)("Shop_Address").ToString &
            " " & dt2.Rows(0)("Shop_Address2").ToString &
            " " & dt2.Rows(0)("Shop_Phone").ToString
            '' show image
            Try
                Dim img As Byte()
                img = dt2.Rows(0)("Pic")
                ReportEMs.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(img))

            Catch ex As Exception

            End Try

            ReportEMs.DataSource = sdsEMs
            .ReportViewer_PrintPreview.ReportSource = ReportEMs
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()
        End With
    End Sub

End Class
