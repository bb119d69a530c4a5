' Shows survey results per question, filtered by a date range, a project, a house and a customer
' search text, with each question's average rating sorted into one of five bands. Load styles the
' grid, sets both pickers and fills the two combo boxes, each ending with the catch-all entry
' "ทั้งหมด". Activation, a pick made in a focused combo box and the search button all rerun
' Get_Data_To_GridView1. That method picks one of four queries depending on which boxes hold
' "ทั้งหมด", rebuilds the grid and appends a bold totals row. CellPainting then colours the band
' column by reading back the labels the loader wrote.
Imports Newtonsoft.Json
Imports System.IO.Ports
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports DevExpress.XtraPrinting.Export
Imports System.Drawing.Drawing2D

Public Class frm_rate_score

#Region "อัพเดตของฟอร์ม เวลากดเปิดฟอร์มนี้จะรันโค้ดนี้ทันที"
    ''' <summary>
    ''' _Columns is the index of the band column: the painter uses it to choose and read cells,
    ''' while the loader writes the labels to Cells(10) directly, so both must change together.
    ''' </summary>
    Private Enum Columns
        _Columns = 10
    End Enum
    ''' <summary>
    ''' Runs before the first Activated, so when the first reload happens both boxes already show
    ''' "ทั้งหมด" and the loader takes its unfiltered branch.
    ''' </summary>
    Private Sub frm_rate_score_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'เคอเซอร์เม้าส์ทรงกลมๆ
        Cursor.Current = Cursors.WaitCursor
        'DataGridView1-----------------------------------------------------------------------------------------
        With DataGridView1
            'จัดฟ้อนต์
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .Font = New Font("Tahoma", 10, FontStyle.Regular)


            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'หัวข้อกริด
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'ฟิตช่องกริดให้พอดีหน้าจอ ไม่ให้มีช่องเหลื่อมออกไป
            .SelectionMode = DataGridViewSelectionMode.CellSelect 'ไฮไลท์เฉพาะเซลส์
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'ตัดคำขึ้นบรรทัดใหม่ในเซลส์เดียว
            ' Only the first two columns get fixed widths; with Fill mode set just above, the
            ' remaining columns share the rest of the width.
            .Columns(0).Width = 50
            .Columns(1).Width = 100
        End With
        '---------------------------------------------------------------------------------------------------------------'
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        'Project_Name
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' The helper runs whatever is in the shared M_cd.Sql, so Sql must be set just before each
        ' execute call. The catch-all entry is added afterwards and then selected.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        Combo_Project_Name.Items.Add("ทั้งหมด") 'เพิ่มส่วน รวม
        Combo_Project_Name.Text = "ทั้งหมด"

        'H_Name
        M_cd.Sql = "select Distinct H_Name from TB_Home Order by H_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_H_Name)
        Combo_H_Name.Items.Add("ทั้งหมด") 'เพิ่มส่วน รวม
        Combo_H_Name.Text = "ทั้งหมด"

    End Sub
#End Region

    ''' <summary>
    ''' Activated fires on first display and each time the form regains activation, so the grid is
    ''' rebuilt from the current filters every time.
    ''' </summary>
    Private Sub frm_Bil_Claim_List_CheckPay_Load_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Get_Data_To_GridView1() 'โหลดข้อมูล

    End Sub

