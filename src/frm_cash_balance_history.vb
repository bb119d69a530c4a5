''' <summary>
''' Shows a cash ledger that merges income and expense bill headers into one date-ordered grid with
''' a running balance, filtered by a date range, free text, project, home and dealer. User changes
''' to the combos, the search button and each activation of the form all lead to
''' Search_Data_To_DataGridView1, which rebuilds the query and refills the grid. Each grid row
''' carries its document id, number and type in its Tag. A cell click copies these into the form's
''' fields, and the context menu, print and edit handlers read them from there to choose the income
''' or expense path. The searchFailed flag is shared between the search and the Activated handler so
''' that a failed search is not retried at once.
''' </summary>
Public Class frm_cash_balance_history
    ''' <summary>
    ''' document_id, document_number and transaction_type hold the grid row last clicked: CellClick
    ''' fills them from the row Tag or sets them to Nothing, and the menu handlers read them.
    ''' </summary>
    Dim document_id As String
    Dim document_number As String
    Dim transaction_type As String
    ''' <summary>
    ''' True from the start of a search until it ends without error, and left True after an error;
    ''' the Activated handler reads it and clears it.
    ''' </summary>
    Dim searchFailed As Boolean

    Private Sub frm_cash_balance_history_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        'ตั้งค่าวันที่
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        'เติมโครงการ
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' Sql is assigned before each helper call, which takes no query argument. "ทั้งหมด" is
        ' added after the query results, and while it is the combo text the search adds no project
        ' condition.
        Call cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        'เติมผู้จำหน่าย
        Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        Call cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        'แต่ง-ขนาดตัวอักษร
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 stay in view when the grid is scrolled sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With
    End Sub

    ''' <summary>
    ''' Activated runs on first show and again whenever the form regains focus, for example after
    ''' another window closes, so the grid is refreshed with current data each time.
    ''' </summary>
    Private Sub frm_cash_balance_history_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Clearing the flag here means only one activation is skipped after a failure; the next
        ' activation searches again.
        If searchFailed Then
            searchFailed = False
            Exit Sub
        End If
        'เติมชื่อบ้านจากข้อมูลก่อนหน้านี้ เพื่อให้ข้อมูลไม่หายเมื่อกด "โครงการ" อีกครั้ง
        Dim selectedHome As String = combo_H_Home.Text
        ' get_combo_homeName resets the home combo to "ทั้งหมด", so the earlier text is saved
        ' first and put back only if the reloaded list still holds exactly that name.
        get_combo_homeName()
        If combo_H_Home.FindStringExact(selectedHome) >= 0 Then combo_H_Home.Text = selectedHome
        'เรียกใช้งาน
        Search_Data_To_DataGridView1()
    End Sub

    '-------- Method ค้นหาชื่อบ้าน -----------
    Private Sub get_combo_homeName()
        ' For a chosen project the home list is reloaded with that project's homes, with single
        ' quotes doubled for the SQL literal; otherwise the list holds only the "ทั้งหมด" entry.
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" + combo_PJ_Name.Text.Replace("'", "''") + "'"
            Call cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' SelectedIndexChanged also fires when code sets Text, as in Load and get_combo_homeName;
        ' the Focused test lets only the user's own choice reload homes and search.
        If combo_PJ_Name.Focused Then
            'เติมชื่อบ้านจากข้อมูลก่อนหน้านี้ เพื่อให้ข้อมูลไม่หายเมื่อกด "โครงการ" อีกครั้ง
            get_combo_homeName()
            'เรียกใช้งาน
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        ' Because of the Focused test, resetting the home combo from get_combo_homeName does not
        ' start a second search.
        If combo_H_Home.Focused Then
            'เรียกใช้งาน
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        'เรียกใช้งาน
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_create.Click
        'เรียกใช้งาน
        Dim menuPosition As New Point(MousePosition.X, MousePosition.Y)
        ' The menu opens at the pointer position rather than under the button.
        ContextMenuStrip2.Show(menuPosition)
    End Sub

    Private Sub btn_create_income_Click(sender As Object, e As EventArgs) Handles btn_create_income.Click
        'เรียกใช้งาน
        frm_cash_income_bill.Open_create_income()
    End Sub

    Private Sub btn_create_expense_Click(sender As Object, e As EventArgs) Handles btn_create_expense.Click
        'เรียกใช้งาน
        frm_cash_expense_bill.Open_create_expense()
    End Sub

    '-------- Method ค้นหา -----------
    Friend Sub Search_Data_To_DataGridView1()
        ' Builds one SQL statement from the filters, runs it and rebuilds every grid row,
        ' colouring it by transaction type.
        Try
            Cursor.Current = Cursors.WaitCursor
            searchFailed = True ' Set until the search ends without an error, so an activation from an error message does not search again.

            With DataGridView1
                Dim str As String = M_gn.CleanTextinput(txt_search.Text)

                ' These conditions sit inside the running-sum query: the end date, and the search
                ' text matched against number, project, home and dealer. Income rows carry NULL
                ' project, home and dealer, so once any combo filter below is set, the equality
                ' fails for them and only expense rows remain.
                Dim where As String =
                    "transaction_date <= '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND 
                    (document_number Like '%" & str & "%' OR 
                    document_PJ_Name Like '%" & str & "%' OR 
                    document_H_Name Like '%" & str & "%' OR 
                    document_DL_Name Like '%" & str & "%')"

                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    where &= " AND document_PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                End If
                If combo_H_Home.Text <> "ทั้งหมด" Then
                    where &= " AND document_H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
                End If
                If combo_dealer_Name.Text <> "ทั้งหมด" Then
                    where &= " AND document_DL_Name = '" & combo_dealer_Name.Text.Replace("'", "''") & "'"
                End If

                ' The window sum subtracts expense from income in date order, with sort_order 1
                ' putting income before expense on the same day. The start date is applied only in
                ' the outer query, so earlier rows count toward the balance without being shown.
                ' Example: income 1000 on the 1st and expense 300 on the 5th, range starting on
                ' the 3rd, gives one row: expense 300, balance 700.
                Sql = $"
                SELECT * FROM (
                        SELECT 
                    transaction_date,
	                transaction_dateTH,
                    transaction_type,
	                document_id,
                    document_number,
	                document_PJ_Name,
	                document_H_Name,
	                document_DL_Name,
	                document_created_by,
	                document_created_at,
	                document_updated_at,
                    income_amount,
                    expense_amount,
                    sort_order,
                    SUM(income_amount - expense_amount) OVER (ORDER BY transaction_date, sort_order ROWS UNBOUNDED PRECEDING) AS balance
                FROM (
                    -- รายการรายรับ
                    SELECT 
		                income_date AS transaction_date,
		                FORMAT(income_date, 'dd MMM yy', 'th-TH') AS transaction_dateTH,
                        'รายรับ' AS transaction_type,
		                income_id AS document_id,
                        income_number AS document_number,
		                NULL AS document_PJ_Name,
		                NULL AS document_H_Name,
		                NULL AS document_DL_Name,
		                created_by AS document_created_by,
		                FORMAT(created_at, 'dd MMM yyyy HH:mm', 'th-TH') AS document_created_at,
		                FORMAT(updated_at, 'dd MMM yyyy HH:mm', 'th-TH') AS document_updated_at,
                        total_amount AS income_amount,
                        0 AS expense_amount,
                        1 AS sort_order
                    FROM tbl_cash_income_header

                    UNION ALL

                    -- รายการรายจ่าย
                    SELECT 
                        expense_date AS transaction_date,
		                FORMAT(expense_date, 'dd MMM yy', 'th-TH') AS transaction_dateTH,
                        'รายจ่าย' AS transaction_type,
		                expense_id AS document_id,
                        expense_number AS document_number,
		                PJ_Name AS document_PJ_Name,
		                H_Name AS document_H_Name,
		                DL_Name AS document_DL_Name,
		                created_by AS document_created_by,
		                FORMAT(created_at, 'dd MMM yyyy HH:mm', 'th-TH') AS document_created_at,
		                FORMAT(updated_at, 'dd MMM yyyy HH:mm', 'th-TH') AS document_updated_at,
                        0 AS income_amount,
                        total_amount AS expense_amount,
                        2 AS sort_order
                    FROM tbl_cash_expense_header ch
	                LEFT JOIN TB_Project pj ON ch.pj_id=pj.PJ_ID
	                LEFT JOIN TB_Home h ON ch.h_id=h.H_ID
	                LEFT JOIN TB_Dealer dl ON ch.supplier_id=dl.DL_ID
                ) AS CombinedCashFlow
                WHERE {where}
                ) AS FilteredCashFlow
                WHERE transaction_date >= '{M_gn.GetdateStart(DateTimePicker1.Value)}'
                ORDER BY transaction_date, sort_order;
                        "

                Dim Dt As DataTable = cmd_excuteTeDataTable()

                ' After clearing, rows are added in DataTable order, so Rows(j) is always the row
                ' just added for Dt.Rows(j).
                .Rows.Clear()

                'แสดงลง gridview
                If Dt.Rows.Count() > 0 Then

                    Dim i As Integer = 0
                    For j As Integer = 0 To Dt.Rows.Count() - 1

                        Dim txtbox As New DataGridViewTextBoxCell()

                        ' The Tag tuple of id, number and type is what CellClick casts back; a
                        ' change to its shape must match the cast there.
                        .Rows.Add()
                        .Rows(j).Height = 30

                        'เพิ่ม document_id ลงใน Tag ของแถว
                        .Rows(j).Tag = Tuple.Create(
                            Dt.Rows(j)("document_id").ToString(), 'ทำให้เป็นสตริง
                            Dt.Rows(j)("document_number").ToString(), 'ทำให้เป็นสตริง
                            Dt.Rows(j)("transaction_type").ToString()
                        )

                        i = i + 1
                        ' i always equals j + 1, giving a 1-based running number in cell 1; cell 0
                        ' is not filled here.
                        .Rows(j).Cells(1).Value = i                                                                        '0
                        .Rows(j).Cells(2).Value = Dt.Rows(j)("transaction_dateTH").ToString                                '1 วันที่รับ-จ่าย
                        .Rows(j).Cells(3).Value = Dt.Rows(j)("transaction_type").ToString                                  '2 ประเภท
                        .Rows(j).Cells(4).Value = Dt.Rows(j)("document_number").ToString                                   '3 เลขที่รับ-จ่าย
                        .Rows(j).Cells(5).Value = Dt.Rows(j)("document_PJ_Name").ToString                                  '4 โครงการ
                        .Rows(j).Cells(6).Value = Dt.Rows(j)("document_H_Name").ToString                                   '5 ชื่อบ้าน
                        .Rows(j).Cells(7).Value = Dt.Rows(j)("document_DL_Name").ToString                                  '6 ผู้จำหน่าย
                        ' The pattern #,##0.00 renders 1234.5 as 1,234.50.
                        .Rows(j).Cells(8).Value = SafeToDoubleString(Dt.Rows(j)("income_amount"), "#,##0.00")                             '7 เงินรับ
                        .Rows(j).Cells(9).Value = SafeToDoubleString(Dt.Rows(j)("expense_amount"), "#,##0.00")                            '8 เงินจ่าย
                        .Rows(j).Cells(10).Value = SafeToDoubleString(Dt.Rows(j)("balance"), "#,##0.00")                          '9 คงเหลือสะสม
                        .Rows(j).Cells(11).Value = Dt.Rows(j)("document_created_by").ToString                              '10 ผู้ทำรายการ
                        .Rows(j).Cells(12).Value = Dt.Rows(j)("document_created_at").ToString                              '11 วันที่สร้าง
                        .Rows(j).Cells(13).Value = Dt.Rows(j)("document_updated_at").ToString                              '12 วันที่อัพเดตล่าสุด

                        'เปลี่ยนสีตัวอักษร
                        For k As Integer = 0 To .Columns.Count - 1

                            ' Columns 1 to 9 turn green for "รายรับ" rows and red for any other
                            ' type. Column 10 falls outside both ranges and is set blue after the
                            ' loop, columns 11 onward turn gray, and column 0 keeps its default
                            ' colour.
                            If k >= 1 AndAlso k <= 9 Then
                                If Dt.Rows(j)("transaction_type").ToString() = "รายรับ" Then
                                    .Rows(j).Cells(k).Style.ForeColor = Color.Green
                                Else
                                    .Rows(j).Cells(k).Style.ForeColor = Color.Red
                                End If
                            End If

                            'คอลัมน์ที่เหลือ
                            If k >= 11 Then
                                .Rows(j).Cells(k).Style.ForeColor = Color.Gray
                            End If
                        Next
                        .Rows(j).Cells(10).Style.ForeColor = Color.Blue 'คงเหลือสะสม

                    Next
                End If
            End With


            ' Reached only when no exception was thrown, so the next activation searches normally.
            searchFailed = False
        Catch ex As Exception
            ' Left True so that closing the message below, which reactivates the form, does not
            ' run the failing search again.
            searchFailed = True
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Placed after the Try block so the cursor is reset on both the success and the error
        ' path.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' ตรวจสอบว่า e.RowIndex และ e.ColumnIndex ไม่ใช่ -1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                ' ตรวจสอบว่าแถวที่คลิกมี Tag หรือไม่
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                ' Rows filled by the search always have a Tag. For an untagged row the fields are
                ' cleared, so the menu handlers cannot act on a row clicked earlier.
                If row.Tag IsNot Nothing Then
                    ' รับค่า document_id จาก Tag
                    Dim tagValue As Tuple(Of String, String, String) = CType(row.Tag, Tuple(Of String, String, String))
                    ' เข้าถึง document_id
                    Me.document_id = tagValue.Item1
                    Me.document_number = tagValue.Item2
                    Me.transaction_type = tagValue.Item3

                    ' ตรวจสอบหัวคอลัมน์เป็น "..."
                    Dim clickedColumnHeader As String = .Columns(e.ColumnIndex).HeaderText
                    ' Only the column headed "..." opens the menu, but a click on any cell of a
                    ' tagged row still updates the selected document fields.
                    If clickedColumnHeader = "..." Then

                        'เรียกใช้งาน
                        Dim menuPosition As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(menuPosition)

                    End If

                Else
                    Me.document_id = Nothing
                    Me.document_number = Nothing
                    Me.transaction_type = Nothing
                End If
            End If
        End With
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Edit starts disabled with the restricted label and is enabled, with the label suffix
        ' removed, only when the chk_64 permission check passes.
        Btn_pm_Edit.Enabled = False

        'ปรับข้อความเป็นรายรับ
        If Me.transaction_type = "รายรับ" Then
            Btn_pm_Print.Text = "1. พิมพ์ใบรายรับ"
            Btn_pm_Edit.Text = "2. แก้ใขใบรายรับ(จำกัดสิทธิ์)"
        Else
            Btn_pm_Print.Text = "1. พิมพ์ใบรายจ่าย"
            Btn_pm_Edit.Text = "2. แก้ใขใบรายจ่าย(จำกัดสิทธิ์)"
        End If

        'ตรวจสอบสืทธิ์
        If M_permiss.HasPermission("chk_64") Then
            Btn_pm_Edit.Enabled = True

            If Me.transaction_type = "รายรับ" Then
                Btn_pm_Edit.Text = "2. แก้ใขใบรายรับ"
            Else
                Btn_pm_Edit.Text = "2. แก้ใขใบรายจ่าย"
            End If
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_pm_Print.Click
        Cursor.Current = Cursors.WaitCursor

        ' The id comes from the row last clicked in the grid, and the stored type picks the income
        ' or expense preview.
        If Me.transaction_type = "รายรับ" Then
            M_bill_document.Fuc_Print_Preview_cash_income(Me.document_id)
        Else
            M_bill_document.Fuc_Print_Preview_cash_expense(Me.document_id)
        End If
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_pm_Edit.Click
        Cursor.Current = Cursors.WaitCursor

        ' Reachable only when the Opening handler enabled the item through the permission check;
        ' the stored type selects which bill editor opens.
        If Me.transaction_type = "รายรับ" Then
            M_bill_document.Fuc_openEdit_income_bill(Me.document_id)
        Else
            M_bill_document.Fuc_openEdit_expense_bill(Me.document_id)
        End If
    End Sub
End Class
