' Shows the TB_contac records whose group is linked to the logged-in user, each with a weighted
' mean of its score counts and a rating label, and lets the user search, filter by group, see a
' per-SF_Detail breakdown, edit, delete and print reports. Every query is built as text in the
' shared Sql field right before a cmd_ helper that takes no query argument is called, so each
' assignment must stay directly before its call. A click on a list row stores its Rowsid and
' ct_name in form fields, and the breakdown grid, the edit and delete menu items and the score
' report all read them later. Load sets up both grids, fills the group combo and then loads the
' list, in that order.
Imports System.IO
Imports Telerik.Reporting
Imports Telerik.ReportViewer
Imports Telerik.ReportViewer.WinForms

Public Class frm_contac_list

    ''' <summary>
    ''' Column indices of the rating-label cell in each grid: 10 in DataGridView1 and 8 in
    ''' DataGridView2, matching where the fill loops write Evaluation_Result.
    ''' </summary>
    Private Enum Columns
        _Columns1 = 10
        _Columns2 = 8
    End Enum
    ''' <summary>
    ''' Read by the two CellPainting handlers; if a grid's column layout changes, these values must
    ''' change with it or the colors land on the wrong column.
    ''' </summary>
    Dim cells_color1 As Integer = Columns._Columns1
    Dim cells_color2 As Integer = Columns._Columns2

    ''' <summary>
    ''' Both hold the values of the last clicked list row and stay Nothing until a row is clicked.
    ''' </summary>
    Dim Rowsid As String
    Dim ct_name As String
    ''' <summary>
    ''' Column visibility of DataGridView2 is applied before any data arrives, and the combo is
    ''' filled before the list because the list query reads the combo's text.
    ''' </summary>
    Private Sub frm_contac_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PanelControl3_detail.Visible = False
        datagrid_Visible_colums()
        With DataGridView1
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Fill is the starting sizing mode; CheckEdit1_ShowDetail switches it to
            ' DisplayedCells and back.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Column 2 carries the hidden Rowsid that CellClick reads, and column 3 the hidden
            ' date text; column 1 gets the running number.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Visible = False
            .Columns(3).Visible = False

            ' A frozen column stays in place when the grid scrolls horizontally.
            .Columns(0).Frozen = True
        End With
        With DataGridView2
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Cell selection with wrapping, unlike the full-row list, so long SF_Detail text stays
            ' readable in its row.
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
        End With

        Get_combo()
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Clears the add form, loads into its combo only the groups linked to the logged-in user, then
    ''' shows it modally.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        With frm_contac_ad
            .Clear_text()
            Sql = "SELECT Distinct Tcgu.ct_group FROM TB_contac_group_user Tcgu INNER JOIN tb_User_Account Tus ON Tcgu.ct_username=Tus.Username
        WHERE tus.Username='" & SqlText(Frm_main.Lbl_Username.Text) & "'"

            cmd_excuteComboBoxAndListBox(.Combo_Group_con)
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Loads the user's groups and appends the ทั้งหมด entry, which the list query and every print
    ''' handler treat as no group filter.
    ''' </summary>
    Friend Sub Get_combo()
        Sql = "SELECT Distinct Tcgu.ct_group FROM TB_contac_group_user Tcgu INNER JOIN tb_User_Account Tus ON Tcgu.ct_username=Tus.Username
        WHERE tus.Username='" & SqlText(Frm_main.Lbl_Username.Text) & "'"
        cmd_excuteComboBoxAndListBox(Combo_Group_con)

        Combo_Group_con.Items.Add("ทั้งหมด")
        Combo_Group_con.Text = "ทั้งหมด"
    End Sub
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Group_con.SelectedIndexChanged
        ' Get_combo setting Text during Load does not hold focus, so it does not trigger a second
        ' reload here. Load calls Get_Data_To_GridView1 itself.
        If Combo_Group_con.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' Enter reloads the list; marking the key handled stops the text box from processing it
    ''' itself.
    ''' </summary>
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from one query, limited to groups linked to the logged-in user, to
    ''' rows whose name or contact text contains the search text, and to the chosen group unless
    ''' ทั้งหมด is selected.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        ' Rows reach the user through TB_contac_group_user on ct_group, so a record shows only if
        ' its group is linked to the logged-in username.
        Dim ConditionStr1 As String = "tus.Username = '" & SqlText(Frm_main.Lbl_Username.Text) & "'"
        ' An empty search box gives LIKE '%%', which matches every row where ct_name or ct_conect
        ' is not null, so no text means no name filter.
        Dim ConditionStr2 As String = "AND (tc.ct_name LIKE '%" & real_escape_string(Txt_Search.Text) & "%' OR tc.ct_conect LIKE '%" & real_escape_string(Txt_Search.Text) & "%')"


        Dim ConditionCombo1 As String = ""

        If Combo_Group_con.Text <> "ทั้งหมด" Then
            ConditionCombo1 = "AND tc.ct_group = '" & SqlText(Combo_Group_con.Text) & "'"
        End If


        ' The CTE gives each ct_id a weighted mean of the five score counts: 2 at level 2 and 2 at
        ' level 4 with SF_Total_score summing to 4 give (2*2 + 2*4) / 4 = 3, labelled by the
        ' 2.51–3.5 band. NULLIF turns a zero total into NULL instead of a divide error. Records
        ' with no score rows get 0 through ISNULL and the empty ELSE label. Rounding to two places
        ' first means each mean from 1.00 to 5.00 falls in exactly one band: 1.50 takes the first,
        ' 1.51 the second.
        Sql = String.Format("
                WITH calculat_ctid AS (
                        SELECT  
                            SUM(SF_Total_score) AS Total_score,
                            (
                                (SUM(SF_score1) * 1) +
                                (SUM(SF_score2) * 2) +
                                (SUM(SF_score3) * 3) +
                                (SUM(SF_score4) * 4) +
                                (SUM(SF_score5) * 5)
                            ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG,
                            ct_id
                        FROM TB_contac_Query_sub
                        GROUP BY ct_id
                    )

                    SELECT 
	                    tc.Rowsid,
                        Format(tc.ct_date,'dd MMM yy','TH')AS ct_dateTH,
                        tc.ct_group,
                        tc.ct_name,
                        tc.ct_add,
                        tc.ct_conect,
                        tc.ct_detail,
                        ROUND(ISNULL(ctid.Total_AVG, 0),2) AS Total_AVG,
                        CASE
                            WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                            WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                            WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                            WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                            WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                            ELSE N''
                        END AS Evaluation_Result
                    FROM TB_contac tc
                    LEFT JOIN calculat_ctid ctid ON tc.Rowsid = ctid.ct_id
                    INNER JOIN TB_contac_group_user tgu ON tc.ct_group = tgu.ct_group
                    INNER JOIN tb_User_Account tus ON tgu.ct_username = tus.Username
                WHERE {0} {1} {2} 
                ORDER BY tc.ct_group,tc.ct_name", ConditionStr1, ConditionStr2, ConditionCombo1)


        ' cmd_excuteTeDataTable is called right after Sql is assigned, as every cmd_ call in this
        ' form is.
        With DataGridView1
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' Rows are cleared and re-added on each reload, so grid row i always matches table row
            ' i, and column 1 gets the 1-based number i + 1.
            .Rows.Clear()
            If dt.Rows.Count > 0 Then

                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28

                    .Rows(i).Cells(1).Value = (i + 1)
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Rowsid").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("ct_DateTH").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("ct_group").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i)("ct_name").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("ct_add").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i)("ct_conect").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("ct_detail").ToString
                    ' Shown with two decimals, so 3 becomes 3.00. The raw value picks the blue
                    ' color, so records with a mean of 0 keep the default color.
                    .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("Total_AVG")).ToString("#,##0.00")
                    .Rows(i).Cells(10).Value = dt.Rows(i)("Evaluation_Result").ToString

                    If CDbl(dt.Rows(i)("Total_AVG")) > 0 Then
                        .Rows(i).Cells(9).Style.ForeColor = Color.Blue
                    End If

                Next
                ' Printing is offered only while the list has at least one row.
                Btn_Print_report.Enabled = True
            Else
                Btn_Print_report.Enabled = False
            End If
        End With

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Paints only the rating-label column itself: e.Handled tells the grid to skip its own
    ''' painting of that cell. Bar.PintaDegradado2 is called once with white for each such cell,
    ''' then again with the band's color when the cell holds one of the five labels. An empty label
    ''' gets only the white call.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try

            ' Column headers (row -1) and row headers (column -1) keep the grid's default
            ' painting.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            If e.ColumnIndex = cells_color1 Then
                e.Handled = True
                Dim Y As Double = 100
                Dim X As Double = 100


                Dim SelColor As Color = Color.Orange


                SelColor = Color.White
                Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.White)

                With DataGridView1
                    ' Matching is by exact text, so these labels must stay identical to the ones
                    ' the SQL CASE expressions return.
                    If .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อยที่สุด" Then
                        SelColor = Color.Red
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.Red)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "น้อย" Then
                        SelColor = Color.OrangeRed
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.OrangeRed)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "ปานกลาง" Then
                        SelColor = Color.Yellow
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.Yellow)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มาก" Then
                        SelColor = Color.LightGreen
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.LightGreen)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color1).Value = "มากที่สุด" Then
                        SelColor = Color.Green
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.Green)
                    End If
                End With
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same painting as DataGridView1_CellPainting, applied to column 8 of the breakdown grid. Its
    ''' ELSE label ไม่สามารถประเมินได้ matches none of the five labels and gets only the white call.
    ''' </summary>
    Private Sub DataGridView2_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView2.CellPainting
        Try

            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            If e.ColumnIndex = cells_color2 Then
                e.Handled = True
                Dim Y As Double = 100
                Dim X As Double = 100


                Dim SelColor As Color = Color.Orange


                SelColor = Color.White
                Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.White)

                With DataGridView2
                    If .Rows(e.RowIndex).Cells(cells_color2).Value = "น้อยที่สุด" Then
                        SelColor = Color.Red
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.Red)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "น้อย" Then
                        SelColor = Color.OrangeRed
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.OrangeRed)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "ปานกลาง" Then
                        SelColor = Color.Yellow
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.Yellow)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "มาก" Then
                        SelColor = Color.LightGreen
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.LightGreen)
                    ElseIf .Rows(e.RowIndex).Cells(cells_color2).Value = "มากที่สุด" Then
                        SelColor = Color.Green
                        Bar.PintaDegradado2(SelColor, e, CInt(X), CInt(Y), Color.Green)
                    End If
                End With
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Records the clicked row, then either opens the row menu, for the column whose header text is
    ''' "...", or loads the breakdown. Header clicks are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
            Exit Sub
        End If

        With DataGridView1
            Dim rowCount = .Rows.Count
            Rowsid = .Rows(e.RowIndex).Cells(2).Value
            ct_name = .Rows(e.RowIndex).Cells(5).Value

            ' Rows without an id stop here, but Rowsid and ct_name already hold that row's values.
            If String.IsNullOrEmpty(Rowsid) Then
                Exit Sub
            End If

            Dim colName As String = .Columns(e.ColumnIndex).HeaderText

            If colName = "..." Then
                ' The menu opens at the mouse pointer's screen position.
                Dim cursorPos As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)
                ContextMenuStrip1.Show(cursorPos)
            Else
                Get_Data_To_GridView2()
            End If
        End With


    End Sub
    ''' <summary>
    ''' Fills the breakdown grid for the stored Rowsid only while the detail check box is on.
    ''' Ticking the box later does not load the current row; another row click is needed.
    ''' </summary>
    Private Sub Get_Data_To_GridView2()

        If CheckEdit1_ShowDetail.Checked Then
            Dim ct_id As String = Rowsid

            ' The caption joins name, address and contact text, and keeps its old text when the id
            ' is not found.
            Sql = "select Rowsid,ct_name,ct_add,ct_conect from TB_contac where Rowsid = '" & SqlText(ct_id) & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows.Count > 0 Then
                txt_contac_name_shows.Text = "ชื่อผู้ติดต่อ " & dt.Rows(0)("ct_name").ToString & "  " & dt.Rows(0)("ct_add").ToString & "  " & dt.Rows(0)("ct_conect").ToString
            End If
            With DataGridView2

                ' calculat gives one row per (ct_id, SF_Detail) with summed counts and the
                ' weighted mean, and all_rows appends one summary row to this record's detail
                ' rows. The summary mean is a plain AVG of the per-detail means, not weighted by
                ' responses: details averaging 4.0 over 10 responses and 2.0 over 2 give 3.0. An
                ' aggregate without GROUP BY always returns one row, so the summary row appears
                ' even with no scores, showing zeros and the ELSE label. The first ORDER BY key
                ' puts that row last.
                Sql = String.Format("WITH calculat AS ( 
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
                    ct_id,
                    SF_Detail
                FROM TB_contac_Query_sub
                GROUP BY ct_id, SF_Detail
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
                    '" & SqlText(ct_id) & "' AS ct_id,
                    N'รวมผลประเมิน' AS SF_Detail,
                    CASE
                        WHEN ROUND(ISNULL(AVG(Total_AVG), 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN ROUND(ISNULL(AVG(Total_AVG), 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                        WHEN ROUND(ISNULL(AVG(Total_AVG), 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                        WHEN ROUND(ISNULL(AVG(Total_AVG), 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                        WHEN ROUND(ISNULL(AVG(Total_AVG), 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                        ELSE N'ไม่สามารถประเมินได้'
                    END AS Evaluation_Result
                FROM calculat
                WHERE ct_id = '" & SqlText(ct_id) & "'
            ),

            all_rows AS (
                SELECT 
                    ct_id, Score1, Score2, Score3, Score4, Score5, Total_score,
                    ROUND(ISNULL(Total_AVG, 0), 2) AS Total_AVG,
                    CASE
                        WHEN ROUND(ISNULL(Total_AVG, 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                        WHEN ROUND(ISNULL(Total_AVG, 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                        WHEN ROUND(ISNULL(Total_AVG, 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                        WHEN ROUND(ISNULL(Total_AVG, 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                        WHEN ROUND(ISNULL(Total_AVG, 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                        ELSE N'ไม่สามารถประเมินได้'
                    END AS Evaluation_Result,
                    SF_Detail
                FROM calculat
                WHERE ct_id = '" & SqlText(ct_id) & "'

                UNION ALL

                SELECT 
                    ct_id, Score1, Score2, Score3, Score4, Score5, Total_score,
                    Total_AVG, Evaluation_Result, SF_Detail
                FROM summary
            )

            SELECT * FROM all_rows
            ORDER BY CASE WHEN SF_Detail = N'รวมผลประเมิน' THEN 1 ELSE 0 END,
                SF_Detail,
                Total_AVG DESC;")


                ' dt is reused: Sql now holds the breakdown query, which replaced the caption
                ' query.
                dt = cmd_excuteTeDataTable()

                .Rows.Clear()
                If dt.Rows.Count > 0 Then

                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28

                        .Rows(i).Cells(0).Value = (i + 1)
                        .Rows(i).Cells(1).Value = dt.Rows(i)("SF_Detail").ToString
                        ' Counts are shown without decimals; columns 2 to 6 are the ones
                        ' datagrid_Visible_colums can hide.
                        .Rows(i).Cells(2).Value = CDbl(dt.Rows(i)("Score1")).ToString("#,##0")
                        .Rows(i).Cells(3).Value = CDbl(dt.Rows(i)("Score2")).ToString("#,##0")
                        .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("Score3")).ToString("#,##0")
                        .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("Score4")).ToString("#,##0")
                        .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("Score5")).ToString("#,##0")
                        .Rows(i).Cells(7).Value = CDbl(dt.Rows(i)("Total_AVG")).ToString("#,##0.00")
                        .Rows(i).Cells(8).Value = dt.Rows(i)("Evaluation_Result").ToString


                        ' The summary row is always last because of the ORDER BY, so only it gets
                        ' the bold font and grey background.
                        If i = dt.Rows.Count - 1 Then
                            For j = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                                .Rows(i).Cells(j).Style.BackColor = System.Drawing.Color.LightGray
                            Next
                        End If
                    Next
                End If
            End With
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Resets the menu on each opening: Edit is always red, and Delete stays disabled with its
    ''' restricted wording unless HasPermission("chk_65") passes.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Text = "2. แก้ไขข้อมูล"
        Btn_Delete.Text = "3. ลบผู้ติดต่อออก(จำกัดสิทธ์กรรมการบริหาร)"
        Btn_Edit.ForeColor = Color.Red
        Btn_Delete.Enabled = False
        If HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบผู้ติดต่อออก"
        End If
    End Sub

    ''' <summary>
    ''' Opens the add form in edit mode for the stored Rowsid. The user's groups are loaded into its
    ''' combo first so that the record's group can then be selected by its text. dt.Rows(0) needs
    ''' the record to exist.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        With frm_contac_ad
            Sql = "SELECT Distinct Tcgu.ct_group FROM TB_contac_group_user Tcgu INNER JOIN tb_User_Account Tus ON Tcgu.ct_username=Tus.Username
        WHERE tus.Username='" & SqlText(Frm_main.Lbl_Username.Text) & "'"

            cmd_excuteComboBoxAndListBox(.Combo_Group_con)

            Sql = "select * from TB_contac where Rowsid = '" & SqlText(Rowsid) & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            .Combo_Group_con.Text = dt.Rows(0)("ct_group").ToString
            .Lbl_Rows_id.Text = dt.Rows(0)("Rowsid").ToString
            .txt_name_last.Text = dt.Rows(0)("ct_name").ToString
            .txt_add.Text = dt.Rows(0)("ct_add").ToString
            .txt_phone_contac.Text = dt.Rows(0)("ct_conect").ToString
            .txt_Orther_contac.Text = dt.Rows(0)("ct_detail").ToString

            ' Only these two Division values may change the name and phone fields, and for them
            ' the permission label is shown.
            If Division = "กรรมการบริหาร" Or Division = "ผู้ช่วยกรรมการบริหาร" Then
                .txt_name_last.Enabled = True
                .txt_phone_contac.Enabled = True

                .Lbl_alert_permiss.Visible = True
            Else
                .txt_name_last.Enabled = False
                .txt_phone_contac.Enabled = False

                .Lbl_alert_permiss.Visible = False
            End If

            .Btn_Save_ad.Text = "แก้ไขข้อมูล"
            .Btn_Save_ad.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Asks for confirmation naming ct_name, then deletes the TB_contac row. Only when that delete
    ''' reports rows does it also delete the TB_contac_bil and TB_contac_Query_sub rows for the same
    ''' id. Each of those two deletes has its own Try, so a failure in the first still lets the
    ''' second run, and neither stops the reload and success message.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        If confirm("คุณต้องการลบข้อมูลชื่อ (" & ct_name & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        Sql = "delete from TB_contac where Rowsid = '" & SqlText(Rowsid) & "'"
        Dim rowCount1 As Integer = cmd_excuteNonquery()
        ' A return of 0 is treated as nothing deleted, and the dependent tables are then left
        ' alone.
        If rowCount1 = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            Try
                Sql = "delete from TB_contac_bil where ct_id = '" & SqlText(Rowsid) & "'"
                cmd_excuteNonquery()

            Catch ex As Exception

            End Try
            Try
                Sql = "delete from TB_contac_Query_sub where ct_id = '" & SqlText(Rowsid) & "'"
                cmd_excuteNonquery()

            Catch ex As Exception

            End Try

            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub

    ''' <summary>
    ''' Opens the report menu at the pointer instead of printing directly.
    ''' </summary>
    Private Sub Btn_Print_report_Click(sender As Object, e As EventArgs) Handles Btn_Print_report.Click
        Dim cursorPos As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)
        ContextMenuStrip2.Show(cursorPos)
    End Sub

    ''' <summary>
    ''' Prints the list with the same filters and query as Get_Data_To_GridView1, but the report
    ''' runs the SQL itself through a Telerik SqlDataSource rather than a DataTable, so a change to
    ''' the list query needs the same change here.
    ''' </summary>
    Private Sub btn_print_contac_list_Click(sender As Object, e As EventArgs) Handles btn_print_contac_list.Click
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim ConditionStr1 As String = "tus.Username = '" & SqlText(Frm_main.Lbl_Username.Text) & "'"
            Dim ConditionStr2 As String = "AND (tc.ct_name LIKE '%" & real_escape_string(Txt_Search.Text) & "%' OR tc.ct_conect LIKE '%" & real_escape_string(Txt_Search.Text) & "%')"


            Dim ConditionCombo1 As String = ""

            If Combo_Group_con.Text <> "ทั้งหมด" Then
                ConditionCombo1 = "AND tc.ct_group = '" & SqlText(Combo_Group_con.Text) & "'"
            End If


            Sql = String.Format("
            WITH calculat_ctid AS (
                SELECT  
                    SUM(SF_Total_score) AS Total_score,
                    (
                        (SUM(SF_score1) * 1) +
                        (SUM(SF_score2) * 2) +
                        (SUM(SF_score3) * 3) +
                        (SUM(SF_score4) * 4) +
                        (SUM(SF_score5) * 5)
                    ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG,
                    ct_id
                FROM TB_contac_Query_sub
                GROUP BY ct_id
            )

            SELECT 
	            tc.Rowsid,
                Format(tc.ct_date,'dd MMM yy','TH')AS ct_dateTH,
                tc.ct_group,
                tc.ct_name,
                tc.ct_add,
                tc.ct_conect,
                tc.ct_detail,
                ROUND(ISNULL(ctid.Total_AVG, 0),2) AS Total_AVG,
                CASE
                    WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                    WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                    WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                    WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                    WHEN ROUND(ISNULL(ctid.Total_AVG, 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                    ELSE N''
                END AS Evaluation_Result
            FROM TB_contac tc
            LEFT JOIN calculat_ctid ctid ON tc.Rowsid = ctid.ct_id
            INNER JOIN TB_contac_group_user tgu ON tc.ct_group = tgu.ct_group
            INNER JOIN tb_User_Account tus ON tgu.ct_username = tus.Username
            WHERE {0} {1} {2} 
            ORDER BY tc.ct_group,tc.ct_name ASC", ConditionStr1, ConditionStr2, ConditionCombo1)

            Dim rpst As New Report_contac

            Dim source As New Telerik.Reporting.SqlDataSource

            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report, and any other
            ' value selects Cn_Report2.
            If (My.Settings.Swicht_ConnectionString_Control = "") Then
                source.ConnectionString = M_cnreport.Cn_Report
                source.SelectCommand = Sql
            Else
                source.ConnectionString = M_cnreport.Cn_Report2
                source.SelectCommand = Sql
            End If


            'shop
            Sql = String.Format("select * from tb_Shop")
            ' Sql is reassigned only after the report query has been copied into
            ' source.SelectCommand, so the shop query leaves the report data alone. Name, address
            ' and phone come from the first tb_Shop row.
            Dim dt2 As DataTable = cmd_excuteTeDataTable()

            rpst.txt_shop_name.Value = dt2.Rows(0)("Shop_Name").ToString
            rpst.txt_shop_add.Value = dt2.Rows(0)("Shop_Address").ToString & " " & dt2.Rows(0)("Shop_Address2").ToString & " " & dt2.Rows(0)("Shop_Phone").ToString
            ' A missing or unreadable logo leaves the picture empty instead of stopping the
            ' preview.
            Try
                Dim byteImg As Byte() = dt2.Rows(0)("Pic")
                rpst.PictureBox1.Value = Image.FromStream(New MemoryStream(byteImg))
            Catch ex As Exception

            End Try
            ' The report gets its data source and the viewer is refreshed before the preview form
            ' is shown modally.
            rpst.DataSource = source
            .ReportViewer_PrintPreview.ReportSource = rpst
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Builds the score report query for any WHERE condition, inserted as is, so callers must quote
    ''' their own values. Each distinct (ct_id, QR_User) pair joins to every SF_Detail row of that
    ''' ct_id, so the same record-wide detail figures repeat for each rater, along with the record's
    ''' overall mean. INNER JOINs to the score CTEs drop records with no score rows. The LEFT JOINs
    ''' keep rows whose record or user is missing, and a missing user shows ยูเชอร์ถูกลบ as
    ''' FirstName.
    ''' </summary>
    Private Function GenerateScoreReportSql(ByVal condition As String) As String
        Return String.Format("
        WITH calculat_ctid AS (
            SELECT  
                ct_id,
                SUM(SF_Total_score) AS Total_score_Bill,
                (
                    (SUM(SF_score1) * 1) +
                    (SUM(SF_score2) * 2) +
                    (SUM(SF_score3) * 3) +
                    (SUM(SF_score4) * 4) +
                    (SUM(SF_score5) * 5)
                ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG_ctid
            FROM TB_contac_Query_sub
            GROUP BY ct_id
        ),
        calculat_detail AS (
            SELECT
                ct_id,
                SF_Detail,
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
                ) / NULLIF(SUM(SF_Total_score), 0) AS Total_AVG_detail
            FROM TB_contac_Query_sub
            GROUP BY ct_id, SF_Detail
        ),
        contac_bil AS (
            SELECT DISTINCT ct_id, QR_User FROM TB_contac_bil
        )
        SELECT  
            bil.ct_id,
            bil.QR_User,
            ROUND(ISNULL(ctid.Total_AVG_ctid, 0), 2) AS Total_AVG_ctid,
            CASE
                WHEN ROUND(ISNULL(ctid.Total_AVG_ctid, 0), 2) BETWEEN 1.0 AND 1.5 THEN N'น้อยที่สุด'
                WHEN ROUND(ISNULL(ctid.Total_AVG_ctid, 0), 2) BETWEEN 1.51 AND 2.5 THEN N'น้อย'
                WHEN ROUND(ISNULL(ctid.Total_AVG_ctid, 0), 2) BETWEEN 2.51 AND 3.5 THEN N'ปานกลาง'
                WHEN ROUND(ISNULL(ctid.Total_AVG_ctid, 0), 2) BETWEEN 3.51 AND 4.5 THEN N'มาก'
                WHEN ROUND(ISNULL(ctid.Total_AVG_ctid, 0), 2) BETWEEN 4.51 AND 5.0 THEN N'มากที่สุด'
                ELSE N'ไม่สามารถประเมินได้'
            END AS Evaluation_Result_ctid,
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
        FROM contac_bil AS bil
        LEFT JOIN TB_contac AS cnt ON cnt.Rowsid = bil.ct_id
        INNER JOIN calculat_ctid AS ctid ON bil.ct_id = ctid.ct_id
        INNER JOIN calculat_detail AS cl_d ON bil.ct_id = cl_d.ct_id
        LEFT JOIN tb_User_Account AS us ON bil.QR_User = us.Username
        WHERE {0}
        ORDER BY cnt.ct_name, SF_Detail ASC
    ", condition)
    End Function

    ''' <summary>
    ''' Score report for the row last clicked in the list, reached through the row menu, so Rowsid
    ''' must already be set by a click.
    ''' </summary>
    Private Sub Btn_print_score_Click(sender As Object, e As EventArgs) Handles Btn_print_score.Click
        Dim ConditionStr1 As String = "bil.ct_id = '" & SqlText(Rowsid) & "'"
        Dim reportSql As String = GenerateScoreReportSql(ConditionStr1)

        With frm_Repot_Print_Preview
            Dim rpst As New Report_contac_score_detail

            Dim source As New Telerik.Reporting.SqlDataSource
            If (My.Settings.Swicht_ConnectionString_Control = "") Then
                source.ConnectionString = M_cnreport.Cn_Report
            Else
                source.ConnectionString = M_cnreport.Cn_Report2
            End If
            source.SelectCommand = reportSql

            ' Fetch shop info
            Sql = "SELECT * FROM tb_Shop"
            Dim dt2 As DataTable = cmd_excuteTeDataTable()

            rpst.txt_shop_name.Value = dt2.Rows(0)("Shop_Name").ToString
            rpst.txt_shop_add.Value = dt2.Rows(0)("Shop_Address").ToString & " " & dt2.Rows(0)("Shop_Address2").ToString & " " & dt2.Rows(0)("Shop_Phone").ToString
            Try
                Dim byteImg As Byte() = dt2.Rows(0)("Pic")
                rpst.PictureBox1.Value = Image.FromStream(New MemoryStream(byteImg))
            Catch ex As Exception

            End Try

            rpst.DataSource = source
            .ReportViewer_PrintPreview.ReportSource = rpst
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Score report that uses the list's filters. Here us is joined on QR_User, so the user
    ''' condition keeps only rows whose rater is the logged-in user. The search and group conditions
    ''' are appended only when set.
    ''' </summary>
    Private Sub btn_print_contac_detail_Click(sender As Object, e As EventArgs) Handles btn_print_contac_detail.Click
        Dim ConditionStr1 As String = "us.Username = '" & SqlText(Frm_main.Lbl_Username.Text) & "'"

        ' Condition for filtering name or user based on Txt_Search.Text
        If Txt_Search.Text.Trim <> "" Then
            ConditionStr1 &= " AND (cnt.ct_name LIKE '%" & real_escape_string(Txt_Search.Text) & "%' OR cnt.ct_conect LIKE '%" & real_escape_string(Txt_Search.Text) & "%')"
        End If

        ' Additional condition based on Combo_Group_con.Text
        If Combo_Group_con.Text <> "ทั้งหมด" Then
            ConditionStr1 &= " AND cnt.ct_group = '" & SqlText(Combo_Group_con.Text) & "'"
        End If

        Dim reportSql As String = GenerateScoreReportSql(ConditionStr1)

        With frm_Repot_Print_Preview
            Dim rpst As New Report_contac_score_detail

            Dim source As New Telerik.Reporting.SqlDataSource
            If (My.Settings.Swicht_ConnectionString_Control = "") Then
                source.ConnectionString = M_cnreport.Cn_Report
            Else
                source.ConnectionString = M_cnreport.Cn_Report2
            End If
            source.SelectCommand = reportSql

            ' Fetch shop info
            Sql = "SELECT * FROM tb_Shop"
            Dim dt2 As DataTable = cmd_excuteTeDataTable()

            rpst.txt_shop_name.Value = dt2.Rows(0)("Shop_Name").ToString
            rpst.txt_shop_add.Value = dt2.Rows(0)("Shop_Address").ToString & " " & dt2.Rows(0)("Shop_Address2").ToString & " " & dt2.Rows(0)("Shop_Phone").ToString
            Try
                Dim byteImg As Byte() = dt2.Rows(0)("Pic")
                rpst.PictureBox1.Value = Image.FromStream(New MemoryStream(byteImg))
            Catch ex As Exception

            End Try

            rpst.DataSource = source
            .ReportViewer_PrintPreview.ReportSource = rpst
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With


    End Sub

    ''' <summary>
    ''' Showing the detail panel switches the list to DisplayedCells sizing, and hiding it restores
    ''' Fill.
    ''' </summary>
    Private Sub CheckEdit1_ShowDetail_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_ShowDetail.CheckedChanged
        If CheckEdit1_ShowDetail.Checked = True Then
            Me.PanelControl3_detail.Visible = True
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
    ''' Columns 2 to 6 of DataGridView2 hold Score1 to Score5, and their visibility follows
    ''' CheckEdit2_Ex_colum; the other columns are untouched.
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
    ''' Doubles every single quote for use inside a SQL string literal and turns Nothing into an
    ''' empty string: O'Neil becomes O''Neil. Used here for values placed between quotes; the LIKE
    ''' search text goes through real_escape_string instead.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return If(value, "").Replace("'", "''")
    End Function
End Class