#Region "ComboBox selct search"
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        ' Only a pick made in the box itself, which then holds focus, reloads the grid. The list
        ' changes made in Load and here for the house box do not.
        If Combo_Project_Name.ContainsFocus = True Then

            ' Picking "ทั้งหมด" restores the full house list. Any other project narrows the house
            ' list to houses joined to that project.
            If Combo_Project_Name.Text = "ทั้งหมด" Then
                M_cd.Sql = "select Distinct H_Name from TB_Home Order by H_Name ASC"
                M_cd.cmd_excuteComboBoxAndListBox(Combo_H_Name)
                Combo_H_Name.Items.Add("ทั้งหมด")
                Combo_H_Name.Text = "ทั้งหมด"

            Else

                'H_Name
                M_cd.Sql = "select Distinct T2.H_Name from TB_Project T1 inner join TB_Home T2 ON T1.PJ_ID=T2.PJ_ID Where T1.PJ_Name='" & Combo_Project_Name.Text.Replace("'", "''") & "' Order by T2.H_Name ASC"
                ' Doubling single quotes keeps a quote in a project name from ending the SQL
                ' string literal. Both branches reset the house box to "ทั้งหมด", so the reload
                ' below filters by project only.
                M_cd.cmd_excuteComboBoxAndListBox(Combo_H_Name)
                Combo_H_Name.Items.Add("ทั้งหมด")
                Combo_H_Name.Text = "ทั้งหมด"

            End If

            ' One reload runs after the house list is rebuilt. The house box does not hold focus,
            ' so its own handler does not reload as well.
            Get_Data_To_GridView1() 'โหลดข้อมูล
        End If
    End Sub
    ''' <summary>
    ''' The focus guard keeps list rebuilds made by code from triggering an extra reload.
    ''' </summary>
    Private Sub Combo_H_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_H_Name.SelectedIndexChanged
        If Combo_H_Name.ContainsFocus = True Then
            Get_Data_To_GridView1() 'โหลดข้อมูล
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1() 'โหลดข้อมูล
    End Sub

#End Region

#Region "Function table grid"
    ''' <summary>
    ''' Each query groups survey rows by SF_Detail and sums how many answers gave each score from 1
    ''' to 5. Total_AVG is the weighted mean; for counts 0,0,2,3,5 over a total of 10 it is
    ''' (6+12+25)/10 = 4.3. Total_SQRT is the square root of the mean of the squared scores:
    ''' (18+48+125)/10 = 19.1, root ≈ 4.37. Total_SQRT is not shown in the grid.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1

            ' The four branches differ only in the added H_Name and PJ_Name filters. Because the
            ' Where clause tests T2 and T6 columns, rows with no matching survey or customer drop
            ' out despite the left joins. The Like pattern with an empty search text matches every
            ' non-null CS_Search.
            If Combo_Project_Name.Text = "ทั้งหมด" And Combo_H_Name.Text = "ทั้งหมด" Then
                M_cd.Sql = String.Format("with cte as (" &
                                         " select SUM(SF_score1)as Score1, SUM(SF_score2)as Score2, SUM(SF_score3)as Score3, SUM(SF_score4)as Score4, SUM(SF_score5)as Score5, SUM(SF_Total_score)as Total_score," &
                                         " ((SUM(SF_score1)*1)+(SUM(SF_score2)*2)+(SUM(SF_score3)*3)+(SUM(SF_score4)*4)+(SUM(SF_score5)*5))/SUM(SF_Total_score)as Total_AVG," &
                                         " SQRT(((SUM(SF_score1)*1)+(SUM(SF_score2)*4)+(SUM(SF_score3)*9)+(SUM(SF_score4)*16)+(SUM(SF_score5)*25))/SUM(SF_Total_score))as Total_SQRT, T1.SF_Detail from TB_Satisfaction_Query T1" &
                                         " Left join TB_Satisfaction T2 ON T1.QR_ID=T2.QR_ID Left join TB_Claim T3 ON T2.CL_ID=T3.CL_ID Left join TB_Project T4 ON T3.PJ_ID=T4.PJ_ID Left join TB_Home T5 ON T3.Home_ID=T5.H_ID Left join TB_Customer T6 ON T3.Cus_ID=T6.CS_ID " &
                                         " Where T2.QR_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T6.CS_Search Like '%" & Txt_Search.Text.Replace("'", "''") & "%' GROUP BY T1.SF_Detail) " &
                                         " SELECT * FROM  cte as T1 ORDER BY Total_AVG DESC")

            ElseIf Combo_Project_Name.Text = "ทั้งหมด" And Combo_H_Name.Text <> "ทั้งหมด" Then
                M_cd.Sql = String.Format("with cte as (" &
                                         " select SUM(SF_score1)as Score1, SUM(SF_score2)as Score2, SUM(SF_score3)as Score3, SUM(SF_score4)as Score4, SUM(SF_score5)as Score5, SUM(SF_Total_score)as Total_score," &
                                         " ((SUM(SF_score1)*1)+(SUM(SF_score2)*2)+(SUM(SF_score3)*3)+(SUM(SF_score4)*4)+(SUM(SF_score5)*5))/SUM(SF_Total_score)as Total_AVG," &
                                         " SQRT(((SUM(SF_score1)*1)+(SUM(SF_score2)*4)+(SUM(SF_score3)*9)+(SUM(SF_score4)*16)+(SUM(SF_score5)*25))/SUM(SF_Total_score))as Total_SQRT, T1.SF_Detail from TB_Satisfaction_Query T1" &
                                         " Left join TB_Satisfaction T2 ON T1.QR_ID=T2.QR_ID Left join TB_Claim T3 ON T2.CL_ID=T3.CL_ID Left join TB_Project T4 ON T3.PJ_ID=T4.PJ_ID Left join TB_Home T5 ON T3.Home_ID=T5.H_ID Left join TB_Customer T6 ON T3.Cus_ID=T6.CS_ID " &
                                         " Where T2.QR_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T6.CS_Search Like '%" & Txt_Search.Text.Replace("'", "''") & "%' AND T5.H_Name='" & Combo_H_Name.Text.Replace("'", "''") & "' GROUP BY T1.SF_Detail) " &
                                         " SELECT * FROM  cte as T1 ORDER BY Total_AVG DESC")

            ElseIf Combo_Project_Name.Text <> "ทั้งหมด" And Combo_H_Name.Text <> "ทั้งหมด" Then
                M_cd.Sql = String.Format("with cte as (" &
                                         " select SUM(SF_score1)as Score1, SUM(SF_score2)as Score2, SUM(SF_score3)as Score3, SUM(SF_score4)as Score4, SUM(SF_score5)as Score5, SUM(SF_Total_score)as Total_score," &
                                         " ((SUM(SF_score1)*1)+(SUM(SF_score2)*2)+(SUM(SF_score3)*3)+(SUM(SF_score4)*4)+(SUM(SF_score5)*5))/SUM(SF_Total_score)as Total_AVG," &
                                         " SQRT(((SUM(SF_score1)*1)+(SUM(SF_score2)*4)+(SUM(SF_score3)*9)+(SUM(SF_score4)*16)+(SUM(SF_score5)*25))/SUM(SF_Total_score))as Total_SQRT, T1.SF_Detail from TB_Satisfaction_Query T1" &
                                         " Left join TB_Satisfaction T2 ON T1.QR_ID=T2.QR_ID Left join TB_Claim T3 ON T2.CL_ID=T3.CL_ID Left join TB_Project T4 ON T3.PJ_ID=T4.PJ_ID Left join TB_Home T5 ON T3.Home_ID=T5.H_ID Left join TB_Customer T6 ON T3.Cus_ID=T6.CS_ID " &
                                         " Where T2.QR_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T6.CS_Search Like '%" & Txt_Search.Text.Replace("'", "''") & "%' AND T5.H_Name='" & Combo_H_Name.Text.Replace("'", "''") & "' AND T4.PJ_Name='" & Combo_Project_Name.Text.Replace("'", "''") & "' GROUP BY T1.SF_Detail) " &
                                         " SELECT * FROM  cte as T1 ORDER BY Total_AVG DESC")

            ElseIf Combo_Project_Name.Text <> "ทั้งหมด" And Combo_H_Name.Text = "ทั้งหมด" Then
                M_cd.Sql = String.Format("with cte as (" &
                                         " select SUM(SF_score1)as Score1, SUM(SF_score2)as Score2, SUM(SF_score3)as Score3, SUM(SF_score4)as Score4, SUM(SF_score5)as Score5, SUM(SF_Total_score)as Total_score," &
                                         " ((SUM(SF_score1)*1)+(SUM(SF_score2)*2)+(SUM(SF_score3)*3)+(SUM(SF_score4)*4)+(SUM(SF_score5)*5))/SUM(SF_Total_score)as Total_AVG," &
                                         " SQRT(((SUM(SF_score1)*1)+(SUM(SF_score2)*4)+(SUM(SF_score3)*9)+(SUM(SF_score4)*16)+(SUM(SF_score5)*25))/SUM(SF_Total_score))as Total_SQRT, T1.SF_Detail from TB_Satisfaction_Query T1" &
                                         " Left join TB_Satisfaction T2 ON T1.QR_ID=T2.QR_ID Left join TB_Claim T3 ON T2.CL_ID=T3.CL_ID Left join TB_Project T4 ON T3.PJ_ID=T4.PJ_ID Left join TB_Home T5 ON T3.Home_ID=T5.H_ID Left join TB_Customer T6 ON T3.Cus_ID=T6.CS_ID " &
                                         " Where T2.QR_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T6.CS_Search Like '%" & Txt_Search.Text.Replace("'", "''") & "%' AND T4.PJ_Name='" & Combo_Project_Name.Text.Replace("'", "''") & "' GROUP BY T1.SF_Detail) " &
                                         " SELECT * FROM  cte as T1 ORDER BY Total_AVG DESC")
            End If

            ' Rows.Clear also removes the previous totals row, so each reload starts from an empty
            ' grid.
            Dim DtPj As DataTable = M_cd.cmd_excuteTeDataTable()
            .Rows.Clear()
            For c = 0 To DtPj.Rows.Count - 1
                .Rows.Add()
                .Rows(c).Height = 30
                ' The query orders rows by Total_AVG descending, so row number 1 holds the highest
                ' average.
                .Rows(c).Cells(0).Value = c + 1
                .Rows(c).Cells(2).Value = DtPj.Rows(c)("SF_Detail").ToString
                .Rows(c).Cells(3).Value = CDbl(DtPj.Rows(c)("Score1")).ToString("#,##0")
                .Rows(c).Cells(4).Value = CDbl(DtPj.Rows(c)("Score2")).ToString("#,##0")
                .Rows(c).Cells(5).Value = CDbl(DtPj.Rows(c)("Score3")).ToString("#,##0")
                .Rows(c).Cells(6).Value = CDbl(DtPj.Rows(c)("Score4")).ToString("#,##0")
                .Rows(c).Cells(7).Value = CDbl(DtPj.Rows(c)("Score5")).ToString("#,##0")
                .Rows(c).Cells(8).Value = CDbl(DtPj.Rows(c)("Total_score")).ToString("#,##0")
                ' The displayed value is rounded, but the bands below test the unrounded average.
                ' For example, 1.504 shows as "1.50" yet falls in the "น้อย" band, not
                ' "น้อยที่สุด".
                .Rows(c).Cells(9).Value = CDbl(DtPj.Rows(c)("Total_AVG")).ToString("#,##0.00")
                ' These bands match the legend labels. An average outside 1 to 5 leaves cell 10
                ' empty, and the painter then makes only the white call for it.
                If CDbl(DtPj.Rows(c)("Total_AVG")) >= 1 And CDbl(DtPj.Rows(c)("Total_AVG")) <= 1.5 Then
                    .Rows(c).Cells(10).Value = "น้อยที่สุด"
                ElseIf CDbl(DtPj.Rows(c)("Total_AVG")) > 1.5 And CDbl(DtPj.Rows(c)("Total_AVG")) <= 2.5 Then
                    .Rows(c).Cells(10).Value = "น้อย"
                ElseIf CDbl(DtPj.Rows(c)("Total_AVG")) > 2.5 And CDbl(DtPj.Rows(c)("Total_AVG")) <= 3.5 Then
                    .Rows(c).Cells(10).Value = "ปานกลาง"
                ElseIf CDbl(DtPj.Rows(c)("Total_AVG")) > 3.5 And CDbl(DtPj.Rows(c)("Total_AVG")) <= 4.5 Then
                    .Rows(c).Cells(10).Value = "มาก"
                ElseIf CDbl(DtPj.Rows(c)("Total_AVG")) > 4.5 And CDbl(DtPj.Rows(c)("Total_AVG")) <= 5 Then
                    .Rows(c).Cells(10).Value = "มากที่สุด"
                End If
            Next
            '--------------------------------------------------------------------------------------------------------------------------------------------------
            Dim sumClaim1 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 3))
            ' These totals are read back from the grid cells just written, not from DtPj. They are
            ' taken before the totals row is added, so they cover only the data rows.
            Dim sumClaim2 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 4))
            Dim sumClaim3 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 5))
            Dim sumClaim4 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 6))
            Dim sumClaim5 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 7))
            Dim sumClaim6 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 8))
            ' This is the plain mean of the per-question averages, not weighted by answer counts:
            ' rows averaging 4.30 and 3.00 give 3.65, which is "มาก". With no rows it is 0.0,
            ' which matches no band and leaves the band cell empty.
            Dim sumClaim7 As Double = If(DataGridView1.Rows.Count = 0, 0.0, CDbl(Sum_Column_DataGridView(DataGridView1, 9) / DataGridView1.Rows.Count))
            ' This format gives thousands separators and no decimals, matching the "#,##0" used on
            ' the data rows.
            Dim dobFmt As String = "###,###,##0"
            '--------------------------------------------------------------------------------------------------------------------------------------------------
            Dim R As Integer
            ' R is taken before the add, so it is the index of the new totals row.
            R = .Rows.Count                                            'เพิ่มแถวในการอ่านข้อมูลให้ทำงาน
            .Rows.Add(1)
            .Rows(R).Height = 25
            .Rows(R).Cells(2).Value = "ยอดรวม"
            .Rows(R).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Rows(R).Cells(3).Value = Format(sumClaim1, dobFmt)
            .Rows(R).Cells(4).Value = Format(sumClaim2, dobFmt)
            .Rows(R).Cells(5).Value = Format(sumClaim3, dobFmt)
            .Rows(R).Cells(6).Value = Format(sumClaim4, dobFmt)
            .Rows(R).Cells(7).Value = Format(sumClaim5, dobFmt)
            .Rows(R).Cells(8).Value = Format(sumClaim6, dobFmt)
            .Rows(R).Cells(9).Value = Format(sumClaim7, "###,###,##0.00")
            ' These are the same bands as the per-row labels, so the painter colours the totals
            ' row by the same rule.
            If sumClaim7 >= 1 And sumClaim7 <= 1.5 Then
                .Rows(R).Cells(10).Value = "น้อยที่สุด"
            ElseIf sumClaim7 > 1.5 And sumClaim7 <= 2.5 Then
                .Rows(R).Cells(10).Value = "น้อย"
            ElseIf sumClaim7 > 2.5 And sumClaim7 <= 3.5 Then
                .Rows(R).Cells(10).Value = "ปานกลาง"
            ElseIf sumClaim7 > 3.5 And sumClaim7 <= 4.5 Then
                .Rows(R).Cells(10).Value = "มาก"
            ElseIf sumClaim7 > 4.5 And sumClaim7 <= 5 Then
                .Rows(R).Cells(10).Value = "มากที่สุด"
            End If

            '------------------------------------------------------------------------------------------------------------------------------------------------
            For C = 0 To .Columns.Count - 1
                .Rows(R).Cells(C).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Next C
            '----------------------------------------------------------------------------------------------------------------------------------------------------------
        End With
        Cursor.Current = Cursors.Default
    End Sub
