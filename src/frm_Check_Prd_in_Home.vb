' Lists, for each house and material, the quantity already requested, filtered by project, house
' name and material name, with an optional comparison against the budgeted quantity. Loading the
' form fills the project list and then runs Get_Data_To_GridView1. Pressing Enter in either search
' box, clicking the button or choosing a project runs it again. Each run rebuilds the grid from
' the summary view, totals the requested column into Txt_Total_Qty and then calls Show_HS_P_Qty,
' which looks up budgets row by row when the checkbox is ticked.
Imports DevExpress.XtraEditors.TextEdit
Public Class frm_Check_Prd_in_Home
    Private Sub frm_Check_Prd_in_Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        Me.Txt_PJ_Name.Items.Clear()
        ' The helper takes no query argument, so the shared Sql has to be set on this same line
        ' just before the call.
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC" : cmd_excuteComboBoxAndListBox(Me.Txt_PJ_Name)
        ' The fixed entry is added after the project names, so it ends up last in the list. While
        ' it is selected, Get_Data_To_GridView1 leaves out the project filter.
        Me.Txt_PJ_Name.Items.Add("ทั้งหมด")
        Me.Txt_PJ_Name.Text = "ทั้งหมด"
        Get_Data_To_GridView1()

    End Sub
    Private Sub Txt_H_Home_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_H_Home.KeyPress
        ' Chr(13) is the Enter key. Marking it handled stops the text box from processing the key
        ' any further, and the search runs instead.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_P_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search_P_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Every change of project reruns the full query. Both search boxes keep their text and still
    ''' apply.
    ''' </summary>
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PJ_Name.SelectedIndexChanged
        Get_Data_To_GridView1()
    End Sub

