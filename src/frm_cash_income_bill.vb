' Lists cash income bills in a grid, filtered by a date range and a search text, with a subtotal
' row after each month and a grand total row at the end. The user can open a create dialog, or
' print or edit a selected bill from a context menu. The Load handler sets up the grid, and both
' Activated and the search button rebuild every grid row from one SQL query. A cell click copies
' the bill id and number from the row's Tag into form fields, which the print and edit items then
' pass on. The searchFailed flag links the search to Activated so that closing an error message
' does not start another search.
Imports System.ComponentModel

Public Class frm_cash_income_bill
    ''' <summary>
    ''' Hold the bill picked by the last cell click; a click on a subtotal or total row sets them
    ''' back to Nothing.
    ''' </summary>
    Dim income_id As String
    Dim income_number As String
    Private searchFailed As Boolean = False
    Private Sub frm_cash_daily_budget_bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' Both pickers start at today, so the first search shows only today's bills.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect 'เลือกทั้งแถว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'ตัดคำ
            ' The column indexes match those filled by the search: 1 running number, 2 date, 3
            ' bill number, 4 description, 5 remark or total label, 6 amount, 7 to 9 creator and
            ' timestamps.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 110
            .Columns(3).Width = 120
            .Columns(4).Width = 200
        End With
    End Sub

    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated also fires when a message box from a failed search closes, so one activation
        ' is skipped to avoid a loop of failing searches.
        If searchFailed Then
            searchFailed = False
            Return
        End If
        ' Refreshes the list whenever the form regains focus, for example after the modal create
        ' dialog closes.
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click

        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_create.Click
        Open_create_income()
    End Sub

    ''' <summary>
    ''' Fills the creator combo with every user's full name and then selects the logged-in user.
    ''' ShowDialog blocks until the dialog closes, and the form's activation afterwards reloads the
    ''' grid.
    ''' </summary>
    Friend Sub Open_create_income()
        With frm_cash_income_create
            .Clear_TextBox()
            .Txt_bill_Number.Enabled = True

            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_create_by)
            ' The logged-in name is added even if the query already returned it, so it can appear
            ' twice in the list.
            .Combo_create_by.Items.Add(M_permiss.Login_Fullname)
            .Combo_create_by.Text = M_permiss.Login_Fullname
            .ShowDialog()
        End With
    End Sub

    Friend Sub Search_Data_To_DataGridView1()
        Try
            searchFailed = True ' Set until the search ends without an error, so an activation from an error message does not search again.
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' Quotes are doubled so the text can sit inside a SQL literal; O'Neil becomes
                ' O''Neil.
                Dim _searchAll As String = M_gn.CleanTextinput(txt_search.Text).Replace("'", "''")
                ' BETWEEN includes both ends. The text matches either the bill number or the
                ' joined detail descriptions.
                Dim _searchDate As String = "income_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND 
                    (income_number Like '%" & _searchAll & "%' OR description Like '%" & _searchAll & "%')"

                ' Detail descriptions are joined per bill with CHAR(13), in alphabetical order.
                ' Bill rows get Rows_order 1, one subtotal per month gets 2, and one grand total
                ' gets 3. The sort puts each month's subtotal after its bills, and the total's
                ' NULL month becomes 9999-12-31 so it sorts last; Jan and Feb bills give Jan
                ' bills, Jan subtotal, Feb bills, Feb subtotal, total. The total row exists even
                ' when no bill matches.
                M_cd.Sql = String.Format("
                        WITH 
                STRING_AGG_detail AS (
	                SELECT 
		                income_id,
		                STRING_AGG(description, CHAR(13)) WITHIN GROUP (ORDER BY description ASC) AS description
	                FROM tbl_cash_income_detail
	                GROUP BY income_id
                ),

                BillMain AS (
	                SELECT 
		                ch.income_id, 
		                income_number, 
		                income_date,
		                FORMAT(income_date, 'dd MMM yy', 'th-TH') AS income_dateTH,
		                CAST(FORMAT(income_date, 'yyyy-MM-01') AS DATE) AS group_month,
		                cd.description,
		                total_amount, 
		                remark, 
		                created_by, 
		                FORMAT(created_at, 'dd MMM yyyy HH:mm', 'th-TH') AS created_at,
		                FORMAT(updated_at, 'dd MMM yyyy HH:mm', 'th-TH') AS updated_at,
		                1 AS Rows_order
	                FROM tbl_cash_income_header ch
	                LEFT JOIN STRING_AGG_detail cd ON ch.income_id = cd.income_id
	                WHERE {0}
                ),

                MonthlySummary AS (
	                SELECT 
		                NULL AS income_id, 
		                NULL AS income_number, 
		                NULL AS income_date,
		                N' ' + FORMAT(MIN(income_date), 'MMM yy', 'th-TH') AS income_dateTH,
		                CAST(FORMAT(MIN(income_date), 'yyyy-MM-01') AS DATE) AS group_month,
		                NULL AS description,
		                SUM(ISNULL(total_amount, 0)) AS total_amount,
		                NULL AS remark, 
		                NULL AS created_by, 
		                NULL AS created_at, 
		                NULL AS updated_at,
		                2 AS Rows_order
	                FROM BillMain
	                GROUP BY CAST(FORMAT(income_date, 'yyyy-MM-01') AS DATE)
                ),

                TotalSummary AS (
	                SELECT 
		                NULL AS income_id, 
		                NULL AS income_number, 
		                NULL AS income_date,
		                NULL AS income_dateTH,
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
	                income_id;
                        ", _searchDate)
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                ' The grid is emptied first, so grid row j always lines up with data row j.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    Dim i As Integer = 0

                    For j = 0 To dt.Rows.Count - 1

                        ' A new empty text cell is used to replace cell 0 on subtotal and total
                        ' rows.
                        Dim _cell_column1 As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(j).Height = 35

                        If dt.Rows(j)("Rows_order") = 1 Then
                            ' Only bill rows get a Tag, and the click handler uses it to tell
                            ' bills apart from summary rows.
                            .Rows(j).Tag = Tuple.Create(dt.Rows(j)("income_id").ToString(), dt.Rows(j)("income_number").ToString())
                            i += 1
                            ' Numbering runs 1, 2, 3 through the whole list and does not restart
                            ' each month.
                            .Rows(j).Cells(1).Value = i
                            .Rows(j).Cells(2).Value = dt.Rows(j)("income_dateTH").ToString
                            .Rows(j).Cells(3).Value = dt.Rows(j)("income_number").ToString
                            .Rows(j).Cells(4).Value = dt.Rows(j)("description").ToString
                            .Rows(j).Cells(5).Value = dt.Rows(j)("remark").ToString
                            .Rows(j).Cells(7).Value = dt.Rows(j)("created_by").ToString
                            .Rows(j).Cells(8).Value = dt.Rows(j)("created_at").ToString
                            .Rows(j).Cells(9).Value = dt.Rows(j)("updated_at").ToString

                            ' Columns 7 and above, creator and timestamps, are shown in gray.
                            For l = 0 To .Columns.Count - 1
                                If l >= 7 Then
                                    .Rows(j).Cells(l).Style.ForeColor = Color.Gray
                                End If
                            Next

                            .Rows(j).Cells(3).Style.ForeColor = Color.Blue
                        ElseIf dt.Rows(j)("Rows_order") = 2 Then
                            .Rows(j).Height = 24
                            _cell_column1.Value = ""
                            ' After cell 0 is replaced, an extra cell at index 1 is removed if the
                            ' row holds more cells than the grid has columns.
                            .Rows(j).Cells(0) = _cell_column1 : If .Rows(j).Cells.Count > .Columns.Count Then .Rows(j).Cells.RemoveAt(1)
                            ' The month label from the query is prefixed with the Thai word for
                            ' total and right-aligned so it sits next to the amount in column 6.
                            .Rows(j).Cells(5).Value = "รวม " & dt.Rows(j)("income_dateTH").ToString
                            .Rows(j).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For l = 0 To .Columns.Count - 1
                                .Rows(j).Cells(l).Style.BackColor = Color.LightGray
                            Next

                        ElseIf dt.Rows(j)("Rows_order") = 3 Then
                            .Rows(j).Height = 24
                            _cell_column1.Value = ""
                            .Rows(j).Cells(0) = _cell_column1 : If .Rows(j).Cells.Count > .Columns.Count Then .Rows(j).Cells.RemoveAt(1)
                            ' The grand total label is placed and aligned like the monthly label,
                            ' and the row is bold.
                            .Rows(j).Cells(5).Value = "รวมทั้งหมด "
                            .Rows(j).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                            For l = 0 To .Columns.Count - 1
                                .Rows(j).Cells(l).Style.BackColor = Color.LightGray
                                .Rows(j).Cells(l).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If
                        ' The amount is written for every row type with thousands separators and
                        ' two decimals; 1234.5 becomes 1,234.50.
                        .Rows(j).Cells(6).Value = M_gn.SafeToDoubleString(dt.Rows(j)("total_amount"), "#,##0.00")
                    Next
                End If
            End With

            ' The flag is cleared only after every row was added without an error.
            searchFailed = False
        Catch ex As Exception
            searchFailed = True
            ' Closing this message reactivates the form, and the flag set above makes Activated
            ' skip that reload.
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Runs after both the success path and the error path.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Negative indexes come from header clicks, which are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim selectedRow = .Rows(e.RowIndex)
                If selectedRow.Tag IsNot Nothing Then
                    Dim tagData = CType(selectedRow.Tag, Tuple(Of String, String))
                    income_id = tagData.Item1
                    income_number = tagData.Item2

                    ' The menu opens at the pointer only for the "..." column, but a click on any
                    ' column of a bill row still stores the selection.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim locationCusor As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(locationCusor)
                    End If
                Else
                    ' Cleared so print and edit get Nothing after a summary row is clicked.
                    income_id = Nothing
                    income_number = Nothing
                End If
            End If
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Starts disabled with a restricted label on every opening and is enabled only when the
        ' user holds permission chk_64.
        Btn_pm_Edit.Enabled = False
        Btn_pm_Edit.Text = "2. แก้ไขข้อมูล(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_64") Then
            Btn_pm_Edit.Enabled = True
            Btn_pm_Edit.Text = "2. แก้ไขข้อมูล"
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_pm_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Uses the id stored by the last cell click.
        Call M_bill_document.Fuc_Print_Preview_cash_income(income_id)
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_pm_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        ' Also uses the id from the last cell click.
        Call M_bill_document.Fuc_openEdit_income_bill(income_id)
    End Sub
End Class