#End Region

#Region "Function painting cell color value"
    ''' <summary>
    ''' Only band-column cells are drawn here. Each one gets a white Bar.PintaDegradado2 call first,
    ''' then a second call in the band colour when its label matches one of the five bands.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting

        ' The Catch is empty, so an exception while painting one cell does not stop painting of
        ' the other cells.
        Try

            ' Negative indexes are header cells, which keep default painting.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                Return
            End If
            '-----------------------------------------------------------------------------------------------------The easiest method.
            If e.ColumnIndex <> Columns._Columns Then Exit Sub
            ' Setting Handled skips the grid's default drawing for this cell, including its text,
            ' so what shows comes only from the Bar calls below.
            e.Handled = True
            ' Both width values are fixed at 100 and passed as integers to each call.
            Dim WidthC As Double = 100
            Dim Widths As Double = 100

            ' Lcolor is set to White right after this line, so the white call below always runs
            ' first.
            Dim Lcolor As Color = Color.Orange
            Lcolor = Color.White
            Call Bar.PintaDegradado2(Lcolor, e, CInt(Widths), CInt(WidthC), Color.White)
            ' Value is an Object compared to text through late binding. An empty cell, as left
            ' when an average is outside 1 to 5, matches no branch and keeps only the white call.
            If DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "น้อยที่สุด" Then
                Lcolor = Color.Red
                Call Bar.PintaDegradado2(Lcolor, e, CInt(Widths), CInt(WidthC), Color.Red)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "น้อย" Then
                Lcolor = Color.OrangeRed
                Call Bar.PintaDegradado2(Lcolor, e, CInt(Widths), CInt(WidthC), Color.OrangeRed)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "ปานกลาง" Then
                Lcolor = Color.Yellow
                Call Bar.PintaDegradado2(Lcolor, e, CInt(Widths), CInt(WidthC), Color.Yellow)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "มาก" Then
                ' The colours run from red for the lowest band through yellow to green for the
                ' highest, in the same order as the loader's bands.
                Lcolor = Color.LightGreen
                Call Bar.PintaDegradado2(Lcolor, e, CInt(Widths), CInt(WidthC), Color.LightGreen)

            ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "มากที่สุด" Then
                Lcolor = Color.Green
                Call Bar.PintaDegradado2(Lcolor, e, CInt(Widths), CInt(WidthC), Color.Green)

            End If

        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
