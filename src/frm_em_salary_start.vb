''' <summary>
''' Shows one employee's starting income items and deduction items in two grids, both read from
''' TB_Emproyee_salary_start and filtered by M_type and by the id in Lbl_Em_id. Reset_gridview fills
''' each grid and ends a filled grid with a bold total row. Clicking a cell in the column headed
''' "..." copies that row's hidden id, detail and amount into form fields and opens a context menu.
''' The menu enables edit and delete only when an id was copied. Edit passes those fields to
''' frm_em_salary_start_ad, and delete removes the record by Rows_id and then reloads both grids.
''' Members ending in 1 serve the income grid and members ending in 2 serve the deduction grid.
''' </summary>
Public Class frm_em_salary_start
    ''' <summary>
    ''' Styling runs before the fill because it sets the column widths and hides column 2, where the
    ''' fill stores each record's id.
    ''' </summary>
    Private Sub frm_em_salary_start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        SetDataGridViewProperties(DataGridView1)
        SetDataGridViewProperties(DataGridView2)
        Reset_gridview()
    End Sub
    ''' <summary>
    ''' Expects the grid to already have at least three columns. Column 2 is hidden and holds the
    ''' record id, and columns 0 and 1 are kept narrow.
    ''' </summary>
    Sub SetDataGridViewProperties(ByVal dgv As DataGridView)
        With dgv
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Visible = False
        End With
    End Sub
    ''' <summary>
    ''' Opens the employee picker modally with a title naming this screen. This handler does not
    ''' reload the grids after the dialog closes.
    ''' </summary>
    Private Sub txt_Name_Last_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Name_Last.ButtonClick
        With frm_em_select
            .Text = "เลือกรายชื่อพนักงาน/เริ่มเงินเดือนพนักงาน"
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Clears and rebuilds both grids. Column 1 gets row numbers from 1, hidden column 2 gets
    ''' Rows_id, column 3 gets the detail and column 4 gets the formatted amount, followed by a
    ''' total row. An empty result instead leaves one blank numbered row.
    ''' </summary>
    Friend Sub Reset_gridview()
        With DataGridView1
            ' Single quotes in the employee id are doubled so it fits inside the SQL string
            ' literal. The M_type value picks the income items.
            M_cd.Sql = String.Format("select * from TB_Emproyee_salary_start Where M_type='รายการเงินได้' AND Em_id='" & Lbl_Em_id.Text.Replace("'", "''") & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                Dim a As Integer = dt.Rows.Count - 1
                For i As Integer = 0 To a
                    .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Rows_id").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("M_detail").ToString
                    ' The amount is stored as text in the "#,##0.00" pattern, so 1500 shows as
                    ' "1,500.00". The total below sums these column 4 cells.
                    .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("M_income")).ToString("#,##0.00")
                    .Rows(i).Cells(4).Style.ForeColor = Color.Green
                Next
                ' The sum is taken before the total row is appended, so the total does not count
                ' itself.
                Dim xsum_r As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 4))
                Dim frmat_r As String = "###,###,##0.00"
                'รวม --------------------
                Dim CurrentRow As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(CurrentRow).Height = 25
                .Rows(CurrentRow).Cells(3).Value = "รวมรายได้"
                .Rows(CurrentRow).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                ' This format keeps two decimals, so items of 1,000.50 and 499.25 show a total of
                ' "1,499.75".
                .Rows(CurrentRow).Cells(4).Value = Format(xsum_r, frmat_r)
                .Rows(CurrentRow).Cells(4).Style.ForeColor = Color.Green
                ' The loop starts at 1, so every column except column 0 is bolded.
                For i As Integer = 1 To .Columns.Count - 1
                    .Rows(CurrentRow).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            Else
                ' When no records come back, a single placeholder row keeps the grid from being
                ' empty.
                Gridview1_adnew_rows()
            End If
        End With
        With DataGridView2
            ' Same steps as the income grid, but filtered to deduction items and reading M_paid,
            ' shown in red.
            M_cd.Sql = String.Format("select * from TB_Emproyee_salary_start Where M_type='รายการเงินหัก' AND Em_id='" & Lbl_Em_id.Text.Replace("'", "''") & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            .Rows.Clear()

            If dt.Rows.Count > 0 Then
                Dim a As Integer = dt.Rows.Count - 1
                For i As Integer = 0 To a
                    .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Rows_id").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("M_detail").ToString
                    .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("M_paid")).ToString("#,##0.00")
                    .Rows(i).Cells(4).Style.ForeColor = Color.Red
                Next

                ' Summed before the total row is added, the same as for the income grid.
                Dim xsum_r As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView2, 4))
                Dim frmat_r As String = "###,###,##0.00"
                'รวม --------------------
                Dim CurrentRow As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(CurrentRow).Height = 25
                .Rows(CurrentRow).Cells(3).Value = "รวมยอดหัก"
                .Rows(CurrentRow).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(CurrentRow).Cells(4).Value = Format(xsum_r, frmat_r)
                .Rows(CurrentRow).Cells(4).Style.ForeColor = Color.Red
                For i As Integer = 1 To .Columns.Count - 1
                    .Rows(CurrentRow).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            Else
                Gridview2_adnew_rows()
            End If


        End With
    End Sub
    ''' <summary>
    ''' The new row's index is the row count before Add. After Rows.Clear that count is 0, so the
    ''' row is labelled 1. No id is set in column 2.
    ''' </summary>
    Private Sub Gridview1_adnew_rows()
        With DataGridView1
            Dim i As Integer = .Rows.Count
            .Rows.Add()
            .Rows(i).Height = 28
            .Rows(i).Cells(1).Value = i + 1
            .Rows(i).Cells(3).Value = ""
            .Rows(i).Cells(4).Value = ""
        End With
    End Sub
    Private Sub Gridview2_adnew_rows()
        With DataGridView2
            Dim i As Integer = .Rows.Count
            .Rows.Add()
            .Rows(i).Height = 28
            .Rows(i).Cells(1).Value = i + 1
            .Rows(i).Cells(3).Value = ""
            .Rows(i).Cells(4).Value = ""
        End With
    End Sub
    ''' <summary>
    ''' These fields hold the last row clicked in the "..." column of the income grid. They keep
    ''' those values until the next such click, and edit and delete read them.
    ''' </summary>
    Dim Rows_ID1 As String
    Dim M_Detail1 As String
    Dim M_salary1 As String
    ''' <summary>
    ''' Only a cell whose column header is "..." opens the menu. A header click gives RowIndex -1,
    ''' the Rows lookup then raises an exception, the Catch absorbs it, and no menu appears.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_ID1 = .Rows(e.RowIndex).Cells(2).Value
                    M_Detail1 = .Rows(e.RowIndex).Cells(3).Value
                    M_salary1 = .Rows(e.RowIndex).Cells(4).Value
                    Dim m_currentMousePosition As Point = Control.MousePosition
                    ContextMenuStrip1.Show(m_currentMousePosition)
                End If

            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The deduction-grid copy of the captured row values, used by the Btn_*_2 handlers.
    ''' </summary>
    Dim Rows_ID2 As String
    Dim M_Detail2 As String
    Dim M_salary2 As String
    Private Sub DataGridView2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        Try
            With DataGridView2
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_ID2 = .Rows(e.RowIndex).Cells(2).Value
                    M_Detail2 = .Rows(e.RowIndex).Cells(3).Value
                    M_salary2 = .Rows(e.RowIndex).Cells(4).Value
                    Dim m_currentMousePosition As Point = Control.MousePosition
                    ContextMenuStrip2.Show(m_currentMousePosition)
                End If

            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' In Visual Basic, comparing Nothing to "" gives True. Placeholder and total rows never set
    ''' column 2, so they disable edit and delete.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If Rows_ID1 = "" Then
            Btn_Edit_1.Enabled = False
            Btn_Delete_1.Enabled = False
        Else
            Btn_Edit_1.Enabled = True
            Btn_Delete_1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule for the deduction menu, based on the id captured from DataGridView2.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        If Rows_ID2 = "" Then
            Btn_Edit_2.Enabled = False
            Btn_Delete_2.Enabled = False
        Else
            Btn_Edit_2.Enabled = True
            Btn_Delete_2.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Opens the entry dialog in add mode, which the blue save text marks. The fields captured from
    ''' a clicked row are not passed.
    ''' </summary>
    Private Sub Btn_salary_1_Click(sender As Object, e As EventArgs) Handles Btn_salary_1.Click
        With frm_em_salary_start_ad
            .Lbl_Title.Text = "รายการเงินได้"
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Edit mode prefills the dialog from the captured fields. The amount goes over as display text
    ''' such as "1,500.00", and red save text marks the mode.
    ''' </summary>
    Private Sub Btn_Edit_1_Click(sender As Object, e As EventArgs) Handles Btn_Edit_1.Click
        With frm_em_salary_start_ad
            .Lbl_Rows_id.Text = Rows_ID1
            .Txt_detail.Text = M_Detail1
            .Txt_M_money.Text = M_salary1
            .Lbl_Title.Text = "รายการเงินได้"
            .btn_Save.Text = "แก้ไขทึกข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Add mode for deductions, where the dialog title carries the deduction label.
    ''' </summary>
    Private Sub Btn_salary_2_Click(sender As Object, e As EventArgs) Handles Btn_salary_2.Click
        With frm_em_salary_start_ad
            .Lbl_Title.Text = "รายการเงินหัก"
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Prefills the dialog from the row last clicked in the deduction grid.
    ''' </summary>
    Private Sub Btn_Edit_2_Click(sender As Object, e As EventArgs) Handles Btn_Edit_2.Click
        With frm_em_salary_start_ad
            .Lbl_Rows_id.Text = Rows_ID2
            .Txt_detail.Text = M_Detail2
            .Txt_M_money.Text = M_salary2
            .Lbl_Title.Text = "รายการเงินหัก"
            .btn_Save.Text = "แก้ไขทึกข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' The user can back out with No. The delete matches Rows_id alone, not M_type. If zero rows
    ''' are affected, an error shows and the grids stay as they are. Otherwise both grids reload
    ''' before the success message.
    ''' </summary>
    Private Sub Btn_Delete_1_Click(sender As Object, e As EventArgs) Handles Btn_Delete_1.Click
        If M_cd.confirm("คุณต้องการลบรายการ (" & M_Detail1 & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cd.Sql = "delete from TB_Emproyee_salary_start where Rows_id = '" & Replace(Rows_ID1, "'", "''") & "'"
        Dim p As Integer = M_cd.cmd_excuteNonquery()
        If p = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If
        Reset_gridview()
        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub
    ''' <summary>
    ''' Same flow for the deduction record last clicked. A successful delete still reloads the
    ''' income grid too.
    ''' </summary>
    Private Sub Btn_Delete_2_Click(sender As Object, e As EventArgs) Handles Btn_Delete_2.Click
        If M_cd.confirm("คุณต้องการลบรายการ (" & M_Detail2 & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cd.Sql = "delete from TB_Emproyee_salary_start where Rows_id = '" & Replace(Rows_ID2, "'", "''") & "'"
        Dim p As Integer = M_cd.cmd_excuteNonquery()
        If p = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If
        Reset_gridview()
        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub

End Class