#Region "เรียกดูข้อมูลใน ListView"
    ''' <summary>
    ''' Rebuilds the grid from nothing on each call. Column 0 holds a running row number, column 8
    ''' the budget filled in by Show_HS_P_Qty, and column 9 the requested quantity.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Dim Get_Sum_Qty As Double = Nothing

        With DataGridView1
            '---- ส่วนของ textbox ----
            .ColumnCount = 10
            .Columns(0).Name = "ลำดับ"
            .Columns(1).Name = "ชื่อโครงการ"
            .Columns(2).Name = "รหัสบ้าน"
            .Columns(3).Name = "ชื่อบ้าน"
            .Columns(4).Name = "รหัสวัสดุ"
            .Columns(5).Name = "ชื่อวัสดุ"
            .Columns(6).Name = "รายละเอียด"
            .Columns(7).Name = "หน่วยนับ"
            .Columns(8).Name = "จำนวนคงเหลือ"
            .Columns(9).Name = "จำนวนที่เบิกแล้ว"

            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = True
            .Font = New Font("Tahoma", 12, FontStyle.Regular)

            '=================================
            '   จัด text ใน Header ให้อยู่ตรงกลาง
            '=================================
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '=================================
            '   จัด text ให้อยู่ตรงกลาง
            '=================================
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '---- ส่วนของความกว้าง Column ----
            .Columns(0).Width = 50
            .Columns(1).Width = 160
            .Columns(2).Width = 160
            .Columns(3).Width = 120
            .Columns(4).Width = 120
            .Columns(5).Width = 400
            .Columns(6).Width = 150
            .Columns(7).Width = 120
            .Columns(8).Width = 140
            .Columns(9).Width = 140

            '---- ส่วนกำหนดสิทธิ์ และ มองเห็น Columns ----
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            ' The budget column is hidden again on every refresh. Only Show_HS_P_Qty makes it
            ' visible, so unticking the checkbox hides it at the next search.
            .Columns(8).Visible = False
            .Columns(9).ReadOnly = True
            ' Both queries match house and material names with LIKE '%text%', so an empty search
            ' box matches every row. Doubling each apostrophe keeps a name such as O'Neil inside
            ' its SQL literal.
            If Me.Txt_PJ_Name.Text = "ทั้งหมด" Then
                Sql = String.Format("select TPJ.PJ_ID,TPJ.PJ_Name,TH.H_ID,TH.H_Name,TP.P_ID,TP.P_Name,TP.P_Detail,TP.P_Unit, VSUM.BilS_P_Qty from View_Sum_Qty_TB_Bil_RequestSub VSUM inner join TB_Product TP ON VSUM.BilS_Prd_ID=TP.P_ID inner join TB_Home TH ON VSUM.BilS_H_ID=TH.H_ID inner join TB_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID  Where TH.H_Name Like '%" & Txt_H_Home.Text.Replace("'", "''") & "%' AND TP.P_Name Like '%" & Txt_Search_P_Name.Text.Replace("'", "''") & "%' ORDER BY TPJ.PJ_Name,TH.H_Name,TP.P_Name ASC")
            Else
                Sql = String.Format("select TPJ.PJ_ID,TPJ.PJ_Name,TH.H_ID,TH.H_Name,TP.P_ID,TP.P_Name,TP.P_Detail,TP.P_Unit, VSUM.BilS_P_Qty from View_Sum_Qty_TB_Bil_RequestSub VSUM inner join TB_Product TP ON VSUM.BilS_Prd_ID=TP.P_ID inner join TB_Home TH ON VSUM.BilS_H_ID=TH.H_ID inner join TB_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID  Where TPJ.PJ_Name='" & Txt_PJ_Name.Text.Replace("'", "''") & "' AND TH.H_Name Like '%" & Txt_H_Home.Text.Replace("'", "''") & "%' AND TP.P_Name Like '%" & Txt_Search_P_Name.Text.Replace("'", "''") & "%' ORDER BY TPJ.PJ_Name,TH.H_Name,TP.P_Name ASC")
            End If
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            ' Rows are cleared before they are re-added, so red text set on earlier rows does not
            ' carry over.
            .Rows.Clear()
            For i = 0 To Dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 30
                .Rows(i).Cells(0).Value = (i + 1)
                .Rows(i).Cells(1).Value = Dt.Rows(i).Item("PJ_Name").ToString
                .Rows(i).Cells(2).Value = Dt.Rows(i).Item("H_ID").ToString
                .Rows(i).Cells(3).Value = Dt.Rows(i).Item("H_Name").ToString
                .Rows(i).Cells(4).Value = Dt.Rows(i).Item("P_ID").ToString
                .Rows(i).Cells(5).Value = Dt.Rows(i).Item("P_Name").ToString
                .Rows(i).Cells(6).Value = Dt.Rows(i).Item("P_Detail").ToString
                .Rows(i).Cells(7).Value = Dt.Rows(i).Item("P_Unit").ToString
                ' The quantity is stored as formatted text. For example, 1234.5 becomes
                ' "1,234.50". Later code converts it back with CDbl.
                .Rows(i).Cells(9).Value = CDbl(Dt.Rows(i).Item("BilS_P_Qty")).ToString("#,##0.00")
            Next
        End With

        ' The total is taken from the grid's column 9 after filling, so it covers only the rows
        ' that passed the filters.
        Get_Sum_Qty = CDbl(Sum_Column_DataGridView(DataGridView1, 9))
        Me.Txt_Total_Qty.Text = Get_Sum_Qty.ToString("#,##0.00")
        ' The budget comparison must run after the grid is filled, because it reads the house and
        ' material IDs from cells 2 and 4.
        Call Show_HS_P_Qty()
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Sends one grouped query to tbl_home_budget for each grid row, summing HS_P_Qty for that
    ''' house and material. The time taken grows with the number of rows shown.
    ''' </summary>
    Private Sub Show_HS_P_Qty()
        Cursor.Current = Cursors.WaitCursor
        If Me.Chk_Show_HS_P_Qty.Checked = True Then
            For j = 0 To DataGridView1.Rows.Count - 1
                Me.DataGridView1.Columns(8).Visible = True
                Sql = "select H_ID , HS_P_ID , Sum(HS_P_Qty)as HS_P_Qty from tbl_home_budget Where H_ID='" & DataGridView1.Rows(j).Cells(2).Value.ToString.Replace("'", "''") & "' AND HS_P_ID='" & DataGridView1.Rows(j).Cells(4).Value.ToString.Replace("'", "''") & "' Group by H_ID , HS_P_ID"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' If no budget row matches, the budget shows 0.00. Any positive requested quantity
                ' on that row then turns red.
                DataGridView1.Rows(j).Cells(8).Value = If(dt.Rows.Count > 0, CDbl(dt.Rows(0).Item("HS_P_Qty")), 0.0).ToString("#,##0.00") '--คงเหลือ

                ' A requested amount above the budget turns red. For example, 12.00 requested
                ' against 10.00 budgeted is red, while an equal amount stays in the default color.
                If CDbl(DataGridView1.Rows(j).Cells(9).Value) > CDbl(DataGridView1.Rows(j).Cells(8).Value) Then
                    DataGridView1.Rows(j).Cells(9).Style.ForeColor = Color.Red
                End If
            Next

        End If

    End Sub
#End Region

End Class
