' Lists warranty claims for the signed-in user in a grid, filtered by date range, project, house
' and free text, and lets the user edit, delete, preview or print them. Get_Data_To_GridView1 is
' the one loader: the Activated event, the Search button, both filter combos and a successful
' delete all call it. Each loaded row carries its claim id and payment reference in its Tag. A
' cell click copies them into the CL_ID and ref_number fields, which the context menu, edit,
' delete and preview handlers then read. So those actions work on whichever row was clicked last.
' Printing builds its own query from the filters and hands it to a Telerik report.
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms.ReportViewer

Public Class frm_Bil_Claim_List
    ''' <summary>
    ''' Claim id and payment reference of the row clicked last. The cell-click handler sets both, or
    ''' clears them when the row has no Tag. Edit, delete, preview and the menu's Opening handler
    ''' read them without reloading.
    ''' </summary>
    Dim CL_ID As String
    Dim ref_number As String
    ''' <summary>
    ''' Gate for the Activated handler. It is set True before a load and set back to False only when
    ''' that load succeeds. After a failed load, later activations do not reload, so the error
    ''' message is not raised again each time the form gets focus.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Sets up the grid and fills the filters. The grid itself is loaded later by the first
    ''' Activated event, not here.
    ''' </summary>
    Private Sub frm_Bil_Claim_List_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Resources.Home_icon

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 1 holds the running row number. Column 0 is kept narrow and is skipped by the
            ' totals-row styling.
            .Columns(0).Width = 40
            .Columns(1).Width = 50
        End With

        ' Defaults the range to the current month, for example 1 to 30 when today is the 15th of a
        ' 30-day month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        ' Only projects linked to the signed-in username in tb_User_Project are offered. "ทั้งหมด"
        ' is appended after the fill and acts as the no-filter value that every filter check
        ' compares against.
        M_cd.Sql = "select Distinct PJ_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        ' Houses come from every project the user is linked to, until a project is picked.
        M_cd.Sql = "select Distinct T3.H_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID inner join TB_Home T3 ON T2.PJ_ID=T3.PJ_ID Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' Order by T3.H_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
        combo_H_Home.Items.Add("ทั้งหมด")
        combo_H_Home.Text = "ทั้งหมด"

    End Sub

    ''' <summary>
    ''' Activated fires each time the form gains focus, so after a successful load every return to
    ''' this form reloads the grid.
    ''' </summary>
    Private Sub frm_Bil_Claim_List_Load_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' Only a pick made in the combo itself, which then holds focus, rebuilds the house list
        ' and reloads the grid. Setting the combo text during Load does not.
        If combo_PJ_Name.ContainsFocus = True Then
            ' Picking "ทั้งหมด" restores the full house list. Any other project narrows the houses
            ' to that project. In both cases the house filter resets to "ทั้งหมด", so a house from
            ' the previous project cannot stay selected.
            If combo_PJ_Name.Text = "ทั้งหมด" Then
                M_cd.Sql = "select Distinct T3.H_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID inner join TB_Home T3 ON T2.PJ_ID=T3.PJ_ID Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' Order by T3.H_Name ASC"
                M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
                combo_H_Home.Items.Add("ทั้งหมด")
                combo_H_Home.Text = "ทั้งหมด"
            Else
                M_cd.Sql = "select Distinct T3.H_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID inner join TB_Home T3 ON T2.PJ_ID=T3.PJ_ID Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND T1.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "' Order by T3.H_Name ASC"
                M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
                combo_H_Home.Items.Add("ทั้งหมด")
                combo_H_Home.Text = "ทั้งหมด"
            End If
            ' Reloads only after the house list is rebuilt, so the query already sees the reset
            ' house filter.
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_H_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the claim query, then appends one totals row. Data rows fill columns
    ''' 1 to 17 in a fixed order that the sums, menus and Tag reads depend on.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()

        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            With DataGridView1
                ' Quotes are doubled after CleanTextinput, so a name such as O'Neil becomes
                ' O''Neil inside the LIKE patterns.
                Dim Txt_Search As String = M_gn.CleanTextinput(Me.Txt_Search.Text).Replace("'", "''")
                ' The text matches as a substring of customer name, phone, email or claim id. With
                ' an empty box, each pattern becomes '%%' and matches every non-null value.
                Dim Search As String = "CL_Date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND 
                (CS_Name Like '%" & Txt_Search & "%' OR 
                CS_Phone Like '%" & Txt_Search & "%' OR 
                CS_Email Like '%" & Txt_Search & "%'  OR 
                cl.CL_ID Like '%" & Txt_Search & "%')"

                ' Project and house filters are added only when the combo holds something other
                ' than "ทั้งหมด".
                If combo_PJ_Name.Text <> "ทั้งหมด" Then Search += " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"

                If combo_H_Home.Text <> "ทั้งหมด" Then Search += " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"

                ' Rows are always restricted to the current shop and to projects linked to the
                ' signed-in user, whatever the other filters are.
                Search += " AND cl.Shop_ID = '" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND cl.PJ_ID IN (SELECT PJ_ID FROM tb_User_Project WHERE Username = '" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "')"

                ' product_names folds each claim's product lines into one string joined by
                ' CHAR(13), sorted by name, so a wrapped cell shows one product per line.
                ' Referense_number keeps each ref_number once, so the left join adds at most one
                ' row per claim. A claim gets a non-null ref_number only when its CL_ID appears as
                ' a ref_number in tbl_cash_expense_header.
                M_cd.Sql = $"
                    WITH product_names AS (
                    SELECT 
	                    CL_ID,
	                    STRING_AGG(Prd_Name, CHAR(13)) WITHIN GROUP (ORDER BY Prd_Name ASC) AS Prd_Names
                    FROM TB_Claim_Sub
                    GROUP BY CL_ID
                    ),
					Referense_number AS (
					SELECT DISTINCT ref_number FROM tbl_cash_expense_header
					)
                    SELECT 
	                    Format(cl.CL_Date,'dd MMM yy','TH')as CL_DateTH, 
	                    cl.* ,
						(cl.User_EM)AS EM_FullName,
						(cl.User_SV) AS EM_FullName_service,
						cus.CS_Name, cus.CS_Phone, cus.CS_Email , 
	                    pj.PJ_Name, h.H_Name, dl.DL_Name,
	                    Prd_Names,rf.ref_number
                    FROM TB_Claim cl 
                    Left join TB_Customer cus ON cl.Cus_ID=cus.CS_ID  
                    Left join TB_Project pj ON cl.PJ_ID=pj.PJ_ID 
                    Left join TB_Home h ON cl.Home_ID=h.H_ID 
                    Left join TB_Dealer dl ON cl.DL_ID=dl.DL_ID
                    Left join product_names p ON cl.CL_ID=p.CL_ID
					Left join Referense_number rf ON cl.CL_ID=rf.ref_number
                    WHERE {Search}
                    "

                Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Clearing first keeps data row indexes equal to DataTable indexes, which the loop
                ' relies on when it writes Rows(i).
                .Rows.Clear()
                For i = 0 To DT.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28

                    ' The Tag holds (claim id, ref_number). The totals row gets no Tag, which is
                    ' how the click handler tells it apart.
                    .Rows(i).Tag = Tuple.Create(
                    DT.Rows(i)("CL_ID").ToString(),
                    DT.Rows(i)("ref_number").ToString()
                )
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = DT.Rows(i)("CL_DateTH").ToString
                    .Rows(i).Cells(3).Value = DT.Rows(i)("CL_ID").ToString
                    .Rows(i).Cells(4).Value = DT.Rows(i)("PJ_Name").ToString
                    .Rows(i).Cells(5).Value = DT.Rows(i)("H_Name").ToString
                    .Rows(i).Cells(6).Value = DT.Rows(i)("CS_Name").ToString
                    .Rows(i).Cells(7).Value = DT.Rows(i)("CS_Phone").ToString & DT.Rows(i)("CS_Email").ToString
                    .Rows(i).Cells(8).Value = DT.Rows(i)("Prd_Names").ToString
                    .Rows(i).Cells(9).Value = DT.Rows(i)("CL_Remark").ToString
                    ' CDbl throws on a null total. The Catch below then reports it, and the rows
                    ' added so far stay without a totals row.
                    .Rows(i).Cells(10).Value = CDbl(DT.Rows(i)("Total_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(11).Value = CDbl(DT.Rows(i)("Total_PriceSV")).ToString("#,##0.00")
                    .Rows(i).Cells(12).Value = CDbl(DT.Rows(i)("Total_PriceNet")).ToString("#,##0.00")
                    .Rows(i).Cells(13).Value = DT.Rows(i)("ref_number").ToString
                    .Rows(i).Cells(14).Value = DT.Rows(i)("EM_FullName").ToString
                    .Rows(i).Cells(15).Value = DT.Rows(i)("EM_FullName_service").ToString
                    .Rows(i).Cells(16).Value = DT.Rows(i)("DL_ID").ToString
                    .Rows(i).Cells(17).Value = DT.Rows(i)("DL_Name").ToString

                    ' Every cell starts gray. Rows without a payment reference are then repainted
                    ' red below.
                    For j = 0 To .Columns.Count - 1
                        .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                    Next
                    If String.IsNullOrEmpty(DT.Rows(i)("ref_number").ToString) Then
                        For j = 0 To .Columns.Count - 1
                            .Rows(i).Cells(j).Style.ForeColor = Color.Red
                        Next
                    End If

                Next

                ' Sums are taken before the totals row is added, so they cover only the data rows
                ' of columns 10 to 12.
                Dim totalprice As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 10)
                Dim totalpriceSV As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 11)
                Dim totalpriceNet As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 12)
                Dim styleFormatCDbl As String = "###,###,##0.00"
                ' Rows.Count before the Add is the index the new totals row gets. With 3 data rows
                ' it lands at index 3.
                Dim RowsToAdd As Integer = .Rows.Count
                .Rows.Add()
                .Rows(RowsToAdd).Height = 25

                .Rows(RowsToAdd).Cells(9).Value = "ยอดรวม"
                .Rows(RowsToAdd).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Rows(RowsToAdd).Cells(10).Value = Format(totalprice, styleFormatCDbl)
                .Rows(RowsToAdd).Cells(11).Value = Format(totalpriceSV, styleFormatCDbl)
                .Rows(RowsToAdd).Cells(12).Value = Format(totalpriceNet, styleFormatCDbl)

                ' Styling starts at column 1, so column 0 of the totals row keeps its default
                ' look.
                For i = 1 To .Columns.Count - 1
                    .Rows(RowsToAdd).Cells(i).Style.BackColor = Color.LightGray
                    .Rows(RowsToAdd).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next

            End With
            ' Reached only when the whole load succeeds, which re-arms reloading on the next
            ' activation.
            LoadErrorShown = False

        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' The totals row is added even when the query returns nothing, so any successful load
        ' leaves at least one row and enables Print.
        If DataGridView1.Rows.Count > 0 Then
            Btn_Print.Enabled = True
        Else
            Btn_Print.Enabled = False
        End If

        Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub


    ''' <summary>
    ''' Records the clicked row's ids for the menu actions. Header clicks (row -1) change nothing.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)

                If row.Tag IsNot Nothing Then
                    Dim rowData = CType(row.Tag, Tuple(Of String, String))
                    CL_ID = rowData.Item1
                    ref_number = rowData.Item2

                    ' Only the column headed "..." opens the menu, shown at the mouse position. A
                    ' click elsewhere still updates CL_ID and ref_number.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim Fillter As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(Fillter)
                    End If
                Else
                    ' Only the totals row has no Tag, so clicking it clears the selection.
                    CL_ID = Nothing
                    ref_number = Nothing
                End If
            End If
        End With
    End Sub


    ''' <summary>
    ''' Both items start disabled with the restricted label. Each permission then enables its item
    ''' only for claims that have no payment reference.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Open_Edit.Text = "2. แก้ไขใบเคลม(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบใบเคลม(จำกัดสิทธิ์)"

        ' With chk_64 and ref_number "PV001", Edit stays disabled with the paid label. With an
        ' empty ref_number, it is enabled.
        If M_permiss.HasPermission("chk_64") Then
            If String.IsNullOrEmpty(ref_number) = False Then
                Btn_Open_Edit.Enabled = False
                Btn_Open_Edit.Text = "2. แก้ไขใบเคลม(ออกใบจ่ายแล้ว)"
            Else
                Btn_Open_Edit.Enabled = True
                Btn_Open_Edit.Text = "2. แก้ไขใบเคลม"
            End If
        End If

        ' Delete follows the same rule under chk_65. It is enabled first, then disabled again when
        ' a payment reference exists.
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบใบเคลม"
            If String.IsNullOrEmpty(ref_number) = False Then
                Btn_Delete.Enabled = False
                Btn_Delete.Text = "3. ลบใบเคลม(ออกใบจ่ายแล้ว)"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads the selected claim into frm_Bil_Claim_ad in edit mode and opens it modally.
    ''' </summary>
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        With frm_Bil_Claim_ad

            ' The join to TB_Claim_Sub returns one row per product line. Header fields are
            ' therefore read from row 0, and the product grid walks all rows.
            M_cd.Sql = $"
            SELECT 
	            cl.* ,
	            cls.*,
	            cus.* ,  
	            pj.PJ_Name,h.H_Name, 
	            h.H_ad1, h.H_ad2, h.H_ad3, h.H_ad4, h.H_ad5, h.H_ad6, h.H_ad7,h.H_Post_ID, 
	            dl.* 
            FROM TB_Claim cl 
            Left join TB_Claim_Sub cls ON cl.CL_ID=cls.CL_ID 
            Left join TB_Customer cus ON cl.Cus_ID=cus.CS_ID  
            Left join TB_Project pj ON cl.PJ_ID=pj.PJ_ID 
            Left join TB_Home h ON cl.Home_ID=h.H_ID 
            Left join TB_Dealer dl ON cl.DL_ID=dl.DL_ID
            Where cl.CL_ID='" & CL_ID.Replace("'", "''") & "'"

            Dim Dt_main As DataTable = M_cd.cmd_excuteTeDataTable()

            ' The date string from the row is converted implicitly when it is assigned to the
            ' picker's Date value.
            .DateTimePicker1.Value = Dt_main.Rows(0)("CL_Date").ToString
            .Txt_Bil_IF_ID.Text = Dt_main.Rows(0)("IF_ID").ToString
            .Txt_Bil_CL_ID.Text = Dt_main.Rows(0)("CL_ID").ToString
            .Txt_Bil_CL_ID.Enabled = False
            .Txt_PJ_ID.Text = Dt_main.Rows(0)("PJ_ID").ToString
            .Txt_Project_Name.Text = Dt_main.Rows(0)("PJ_Name").ToString
            .Txt_Home_ID.Text = Dt_main.Rows(0)("Home_ID").ToString
            .Txt_Home_Name.Text = Dt_main.Rows(0)("H_Name").ToString
            .Txt_Home_add.Text = Dt_main.Rows(0)("H_ad1").ToString & " " & Dt_main.Rows(0)("H_ad2").ToString & " " & Dt_main.Rows(0)("H_ad3").ToString & " " & Dt_main.Rows(0)("H_ad4").ToString & " " & Dt_main.Rows(0)("H_ad5").ToString & " " & Dt_main.Rows(0)("H_ad6").ToString & " " & Dt_main.Rows(0)("H_ad7").ToString & " " & Dt_main.Rows(0)("H_Post_ID").ToString
            .Txt_Cus_ID.Text = Dt_main.Rows(0)("Cus_ID").ToString
            .Txt_Cus_Name.Text = Dt_main.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = Dt_main.Rows(0)("CS_ad1").ToString & " " & Dt_main.Rows(0)("CS_ad2").ToString & " " & Dt_main.Rows(0)("CS_ad3").ToString & " " & Dt_main.Rows(0)("CS_ad4").ToString & " " & Dt_main.Rows(0)("CS_ad5").ToString & " " & Dt_main.Rows(0)("CS_ad6").ToString & " " & Dt_main.Rows(0)("CS_ad7").ToString & " " & Dt_main.Rows(0)("CS_Post_ID").ToString
            .Txt_DL_ID.Text = Dt_main.Rows(0)("DL_ID").ToString
            .Txt_DL_Name.Text = Dt_main.Rows(0)("DL_Name").ToString
            .Txt_DL_Add.Text = Dt_main.Rows(0)("DL_ad1").ToString & " " & Dt_main.Rows(0)("DL_ad2").ToString & " " & Dt_main.Rows(0)("DL_ad3").ToString & " " & Dt_main.Rows(0)("DL_ad4").ToString & " " & Dt_main.Rows(0)("DL_ad5").ToString & " " & Dt_main.Rows(0)("DL_ad6").ToString & " " & Dt_main.Rows(0)("DL_ad7").ToString

            ' The list is filled first, then the stored User_EM text is set, so the saved name
            ' shows even if it is not in the list.
            M_cd.Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Order by FullName ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
            .Combo_EM_Name.Text = Dt_main.Rows(0)("User_EM").ToString

            .txt_User_SV_Name.Text = Dt_main.Rows(0)("User_SV").ToString
            ' Only the two named divisions may change the assigned employee.
            If M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
                .Combo_EM_Name.Enabled = True
            Else
                .Combo_EM_Name.Enabled = False
            End If

            'สำหรับรายการสินค้า เเก้ไข
            With .DataGridView1
                ' Product columns start at index 2 in the edit form's grid, with column 2 as the
                ' line number.
                .Rows.Clear()
                For i = 0 To Dt_main.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(2).Value = i + 1
                    .Rows(i).Cells(3).Value = Dt_main.Rows(i)("Prd_Group").ToString
                    .Rows(i).Cells(4).Value = Dt_main.Rows(i)("Prd_Name").ToString
                    .Rows(i).Cells(5).Value = CDbl(Dt_main.Rows(i)("Prd_Qty")).ToString("#,##0.00")
                    .Rows(i).Cells(6).Value = Dt_main.Rows(i)("Prd_Unit").ToString
                    .Rows(i).Cells(7).Value = CDbl(Dt_main.Rows(i)("Prd_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(8).Value = CDbl(Dt_main.Rows(i)("Prd_PriceSV")).ToString("#,##0.00")
                    .Rows(i).Cells(9).Value = CDbl(Dt_main.Rows(i)("Prd_Total_price")).ToString("#,##0.00")
                    .Rows(i).Cells(10).Value = CDbl(Dt_main.Rows(i)("Prd_Total_priceSV")).ToString("#,##0.00")
                    .Rows(i).Cells(11).Value = CDbl(Dt_main.Rows(i)("Prd_Total_priceNext")).ToString("#,##0.00")
                Next
            End With

            'สำหรับรายละเอียดการเคลม เเก้ไข
            M_cd.Sql = $"SELECT * FROM TB_infrom_detail Where IF_ID='" & Dt_main.Rows(0)("IF_ID").ToString.Replace("'", "''") & "' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY IF_Detail ASC"
            ' Detail lines come from the claim's IF_ID, limited to the current shop and sorted by
            ' detail text.
            Dim Dt_Detail As DataTable = M_cd.cmd_excuteTeDataTable()
            ' With no detail rows, DataGridView2 is left empty.
            .DataGridView2.Rows.Clear()
            If Dt_Detail.Rows.Count > 0 Then
                With .DataGridView2
                    .Rows.Clear()
                    For i = 0 To Dt_Detail.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = Dt_Detail.Rows(i)("IF_Detail").ToString
                    Next
                End With
            End If

            ' Called after both grids are filled, so the edit form's totals reflect the loaded
            ' lines.
            .Datagridview_Sum_Price()

            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            ' ShowDialog blocks until the edit form closes. This list is not reloaded here, but
            ' the next Activated event reloads it after a successful load.
            .ShowDialog()

        End With

    End Sub

    ''' <summary>
    ''' Deletes the selected claim after confirmation. Its product lines are removed first, then the
    ''' header row.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        If M_cd.confirm("คุณต้องการลบใบเคลม ( " & CL_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Checks that the claim exists in the current shop before deleting anything.
        M_cd.Sql = "select count (*) from TB_Claim Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND CL_ID='" & CL_ID.Replace("'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then

            Try

                M_cd.Sql = "delete from TB_Claim_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND CL_ID='" & CL_ID.Replace("'", "''") & "'"
                Dim countRow As Integer = M_cd.cmd_excuteNonquery()

                ' If no product line is deleted, the method stops and the TB_Claim row stays in
                ' place.
                If countRow <= 0 Then
                    M_cd.msg_confirm("ดำเนินการลบ TB_Claim_Sub ไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                Else

                    M_cd.Sql = "delete from TB_Claim Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND CL_ID='" & CL_ID.Replace("'", "''") & "'"
                    Dim countRow_Claim As Integer = M_cd.cmd_excuteNonquery()

                    If countRow_Claim <= 0 Then
                        M_cd.msg_confirm("ดำเนินการไม่สำเร็จ", "แจ้งเตือน")
                        Exit Sub
                    Else
                        ' The grid is reloaded before the success message, so the deleted claim is
                        ' already gone when the message shows.
                        Get_Data_To_GridView1()
                        M_cd.msg_ok("ดำเนินการลบ สำเร็จ", "สำเร็จ")
                    End If

                End If

            Catch ex As Exception
                M_cd.msg_confirm("ดำเนินการลบ ไม่สำเร็จ !" & ex.Message, "แจ้งเตือน")
                ' Reloads after a failure too, so the grid matches whatever the deletes managed to
                ' remove.
                Get_Data_To_GridView1()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Previews the claim clicked last. It uses the stored CL_ID, not the current cell.
    ''' </summary>
    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        M_bil.Fuc_Print_CL(CL_ID)
    End Sub

    ''' <summary>
    ''' Builds the report query from the form's current filters and shows it in the preview form.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        With frm_Repot_Print_Preview

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Dim Sql_Condition As New List(Of String)

            ' Conditions are collected in a list and joined with " AND ", so optional filters add
            ' no dangling connectors.
            Sql_Condition.Add("T1.CL_Date Between '" & M_gn.GetdateStart(Me.DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(Me.DateTimePicker2.Value) & "'")
            ' Free text is matched against the customer's CS_Search column only, and only when the
            ' box is not empty.
            If String.IsNullOrEmpty(Me.Txt_Search.Text) = False Then Sql_Condition.Add("T2.CS_Search Like '%" & Me.Txt_Search.Text.Replace("'", "''") & "%'")
            Sql_Condition.Add("T7.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'")
            If combo_PJ_Name.Text <> "ทั้งหมด" Then Sql_Condition.Add("T5.PJ_Name='" & Me.combo_PJ_Name.Text.Replace("'", "''") & "'")
            If combo_H_Home.Text <> "ทั้งหมด" Then Sql_Condition.Add("T6.H_Name='" & Me.combo_H_Home.Text.Replace("'", "''") & "'")

            Dim Search As String = String.Join(" AND ", Sql_Condition)

            ' The join to TB_Claim_Sub gives one row per product line. The inner joins keep only
            ' claims linked to the user's projects and having a matching TB_infrom row.
            M_cd.Sql = $"
            SELECT 
                Format(T1.CL_Date,'dd MMMM yyyy','TH') AS CL_DateTH, 
                Format(Tif.Repair_Date,'dd MMMM yyyy','TH') AS Repair_DateTH,
                T1.*, T2.*, 
                (T3.FirstName + ' ' + T3.LastName) AS EM_NameLast, 
                (T4.FirstName + ' ' + T4.LastName) AS EM_NameLast_SV, 
                T5.PJ_Name, T6.H_Name, T6.H_ad1, T6.H_ad2, T6.H_ad3, T6.H_ad4, T6.H_ad5, T6.H_ad6, T6.H_ad7, T6.H_Post_ID, 
                T8.*, T9.*
            FROM TB_Claim T1 
            LEFT JOIN TB_Customer T2 ON T1.Cus_ID = T2.CS_ID  
            LEFT JOIN tb_User_Account T3 ON T1.User_EM = T3.Username 
            LEFT JOIN tb_User_Account T4 ON T1.User_SV = T4.Username 
            LEFT JOIN TB_Project T5 ON T1.PJ_ID = T5.PJ_ID 
            LEFT JOIN TB_Home T6 ON T1.Home_ID = T6.H_ID 
            INNER JOIN tb_User_Project T7 ON T1.PJ_ID = T7.PJ_ID 
            LEFT JOIN TB_Claim_Sub T8 ON T1.CL_ID = T8.CL_ID 
            LEFT JOIN TB_Dealer T9 ON T1.DL_ID = T9.DL_ID
            INNER JOIN TB_infrom Tif ON T1.IF_ID = Tif.IF_ID  
            WHERE {Search} 
            ORDER BY T1.CL_Date, T1.CL_ID ASC"

            ' The report runs the SQL itself through a Telerik SqlDataSource, not through M_cd.
            Dim Report1 As New Print_Report_Claim

            'ประกาศตัวเเปล Object ของ Report SqlDataSource ที่นำมาใส่ใน Report1 เเละเเสดงใน ReportViewer
            Dim source As SqlDataSource = New SqlDataSource()

            'กำหนด ConnectionString  ของการประกาศตัวแปร SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' An empty Swicht_ConnectionString_Control setting selects Cn_Report. Any other
                ' value selects Cn_Report2.
                source.ConnectionString = M_cnreport.Cn_Report
                source.SelectCommand = M_cd.Sql
            Else
                source.ConnectionString = M_cnreport.Cn_Report2
                source.SelectCommand = M_cd.Sql
            End If

            'ใส่ค่าในตัวเเปร SqlDataSource ให้เป็นของ Report
            Report1.DataSource = source

            'เเสดงผลข้อมูลใน ReportViewer
            .ReportViewer_PrintPreview.ReportSource = Report1
            ' The report source is refreshed before ShowDialog, so the viewer starts rendering as
            ' the modal preview opens.
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()

        End With
    End Sub

End Class
