' Lists loan contracts in a grid, filtered by a contract-date range, a text search over contract
' number and creditor name, and an optional loan type, and lets the user act on the row they
' click. Get_Data_To_GridView1 builds and runs the query, then writes one row per contract plus a
' grey totals row, and stores each contract's id, number and status in the row Tag. A cell click
' copies that Tag into the contract_id, contract_no and status fields, which the payment, edit,
' delete and print handlers read, so a row must be clicked before any of them. Queries go through
' the shared Sql variable, which the cmd_excute helpers take no argument for, so each call is
' preceded by its own Sql assignment.
Imports System.IO

Public Class frm_Loan_list
    ''' <summary>
    ''' Id of the contract picked by the last cell click, taken from the row Tag. It becomes Nothing
    ''' after a click on a row without a Tag, such as the totals row. The button handlers test it
    ''' with = "", and VB compares Nothing equal to an empty string, so both cases count as no
    ''' selection.
    ''' </summary>
    Dim contract_id As String
    Dim contract_no As String
    Dim status As String
    ''' <summary>
    ''' Guards the reload in the Activated handler: False lets the next activation reload the grid,
    ''' and True skips it. Activated sets it True before loading, a successful load resets it to
    ''' False, and a failed load leaves it True, so reactivating the form does not rerun a failing
    ''' query.
    ''' </summary>
    Dim skip_activated_reload As Boolean
    Private Sub frm_Loan_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default window starts on the first day of the same month a year earlier and ends on
        ' the last day of the current month, so it spans about thirteen months.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' Only the type filter is filled here; the grid itself is first loaded by the Activated
        ' handler.
        Sql = "select Distinct loan_type_name from tbl_loan_type Order by loan_type_name ASC"
        Call cmd_excuteComboBoxAndListBox(Combo_loan_type_name)
        ' The sentinel item is appended after the database names and selected.
        ' Get_Data_To_GridView1 and the list report treat it as no type filter.
        Combo_loan_type_name.Items.Add("ทั้งหมด")
        Combo_loan_type_name.Text = "ทั้งหมด"

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
        End With
    End Sub
    Private Sub frm_Loan_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Once a load has succeeded, every later activation reloads the grid, for example on
        ' returning from the create, edit or payment dialogs. That is how edits made there show up
        ' in the list.
        If skip_activated_reload Then Exit Sub
        ' Set before loading so that an activation raised while the load is running does not start
        ' a second load.
        skip_activated_reload = True
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter runs the search, and marking the key handled keeps the text box from
            ' processing it further.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_loan_type_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_loan_type_name.SelectedIndexChanged
        ' Reloads only on a user change. When Load sets the text in code, the combo does not have
        ' focus, so no extra query runs.
        If Combo_loan_type_name.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole grid from the current filters. It is called from activation, search,
    ''' Enter, a type change and after a delete, and Friend access lets other forms call it too.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Quotes are doubled because the search text is spliced into SQL string literals.
            Dim Search = Replace(CleanTextinput(Txt_Search.Text), "'", "''")
            Dim dateBetween = "contract_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) &
                  "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

            ' Substring match on either column. An empty search gives Like '%%', which matches any
            ' non-null value, so only the date and type filters apply.
            Dim strBetweenText = "AND (contract_no Like '%" + Search + "%' OR 
            creditor_name Like '%" + Search + "%')"

            ' กรองประเภทการกู้
            Dim loanTypeFilter As String = ""
            ' An empty combo text or the sentinel item leaves loanTypeFilter empty, so no type
            ' condition is added.
            If Not String.IsNullOrEmpty(Combo_loan_type_name.Text) AndAlso Combo_loan_type_name.Text <> "ทั้งหมด" Then
                loanTypeFilter = "AND loan_type_name = '" & Combo_loan_type_name.Text.Replace("'", "''") & "'"
            End If

            ' Payments are summed per contract in the CTE first, so the join adds at most one row
            ' per contract and never multiplies contract rows. A contract with no payments gets
            ' NULL from the LEFT JOIN, which COALESCE turns into 0. Example: total_amount 12,000
            ' with payments of 3,000 and 2,000 gives payment_amount 5,000 and balance 7,000. With
            ' no payments, the balance stays 12,000.
            Sql = $"
            WITH cte_payment_amount AS (
                SELECT 
                    contract_id,
                    SUM(COALESCE(payment_amount, 0)) AS payment_amount
                FROM dbo.tbl_loan_payment
                GROUP BY contract_id
            )

            SELECT  
                lc.contract_id,
                lc.contract_no,
                lc.contract_date,
                FORMAT(lc.contract_date, 'dd MMM yy', 'TH') AS contract_dateTH,
                FORMAT(lc.contract_date_end, 'dd MMM yy', 'TH') AS contract_date_endTH,
                lc.loan_type_id,
                lc.creditor_id,
                lc.interest_rate,
                lc.Interest_type,
                lc.year_count,
                lc.referen_no,
                lc.remark,
                lc.status,
                lc.loan_mode,

                -- Loan Type
                lt.loan_type_code,
                lt.loan_type_name,

                -- Creditor
                ld.creditor_code,
                ld.creditor_name,

                -- Financial Summary
                COALESCE(lc.loan_amount, 0)         AS loan_amount,
                COALESCE(lc.interest_amount, 0)     AS interest_amount,
                COALESCE(lc.total_amount, 0)        AS total_amount,
                COALESCE(pa.payment_amount, 0)      AS payment_amount,
                COALESCE(lc.total_amount, 0)
                    - COALESCE(pa.payment_amount, 0) AS balance

            FROM dbo.tbl_loan_contract lc
            LEFT JOIN dbo.tbl_loan_type lt ON lc.loan_type_id = lt.loan_type_id
            LEFT JOIN dbo.tbl_loan_creditor ld ON lc.creditor_id = ld.creditor_id
            LEFT JOIN cte_payment_amount pa ON lc.contract_id = pa.contract_id
            WHERE {dateBetween} {strBetweenText} {loanTypeFilter} 
            ORDER BY lc.contract_no;"

            Dim dt As DataTable = cmd_excuteTeDataTable()

            With DataGridView1
                ' Clearing removes the previous totals row along with the contract rows, so
                ' repeated loads never stack totals.
                .Rows.Clear()
                For i = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28

                    ' ใส่ tuple เก็บค่าไว้ใน Tag (กันข้อมูลพลาด ยกเว้น status ซ้ำได้)
                    .Rows(i).Tag = Tuple.Create(dt.Rows(i)("contract_id").ToString(), dt.Rows(i)("contract_no").ToString(), dt.Rows(i)("status").ToString())

                    ' Running number starting at 1, not the contract id.
                    .Rows(i).Cells(1).Value = (i + 1)
                    .Rows(i).Cells(2).Value = dt.Rows(i)("loan_type_name").ToString()
                    .Rows(i).Cells(3).Value = dt.Rows(i)("contract_no").ToString()
                    .Rows(i).Cells(4).Value = dt.Rows(i)("contract_dateTH").ToString()
                    .Rows(i).Cells(5).Value = dt.Rows(i)("contract_date_endTH").ToString()
                    .Rows(i).Cells(6).Value = dt.Rows(i)("creditor_name").ToString()
                    ' Only the exact value "Flat" gets the flat-rate label. Any other value,
                    ' including an empty one, is shown with the reducing-balance label.
                    If dt.Rows(i)("Interest_type").ToString() = "Flat" Then
                        .Rows(i).Cells(7).Value = "ดอกเบี้ยคงที่"
                    Else
                        .Rows(i).Cells(7).Value = "ลดต้นลดดอก"
                    End If

                    .Rows(i).Cells(8).Value = (dt.Rows(i)("interest_rate").ToString + " %")

                    Dim status As String = dt.Rows(i)("status").ToString()
                    Dim loan_mode As String = dt.Rows(i)("loan_mode").ToString()
                    ' The unit after year_count depends on loan_mode. Only the exact "รายปี" value
                    ' gets the year unit, and every other mode is shown in months.
                    If loan_mode = "รายปี" Then
                        .Rows(i).Cells(9).Value = (dt.Rows(i)("year_count").ToString + " ปี")
                    Else
                        .Rows(i).Cells(9).Value = (dt.Rows(i)("year_count").ToString + " เดือน")
                    End If

                    .Rows(i).Cells(10).Value = status
                    ' The query COALESCEs every amount column to 0, so CDbl does not meet DBNull
                    ' here. Two decimals and thousands separators are used, so 1234.5 is shown as
                    ' 1,234.50.
                    .Rows(i).Cells(11).Value = CDbl((dt.Rows(i)("loan_amount"))).ToString("#,##0.00") '"เงินต้น
                    .Rows(i).Cells(12).Value = CDbl((dt.Rows(i)("Interest_Amount"))).ToString("#,##0.00") '"ดอกเบี้ย
                    .Rows(i).Cells(13).Value = CDbl((dt.Rows(i)("total_amount"))).ToString("#,##0.00") '"ยอดเงินกู้
                    .Rows(i).Cells(14).Value = CDbl((dt.Rows(i)("payment_amount"))).ToString("#,##0.00") '"ยอดชำระแล้ว
                    .Rows(i).Cells(15).Value = CDbl((dt.Rows(i)("balance"))).ToString("#,##0.00")

                    ' ระบายสี
                    .Rows(i).Cells(3).Style.ForeColor = Color.Blue '"เลขที่สัญญา
                    ' Status is red by default and switches to green only when it is exactly
                    ' "CLOSE".
                    .Rows(i).Cells(10).Style.ForeColor = Color.Red '"สถานะ
                    If status = "CLOSE" Then
                        .Rows(i).Cells(10).Style.ForeColor = Color.Green
                    End If
                    .Rows(i).Cells(13).Style.ForeColor = Color.Red '"ยอดเงินกู้
                    .Rows(i).Cells(14).Style.ForeColor = Color.Green '"ยอดชำระแล้ว
                    .Rows(i).Cells(15).Style.ForeColor = Color.Blue '"ยอดคงค้าง
                Next


                ' =======================f sum รวมยอด ชำระเบี้ย ========================
                Dim Column_sum_Loan_Amount As Double = Sum_Column_DataGridView(DataGridView1, 11) '"เงินต้น"
                Dim Column_sum_Interest_Amount As Double = Sum_Column_DataGridView(DataGridView1, 12) '"ดอกเบี้ย
                Dim Column_sum_total_amount As Double = Sum_Column_DataGridView(DataGridView1, 13) '"ยอดเงินกู้
                Dim Column_sum_payment_amount As Double = Sum_Column_DataGridView(DataGridView1, 14) '"ยอดชำระแล้ว
                Dim Column_sum_balance_Amount As Double = Sum_Column_DataGridView(DataGridView1, 15) '"ยอดชำระยการค้าง
                Dim num_format As String = "###,###,##0.00"

                ' IRow holds the row count before Add, which is the index the new totals row
                ' receives. The sums above were taken before this row existed, so it is not
                ' counted into its own totals.
                Dim IRow As Integer = .Rows.Count
                .Rows.Add()
                .Rows(IRow).Height = 25
                ' This row gets no Tag, so clicking it clears the selected contract in
                ' DataGridView1_CellClick.
                .Rows(IRow).Cells(10).Value = "รวมสุทธิ" '"คอมเมน
                .Rows(IRow).Cells(11).Value = Format(Column_sum_Loan_Amount, num_format) '"เงินต้น
                .Rows(IRow).Cells(12).Value = Format(Column_sum_Interest_Amount, num_format) '"ดอกเบี้ย
                .Rows(IRow).Cells(13).Value = Format(Column_sum_total_amount, num_format) '"ยอดเงินกู้
                .Rows(IRow).Cells(14).Value = Format(Column_sum_payment_amount, num_format) '"ยอดซำระแล้ว
                .Rows(IRow).Cells(15).Value = Format(Column_sum_balance_Amount, num_format) '"ยอดซำระยการค้าง

                .Rows(IRow).Cells(13).Style.ForeColor = Color.Red '"ยอดเงินกู้
                .Rows(IRow).Cells(14).Style.ForeColor = Color.Green '"ยอดชำระแล้ว
                .Rows(IRow).Cells(15).Style.ForeColor = Color.Blue '"ยอดคงค้าง

                ' Every column of the totals row is styled, including the empty ones, so it reads
                ' as one grey band.
                For C = 0 To .Columns.Count - 1
                    .Rows(IRow).Cells(C).Style.BackColor = Color.LightGray
                    .Rows(IRow).Cells(C).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next

            End With
            ' A successful load re-enables reload on the next activation.
            skip_activated_reload = False
        Catch ex As Exception
            ' Keeps activation from retrying the query; Search or Enter can still reload it by
            ' hand.
            skip_activated_reload = True
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks report index -1 and are ignored, so they neither change nor clear the
            ' selection.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim selectedRow As DataGridViewRow = .Rows(e.RowIndex)

                If selectedRow.Tag IsNot Nothing Then
                    ' DirectCast needs exactly this tuple type, and Get_Data_To_GridView1 is the
                    ' only code here that sets a row Tag.
                    Dim myTuple = DirectCast(selectedRow.Tag, Tuple(Of String, String, String))
                    contract_id = myTuple.Item1   ' Guid (id)
                    contract_no = myTuple.Item2 '"เลขที่สัญญา
                    status = myTuple.Item3   ' Status

                    ' Any column updates the selection, but only the column headed "..." opens the
                    ' action menu.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        ' เปิดเมนู
                        Dim contextMenuPoint As Point = New Point(MousePosition.X, MousePosition.Y)
                        ' Shown at the mouse position in screen coordinates.
                        ContextMenuStrip1.Show(contextMenuPoint)
                    End If
                Else
                    ' ถ้าแถวนั้นไม่มี Tag เคยประกาศไว้ก็ตั้งค่าว่าง
                    contract_id = Nothing
                    ' Clearing all three fields keeps a stale contract from being acted on after
                    ' the totals row is clicked.
                    contract_no = Nothing
                    status = Nothing
                End If
            End If
        End With
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items are reset to their restricted, disabled state on every opening, so only the
        ' permission checks below can enable them.
        Btn_Edit.Text = "3.  แก้ไขข้อมูลสัญญา(จำกัดสิทธิ์)"
        Btn_Delete.Text = "4. ลบข้อมูล(จำกัดสิทธิ์)"
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False

        ' Each permission key governs one item independently, so a user may edit without being
        ' allowed to delete, or the reverse.
        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Enabled = True
            Btn_Edit.Text = "3.  แก้ไขข้อมูลสัญญา"
        End If

        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Text = "4. ลบข้อมูล"
            Btn_Delete.Enabled = True
        End If
    End Sub
    Private Sub Btn_Open_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_ad.Click
        Cursor.Current = Cursors.WaitCursor
        ' Prepares frm_Loan_create for a new contract. The form instance is reused across
        ' openings, so every control it depends on is reset here.
        With frm_Loan_create
            .txt_contract_no.Enabled = True
            ' The contract number box stays editable and is prefilled with the next generated
            ' number.
            .txt_contract_no.Text = .Generate_Autonumber_No()
            .DateTimePicker1_start.Value = Today
            ' Cleared before adding so the two mode entries do not pile up across openings. Here
            ' the monthly mode comes first and is selected by index.
            .Combo_LoanMode.Items.Clear()
            .Combo_LoanMode.Items.Add("รายเดือน")
            .Combo_LoanMode.Items.Add("รายปี")
            .Combo_LoanMode.SelectedIndex = 0

            ' Entries are built as rate + ' %', which matches the text the edit path writes into
            ' this combo, so an existing rate lines up with a list item.
            Sql = "SELECT DISTINCT CONCAT(interest_rate, ' %') AS interest_rate_display FROM tbl_loan_contract ORDER BY interest_rate_display ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_interest_rate)
            Sql = "SELECT DISTINCT year_count FROM tbl_loan_contract ORDER BY year_count ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_Countvalue)
            Sql = "select Distinct (Book_Name)as Book_Name from TB_Book_Bank 
            Where Book_Status='เปิดใช้' AND (Activate8='1')
            Order by Book_Name ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            .XtraTabControl1.SelectedTabPageIndex = 0
            .Radio_Flat.Checked = True
            .btn_Confrim.Enabled = True
            .btn_Confrim.Text = "บันทึกข้อมูล"
            .btn_Confrim.ForeColor = Color.Blue
            ' Modal. When it closes, the Activated handler reloads this grid.
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_PayMent_Paid_Click(sender As Object, e As EventArgs) Handles btn_PayMent_Paid.Click
        ' Covers both an empty id and the Nothing left by clicking the totals row.
        If contract_id = "" Then
            Call msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' Passes the contract id to frm_Loan_paid_list, then shows frm_Loan_paid modally.
        frm_Loan_paid_list.OpenLoanPayment(contract_id)
        frm_Loan_paid.ShowDialog()
    End Sub
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        If contract_id = "" Then
            Call msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor

        ' The id is still quote-doubled before being embedded in the WHERE literal.
        Dim sWhere As String = $"lc.contract_id = '{Replace(contract_id, "'", "''")}'"

        With frm_Loan_create
            Sql = $"SELECT 
	            lc.contract_id, 
	            lc.contract_no, 
	            lc.creditor_id, 
	            lc.loan_type_id, 
	            lc.contract_date, 
	            lc.loan_amount,
                lc.loan_mode,
                lc.loan_collateral,
	            lc.interest_rate,
                lc.Interest_type,
	            lc.year_count, 
	            lc.Interest_Amount, 
	            lc.total_amount, 
	            lc.referen_no, 
	            lc.remark, 
				lc.book_id,
				bk.Book_Name,
	            lt.loan_type_code, 
	            lt.loan_type_name, 
	            ld.creditor_code, 
	            ld.creditor_name
            FROM dbo.tbl_loan_contract AS lc 
            LEFT OUTER JOIN dbo.tbl_loan_type AS lt ON lc.loan_type_id = lt.loan_type_id 
            LEFT OUTER JOIN dbo.tbl_loan_creditor AS ld ON lc.creditor_id = ld.creditor_id
			LEFT OUTER JOIN dbo.TB_Book_Bank AS bk ON lc.book_id = bk.book_id
            WHERE {sWhere}"
            ' Rows(0) is read directly, so the selected contract must still exist when Edit is
            ' used.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' Setting contract_id on the create form, together with the disabled number box and
            ' the edit caption below, switches that form into edit mode.
            .contract_id = dt.Rows(0)("contract_id").ToString()
            .txt_contract_no.Text = dt.Rows(0)("contract_no").ToString() '"เลขที่สัญญา
            .DateTimePicker1_start.Value = CDate(dt.Rows(0)("contract_date").ToString()) '"วันที่สัญญา

            .creditor_id = dt.Rows(0)("creditor_id").ToString()
            .txt_creditor_code.Text = dt.Rows(0)("creditor_code").ToString() '"รหัสเจ้าหนี้
            .txt_creditor_name.Text = dt.Rows(0)("creditor_name").ToString() '"ชื่อเจ้าหนี้
            .loan_type_id = dt.Rows(0)("loan_type_id").ToString()
            .txt_type_code.Text = dt.Rows(0)("loan_type_code").ToString() '"ประเภทการกู้
            .txt_type_name.Text = dt.Rows(0)("loan_type_name").ToString()
            .txt_collateral.Text = dt.Rows(0)("loan_collateral").ToString() '"หลักประกัน

            ' Any Interest_type other than "Flat" selects the reducing option, the same rule the
            ' grid uses.
            If dt.Rows(0)("Interest_type").ToString() = "Flat" Then
                .Radio_Flat.Checked = True
                .Radio_Reducing.Checked = False
            Else
                .Radio_Flat.Checked = False
                .Radio_Reducing.Checked = True
            End If

            ' Here the yearly mode is listed first, but the stored loan_mode is selected by Text,
            ' so item order does not matter as long as the value matches an item.
            .Combo_LoanMode.Items.Clear()
            .Combo_LoanMode.Items.Add("รายปี")
            .Combo_LoanMode.Items.Add("รายเดือน")
            .Combo_LoanMode.Text = dt.Rows(0)("loan_mode").ToString()

            Sql = "SELECT DISTINCT CONCAT(interest_rate, ' %') AS interest_rate_display FROM tbl_loan_contract ORDER BY interest_rate_display ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_interest_rate)
            ' The " %" suffix makes the text equal a list entry produced by the CONCAT query
            ' above.
            .Combo_interest_rate.Text = dt.Rows(0)("interest_rate").ToString & " %" 'อัตราดอกเบี้ย
            Sql = "SELECT DISTINCT year_count FROM tbl_loan_contract ORDER BY year_count ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_Countvalue)
            .Combo_Countvalue.Text = dt.Rows(0)("year_count").ToString() '"ระยะเวลา
            .Txt_Loan_Amount.Text = CDbl(dt.Rows(0)("loan_amount")).ToString("#,##0.00") '"เงินต้น
            .Txt_Interest_Amount.Text = CDbl(dt.Rows(0)("Interest_Amount")).ToString("#,##0.00") '"ดอกเบี้ย
            .Txt_Total_Amount.Text = CDbl(dt.Rows(0)("total_amount")).ToString("#,##0.00") '"ยอดเงิน
            .txt_referen_no.Text = dt.Rows(0)("referen_no").ToString() '"อ้างอิง
            .txt_contract_remark.Text = dt.Rows(0)("remark").ToString() '"คอมเมน

            Sql = "select Distinct (Book_Name)as Book_Name from TB_Book_Bank 
            Where Book_Status='เปิดใช้' AND (Activate8='1')
            Order by Book_Name ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
            .Combo_Book_Name.Text = dt.Rows(0)("Book_Name").ToString()
            ' ADO.NET DataRow column lookup falls back to a case-insensitive match, so "Book_ID"
            ' finds the book_id column.
            .Lbl_Book_ID.Text = dt.Rows(0)("Book_ID").ToString()

            ' Called after creditor_id is assigned above, since that value is set first.
            .get_creditor()
            .XtraTabControl1.SelectedTabPageIndex = 0
            ' The contract number is locked during an edit, unlike the new-contract path.
            .txt_contract_no.Enabled = False
            .btn_Confrim.Enabled = True
            .btn_Confrim.Text = "แก้ไขข้อมูล"
            .btn_Confrim.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' A contract with any payment row cannot be deleted; the count check runs before the user
        ' is even asked to confirm.
        Sql = "SELECT COUNT(*) FROM tbl_loan_payment WHERE contract_id='" & Replace(contract_id, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Call msg_confirm("เลขที่สัญญา ( " & contract_no & " ) ได้มีการชำระเงินไปแล้วไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการลบเลขที่สัญญา ( " & contract_no & " ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Sql = "delete from tbl_loan_contract where contract_id = '" & Replace(contract_id, "'", "''") & "'"
        ' The reload and success message run only when at least one row was actually deleted.
        If cmd_excuteNonquery() > 0 Then
            PlaySoundEffect_Delete()
            Get_Data_To_GridView1()
            Call msg_ok("ลบข้อมูล ( " & contract_no & " ) สำเร็จ", "สำเร็จ")
        End If
    End Sub
    Private Sub btn_print_preview_Click(sender As Object, e As EventArgs) Handles btn_print_preview.Click
        If contract_id = "" Then
            Call msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Called with the field, which is the id from the last clicked row.
        Call print_preview_loan_bill(contract_id)
    End Sub
    ''' <summary>
    ''' Builds a one-contract bill report and shows it in the shared preview form. The report runs
    ''' the query itself through the SqlDataSource; only the shop header is filled from a DataTable
    ''' here.
    ''' </summary>
    Friend Function print_preview_loan_bill(contract_id As String) As String
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim sWhere As String = $"lc.contract_id = '{Replace(contract_id, "'", "''")}'"

            ' Display text is produced on the server. Interest_type is translated, with unknown
            ' values passed through, and year_count gets a unit suffix from loan_mode, with an
            ' empty suffix for any other mode.
            Sql = $"
        SELECT 
            lc.contract_id, 
            lc.contract_no, 
            lc.creditor_id, 
            lc.loan_type_id, 
            FORMAT(lc.contract_date, 'dd MMM yy', 'TH') AS contract_date,
            lc.loan_amount,
            lc.loan_mode,
            lc.loan_collateral,
            lc.interest_rate,

            -- แปลง Interest_type เป็นข้อความภาษาไทย
            CASE lc.Interest_type
                WHEN 'Flat' THEN N'ดอกเบี้ยคงที่'
                WHEN 'Reducing' THEN N'ลดต้นลดดอก'
                ELSE lc.Interest_type
            END AS Interest_type,

            -- ต่อท้ายปี / เดือน ตาม loan_mode
            CAST(lc.year_count AS NVARCHAR(10)) + N' ' +
            CASE lc.loan_mode
                WHEN N'รายปี' THEN N'ปี'
                WHEN N'รายเดือน' THEN N'เดือน'
                ELSE N''
            END AS year_count,

            lc.Interest_Amount, 
            lc.total_amount, 
            lc.Monthly_amount,
            lc.referen_no, 
            lc.remark, 
            lc.book_id,
            bk.Book_Name,
            lt.loan_type_code, 
            lt.loan_type_name, 
            ld.creditor_code, 
            ld.creditor_name,
	        ld.address

        FROM dbo.tbl_loan_contract AS lc 
        LEFT OUTER JOIN dbo.tbl_loan_type AS lt ON lc.loan_type_id = lt.loan_type_id 
        LEFT OUTER JOIN dbo.tbl_loan_creditor AS ld ON lc.creditor_id = ld.creditor_id
        LEFT OUTER JOIN dbo.TB_Book_Bank AS bk ON lc.book_id = bk.book_id
            WHERE {sWhere}"

            Dim report As New Print_preview_loan_bill

            Dim sqlSource As New Telerik.Reporting.SqlDataSource()
            ' An empty switch setting selects Cn_Report; any other value selects Cn_Report2. Both
            ' branches use the same SelectCommand.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlSource.ConnectionString = Cn_Report
                sqlSource.SelectCommand = Sql
            Else
                sqlSource.ConnectionString = Cn_Report2
                sqlSource.SelectCommand = Sql
            End If

            ' Sql is reused for the shop query, which is only safe because the contract query was
            ' already copied into SelectCommand above. Swapping these steps would make the report
            ' run the shop query.
            Sql = $"select * from tb_Shop"
            Dim dt_shop As DataTable = cmd_excuteTeDataTable()
            ' The shop header comes from the first tb_Shop row, so at least one shop row must
            ' exist.
            report.txt_shop_name.Value = dt_shop.Rows(0)("Shop_Name").ToString   'ชื่อร้าน
            report.txt_shop_name_sine.Value = dt_shop.Rows(0)("Shop_Name").ToString   'ชื่อร้าน
            report.txt_shop_add.Value = dt_shop.Rows(0)("Shop_Address").ToString + " " + dt_shop.Rows(0)("Shop_Address2").ToString + " " + dt_shop.Rows(0)("Shop_Phone").ToString   'ที่อยู่ / ที่อยู่ ใกล้เคียง / เบอร์โทร
            ' Any failure reading or decoding the logo bytes is swallowed, so the report still
            ' opens, just without a picture.
            Try
                Dim bi() As Byte = CType(dt_shop.Rows(0)("Pic"), Byte())
                Dim s_img As MemoryStream = New MemoryStream(bi)
                report.PictureBox1.Value = Image.FromStream(s_img)
            Catch ex As Exception

            End Try
            report.DataSource = sqlSource

            .ReportViewer_PrintPreview.ReportSource = report
            ' RefreshReport makes the viewer run the SqlDataSource against the database before the
            ' dialog is shown.
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()

        End With
    End Function
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Call print_report_loan_bill_list()
    End Sub
    ''' <summary>
    ''' Prints the contract list with the same date, search and type filters as the grid, so the
    ''' report matches what is on screen.
    ''' </summary>
    Private Sub print_report_loan_bill_list()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim Search = Replace(CleanTextinput(Txt_Search.Text), "'", "''")
            Dim dateBetween = "contract_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) &
                "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

            Dim strBetweenText = "AND (contract_no Like '%" + Search + "%' OR 
            creditor_name Like '%" + Search + "%')"

            ' กรองประเภทการกู้
            Dim loanTypeFilter As String = ""
            If Not String.IsNullOrEmpty(Combo_loan_type_name.Text) AndAlso Combo_loan_type_name.Text <> "ทั้งหมด" Then
                loanTypeFilter = "AND loan_type_name = '" & Combo_loan_type_name.Text.Replace("'", "''") & "'"
            End If

            ' Same query as Get_Data_To_GridView1, which must be kept in step with it. The grid's
            ' totals row is built in code and is not part of this data.
            Sql = $"
            WITH cte_payment_amount AS (
                SELECT 
                    contract_id,
                    SUM(COALESCE(payment_amount, 0)) AS payment_amount
                FROM dbo.tbl_loan_payment
                GROUP BY contract_id
            )

            SELECT  
                lc.contract_id,
                lc.contract_no,
                lc.contract_date,
                FORMAT(lc.contract_date, 'dd MMM yy', 'TH') AS contract_dateTH,
                FORMAT(lc.contract_date_end, 'dd MMM yy', 'TH') AS contract_date_endTH,
                lc.loan_type_id,
                lc.creditor_id,
                lc.interest_rate,
                lc.Interest_type,
                lc.year_count,
                lc.referen_no,
                lc.remark,
                lc.status,
                lc.loan_mode,

                -- Loan Type
                lt.loan_type_code,
                lt.loan_type_name,

                -- Creditor
                ld.creditor_code,
                ld.creditor_name,

                -- Financial Summary
                COALESCE(lc.loan_amount, 0)         AS loan_amount,
                COALESCE(lc.interest_amount, 0)     AS interest_amount,
                COALESCE(lc.total_amount, 0)        AS total_amount,
                COALESCE(pa.payment_amount, 0)      AS payment_amount,
                COALESCE(lc.total_amount, 0)
                    - COALESCE(pa.payment_amount, 0) AS balance

            FROM dbo.tbl_loan_contract lc
            LEFT JOIN dbo.tbl_loan_type lt ON lc.loan_type_id = lt.loan_type_id
            LEFT JOIN dbo.tbl_loan_creditor ld ON lc.creditor_id = ld.creditor_id
            LEFT JOIN cte_payment_amount pa ON lc.contract_id = pa.contract_id
            WHERE {dateBetween} {strBetweenText} {loanTypeFilter} 
            ORDER BY lc.contract_no;"


            Dim report As New Report_loan_bill_list

            Dim sqlSource As New Telerik.Reporting.SqlDataSource()
            ' Same connection choice as the single-bill preview.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlSource.ConnectionString = Cn_Report
                sqlSource.SelectCommand = Sql
            Else
                sqlSource.ConnectionString = Cn_Report2
                sqlSource.SelectCommand = Sql
            End If

            ' Overwrites Sql only after the list query has been copied into SelectCommand.
            Sql = $"select * from tb_Shop"
            Dim dt_shop As DataTable = cmd_excuteTeDataTable()
            report.txt_shop_name.Value = dt_shop.Rows(0)("Shop_Name").ToString   'ชื่อร้าน
            report.txt_shop_add.Value = dt_shop.Rows(0)("Shop_Address").ToString + " " + dt_shop.Rows(0)("Shop_Address2").ToString + " " + dt_shop.Rows(0)("Shop_Phone").ToString   'ที่อยู่ / ที่อยู่ ใกล้เคียง / เบอร์โทร
            ' Logo errors are ignored here too, so a missing or unreadable picture does not block
            ' the report.
            Try
                Dim bi() As Byte = CType(dt_shop.Rows(0)("Pic"), Byte())
                Dim s_img As MemoryStream = New MemoryStream(bi)
                report.PictureBox1.Value = Image.FromStream(s_img)
            Catch ex As Exception

            End Try
            report.DataSource = sqlSource

            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
End Class
