''' <summary>
''' Lists contact evaluation bills for a date range and search text, shows the per-item scores of a
''' selected bill, and opens forms to add, edit, delete and print them. Get_Data_To_GridView1 fills
''' DataGridView1 from a SQL query that turns score counts into a weighted average and a rating
''' label. A click on a bill row stores its ID in QR_id, which Get_Data_To_GridView2,
''' Btn_Edit_Click, Btn_Delete_Click and btn_print_bill_Click then read. The two CellPainting
''' handlers colour each grid's label column by rating. Menu items are enabled per permission each
''' time the context menu opens, and both print buttons hand a generated query to a report.
''' </summary>
Public Class frm_contac_bil_score
    ''' <summary>
    ''' Column indexes the CellPainting handlers read the rating label from. They equal the enum
    ''' values below, so grid1's label is read from cell 6 and grid2's from cell 8, the cells where
    ''' Get_Data_To_GridView1 and Get_Data_To_GridView2 write Evaluation_Result.
    ''' </summary>
    Dim cells_color1 As Integer = Columns._Columns1
    Dim cells_color2 As Integer = Columns._Columns2

    ''' <summary>
    ''' Indexes of the painted label columns: 6 in DataGridView1 and 8 in DataGridView2. If a grid's
    ''' column layout changes, these must change too, or the painting handlers colour the wrong
    ''' column.
    ''' </summary>
    Private Enum Columns As Integer
        _Columns1 = 6
        _Columns2 = 8
    End Enum

    ''' <summary>
    ''' ID of the bill last clicked in DataGridView1 (its cell 3). It stays set until another bill
    ''' row is clicked, and every detail, edit, delete and single-bill print action works on it.
    ''' </summary>
    Private QR_id As String

    ''' <summary>
    ''' Set while a list reload runs and kept after one fails, so closing its error message does not
    ''' start the same reload again; the next reload that succeeds clears it.
    ''' </summary>
    Private skip_activated_reload As Boolean

    ''' <summary>
    ''' Prepares the form before it is first shown: hides the detail panel, applies the score-column
    ''' visibility, gates the add button on permission, sets the default date range and styles both
    ''' grids.
    ''' </summary>
    Private Sub frm_contac_bil_score_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = My.Resources.Home_icon

        ' The detail panel starts hidden; CheckEdit1_ShowDetail_CheckedChanged shows it again when
        ' that box is ticked.
        PanelControl3_detail.Visible = False
        ' Applied once here so that grid2's score columns match the checkbox before any data
        ' arrives.
        datagrid_Visible_colums()

        'Switch permission
        btn_ad_score_contac.Enabled = False
        ' The button starts disabled with a restricted caption and is switched on below only when
        ' the user holds chk_38, the same key that gates the add item in the context menu.
        btn_ad_score_contac.Text = "(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_38") Then
            btn_ad_score_contac.Enabled = True
            btn_ad_score_contac.Text = "+ คะแนน"
        Else

        End If

        '---------------------------------------------------------------------------------------------------

        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        ' The default range is the current month, from its first day to its last; these two
        ' pickers feed the date condition of both the list query and the printed report.
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Columns 0 and 1 are kept narrow; column 1 receives the running row number, and
            ' column 0 stays frozen while the grid scrolls sideways.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(0).Frozen = True
        End With

        With DataGridView2
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Cell selection, unlike DataGridView1, where a click on a row drives the detail load.
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns(0).Width = 40
        End With

    End Sub
    ''' <summary>
    ''' While the detail panel is shown, DataGridView1 sizes its columns to their displayed content
    ''' so the list can share space with the panel; hiding the panel returns the grid to Fill.
    ''' </summary>
    Private Sub CheckEdit1_ShowDetail_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_ShowDetail.CheckedChanged
        If CheckEdit1_ShowDetail.Checked = True Then
            PanelControl3_detail.Visible = True
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        Else
            PanelControl3_detail.Visible = False
            DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End If
    End Sub
    Private Sub CheckEdit2_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2_Ex_colum.CheckedChanged
        datagrid_Visible_colums()
    End Sub
    ''' <summary>
    ''' Columns 2 to 6 of DataGridView2 hold the five score columns (Score1 to Score5 from
    ''' Get_Data_To_GridView2). They are visible only while CheckEdit2_Ex_colum is ticked, and the
    ''' index test leaves every other column as it is.
    ''' </summary>
    Private Sub datagrid_Visible_colums()
        With DataGridView2
            For i As Integer = 0 To .Columns.Count - 1
                If i >= 2 AndAlso i <= 6 Then
                    .Columns(i).Visible = CheckEdit2_Ex_colum.Checked
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' Reloads the list whenever the form is activated, for example when a modal add or edit dialog
    ''' closes. The flag is set before the call. A successful reload clears it so the next
    ''' activation reloads again; a failed one leaves it set.
    ''' </summary>
    Private Sub frm_interested_in_Home_List_ALL_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If skip_activated_reload Then Return
        skip_activated_reload = True
        Get_Data_To_GridView1()

    End Sub

    ''' <summary>
    ''' Enter (character 13) runs the search, and marking the key as handled keeps the text box from
    ''' processing it further.
    ''' </summary>
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the bill list. It clears DataGridView2 first, so the detail of an earlier selection
    ''' does not stay beside a list that may no longer contain that bill.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        DataGridView2.Rows.Clear()
        Dim CleanText As String

        Dim DatePeriod As String
        Dim SearchText As String
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Single quotes are doubled after M_gn.CleanTextinput so that the text can sit inside
            ' the quoted SQL literals below.
            CleanText = Replace(M_gn.CleanTextinput(Txt_Search.Text), "'", "''")

            ' Both picker values go through M_gn.GetdateStart and are compared with BETWEEN, which
            ' includes both ends.
            DatePeriod = "bil.QR_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
            ' The search condition is always appended. With an empty box it becomes LIKE '%%',
            ' which matches any non-null name or ID, so only the date range filters.
            SearchText = "AND (cnt.ct_name LIKE '%" & CleanText & "%' OR bil.QR_ID LIKE '%" & CleanText & "%')"
            With DataGridView1

                ' calculat turns each bill's sums of the five score columns into a weighted
                ' average (1 to 5 points per column, divided by SUM(SF_Total_score)) and a root
                ' mean square. Example: sums SF_score3 = 1 and SF_score5 = 1 with a total of 2
                ' give (3 + 5) / 2 = 4 and SQRT((9 + 25) / 2) ≈ 4.12. A total of 0 becomes NULL
                ' through NULLIF and then 0 through ISNULL, which falls to the ELSE label.
                ' Rounding to 2 places before the bands leaves no value between 1.5 and 1.51. The
                ' INNER JOIN drops bills without a contact row.
                M_cd.Sql = String.Format("WITH calculat AS (
                SELECT  
                    QR_ID,
                    SUM(SF_Total_score) AS Total_score,
                    (
                        (SUM(SF_score1) * 1) +
                        (SUM(SF_score2) * 2) +
                        (SUM(SF_score3) * 3) +
                        (SUM(SF_score4) * 4) +
                        (SUM(SF_score5) * 5)
                    ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG,
                    SQRT(
                        (
                            (SUM(SF_score1) * 1) +
                            (SUM(SF_score2) * 4) +
                            (SUM(SF_score3) * 9) +
                            (SUM(SF_score4) * 16) +
                            (SUM(SF_score5) * 25)
                        ) / NULLIF(SUM(SF_Total_score), 0)
                    ) AS Total_SQRT
                FROM TB_contac_Query_sub
                GROUP BY QR_ID
            )

            SELECT  
                FORMAT(bil.QR_date, 'dd MMM yy', 'TH') AS QR_dateTH,
                bil.*,
                ROUND(ISNULL(cl.Total_AVG, 0), 2) AS Total_AVG,
	                CASE
                    WHEN ROUND(ISNULL(cl.Total_AVG, 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN ROUND(ISNULL(cl.Total_AVG, 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN ROUND(ISNULL(cl.Total_AVG, 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN ROUND(ISNULL(cl.Total_AVG, 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN ROUND(ISNULL(cl.Total_AVG, 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N'ไม่สามารถประเมินได้'
                END AS Evaluation_Result,
                ROUND(ISNULL(cl.Total_SQRT, 0), 2) AS Total_SQRT,
                ISNULL(us.FirstName, 'ยูเชอร์ถูกลบ') AS FirstName,
                ISNULL(us.LastName, '') AS LastName,
	            bil.QR_Remark,
	            cnt.ct_group,
	            cnt.ct_name,
	            cnt.ct_detail,
	            cnt.ct_add,
	            cnt.ct_conect
            FROM TB_contac_bil AS bil
            INNER JOIN TB_contac AS cnt ON bil.ct_id=cnt.Rowsid
            LEFT JOIN calculat AS cl ON bil.QR_ID = cl.QR_ID
            LEFT JOIN tb_User_Account AS us ON bil.QR_User = us.Username
            Where {0} {1} 
            ORDER BY bil.QR_date, bil.QR_ID ASC", DatePeriod, SearchText)

                ' Runs whatever M_cd.Sql holds, so the SQL text must be assigned before this call.
                Dim dt_data As DataTable = M_cd.cmd_excuteTeDataTable()

                ' Old rows are removed only after the query has returned, so a failing query
                ' leaves the previous list on screen beside the error message.
                .Rows.Clear()

                ' Check if there are any rows
                If dt_data.Rows.Count > 0 Then
                    ' Rows are added in query order (date, then ID), so index i addresses the row
                    ' just added. Cell 3 gets the bill ID that DataGridView1_CellClick reads back,
                    ' and cell 6 gets the label that DataGridView1_CellPainting colours.
                    For i As Integer = 0 To dt_data.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = i + 1

                        .Rows(i).Cells(2).Value = dt_data.Rows(i)("QR_dateTH").ToString()
                        .Rows(i).Cells(3).Value = dt_data.Rows(i)("QR_ID").ToString()
                        .Rows(i).Cells(4).Value = dt_data.Rows(i)("ct_name").ToString()
                        ' Total_AVG is never NULL here because ISNULL in the query maps a missing
                        ' average to 0, so CDbl always receives a number. It is shown with two
                        ' decimals, for example 4.5 as 4.50.
                        .Rows(i).Cells(5).Value = CDbl(dt_data.Rows(i)("Total_AVG")).ToString("#,##0.00")
                        .Rows(i).Cells(6).Value = dt_data.Rows(i)("Evaluation_Result").ToString()
                        Dim FirstName = dt_data.Rows(i)("FirstName").ToString()
                        Dim LastName = dt_data.Rows(i)("LastName").ToString()
                        ' A bill whose QR_User has no account row gets the query's fallback first
                        ' name and an empty last name, so the displayed name ends in a space.
                        .Rows(i).Cells(7).Value = FirstName & " " & LastName

                        .Rows(i).Cells(5).Style.ForeColor = Color.Blue

                    Next
                End If
            End With
            ' Cleared only after the reload has finished, so the next Activated event reloads
            ' again.
            skip_activated_reload = False

        Catch ex As Exception
            ' Kept set while the error message is shown, so the activation that follows closing it
            ' does not rerun the failing query.
            skip_activated_reload = True
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Reset after the Try so the cursor returns to normal after both success and failure.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Draws the cells of column 6 itself. Handled stops the grid's default painting,
    ''' Bar.PintaDegradado2 is first called with white, and a second call with the band colour
    ''' follows when the cell text matches one of the five labels. The ELSE label or an empty cell
    ''' gets only the first call. Header cells (index -1) are left to the grid.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' Any exception while painting is ignored, so one bad cell does not stop the rest of the
        ' grid from painting.
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            If e.ColumnIndex = Columns._Columns1 Then
                e.Handled = True
                Dim W As Double = 100
                Dim H As Double = 100
                Dim color1 As Color
                color1 = System.Drawing.Color.Orange
                color1 = Color.White
                Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.White)

                With DataGridView1
                    ' The cell text is compared with the exact strings produced by the query's
                    ' CASE. A label changed in the SQL but not here leaves that band with only the
                    ' white call.
                    If .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อยที่สุด" Then
                        color1 = System.Drawing.Color.Red
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.Red)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อย" Then
                        color1 = System.Drawing.Color.OrangeRed
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.OrangeRed)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "ปานกลาง" Then
                        color1 = System.Drawing.Color.Yellow
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.Yellow)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มาก" Then
                        color1 = System.Drawing.Color.LightGreen
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.LightGreen)

                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มากที่สุด" Then
                        color1 = System.Drawing.Color.Green
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.Green)

                    End If

                End With

                '--- End Progresbar in gridview in cells -----------------
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The same painting as DataGridView1_CellPainting, applied to column 8 of DataGridView2, which
    ''' holds the label of each item row and of the summary row.
    ''' </summary>
    Private Sub DataGridView2_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView2.CellPainting
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            If e.ColumnIndex = Columns._Columns2 Then
                e.Handled = True
                Dim W As Double = 100
                Dim H As Double = 100
                Dim color1 As Color
                color1 = System.Drawing.Color.Orange
                color1 = Color.White
                Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.White)

                With DataGridView2
                    ' These labels come from Get_Data_To_GridView2's query, whose bands test the
                    ' unrounded average with > and <= instead of BETWEEN on a rounded value; both
                    ' queries produce the same five strings.
                    If .Rows(e.RowIndex).Cells(cells_color2).Value = "น้อยที่สุด" Then
                        color1 = System.Drawing.Color.Red
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.Red)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "น้อย" Then
                        color1 = System.Drawing.Color.OrangeRed
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.OrangeRed)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "ปานกลาง" Then
                        color1 = System.Drawing.Color.Yellow
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.Yellow)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "มาก" Then
                        color1 = System.Drawing.Color.LightGreen
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.LightGreen)

                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "มากที่สุด" Then
                        color1 = System.Drawing.Color.Green
                        Bar.PintaDegradado2(color1, e, CInt(H), CInt(W), Color.Green)

                    End If

                End With

                '--- End Progresbar in gridview in cells -----------------
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Stores the clicked row's bill ID. It then opens ContextMenuStrip1 at the mouse pointer when
    ''' the clicked column's header is "...", or otherwise loads that bill's detail. Header clicks
    ''' (row -1) and rows whose cell 3 is empty do nothing further.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso Not e.ColumnIndex < 0 Then
            With (DataGridView1)
                Dim count As Integer = .Rows.Count
                ' Assigned before the empty check, so a click on a row without an ID also clears
                ' the stored ID.
                QR_id = .Rows(e.RowIndex).Cells(3).Value

                If Not String.IsNullOrEmpty(QR_id) Then
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then

                        '--- Show Menu --------------------------------------------------------------------
                        Dim location As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)
                        ' Control.MousePosition is already in screen coordinates, which is what
                        ' ContextMenuStrip.Show(Point) takes.
                        ContextMenuStrip1.Show(location)
                        '--- Show Menu --------------------------------------------------------------------
                    Else
                        Get_Data_To_GridView2()
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Fills DataGridView2 with one row per evaluation item of the bill in QR_id, followed by a
    ''' summary row, and sets the caption in txt_bill_shows. Nothing is loaded while
    ''' CheckEdit1_ShowDetail is unchecked, so the detail refreshes only on a row click made while
    ''' the panel is visible.
    ''' </summary>
    Private Sub Get_Data_To_GridView2()
        With DataGridView2
            If CheckEdit1_ShowDetail.Checked = True Then
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

                ' Joins the contact to the bill for the caption; when no row comes back, the
                ' caption keeps its previous text.
                M_cd.Sql = "select QR_ID,ct_name, ct_add from TB_contac T1 inner join TB_contac_bil T2 ON T1.Rowsid=T2.ct_id where T2.QR_ID = '" & Replace(QR_id, "'", "''") & "'"
                Dim dt_txtname As DataTable = M_cd.cmd_excuteTeDataTable()
                If dt_txtname.Rows.Count > 0 Then
                    txt_bill_shows.Text = "เลขที่บิล " & dt_txtname.Rows(0)("QR_ID").ToString() & "  " & dt_txtname.Rows(0)("ct_name").ToString() & "  " & dt_txtname.Rows(0)("ct_add").ToString()

                End If
                ' calculat groups scores by bill and item (SF_Detail) and averages each item the
                ' same way as the list query. summary_raw averages those item averages without
                ' weighting by counts, so items averaging 4 and 5 give 4.5, which the > 3.5 AND <=
                ' 4.5 band labels. It aggregates without GROUP BY, so it returns one row even for
                ' a bill with no items, with NULL scores and average. The ORDER BY key 999 puts
                ' the fixed summary label after every item's 0, and the fill loop below relies on
                ' that order.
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
                    QR_ID,
                    SF_Detail
                FROM TB_contac_Query_sub
                GROUP BY QR_ID, SF_Detail
            ),

            summary_raw AS (
                SELECT
                    SUM(Score1) AS Score1,
                    SUM(Score2) AS Score2,
                    SUM(Score3) AS Score3,
                    SUM(Score4) AS Score4,
                    SUM(Score5) AS Score5,
                    AVG(Total_AVG) AS Total_AVG,       -- ยังไม่ ROUND
                    '" & Replace(QR_id, "'", "''") & "' AS QR_ID,
                    'รวมผลประเมิน' AS SF_Detail
                FROM calculat
                WHERE QR_ID = '" & Replace(QR_id, "'", "''") & "'
            ),

            summary AS (
                SELECT *,
                    ROUND(Total_AVG, 2) AS Total_AVG_Rounded,
                    CASE
                        WHEN Total_AVG BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN Total_AVG > 1.5 AND Total_AVG <= 2.5 THEN N'น้อย'
                        WHEN Total_AVG > 2.5 AND Total_AVG <= 3.5 THEN N'ปานกลาง'
                        WHEN Total_AVG > 3.5 AND Total_AVG <= 4.5 THEN N'มาก'
                        WHEN Total_AVG > 4.5 AND Total_AVG <= 5.0 THEN N'มากที่สุด'
                        ELSE N'ไม่สามารถประเมินได้'
                    END AS Evaluation_Result
                FROM summary_raw
            ),

            all_rows AS (
                SELECT 
                    QR_ID, Score1, Score2, Score3, Score4, Score5, 
                    ROUND(Total_AVG, 2) AS Total_AVG,
                    CASE
                        WHEN Total_AVG BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN Total_AVG > 1.5 AND Total_AVG <= 2.5 THEN N'น้อย'
                        WHEN Total_AVG > 2.5 AND Total_AVG <= 3.5 THEN N'ปานกลาง'
                        WHEN Total_AVG > 3.5 AND Total_AVG <= 4.5 THEN N'มาก'
                        WHEN Total_AVG > 4.5 AND Total_AVG <= 5.0 THEN N'มากที่สุด'
                        ELSE N'ไม่สามารถประเมินได้'
                    END AS Evaluation_Result,
                    SF_Detail
                FROM calculat
                WHERE QR_ID = '" & Replace(QR_id, "'", "''") & "'

                UNION ALL

                SELECT 
                    QR_ID, Score1, Score2, Score3, Score4, Score5, 
                    Total_AVG_Rounded AS Total_AVG,
                    Evaluation_Result,
                    SF_Detail
                FROM summary
            )

            SELECT * FROM all_rows
            ORDER BY QR_ID,
                CASE 
                    WHEN SF_Detail = 'รวมผลประเมิน' THEN 999 ELSE 0
                END,
                SF_Detail,
                Total_AVG DESC;")

                ' Runs the detail query assigned just above.
                Dim dt_data As DataTable = M_cd.cmd_excuteTeDataTable()

                .Rows.Clear()
                If dt_data.Rows.Count > 0 Then
                    For i As Integer = 0 To dt_data.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt_data.Rows(i)("SF_Detail").ToString()

                        ' The last row is the summary because the ORDER BY places it after all
                        ' items. It gets text cells with the summed counts and a two-decimal
                        ' average, while item rows get check boxes.
                        If i = dt_data.Rows.Count - 1 Then

                            Dim scoreFields As String() = {"Score1", "Score2", "Score3", "Score4", "Score5"}

                            For j As Integer = 0 To scoreFields.Length - 1
                                ' Each score cell of the summary row is replaced with a new text
                                ' box cell, so the summed counts show as numbers in columns that
                                ' otherwise hold check boxes. If the row then reports more cells
                                ' than the grid has columns, the cell right after the replaced one
                                ' is removed.
                                Dim c As New DataGridViewTextBoxCell()
                                c.Value = dt_data.Rows(i)(scoreFields(j)).ToString()
                                .Rows(i).Cells(2 + j) = c : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(2 + j + 1)
                            Next
                            ' A bill without items yields a NULL summary average, which is shown
                            ' as 0.00, and its score cells then show empty text.
                            .Rows(i).Cells(7).Value = If(IsDBNull(dt_data.Rows(i)("Total_AVG")), 0.0, CDbl(dt_data.Rows(i)("Total_AVG"))).ToString("#,##0.00")

                            ' The whole summary row, across every column, is set in bold on a
                            ' light grey background.
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                            Next
                        Else
                            ' Any non-zero sum ticks the box, so an item counted twice in one
                            ' column shows the same single tick as an item counted once.
                            .Rows(i).Cells(2).Value = Convert.ToBoolean(dt_data.Rows(i)("Score1"))
                            .Rows(i).Cells(3).Value = Convert.ToBoolean(dt_data.Rows(i)("Score2"))
                            .Rows(i).Cells(4).Value = Convert.ToBoolean(dt_data.Rows(i)("Score3"))
                            .Rows(i).Cells(5).Value = Convert.ToBoolean(dt_data.Rows(i)("Score4"))
                            .Rows(i).Cells(6).Value = Convert.ToBoolean(dt_data.Rows(i)("Score5"))
                            ' Item averages are shown with no decimals, so a value of 3.8 would
                            ' display as 4, while the summary row shows two decimals.
                            .Rows(i).Cells(7).Value = CDbl(dt_data.Rows(i)("Total_AVG")).ToString("#,##0")
                        End If

                        ' Every row gets its label in column 8, the summary row included; this is
                        ' the column that DataGridView2_CellPainting colours.
                        .Rows(i).Cells(8).Value = dt_data.Rows(i)("Evaluation_Result").ToString()

                    Next
                End If
            End If
        End With
        ' Reset outside the checkbox test, so it also runs when nothing was loaded.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' The toolbar button and the context menu item both open the same empty score form.
    ''' </summary>
    Private Sub btn_ad_score_new_Click(sender As Object, e As EventArgs) Handles btn_ad_score_contac.Click
        Open_adnew_score()
    End Sub
    Private Sub btn_ad_score_bill_Click(sender As Object, e As EventArgs) Handles btn_ad_score_bill.Click
        Open_adnew_score()
    End Sub
    ''' <summary>
    ''' Prepares the default instance of frm_contac_ad_score for a new bill. It generates an ID
    ''' through genarate_ID_Auto, dates the bill today, lists every default question from
    ''' TB_contac_Query_default as a numbered row, and then shows the form modally.
    ''' </summary>
    Private Sub Open_adnew_score()

        Dim frm2 As frm_contac_ad_score = frm_contac_ad_score
        frm2.genarate_ID_Auto()
        frm2.DateTimePicker1.Value = Today

        'Default 
        M_cd.Sql = String.Format("SELECT * FROM TB_contac_Query_default Order by QR_Detail")
        Dim dt_data As DataTable = M_cd.cmd_excuteTeDataTable()

        With frm2.DataGridView1
            .Rows.Clear()
            For i As Integer = 0 To dt_data.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt_data.Rows(i)("QR_Detail").ToString()
            Next
        End With

        ' The ID box stays editable for a new bill, unlike in Btn_Edit_Click, which locks it.
        frm2.Txt_Bil_QR_ID.Enabled = True
        ' ShowDialog blocks until the dialog closes. Closing it reactivates this form, whose
        ' Activated handler reloads the list if the last reload succeeded.
        frm2.ShowDialog()
    End Sub
    ''' <summary>
    ''' Loads the bill in QR_id into frm_contac_ad_score for editing: header fields come from the
    ''' first result row, plus one checkbox row per item.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click

        ' Returns one row per item of the bill, each repeating the same bill, contact and user
        ' columns. Because of the LEFT JOINs, a bill with no score rows still returns one row,
        ' with NULL SF_Detail and NULL scores. The label here is computed from the unrounded
        ' average.
        M_cd.Sql = String.Format("WITH calculat_detail AS (
                SELECT
                    SUM(SF_score1) AS Score1,
                    SUM(SF_score2) AS Score2,
                    SUM(SF_score3) AS Score3,
                    SUM(SF_score4) AS Score4,
                    SUM(SF_score5) AS Score5,
                    SUM(SF_Total_score) AS Total_score_detail,

                    (
                        (SUM(SF_score1) * 1) +
                        (SUM(SF_score2) * 2) +
                        (SUM(SF_score3) * 3) +
                        (SUM(SF_score4) * 4) +
                        (SUM(SF_score5) * 5)
                    ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG_detail,
                    QR_ID,
                    SF_Detail
                FROM TB_contac_Query_sub
                GROUP BY QR_ID, SF_Detail
            )

            SELECT  
                FORMAT(bil.QR_date, 'dd MMM yy', 'TH') AS QR_dateTH,
                bil.*,
                ISNULL(us.FirstName, 'ยูเชอร์ถูกลบ') AS FirstName,
                ISNULL(us.LastName, '') AS LastName,
                cnt.Rowsid,
                cnt.ct_group,
                cnt.ct_name,
                cnt.ct_detail,
                cnt.ct_add,
                cnt.ct_conect,
                cl_d.Score1,
                cl_d.Score2,
                cl_d.Score3,
                cl_d.Score4,
                cl_d.Score5,
                cl_d.Total_score_detail,
                ROUND(ISNULL(cl_d.Total_AVG_detail, 0), 2) AS Total_AVG_detail,
                CASE
                    WHEN ISNULL(cl_d.Total_AVG_detail, 0) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN ISNULL(cl_d.Total_AVG_detail, 0) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN ISNULL(cl_d.Total_AVG_detail, 0) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN ISNULL(cl_d.Total_AVG_detail, 0) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN ISNULL(cl_d.Total_AVG_detail, 0) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N'ไม่สามารถประเมินได้'
                END AS Evaluation_Result_detail,
                SF_Detail
            FROM TB_contac_bil AS bil
            LEFT JOIN TB_contac AS cnt ON bil.ct_id = cnt.Rowsid
            LEFT JOIN calculat_detail AS cl_d ON bil.QR_ID = cl_d.QR_ID
            LEFT JOIN tb_User_Account AS us ON bil.QR_User = us.Username
            WHERE bil.QR_ID = '" & Replace(QR_id, "'", "''") & "'
            ORDER BY bil.QR_ID, SF_Detail ASC;")

        ' Every header field below is read from row 0, so QR_id must name a bill that exists in
        ' TB_contac_bil.
        Dim dt_data As DataTable = M_cd.cmd_excuteTeDataTable()

        Dim frm2 As frm_contac_ad_score = frm_contac_ad_score

        frm2.Txt_Bil_QR_ID.Text = dt_data.Rows(0)("QR_ID").ToString()
        ' The date goes through ToString and CDate, which parses it with the current culture.
        frm2.DateTimePicker1.Value = CDate(dt_data.Rows(0)("QR_date").ToString())
        ' lbl_ct_id receives the contact's Rowsid, the key that TB_contac_bil.ct_id refers to.
        frm2.lbl_ct_id.Text = dt_data.Rows(0)("Rowsid").ToString()
        frm2.txt_Name_Last.Text = dt_data.Rows(0)("ct_name").ToString()
        frm2.Txt_add.Text = dt_data.Rows(0)("ct_add").ToString()
        frm2.Txt_Phone.Text = dt_data.Rows(0)("ct_conect").ToString()
        frm2.txt_Remark.Text = dt_data.Rows(0)("QR_Remark").ToString()

        With frm2.DataGridView1
            .Rows.Clear()
            ' Rows follow the query's ORDER BY on SF_Detail. A sum above zero ticks the box and
            ' NULL leaves it clear; for example, Score4 = 1 with the rest 0 ticks only cell 5.
            For i As Integer = 0 To dt_data.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt_data.Rows(i)("SF_Detail").ToString()

                'Set value to CheckBox
                .Rows(i).Cells(2).Value = Not IsDBNull(dt_data.Rows(i)("Score1")) AndAlso Convert.ToInt32(dt_data.Rows(i)("Score1")) > 0
                .Rows(i).Cells(3).Value = Not IsDBNull(dt_data.Rows(i)("Score2")) AndAlso Convert.ToInt32(dt_data.Rows(i)("Score2")) > 0
                .Rows(i).Cells(4).Value = Not IsDBNull(dt_data.Rows(i)("Score3")) AndAlso Convert.ToInt32(dt_data.Rows(i)("Score3")) > 0
                .Rows(i).Cells(5).Value = Not IsDBNull(dt_data.Rows(i)("Score4")) AndAlso Convert.ToInt32(dt_data.Rows(i)("Score4")) > 0
                .Rows(i).Cells(6).Value = Not IsDBNull(dt_data.Rows(i)("Score5")) AndAlso Convert.ToInt32(dt_data.Rows(i)("Score5")) > 0

            Next
        End With

        ' Locked so that the loaded bill's ID cannot be changed in the dialog.
        frm2.Txt_Bil_QR_ID.Enabled = False
        frm2.ShowDialog()

    End Sub
    ''' <summary>
    ''' Runs each time the menu opens. All three items are first disabled with restricted captions,
    ''' then each one is enabled with its normal caption only if the user holds its key: chk_38 for
    ''' add, chk_64 for edit, chk_65 for delete.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        btn_ad_score_bill.Enabled = False
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False

        'User Button
        btn_ad_score_bill.Text = "1. +ใบประเมินผู้ติดต่อ(จำกัดสิทธ์)"
        Btn_Edit.Text = "3. แก้ไขใบประเมิน(จำกัดสิทธ์)"

        'Admin Button
        Btn_Delete.Text = "4. ลบใบคะแนนประเมิน(กรรมการบริหาร)"

        'Switch Permission
        If M_permiss.HasPermission("chk_38") Then
            btn_ad_score_bill.Enabled = True
            btn_ad_score_bill.Text = "1. +ใบประเมินผู้ติดต่อ"
        End If
        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Enabled = True
            Btn_Edit.Text = "3. แก้ไขใบประเมิน"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "4. ลบใบคะแนนประเมิน"
        End If

    End Sub
    ''' <summary>
    ''' Deletes the bill in QR_id after confirmation. The header row in TB_contac_bil is deleted
    ''' first; if the call returns 0, an error is shown and the score rows are not touched.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("คุณต้องการลบข้อมูลบิล (" & QR_id & ") " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        M_cd.Sql = "delete from TB_contac_bil where QR_ID = '" & Replace(QR_id, "'", "''") & "'"

        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If
        Try
            ' Score rows are deleted only after the header. Any error here is ignored, and the
            ' success message still follows.
            M_cd.Sql = "delete from TB_contac_Query_sub where QR_ID = '" & Replace(QR_id, "'", "''") & "'"
            M_cd.cmd_excuteNonquery()
        Catch ex As Exception

        End Try


        ' Reloading also clears DataGridView2, which may have been showing the deleted bill's
        ' detail.
        Get_Data_To_GridView1()
        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub

    ''' <summary>
    ''' Builds the report query, inserting condition unchanged after WHERE, so callers must pass SQL
    ''' with its quotes already doubled. It returns one row per bill and item, carrying both the
    ''' whole-bill average and label (calculat_bill) and the item's counts, average and label
    ''' (calculat_detail). Every join is LEFT, so a bill without a contact, scores or user still
    ''' appears; without scores it gets the average 0 and the ELSE label.
    ''' </summary>
    Private Function GenerateScoreReportSql(condition As String) As String
        Return String.Format("
        WITH calculat_bill AS (
                SELECT  
                    QR_ID,
                    SUM(SF_Total_score) AS Total_score_Bill,
                    (
                        (SUM(SF_score1) * 1) +
                        (SUM(SF_score2) * 2) +
                        (SUM(SF_score3) * 3) +
                        (SUM(SF_score4) * 4) +
                        (SUM(SF_score5) * 5)
                    ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG_bill

                FROM TB_contac_Query_sub
                GROUP BY QR_ID
            ),

            calculat_detail AS (
                            SELECT
                                SUM(SF_score1) AS Score1,
                                SUM(SF_score2) AS Score2,
                                SUM(SF_score3) AS Score3,
                                SUM(SF_score4) AS Score4,
                                SUM(SF_score5) AS Score5,
                                SUM(SF_Total_score) AS Total_score_detail,

                                (
                                    (SUM(SF_score1) * 1) +
                                    (SUM(SF_score2) * 2) +
                                    (SUM(SF_score3) * 3) +
                                    (SUM(SF_score4) * 4) +
                                    (SUM(SF_score5) * 5)
                                ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG_detail,
                                QR_ID,
                                SF_Detail
                            FROM TB_contac_Query_sub
                            GROUP BY QR_ID, SF_Detail
                        )

            SELECT  
                FORMAT(bil.QR_date, 'dd MMM yy', 'TH') AS QR_dateTH,
                bil.*,
	            ROUND(ISNULL(cl_b.Total_AVG_bill, 0), 2) AS Total_AVG_bill,
	                CASE
                    WHEN ROUND(ISNULL(cl_b.Total_AVG_bill, 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN ROUND(ISNULL(cl_b.Total_AVG_bill, 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN ROUND(ISNULL(cl_b.Total_AVG_bill, 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN ROUND(ISNULL(cl_b.Total_AVG_bill, 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN ROUND(ISNULL(cl_b.Total_AVG_bill, 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N'ไม่สามารถประเมินได้'
                END AS Evaluation_Result_bill,
                ISNULL(us.FirstName, 'ยูเชอร์ถูกลบ') AS FirstName,
                ISNULL(us.LastName, '') AS LastName,
	            cnt.ct_group,
	            cnt.ct_name,
	            cnt.ct_detail,
	            cnt.ct_add,
	            cnt.ct_conect,
	            cl_d.Score1,
	            cl_d.Score2,
	            cl_d.Score3,
	            cl_d.Score4,
	            cl_d.Score5,
                cl_d.Total_score_detail,
	            ROUND(ISNULL(cl_d.Total_AVG_detail, 0), 2) AS Total_AVG_detail,
		                CASE
                    WHEN ROUND(ISNULL(cl_d.Total_AVG_detail, 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN ROUND(ISNULL(cl_d.Total_AVG_detail, 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN ROUND(ISNULL(cl_d.Total_AVG_detail, 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN ROUND(ISNULL(cl_d.Total_AVG_detail, 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN ROUND(ISNULL(cl_d.Total_AVG_detail, 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N'ไม่สามารถประเมินได้'
                END AS Evaluation_Result_detail,
	            SF_Detail
            FROM TB_contac_bil AS bil
            LEFT JOIN TB_contac AS cnt ON bil.ct_id=cnt.Rowsid
            LEFT JOIN calculat_bill AS cl_b ON bil.QR_ID = cl_b.QR_ID
            LEFT JOIN calculat_detail AS cl_d ON bil.QR_ID = cl_d.QR_ID
            LEFT JOIN tb_User_Account AS us ON bil.QR_User = us.Username
            WHERE {0}
            ORDER BY bil.QR_ID,SF_Detail ASC;", condition)
    End Function
    ''' <summary>
    ''' Prints the bill in QR_id through Report_bill_score_detail, shown modally in the default
    ''' instance of frm_Repot_Print_Preview. The report receives the generated SQL and a connection
    ''' string, while the shop header is read separately through M_cd.
    ''' </summary>
    Private Sub btn_print_bill_Click(sender As Object, e As EventArgs) Handles btn_print_bill.Click

        Dim cows As String = "bil.QR_ID = '" & Replace(QR_id, "'", "''") & "'"
        Dim sql As String = GenerateScoreReportSql(cows)

        Dim frm2 As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Dim Report_bill_score_detail As New Report_bill_score_detail()
        Dim datasource As New Telerik.Reporting.SqlDataSource

        ' An empty My.Settings.Swicht_ConnectionString_Control selects M_cnreport.Cn_Report; any
        ' other value selects Cn_Report2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            datasource.ConnectionString = M_cnreport.Cn_Report
        Else
            datasource.ConnectionString = M_cnreport.Cn_Report2
        End If
        datasource.SelectCommand = sql


        ' Fetch and display shop details
        M_cd.Sql = "SELECT * FROM tb_Shop"
        Dim dt_shop As DataTable = M_cd.cmd_excuteTeDataTable

        ' Only the first tb_Shop row is used; the address line joins both address fields and the
        ' phone, separated by spaces.
        Report_bill_score_detail.txt_shop_name.Value = dt_shop.Rows(0)("Shop_Name").ToString()
        Report_bill_score_detail.txt_shop_add.Value = dt_shop.Rows(0)("Shop_Address").ToString() & " " & dt_shop.Rows(0)("Shop_Address2").ToString() & " " & dt_shop.Rows(0)("Shop_Phone").ToString()


        ' The logo is optional: a Pic value that is DBNull, not a byte array, or not a readable
        ' image throws inside the Try, and the picture is left unset.
        Try
            Dim imageBytes As Byte() = CType(dt_shop.Rows(0)("Pic"), Byte())
            Report_bill_score_detail.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
        Catch ex As Exception
        End Try

        Report_bill_score_detail.DataSource = datasource
        frm2.ReportViewer_PrintPreview.ReportSource = Report_bill_score_detail
        frm2.ReportViewer_PrintPreview.RefreshReport()
        frm2.ShowDialog()

    End Sub


    ''' <summary>
    ''' Prints every bill in the current date range and search through the same report. It differs
    ''' from the list in two ways: the search condition is added only when the box has text, and the
    ''' report's LEFT JOIN on TB_contac keeps bills that the list's INNER JOIN drops.
    ''' </summary>
    Private Sub Btn_Print_report_Click(sender As Object, e As EventArgs) Handles Btn_Print_report.Click
        Dim CleanText As String = Replace(M_gn.CleanTextinput(Txt_Search.Text), "'", "''")

        Dim DatePeriod As String = "bil.QR_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        If Txt_Search.Text <> "" Then
            ' The same LIKE condition as the list query, appended only when there is search text.
            DatePeriod = DatePeriod & "AND (cnt.ct_name LIKE '%" & CleanText & "%' OR bil.QR_ID LIKE '%" & CleanText & "%')"
        End If
        Dim sql As String = GenerateScoreReportSql(DatePeriod)

        Dim frm2 As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Dim Report_bill_score_detail As New Report_bill_score_detail()
        Dim datasource As New Telerik.Reporting.SqlDataSource

        ' The same connection choice as in btn_print_bill_Click.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            datasource.ConnectionString = M_cnreport.Cn_Report
        Else
            datasource.ConnectionString = M_cnreport.Cn_Report2
        End If
        datasource.SelectCommand = sql


        ' Fetch and display shop details
        M_cd.Sql = "SELECT * FROM tb_Shop"
        Dim dt_shop As DataTable = M_cd.cmd_excuteTeDataTable

        ' As in btn_print_bill_Click, the header comes from the first tb_Shop row only.
        Report_bill_score_detail.txt_shop_name.Value = dt_shop.Rows(0)("Shop_Name").ToString()
        Report_bill_score_detail.txt_shop_add.Value = dt_shop.Rows(0)("Shop_Address").ToString() & " " & dt_shop.Rows(0)("Shop_Address2").ToString() & " " & dt_shop.Rows(0)("Shop_Phone").ToString()


        Try
            Dim imageBytes As Byte() = CType(dt_shop.Rows(0)("Pic"), Byte())
            Report_bill_score_detail.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
        Catch ex As Exception
        End Try

        Report_bill_score_detail.DataSource = datasource
        frm2.ReportViewer_PrintPreview.ReportSource = Report_bill_score_detail
        frm2.ReportViewer_PrintPreview.RefreshReport()
        frm2.ShowDialog()
    End Sub
End Class
