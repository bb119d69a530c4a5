' Shows a money summary per project in DataGridView1: land cost, construction spending and budget,
' claim costs, income at each sales stage, profit and profit percent. The list can be narrowed to
' one project name. The load handler fills the project list, styles the grid and calls
' Search_Data. Search_Data also runs again from the search, reset and selection handlers and on
' activation. Search_Data loads rows through GetProjectSummarySQL, writes one formatted grid row
' per result, then adds a grey total row built from sums of the data rows. CellPainting draws the
' construction-spending cells as a bar against the budget instead of as text.
Imports DevExpress.Utils.Extensions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports ElvoVio._0._0.M_home_sale
Imports DevExpress.XtraBars.Docking2010.Customization

Public Class frm_Money_Total_Project
    ''' <summary>
    ''' Guards the Activated refresh. It is set before Search_Data runs and cleared only at the end
    ''' of Search_Data, so if a search throws part way, later activations skip the refresh until
    ''' some other search completes.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Cut_Stock_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon


        Cursor.Current = Cursors.WaitCursor

        'โหลดชื่อโครงการ
        Txt_PJ_Name.Items.Clear()
        ' Sql is a shared query variable assigned just before the helper call, which is passed
        ' only the control. The entry that Search_Data treats as "no filter" is added after the
        ' query results, so it sits last in the list.
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        cmd_excuteComboBoxAndListBox(Txt_PJ_Name)
        Txt_PJ_Name.Items.Add("ทั้งหมด")
        ' Starting on the no-filter entry makes the first search return every project.
        Txt_PJ_Name.Text = "ทั้งหมด"

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black

            ' Column 3 receives PJ_ID for each row but stays hidden.
            .Columns(3).Visible = False

        End With


        Search_Data()

    End Sub

    Private Sub frm_Money_Total_Project_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub
    Private Sub Txt_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_PJ_Name.KeyPress
        ' Swallowing every key press means the filter text can only come from items picked in the
        ' list.
        e.Handled = True
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Reset returns the selection to the no-filter entry and searches again.
        Txt_PJ_Name.Text = "ทั้งหมด"
        Search_Data()
    End Sub
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PJ_Name.SelectedIndexChanged
        Search_Data()
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        Dim pjName As String = ""
        ' An empty selection or the no-filter entry leaves pjName as an empty string, and that
        ' value is what GetProjectSummarySQL receives for the unfiltered case.
        If Not String.IsNullOrEmpty(Txt_PJ_Name.Text) AndAlso Txt_PJ_Name.Text <> "ทั้งหมด" Then
            pjName = Txt_PJ_Name.Text
        End If

        Sql = GetProjectSummarySQL(Login_username, pjName)
        Dim dt As DataTable = cmd_excutedatatable()
        With DataGridView1
            ' Clearing rebuilds the grid on every call, which also removes the previous total row.
            ' Rows are added strictly in order, so grid row i always matches dt row i.
            .Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28

                .Rows(i).Cells(0).Value = i + 1 '0. ลำดับ
                .Rows(i).Cells(1).Value = dt.Rows(i)("PJ_Date_StartTH").ToString() '1. วันที่เริ่ม
                .Rows(i).Cells(2).Value = dt.Rows(i)("PJ_Date_EndTH").ToString() '2. วันที่สิ้นสุด
                .Rows(i).Cells(3).Value = dt.Rows(i)("PJ_ID") '3. รหัสโครงการ
                .Rows(i).Cells(4).Value = dt.Rows(i)("PJ_Name") '4. ชื่อโครงการ
                .Rows(i).Cells(5).Value = SafeToDoubleString(dt.Rows(i)("Land_cost"), "#,##0.00") '5. งบประมาณที่ดิน
                .Rows(i).Cells(6).Value = SafeToDoubleString(dt.Rows(i)("Total_Construction_costs"), "#,##0.00") '6. รายจ่ายก่อสร้าง
                .Rows(i).Cells(7).Value = SafeToDoubleString(dt.Rows(i)("Construction_budget"), "#,##0.00") '7. งบประมาณก่อสร้าง
                .Rows(i).Cells(8).Value = SafeToDoubleString(dt.Rows(i)("Claim_Expenses"), "#,##0.00") '8. รายจ่ายงานเคลม
                .Rows(i).Cells(9).Value = SafeToDoubleString(dt.Rows(i)("Total_net_expenses"), "#,##0.00") '9. รวมยอดรายจ่าย
                .Rows(i).Cells(10).Value = SafeToDoubleString(dt.Rows(i)("Total_bookings"), "#,##0.00") '10. รายรับการจอง
                .Rows(i).Cells(11).Value = SafeToDoubleString(dt.Rows(i)("Total_Contract"), "#,##0.00") '11. รายรับทำสัญญา
                .Rows(i).Cells(12).Value = SafeToDoubleString(dt.Rows(i)("Total_Installment_Payment"), "#,##0.00") '12. รายรับชำระงวด
                .Rows(i).Cells(13).Value = SafeToDoubleString(dt.Rows(i)("Sales_Closing"), "#,##0.00") '13. รายรับปิดการขาย
                .Rows(i).Cells(14).Value = SafeToDoubleString(dt.Rows(i)("Total_net_income"), "#,##0.00") '14. รวมรายรับสุทธิ
                .Rows(i).Cells(15).Value = SafeToDoubleString(dt.Rows(i)("Profit"), "#,##0.00") '15. รวมผลกำไร
                ' The " %" suffix makes this cell plain text. It is not summed below; the total
                ' percent is recomputed from the totals instead.
                .Rows(i).Cells(16).Value = SafeToDoubleString(dt.Rows(i)("Profit_Percent"), "#,##0.00") & " %" '16. ผลกำไรเปอร์เซ็น %

                '=== กำหนดสีของตัวเลขแต่ละคอลัมน์ ===
                For c As Integer = 0 To .Columns.Count - 1
                    ' Resulting colours: columns 6-8 dark red, 9 red, 10-13 green, 14 blue, 15
                    ' green. Columns 0-5 and 16 keep the black set at load.
                    If c >= 6 AndAlso c <= 8 Then
                        .Rows(i).Cells(c).Style.ForeColor = Color.DarkRed ' รายจ่าย
                    End If
                    If c = 9 Then
                        .Rows(i).Cells(c).Style.ForeColor = Color.Red ' รวมยอดรายจ่าย
                    End If
                    If c >= 10 AndAlso c <= 13 Then
                        .Rows(i).Cells(c).Style.ForeColor = Color.Green ' รายรับ
                    End If

                    .Rows(i).Cells(14).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(15).Style.ForeColor = Color.Green
                Next
            Next
        End With

        '====================================================================================== Summary
        Dim sumLandCost As Double = Sum_Column_DataGridView(DataGridView1, 5)
        ' The sums are taken before the total row is appended, so they cover only the data rows.
        Dim sumConstructionCosts As Double = Sum_Column_DataGridView(DataGridView1, 6)
        Dim sumConstructionBudget As Double = Sum_Column_DataGridView(DataGridView1, 7)
        Dim sumClaimExpenses As Double = Sum_Column_DataGridView(DataGridView1, 8)
        Dim sumNetExpenses As Double = Sum_Column_DataGridView(DataGridView1, 9)
        Dim sumBookings As Double = Sum_Column_DataGridView(DataGridView1, 10)
        Dim sumContract As Double = Sum_Column_DataGridView(DataGridView1, 11)
        Dim sumInstallment As Double = Sum_Column_DataGridView(DataGridView1, 12)
        Dim sumSalesClosing As Double = Sum_Column_DataGridView(DataGridView1, 13)
        Dim sumNetIncome As Double = Sum_Column_DataGridView(DataGridView1, 14)
        Dim sumProfit As Double = Sum_Column_DataGridView(DataGridView1, 15)

        ' This is recomputed from the totals because row percentages cannot be added. Example:
        ' profit 150,000 on net income 1,000,000 gives 15.00 %. Zero net income shows 0.00 %.
        Dim sumProfitPercent As Double = If(sumNetIncome <> 0, (sumProfit * 100) / sumNetIncome, 0)

        ' Example: 1234567.5 formats as 1,234,567.50, and zero formats as 0.00 because of the
        ' trailing 0.00 placeholders.
        Dim Fm As String = "###,###,##0.00"

        With DataGridView1
            ' The row count before Add is the index the new total row will get.
            Dim GetRow As Integer = .Rows.Count
            .Rows.Add()
            .Rows(GetRow).Height = 25
            .Rows(GetRow).Cells(4).Value = "ยอดรวม"
            .Rows(GetRow).Cells(5).Value = Format(sumLandCost, Fm)
            .Rows(GetRow).Cells(6).Value = Format(sumConstructionCosts, Fm)
            .Rows(GetRow).Cells(7).Value = Format(sumConstructionBudget, Fm)
            .Rows(GetRow).Cells(8).Value = Format(sumClaimExpenses, Fm)
            .Rows(GetRow).Cells(9).Value = Format(sumNetExpenses, Fm)
            .Rows(GetRow).Cells(10).Value = Format(sumBookings, Fm)
            .Rows(GetRow).Cells(11).Value = Format(sumContract, Fm)
            .Rows(GetRow).Cells(12).Value = Format(sumInstallment, Fm)
            .Rows(GetRow).Cells(13).Value = Format(sumSalesClosing, Fm)
            .Rows(GetRow).Cells(14).Value = Format(sumNetIncome, Fm)
            .Rows(GetRow).Cells(15).Value = Format(sumProfit, Fm)
            .Rows(GetRow).Cells(16).Value = Format(sumProfitPercent, Fm) & " %"

            For j As Integer = 0 To .Columns.Count - 1
                .Rows(GetRow).Cells(j).Style.BackColor = Color.LightGray

                '=== กำหนดสีของตัวเลขแต่ละคอลัมน์ ===
                If j >= 6 AndAlso j <= 8 Then
                    .Rows(GetRow).Cells(j).Style.ForeColor = Color.DarkRed ' รายจ่าย
                End If
                If j = 9 Then
                    .Rows(GetRow).Cells(j).Style.ForeColor = Color.Red ' รวมยอดรายจ่าย
                End If
                If j >= 10 AndAlso j <= 13 Then
                    .Rows(GetRow).Cells(j).Style.ForeColor = Color.Green ' รายรับ
                End If
                .Rows(GetRow).Cells(14).Style.ForeColor = Color.Blue
                .Rows(GetRow).Cells(15).Style.ForeColor = Color.Green

            Next
        End With
        ' Clearing the flag only after a full run lets the next activation refresh again.
        LoadErrorShown = False
    End Sub

    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            ' ข้ามหัวคอลัมน์และหัวแถว
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            ' Only column 6, construction spending, is custom painted. Setting e.Handled to True
            ' then suppresses the default text drawing, so the bar replaces the number, including
            ' in the total row.
            If e.ColumnIndex <> 6 Then Exit Sub

            e.Handled = True

            ' คำนวณเปอร์เซ็นต์รายจ่ายก่อสร้างเทียบกับงบประมาณก่อสร้าง
            Dim Percent As Double = ((CDbl(DataGridView1.Rows(e.RowIndex).Cells(6).Value) * 100) / CDbl(DataGridView1.Rows(e.RowIndex).Cells(7).Value))
            ' Percent is spending as a share of the column 7 budget: 800,000 of 1,000,000 gives
            ' 80. Percent2 divides column 7 by itself, so it is 100 whenever the budget is
            ' non-zero.
            Dim Percent2 As Double = (CDbl(DataGridView1.Rows(e.RowIndex).Cells(7).Value) * 100) / CDbl(DataGridView1.Rows(e.RowIndex).Cells(7).Value)

            Dim A As Color = Color.OrangeRed
            ' The colour test uses the unrounded Percent, while the bar receives CInt(Percent),
            ' which rounds half to even. So 79.6 is drawn as 80 but stays OrangeRed.
            If Percent >= 80 Then
                A = Color.Red
            End If

            Bar.PintaDegradado(A, e, CInt(Percent), CInt(Percent2), Color.Orange)
        Catch ex As Exception
            ' Any conversion or division failure lands here. For example, a zero budget yields a
            ' non-finite Percent that CInt rejects, and a non-numeric cell fails CDbl. The
            ' fallback draws an OrangeRed bar with 0 and 100.
            Dim A As Color = Color.OrangeRed
            Bar.PintaDegradado(A, e, 0, 100, Color.Orange)
        End Try

    End Sub


        ''' <summary>
        ''' The only member equals 6, the same column index that CellPainting tests; the handler
        ''' compares against the literal 6 rather than this member.
        ''' </summary>
        Private Enum Columns
        _Columns = 6
    End Enum

        
End Class
