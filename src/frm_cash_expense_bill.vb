''' <summary>
''' Lists cash expense bills in a grid, filtered by a date range, free text, project, house and
''' supplier, with a subtotal row for each month and one grand-total row at the end. Load fills the
''' filter lists and styles the grid, but it runs no search itself; the first search comes from
''' Activated, which reruns it whenever the form regains focus. User changes to a filter list, and
''' the search button, call Search_Data_To_DataGridView1, which builds one SQL query and writes its
''' rows into the grid. Clicking a bill row stores that bill's id and number for the context menu,
''' whose print and edit items pass the id on. The searchFailed flag links the search to Activated
''' so that an error message does not trigger another search.
''' </summary>
Public Class frm_cash_expense_bill
    ''' <summary>
    ''' True from the start of a search until the search finishes without an exception. Activated
    ''' uses up a true value once and skips that reload, so closing the error box does not rerun a
    ''' failing query.
    ''' </summary>
    Private searchFailed As Boolean = False
    '===============================================*Load Form*==============================================='
    Private Sub frm_cash_expense_bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' Both pickers start on today, so the first list shows only bills dated today until the
        ' user widens the range.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        '==========================ComboBox==========================
        'combo_PJ_Name
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' Each load sets M_cd.Sql right before the call that uses it. The two steps must stay
        ' paired, because the next query overwrites the shared Sql value.
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        ' The sentinel entry is added after the project names and then selected. Every filter in
        ' this form treats that entry as no restriction.
        combo_PJ_Name.Items.Add("ทั้งหมด") : combo_PJ_Name.Text = "ทั้งหมด"
        'combo_dealer
        M_cd.Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด") : combo_dealer_Name.Text = "ทั้งหมด"

        '==========================DataGridView==========================
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Freezing columns 0 and 1 keeps them in view, including the running bill number in
            ' column 1, while the wide date, name and description columns scroll sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With
    End Sub

    ''' <summary>
    ''' Activated also fires when a dialog opened from this form closes, so the list reloads after a
    ''' create or edit, except the activation that follows a load error message. The house list is
    ''' rebuilt at the same time and keeps the chosen house while it is still listed.
    ''' </summary>
    Private Sub frm_cash_expense_bill_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If searchFailed Then
            searchFailed = False
            Return
        End If
        Dim selectedHome As String = combo_H_Home.Text
        get_combo_homeName()
        If combo_H_Home.FindStringExact(selectedHome) >= 0 Then combo_H_Home.Text = selectedHome
        Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' With the sentinel project selected, no query runs and the house list holds only the
    ''' sentinel. Otherwise the houses are looked up through TB_Project by project name, and single
    ''' quotes are doubled so that a name like A'B stays inside the SQL literal. Either way the
    ''' house filter ends on the sentinel, so a caller that wants to keep a house must restore it
    ''' afterwards.
    ''' </summary>
    Private Sub get_combo_homeName()
        '========================================================ดึงข้อมูลลง home============================================================='
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            M_cd.Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If
    End Sub

    '===============================================*Change Combo*==============================================='
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' Focused limits this handler to choices the user makes. Text changes made in code, in
        ' Load, get_combo_homeName or Activated, can raise this event too and would otherwise
        ' cascade into extra searches. The house list is rebuilt before the search so the search
        ' does not filter on a house of the old project.
        If combo_PJ_Name.Focused Then
            get_combo_homeName()
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        ' Same Focused guard as the project list, so the programmatic reset to the sentinel does
        ' not start a search.
        If combo_H_Home.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub


    '===============================================*เปิดหน้าสร้างใบยอด*==============================================='
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_create.Click
        Open_create_expense()
    End Sub

    ''' <summary>
    ''' Prepares the shared create form before showing it. It clears the fields, makes the bill
    ''' number editable, fills the creator list and selects the logged-in user, and restricts the
    ''' bank book list by the Book_Status and Activate5 conditions. ShowDialog blocks here until the
    ''' create form closes.
    ''' </summary>
    Friend Sub Open_create_expense()
        With frm_cash_expense_create
            Call .Clear_TextBox()

            .Txt_bill_Number.Enabled = True

            '=====ComboBox======
            'Btn_check
            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_create_by)
            .Combo_create_by.Items.Add(M_permiss.Login_Fullname)
            .Combo_create_by.Text = M_permiss.Login_Fullname

            'combo_mybookname
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate5='1' 
                Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_MybookName)

            .ShowDialog()
        End With
    End Sub

    '===============================================*SearchData2DataGridView1*==============================================='
    Friend Sub Search_Data_To_DataGridView1()
        Try
            searchFailed = True ' Set until the search ends without an error, so an activation from an error message does not search again.
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' The cleaned search text sits between % wildcards, so it matches anywhere in the
                ' bill number or in the joined detail descriptions. An empty cleaned text matches
                ' every bill in the range whose number or description is not null.
                Dim search_txt As String = M_gn.CleanTextinput(txt_search.Text)
                ' This condition goes only into the WHERE of BillMain, so the monthly and grand
                ' totals are sums over exactly the bills that pass the filters.
                Dim condition As String = "expense_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND 
                    (expense_number Like '%" & search_txt & "%' OR description Like '%" & search_txt & "%')"

                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    condition &= " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                End If

                If combo_H_Home.Text <> "ทั้งหมด" Then
                    condition &= " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
                End If

                If combo_dealer_Name.Text <> "ทั้งหมด" Then
                    ' The supplier filter uses an exact match, like project and house.
                    condition &= " AND DL_Name = '" & combo_dealer_Name.Text.Replace("'", "''") & "'"
                End If


                ' String.Format puts the condition at {0}, so any literal brace added to this SQL
                ' must be doubled. STRING_AGG_detail merges each bill's detail lines into one
                ' description, sorted and separated by carriage returns. Rows_order tags bill rows
                ' 1, month subtotals 2 and the grand total 3. The sort uses group_month, with the
                ' total's NULL mapped to 9999-12-31, then Rows_order, then expense_id. For bills
                ' on 5 Jan, 20 Jan and 3 Feb, that gives: Jan, Jan, Jan subtotal, Feb, Feb
                ' subtotal, total.
                M_cd.Sql = String.Format("
                        WITH 
                STRING_AGG_detail AS (
	                SELECT 
		                expense_id,
		                STRING_AGG(description, CHAR(13)) WITHIN GROUP (ORDER BY description ASC) AS description
	                FROM tbl_cash_expense_detail
	                GROUP BY expense_id
                ),

                BillMain AS (
	                SELECT 
						pj.PJ_Name,
						h.H_Name,
                        dl.DL_Name,
		                ch.expense_id, 
		                expense_number, 
		                expense_date,
		                FORMAT(expense_date, 'dd MMM yy', 'th-TH') AS expense_dateTH,
		                CAST(FORMAT(expense_date, 'yyyy-MM-01') AS DATE) AS group_month,
		                cd.description,
		                total_amount, 
		                remark, 
		                created_by, 
		                FORMAT(created_at, 'dd MMM yyyy HH:mm', 'th-TH') AS created_at,
		                FORMAT(updated_at, 'dd MMM yyyy HH:mm', 'th-TH') AS updated_at,
		                1 AS Rows_order
	                FROM tbl_cash_expense_header ch
	                LEFT JOIN STRING_AGG_detail cd ON ch.expense_id = cd.expense_id
					LEFT JOIN TB_Project pj ON ch.pj_id=pj.PJ_ID
					LEFT JOIN TB_Home h ON ch.h_id=h.H_ID
                    LEFT JOIN TB_Dealer dl ON ch.supplier_id=dl.DL_ID
	                WHERE {0}
                ),

                MonthlySummary AS (
	                SELECT 
						NULL AS PJ_Name,
						NULL AS H_Name,
                        NULL AS DL_Name,
		                NULL AS expense_id, 
		                NULL AS expense_number, 
		                NULL AS expense_date,
		                N' ' + FORMAT(MIN(expense_date), 'MMM yy', 'th-TH') AS expense_dateTH,
		                CAST(FORMAT(MIN(expense_date), 'yyyy-MM-01') AS DATE) AS group_month,
		                NULL AS description,
		                SUM(ISNULL(total_amount, 0)) AS total_amount,
		                NULL AS remark, 
		                NULL AS created_by, 
		                NULL AS created_at, 
		                NULL AS updated_at,
		                2 AS Rows_order
	                FROM BillMain
	                GROUP BY CAST(FORMAT(expense_date, 'yyyy-MM-01') AS DATE)
                ),

                TotalSummary AS (
	                SELECT 
						NULL AS PJ_Name,
						NULL AS H_Name,
                        NULL AS DL_Name,
		                NULL AS expense_id, 
		                NULL AS expense_number, 
		                NULL AS expense_date,
		                NULL AS expense_dateTH,
		                NULL AS group_month,
		                NULL AS description,
		                SUM(ISNULL(total_amount, 0)) AS total_amount,
		                NULL AS remark, 
		                NULL AS created_by, 
		                NULL AS created_at, 
		                NULL AS updated_at,
		                3 AS Rows_order
	                FROM BillMain
                )

                SELECT * 
                FROM (
	                SELECT * FROM BillMain
	                UNION ALL
	                SELECT * FROM MonthlySummary
	                UNION ALL
	                SELECT * FROM TotalSummary
                ) AS AllRows
                ORDER BY
	                ISNULL(group_month, CAST('9999-12-31' AS DATE)),
	                Rows_order,
	                expense_id;
                        ", condition)

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

                ' Rows are appended in the same order as dt, so grid row loop_row always lines up
                ' with dt row loop_row.
                .Rows.Clear()

                ' TotalSummary has no GROUP BY, so the query returns its row even when no bill
                ' matches. In that case the grid shows only the grand-total line.
                If dt.Rows.Count > 0 Then
                    Dim num As Integer = 0
                    For loop_row As Integer = 0 To dt.Rows.Count - 1
                        Dim dgv As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(loop_row).Height = 35

                        ' Only bill rows get a Tag, holding expense_id and expense_number. The
                        ' click handler relies on summary rows having no Tag.
                        If dt.Rows(loop_row)("Rows_order") = 1 Then
                            .Rows(loop_row).Tag = Tuple.Create(dt.Rows(loop_row)("expense_id").ToString,
                                                               dt.Rows(loop_row)("expense_number").ToString)

                            '================================================
                            num += 1
                            ' num counts only bill rows. With two January bills and one February
                            ' bill, the numbers read 1, 2, then 3 after the January subtotal row.
                            .Rows(loop_row).Cells(1).Value = num
                            .Rows(loop_row).Cells(2).Value = dt.Rows(loop_row)("expense_dateTH").ToString
                            .Rows(loop_row).Cells(3).Value = dt.Rows(loop_row)("expense_number").ToString
                            .Rows(loop_row).Cells(4).Value = dt.Rows(loop_row)("PJ_Name").ToString
                            .Rows(loop_row).Cells(5).Value = dt.Rows(loop_row)("H_Name").ToString
                            .Rows(loop_row).Cells(6).Value = dt.Rows(loop_row)("DL_Name").ToString
                            .Rows(loop_row).Cells(7).Value = dt.Rows(loop_row)("description").ToString
                            .Rows(loop_row).Cells(8).Value = dt.Rows(loop_row)("remark").ToString
                            .Rows(loop_row).Cells(10).Value = dt.Rows(loop_row)("created_by").ToString
                            .Rows(loop_row).Cells(11).Value = dt.Rows(loop_row)("created_at").ToString
                            .Rows(loop_row).Cells(12).Value = dt.Rows(loop_row)("updated_at").ToString

                            '========================================================
                            For c = 0 To .Columns.Count - 1
                                ' Cells from index 10 on (creator, created and updated times) are
                                ' grayed on bill rows only.
                                If c >= 10 Then
                                    .Rows(loop_row).Cells(c).Style.ForeColor = Color.Gray
                                End If
                            Next
                            .Rows(loop_row).Cells(3).Style.ForeColor = Color.Blue

                        ElseIf dt.Rows(loop_row)("Rows_order") = 2 Then
                            .Rows(loop_row).Height = 24

                            dgv.Value = ""
                            ' Summary rows swap cell 0 for a blank text cell, so that column shows
                            ' nothing there. If the row then holds more cells than there are
                            ' columns, the cell at index 1 is removed to restore the count.
                            .Rows(loop_row).Cells(0) = dgv : If .Rows(loop_row).Cells.Count > .Columns.Count Then .Rows(loop_row).Cells.RemoveAt(1)
                            ' The month label goes in column 8, right-aligned next to the amount
                            ' in column 9, so it reads as the caption of that sum.
                            .Rows(loop_row).Cells(8).Value = "รวม " & dt.Rows(loop_row)("expense_dateTH").ToString
                            .Rows(loop_row).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For c = 0 To .Columns.Count - 1
                                .Rows(loop_row).Cells(c).Style.BackColor = Color.LightGray
                            Next

                        ElseIf dt.Rows(loop_row)("Rows_order") = 3 Then
                            .Rows(loop_row).Height = 24

                            dgv.Value = ""
                            .Rows(loop_row).Cells(0) = dgv : If .Rows(loop_row).Cells.Count > .Columns.Count Then .Rows(loop_row).Cells.RemoveAt(1)
                            ' Same layout as the month subtotal, with bold text across the row to
                            ' set the grand total apart.
                            .Rows(loop_row).Cells(8).Value = "รวมทั้งหมด "
                            .Rows(loop_row).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For c = 0 To .Columns.Count - 1
                                .Rows(loop_row).Cells(c).Style.BackColor = Color.LightGray
                                .Rows(loop_row).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If

                        ' This runs for every row kind after the branches, so bill rows show their
                        ' own total and summary rows show their sums, formatted with the pattern
                        ' #,##0.00.
                        .Rows(loop_row).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(loop_row)("total_amount"), "#,##0.00")
                    Next

                End If
            End With

            ' Cleared only after the grid is filled. The catch leaves the flag true, so the
            ' activation that follows closing the message box is skipped.
            searchFailed = False
        Catch ex As Exception
            searchFailed = True
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Reached after both success and failure, so the wait cursor is reset either way.
        Cursor.Current = Cursors.Default
    End Sub

    '==========================================================================================================
    Dim cash_expense_id As String
    ''' <summary>
    ''' Both fields hold the bill from the last clicked bill row, and the print and edit menu items
    ''' read them. Clicking a summary row sets both to Nothing.
    ''' </summary>
    Dim bill_number As String

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Negative indexes come from header clicks and are ignored, which leaves the previous
            ' selection in place. The menu opens at the mouse only for the column whose header
            ' text is "...".
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim t = DirectCast(row.Tag, Tuple(Of String, String))
                    cash_expense_id = t.Item1        ' cash_expense_id
                    bill_number = t.Item2   ' bill_number
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim menu_position As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(menu_position)
                    End If
                Else
                    cash_expense_id = Nothing
                    bill_number = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Runs each time the menu opens, so the edit item always reflects the current permission. It
    ''' stays disabled with the restricted label unless M_permiss.HasPermission("chk_64") returns
    ''' True.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_pm_Edit.Enabled = False : Btn_pm_Edit.Text = "2. แก้ไขข้อมูล(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_64") Then
            Btn_pm_Edit.Enabled = True : Btn_pm_Edit.Text = "2. แก้ไขข้อมูล"
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_pm_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Prints the bill chosen by the last cell click, using the stored id.
        M_bill_document.Fuc_Print_Preview_cash_expense(cash_expense_id)
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_pm_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        ' Opens the edit for the id stored by the last bill-row click.
        M_bill_document.Fuc_openEdit_expense_bill(cash_expense_id)
    End Sub

End Class
