' Shows one employee's compensation records in DataGridView1, with a bold grey total row that the
' query itself appends as the last row. Get_datagridview reads the employee ID from lbl_em_id, so
' that label must be filled before it runs. A cell click stores the row's record ID and detail in
' two form fields, and a click in the "..." column opens ContextMenuStrip1. Deleting confirms
' first, removes the record, then reloads this grid and both grids on frm_compensa_emproyee_list.
Imports System.ComponentModel
Imports DevExpress.Utils

Public Class frm_em_ad_compensation
    Private Sub frm_em_ad_compensation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon

        With DataGridView1
            ' กำหนด font ของทั้ง DataGridView
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' กำหนด font สำหรับหัวเรื่อง (header)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' กำหนดการปรับขนาดคอลัมน์ให้เต็มพื้นที่
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Column positions are fixed: 1 is the hidden RecordID, 2 the row number, 3 the
            ' detail, 4 the remark and 5 the amount. The loader and the click handler both rely on
            ' this order.
            .Columns(0).Width = 50
            .Columns(1).Visible = False
            .Columns(2).Width = 50

        End With
    End Sub
    Private Sub frm_em_ad_compensation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        DataGridView1.Rows.Clear()
    End Sub
    Friend Sub Get_datagridview()
        ' The aggregate query has no GROUP BY, so it yields exactly one total row, even when the
        ' employee has no records. Its NULL RecordID sorts last through the CASE expression.
        ' Doubling quotes keeps the ID inside the string literal.
        M_cd.Sql = $"
            WITH CompensationWithTotal AS (
            SELECT 
                tcr.RecordID,
                tcr.Em_ID,
                tc.Detail,
                tcr.Amount,
                tcr.Remark
            FROM TB_Emproyee_compensation_record tcr
            INNER JOIN TB_Emproyee_compensation tc ON tcr.Compensation_ID = tc.Compensation_ID

            WHERE tcr.Em_ID='{lbl_em_id.Text.Replace("'", "''")}'

            UNION ALL

            SELECT 
                NULL AS RecordID,
                NULL AS Em_ID,
                N'รวมทั้งหมด' AS Detail,
                SUM(ISNULL(tcr.Amount,0)) AS Amount,
                NULL AS Remark
            FROM TB_Emproyee_compensation_record tcr
            WHERE tcr.Em_ID='{lbl_em_id.Text.Replace("'", "''")}'
        )
        SELECT * 
        FROM CompensationWithTotal
        ORDER BY 
            CASE WHEN RecordID IS NULL THEN 1 ELSE 0 END,
            RecordID;"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' The total row always comes back, so an employee with no records still gets one row, and
        ' its NULL amount is shown as "0".
        If dt.Rows.Count > 0 Then
            With DataGridView1
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' In the total row, DBNull.ToString gives an empty ID, which is what makes the
                    ' delete item stay hidden for that row.
                    .Rows(i).Cells(1).Value = dt.Rows(i)("RecordID").ToString()
                    ' Only data rows are numbered, 1 to n, and the total row's number cell is left
                    ' blank.
                    If i <> dt.Rows.Count - 1 Then
                        .Rows(i).Cells(2).Value = i + 1
                    End If
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Detail").ToString()
                    .Rows(i).Cells(4).Value = dt.Rows(i)("Remark").ToString()
                    ' For example, 1234.5 becomes "1,234.50".
                    .Rows(i).Cells(5).Value = FormatDoubleSafe(dt.Rows(i)("Amount"))
                    If i = dt.Rows.Count - 1 Then
                        For j As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                        Next
                    End If
                Next
            End With
        End If
    End Sub
    Private Function FormatDoubleSafe(ByVal value As Object) As String
        If IsDBNull(value) Then
            ' A NULL total shows as "0", whereas a stored zero shows as "0.00".
            Return "0"
        Else
            Return CDbl(value).ToString("#,##0.00")
        End If
    End Function
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Record_id_select = ""
            With DataGridView1
                Dim T_numb As Integer = .Rows.Count
                ' The cell value is converted implicitly to String. The total row yields an empty
                ' ID.
                Record_id_select = .Rows(e.RowIndex).Cells(1).Value
                detail_select = .Rows(e.RowIndex).Cells(3).Value
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim cursorLocation As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(cursorLocation)
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Both fields are set by CellClick and read by the menu and the delete handler. They keep the
    ''' last clicked row even after the grid reloads.
    ''' </summary>
    Dim Record_id_select As String
    Dim detail_select As String
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The item starts hidden and appears only for a row with a record ID. Without permission
        ' chk_65 it stays visible but disabled, with the restricted label.
        Btn_delete_com.Visible = False
        If Not String.IsNullOrEmpty(Record_id_select) Then
            Btn_delete_com.Visible = True
            Btn_delete_com.Enabled = False
            Btn_delete_com.Text = "1. ลบรายการออก(จำกัดสิทธิ์)"
            If M_permiss.HasPermission("chk_65") Then
                Btn_delete_com.Enabled = True
                Btn_delete_com.Text = "1. ลบรายการออก"
            End If
        End If
    End Sub
    Private Sub Btn_ad_com_Click(sender As Object, e As EventArgs) Handles Btn_ad_com.Click
        With frm_select_compensation
            M_cd.Sql = "SELECT Distinct cat.category_name 
            FROM TB_Emproyee AS em
            INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
            ORDER BY cat.category_name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Division)
            ' "ทั้งหมด" is added after the query results, so it is the last item.
            .Combo_Division.Items.Add("ทั้งหมด")
            .Combo_Division.Text = lbl_division.Text
            .lbl_em_id.Text = lbl_em_id.Text

            ' The combo text and employee ID are set on the other form before its grid loads and
            ' the dialog opens.
            .Get_datagridview()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_delete_com_Click(sender As Object, e As EventArgs) Handles Btn_delete_com.Click
        If M_cd.confirm($"คุณต้องการลบรายการ ({detail_select}) 

   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        M_cd.Sql = $"delete from TB_Emproyee_compensation_record where RecordID = '{Record_id_select.Replace("'", "''")}'"
        ' Zero affected rows is treated as a failure, for example when the record was already
        ' removed.
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูล ได้ !", "ผิดพลาด")
        Else

            ' Reloads happen before the success message, so the grids are current when it appears.
            Get_datagridview()
            frm_compensa_emproyee_list.Get_Data_To_GridView1()
            frm_compensa_emproyee_list.Get_Data_To_GridView2()
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub
End Class
