' Lists loan payments in a grid, filtered by payment date range, by contract number or creditor
' name, and by loan type, and adds a bold total row at the end. All queries go through the shared
' Sql variable: each cmd_excute helper and each report data source gets the query assigned just
' before it, so an assignment and its call must stay together. Get_Data_To_GridView1 stores four
' ids in each row's Tag. CellClick copies them into the form fields that the context menu handlers
' (pay, edit, delete, print) then read. The add, pay and edit paths each prepare the shared
' frm_Loan_paid instance before showing it modally.
Imports System.ComponentModel

Public Class frm_Loan_paid_list
    ''' <summary>
    ''' Ids of the last clicked row, filled from the row Tag in CellClick. They become Nothing after
    ''' a click on a row without a Tag, such as the total row. VB treats Nothing as equal to "", so
    ''' the empty-id guards catch both cases.
    ''' </summary>
    Dim contract_id, payment_id, payment_no, payment_amount As String
    ''' <summary>
    ''' Guards the Activated reload. It is set True before loading, so activations raised during the
    ''' load are ignored. A successful load resets it to False, so the next activation reloads
    ''' again. A failure leaves it True, so closing the error box doesn't start another failing
    ''' load.
    ''' </summary>
    Private skip_next_activated As Boolean = False

    Private Sub frm_Loan_paid_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The start comes from the first-of-month helper applied to a date one month back, and the
        ' end from the last-of-month helper applied to today.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddMonths(-1))
        DateTimePicker2.Value = GetLastDayOfMonth(Today)


        ' Fills the combo from the distinct loan types, then appends the catch-all entry last.
        ' Get_Data_To_GridView1 skips the type filter when this entry is selected or the box is
        ' empty.
        Sql = "select Distinct loan_type_name from tbl_loan_type Order by loan_type_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_loan_type_name)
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

    Private Sub frm_Loan_paid_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If skip_next_activated Then Exit Sub
        skip_next_activated = True
        Get_Data_To_GridView1()
    End Sub
    '-----Effect ปุ่ม-----
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then ' ChrW(Keys.Enter) เป็น Unicode
            ' กด Enter แล้ว → ค้นหาข้อมูล
            e.Handled = True         ' ป้องกันเสียงบี๊บ
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_loan_type_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_loan_type_name.SelectedIndexChanged
        ' Only user selections trigger a reload. Filling the combo or setting its Text from code
        ' in Load happens while it isn't focused, so no early query runs.
        If Combo_loan_type_name.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try

            ' --- ตัวแปรสำหรับตัวหนังสือที่จะค้นหา ---
            Dim Search_Text As String = Replace(CleanTextinput(Txt_Search.Text), "'", "''")

            ' --- ตัวแปรสำหรับ DateTime ---
            Dim Value_datetime As String = "payment_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

            ' Single quotes in the search text were doubled above, so the text stays inside the
            ' quoted SQL literals. An empty search gives LIKE '%%', which matches any non-null
            ' contract number or creditor name.
            Dim filterSingNumber As String = $"AND (contract_no Like '%{Search_Text}%' OR 
            creditor_name Like '%{Search_Text}%')"


            ' Stays empty unless a specific loan type is chosen, so the WHERE clause then ends
            ' after the search filter.
            Dim filterComboBox As String = ""

            ' --- ประเภทการกู้ ---
            If Not String.IsNullOrEmpty(Combo_loan_type_name.Text) AndAlso
       Combo_loan_type_name.Text <> "ทั้งหมด" Then

                ' Quotes in the type name are doubled for the same reason as in the search text.
                filterComboBox = $"AND loan_type_name = '{Combo_loan_type_name.Text.Replace("'", "''")}'"
            End If


            ' Starts from contracts and left-joins type, creditor and payment. The payment_date
            ' range in WHERE still drops contracts with no payment in range, because a NULL
            ' payment_date never satisfies BETWEEN, so each remaining row is one payment. FORMAT
            ' with the 'TH' culture produces the display dates shown in the grid.
            Sql = $"SELECT 
	            lc.contract_id, 
	            lc.contract_no, 
	            lc.contract_date,
                FORMAT(lc.contract_date,'dd MMM yy','TH')As contract_dateTH,
	            lt.loan_type_name, 
	            ld.creditor_name,
				lp.payment_id,
				lp.payment_no,
				lp.payment_date,
				FORMAT(lp.payment_date,'dd MMM yy','TH')As payment_dateTH,
				lp.payment_method,
				lp.remark,
				lp.payment_amount
            FROM dbo.tbl_loan_contract AS lc 
            LEFT OUTER JOIN dbo.tbl_loan_type AS lt ON lc.loan_type_id = lt.loan_type_id 
            LEFT OUTER JOIN dbo.tbl_loan_creditor AS ld ON lc.creditor_id = ld.creditor_id
			LEFT OUTER JOIN dbo.tbl_loan_payment AS lp ON lc.contract_id = lp.contract_id
            WHERE {Value_datetime} {filterSingNumber} {filterComboBox}"


            ' Takes no query argument; it runs the Sql string built just above.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            With DataGridView1
                .Rows.Clear() ' เคลียร์ข้อมูลเก่า

                ' The grid was cleared first, so grid row i matches row i of dt throughout this
                ' loop.
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add() ' เพิ่มแถว

                    .Rows(i).Height = 28 ' ความสูง
                    ' เก็บ id ไว้ใน Tag ของแถว
                    .Rows(i).Tag = Tuple.Create(
                        dt.Rows(i)("contract_id").ToString(),
                        dt.Rows(i)("payment_id").ToString(),
                        dt.Rows(i)("payment_no").ToString(),
                        dt.Rows(i)("payment_amount").ToString()
                    )

                    ' ใส่ข้อมูลใน Grid
                    .Rows(i).Cells(1).Value = i + 1
                    ' Cell 1 holds the running number and cells 2 to 10 mirror query columns; cell
                    ' 0 is not written here.
                    .Rows(i).Cells(2).Value = dt.Rows(i)("loan_type_name").ToString()
                    .Rows(i).Cells(3).Value = dt.Rows(i)("contract_no").ToString()
                    .Rows(i).Cells(4).Value = dt.Rows(i)("contract_dateTH").ToString()
                    .Rows(i).Cells(5).Value = dt.Rows(i)("creditor_name").ToString()
                    .Rows(i).Cells(6).Value = dt.Rows(i)("payment_no").ToString()
                    .Rows(i).Cells(7).Value = dt.Rows(i)("payment_dateTH").ToString()
                    .Rows(i).Cells(8).Value = dt.Rows(i)("payment_method").ToString()
                    ' CDbl lets the amount be formatted with thousands separators and two
                    ' decimals, e.g. 1250.5 becomes 1,250.50.
                    .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("payment_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(10).Value = dt.Rows(i)("remark").ToString()
                    .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(9).Style.ForeColor = Color.Green
                Next

                'รวมยอดชำระ
                Dim Sum_Good_Amount As Double = Sum_Column_DataGridView(DataGridView1, 9)
                ' The total is taken before the summary row is added, so it covers only payment
                ' rows. For example, amounts 1,000.00 and 250.50 give 1,250.50 in this format.
                Dim Format_Value As String = "###,###,##0.00"
                ' The row count before Add is the index the new row receives.
                Dim index_row As Integer = .Rows.Count
                '#### สร้างแถวใหม่ ####
                .Rows.Add()
                ' This row gets no Tag. Clicking it clears the selected ids in CellClick and never
                ' opens the context menu.
                .Rows(index_row).Height = 25
                .Rows(index_row).Cells(8).Value = "รวมสุทธิ"
                .Rows(index_row).Cells(9).Value = Format(Sum_Good_Amount, Format_Value)
                .Rows(index_row).Cells(9).Style.ForeColor = Color.Green

                ' Styles every column of the total row, including blank cells, so the row reads as
                ' one band.
                For c As Integer = 0 To .Columns.Count - 1
                    .Rows(index_row).Cells(c).Style.BackColor = Color.LightGray
                    .Rows(index_row).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next

            End With
            ' Re-arms the Activated reload only after a complete load.
            skip_next_activated = False

        Catch ex As Exception
            ' Blocks the Activated reload, so returning focus after this message doesn't retry the
            ' same failing query.
            skip_next_activated = True
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1

            ' Clicks on the column header (row -1) or the row header (column -1) carry no data
            ' row.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            Dim row = .Rows(e.RowIndex)
            ' Data rows carry the id tuple set in Get_Data_To_GridView1; the total row has none.
            If row.Tag IsNot Nothing Then
                Dim ids = CType(row.Tag, Tuple(Of String, String, String, String))
                contract_id = ids.Item1
                payment_id = ids.Item2
                payment_no = ids.Item3
                payment_amount = ids.Item4
                ' Any cell of a data row selects its ids, but only the column headed "..." opens
                ' the action menu.
                Dim colHeader = .Columns(e.ColumnIndex).HeaderText

                If colHeader = "..." Then

                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects.
                    Dim mousePos As Point = New Point(MousePosition.X, MousePosition.Y)
                    ' เรียกใช้ ContextMenuStrip1
                    ContextMenuStrip1.Show(mousePos)

                End If
            Else
                contract_id = Nothing
                payment_id = Nothing
                payment_no = Nothing
                payment_amount = Nothing
            End If

        End With
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' On every opening both items are reset to their restricted caption and disabled, then
        ' re-enabled only by the matching permission. Rights are therefore checked afresh each
        ' time instead of carried over from the last opening.
        Btn_Edit.Text = "3.  แก้ไขใบชำระ(จำกัดสิทธิ์)"
        Btn_Delete.Text = "4. ลบข้อมูล(จำกัดสิทธิ์)"
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False
        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Enabled = True
            Btn_Edit.Text = "3.  แก้ไขใบชำระ"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Text = "4. ลบข้อมูล"
            Btn_Delete.Enabled = True
        End If
    End Sub

    Private Sub Btn_Open_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_ad.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Loan_paid

            .txt_payment_no.Enabled = True
            ' Prepares the shared dialog for a new payment: a fresh number from the dialog's
            ' generator, today's date and reloaded combo lists. No contract_id is given to the
            ' dialog on this path.
            .txt_payment_no.Text = .Generate_Autonumber_No

            .DateTimePicker1.Value = Today

            Sql = "select Distinct payment_method from tbl_loan_payment Order by payment_method ASC"
            cmd_excuteComboBoxAndListBox(.Combo_method)

            ' Only bank books whose status matches the literal and whose Activate8 flag is '1' are
            ' offered.
            Sql = "select Distinct (Book_Name)as Book_Name from TB_Book_Bank 
            Where Book_Status='เปิดใช้' AND (Activate8='1')
            Order by Book_Name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            .XtraTabControl1.SelectedTabPageIndex = 0
            .btn_Confrim.Enabled = True
            .btn_Confrim.Text = "บันทึกข้อมูล"
            .btn_Confrim.ForeColor = Color.Blue

            .ShowDialog()
        End With

    End Sub
    Private Sub btn_PayMent_Paid_Click(sender As Object, e As EventArgs) Handles btn_PayMent_Paid.Click
        ' Nothing compares equal to "" in VB, so this also stops when no data row has been
        ' clicked.
        If contract_id = "" Then
            msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        ' OpenLoanPayment shows its own error message on failure, and the dialog is shown
        ' afterwards in either case.
        OpenLoanPayment(contract_id)
        frm_Loan_paid.ShowDialog()
    End Sub

    Friend Sub OpenLoanPayment(contract_id As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            With frm_Loan_paid
                ' The dialog's own loaders below are called only after its contract_id is set.
                .contract_id = contract_id

                ' โหลดข้อมูลหลัก
                .get_data_loan()
                .get_creditor()
                .txt_payment_no.Text = .Generate_Autonumber_No

                ' --- คำนวณยอดคงเหลือ ---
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
                    COALESCE(lc.total_amount, 0) - COALESCE(pa.payment_amount, 0) AS balance,
                    lc.loan_mode
                FROM dbo.tbl_loan_contract lc
                LEFT JOIN cte_payment_amount pa ON lc.contract_id = pa.contract_id
                WHERE lc.contract_id='{contract_id}'"

                ' Balance is the contract total minus the sum of all its payments, with missing
                ' values counted as 0. For example, a total of 10,000 with payments of 3,000 and
                ' 2,000 gives 5,000. A contract with no payments has no CTE row and keeps its full
                ' total. Row 0 must exist; otherwise the catch below reports the error.
                Dim dt = cmd_excuteTeDataTable()
                ' Set before Calculate_balance, which runs once the mode combo is filled.
                .balance_amount = CDbl(dt.Rows(0)("balance").ToString)


                ' --- ตั้งค่า ComboBox โหมดการกู้ ---
                .Combo_LoanMode.Items.Clear()
                ' Items are cleared first so repeated openings don't duplicate the two modes. The
                ' Text assignment then selects the stored mode.
                .Combo_LoanMode.Items.Add("รายปี")
                .Combo_LoanMode.Items.Add("รายเดือน")
                .Combo_LoanMode.Text = dt.Rows(0)("loan_mode").ToString

                ' คำนวณยอดคงเหลือทั้งหมด
                .Calculate_balance()

                ' --- โหลด ComboBox วิธีชำระ และบัญชีธนาคาร ---
                Sql = "
                SELECT DISTINCT payment_method
                FROM tbl_loan_payment
                ORDER BY payment_method ASC
            "
                cmd_excuteComboBoxAndListBox(.Combo_method)

                Sql = "
                SELECT DISTINCT Book_Name
                FROM TB_Book_Bank
                WHERE Book_Status = 'เปิดใช้'
                  AND Activate8 = '1'
                ORDER BY Book_Name ASC
            "
                cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

                ' Cleared so a book id left by an earlier edit on the shared dialog doesn't carry
                ' into a new payment.
                .Lbl_Book_ID.Text = ""

                ' --- Reset กล่องข้อมูลเป็นค่าเริ่มต้น ---
                .XtraTabControl1.SelectedTabPageIndex = 0
                .DateTimePicker1.Value = Today
                .txt_payment_no.Enabled = True
                .txt_contract_no_view.Enabled = False
                .btn_Confrim.Enabled = True
                .btn_Confrim.Text = "บันทึกข้อมูล"
                .btn_Confrim.ForeColor = Color.Blue
            End With
        Catch ex As Exception
            msg_confirm($"เกิดข้อผิดพลาด : {ex.Message}", $"แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        ' Stops only when both ids are empty; if just one is set, the queries below still run.
        If payment_id = "" AndAlso contract_id = "" Then
            msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        With frm_Loan_paid
            .contract_id = contract_id
            .get_data_loan()
            .get_creditor()
            .XtraTabControl1.SelectedTabPageIndex = 0
            ' ================= แก้ไขข้อมูล =================
            Dim Val_1 = "payment_id = '" & payment_id & "'"
            ' Loads the single payment with its bank book name. Row 0 is read below, so the
            ' payment must still exist.
            Sql = $"SELECT 
                    payment_id, payment_no, contract_id, payment_date, 
                    payment_amount, payment_method, remark, lp.book_id, bk.Book_Name
                    FROM dbo.tbl_loan_payment lp
					LEFT OUTER JOIN dbo.TB_Book_Bank AS bk ON lp.book_id = bk.Book_ID
                 WHERE {Val_1}"
            Dim dt = cmd_excuteTeDataTable()
            .payment_id = dt.Rows(0)("payment_id").ToString
            .txt_payment_no.Text = dt.Rows(0)("payment_no").ToString
            ' The number of an existing payment is locked, while the add and pay paths enable it.
            .txt_payment_no.Enabled = False
            '----combo_method
            Sql = "select Distinct payment_method from tbl_loan_payment Order by payment_method ASC"
            cmd_excuteComboBoxAndListBox(.Combo_method)
            .Combo_method.Text = dt.Rows(0)("payment_method").ToString
            ' The date goes through ToString and CDate, so it is parsed under the current culture.
            .DateTimePicker1.Value = CDate(dt.Rows(0)("payment_date").ToString)
            .txt_payment_amount.Text = CDbl(dt.Rows(0)("payment_amount")).ToString("#,##0.00")
            .txt_pay_remark.Text = dt.Rows(0)("remark").ToString

            Sql = "select Distinct (Book_Name)as Book_Name from TB_Book_Bank 
            Where Book_Status='เปิดใช้' AND (Activate8='1')
            Order by Book_Name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            .Combo_Book_Name.Text = dt.Rows(0)("Book_Name").ToString
            ' DataTable column lookup ignores case, so "Book_ID" finds the selected book_id
            ' column.
            .Lbl_Book_ID.Text = dt.Rows(0)("Book_ID").ToString

#Region "คำนวณยอดคงเหลือ"
            'เอายอดคงเหลือใน SQL---------------------------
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
                    COALESCE(lc.total_amount, 0) - COALESCE(pa.payment_amount, 0) AS balance
                FROM dbo.tbl_loan_contract lc
                LEFT JOIN cte_payment_amount pa ON lc.contract_id = pa.contract_id
                WHERE lc.contract_id='{contract_id}'"
            Dim dt1 = cmd_excuteTeDataTable()
            ' The stored balance already subtracts this payment, so its amount is added back to
            ' give what may be paid while editing. For example, a balance of 5,000 with this
            ' payment at 2,000 gives 7,000. payment_amount is the Tag string, parsed here by CDbl.
            .balance_amount = CDbl(dt1.Rows(0)("balance")) + CDbl(payment_amount)
            .Calculate_balance()
#End Region
            .txt_contract_no_view.Enabled = False

            .btn_Confrim.Enabled = True
            ' The caption and red colour mark edit mode on the shared dialog; the add and pay
            ' paths set them back.
            .btn_Confrim.Text = "แก้ไขข้อมูล"
            .btn_Confrim.ForeColor = Color.Red
            .ShowDialog()
        End With

    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' Declining returns before any database change.
        If confirm("คุณต้องการลบเลขที่ชำระ ( " & payment_no & " ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Sql = "delete from tbl_loan_payment where payment_id = '" & payment_id & "'"
        ' The grid is reloaded and success reported only when a row was actually deleted; zero
        ' affected rows shows nothing.
        If cmd_excuteNonquery() > 0 Then
            PlaySoundEffect_Delete()
            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูล ( " & payment_no & " ) สำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub btn_print_preview_Click(sender As Object, e As EventArgs) Handles btn_print_preview.Click

        If payment_id = "" AndAlso contract_id = "" Then
            msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
            Exit Sub
        End If
        print_preview_paid_bill(payment_id)
    End Sub
    ''' <summary>
    ''' Builds the single-payment bill. The report reads its rows through its own SqlDataSource,
    ''' while the shop header comes from a separate direct query.
    ''' </summary>
    Friend Function print_preview_paid_bill(payment_id As String) As String
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            Dim Val_1 = "lp.payment_id = '" & payment_id & "'"
            Sql = $"SELECT 
                    lp.payment_id, 
					lp.payment_no, 
					FORMAT(lp.payment_date,'dd MMM yy','TH')As payment_dateTH,
                    lp.payment_amount, 
					lp.payment_method, 
					lp.remark, 
					lp.book_id, 
					bk.Book_Name,
					lc.contract_no, 
					FORMAT(lc.contract_date,'dd MMM yy','TH')As contract_dateTH,
					ld.creditor_code,
					ld.creditor_name,
					ld.address,
					ld.phone
                    FROM dbo.tbl_loan_payment lp
					LEFT OUTER JOIN dbo.TB_Book_Bank AS bk ON lp.book_id = bk.Book_ID
					LEFT OUTER JOIN dbo.tbl_loan_contract lc ON lp.contract_id=lc.contract_id
					LEFT OUTER JOIN dbo.tbl_loan_creditor AS ld ON lc.creditor_id = ld.creditor_id
                 WHERE {Val_1}"

            Dim rpt As New Print_preview_paid_bill

            Dim DataSql As New Telerik.Reporting.SqlDataSource()
            ' An empty setting selects Cn_Report and any other value selects Cn_Report2; both
            ' branches use the same query.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DataSql.ConnectionString = Cn_Report
                DataSql.SelectCommand = Sql
            Else
                DataSql.ConnectionString = Cn_Report2
                DataSql.SelectCommand = Sql
            End If

            ' Get Data for Report
            Sql = $"select * from tb_Shop"
            ' Sql is reused here only after its text was handed to SelectCommand, so the report
            ' keeps the payment query. Row 0 of tb_Shop must exist.
            Dim DsPic = cmd_excuteTeDataTable()
            rpt.txt_shop_name.Value = DsPic.Rows(0)("Shop_Name").ToString()
            rpt.txt_shop_name_sine.Value = DsPic.Rows(0)("Shop_Name").ToString()
            rpt.txt_shop_add.Value = DsPic.Rows(0)("Shop_Address").ToString() & " " & DsPic.Rows(0)("Shop_Address2").ToString() & " " & DsPic.Rows(0)("Shop_Phone").ToString()

            ' Any failure while loading the logo is ignored and the report is shown without it.
            ' This covers a Pic value that doesn't cast to bytes and bytes that aren't an image.
            Try
                'Get picture
                Dim PicByte() As Byte = DsPic.Rows(0)("Pic")
                Dim ms_Pic As New IO.MemoryStream(PicByte)
                rpt.PictureBox1.Value = Image.FromStream(ms_Pic)
            Catch ex As Exception

            End Try

            ' The report runs its query against the database itself when RefreshReport renders it.
            rpt.DataSource = DataSql ' * ส่ง Sql เข้า
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Function

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        print_report_loan_paid_list()
    End Sub

    ''' <summary>
    ''' Rebuilds the same filters and query as Get_Data_To_GridView1, so the printed list matches
    ''' the grid. A change to either one needs the same change in the other.
    ''' </summary>
    Private Sub print_report_loan_paid_list()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            ' --- ตัวแปรสำหรับตัวหนังสือที่จะค้นหา ---
            Dim Search_Text As String = Replace(CleanTextinput(Txt_Search.Text), "'", "''")

            ' --- ตัวแปรสำหรับ DateTime ---
            Dim Value_datetime As String = "payment_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

            Dim filterSingNumber As String = $"AND (contract_no Like '%{Search_Text}%' OR 
            creditor_name Like '%{Search_Text}%')"

            Dim filterComboBox As String = ""

            ' --- ประเภทการกู้ ---
            If Not String.IsNullOrEmpty(Combo_loan_type_name.Text) AndAlso
       Combo_loan_type_name.Text <> "ทั้งหมด" Then

                filterComboBox = $"AND loan_type_name = '{Combo_loan_type_name.Text.Replace("'", "''")}'"
            End If

            Sql = $"SELECT 
	            lc.contract_id, 
	            lc.contract_no, 
	            lc.contract_date,
                FORMAT(lc.contract_date,'dd MMM yy','TH')As contract_dateTH,
	            lt.loan_type_name, 
	            ld.creditor_name,
				lp.payment_id,
				lp.payment_no,
				lp.payment_date,
				FORMAT(lp.payment_date,'dd MMM yy','TH')As payment_dateTH,
				lp.payment_method,
				lp.remark,
				lp.payment_amount
            FROM dbo.tbl_loan_contract AS lc 
            LEFT OUTER JOIN dbo.tbl_loan_type AS lt ON lc.loan_type_id = lt.loan_type_id 
            LEFT OUTER JOIN dbo.tbl_loan_creditor AS ld ON lc.creditor_id = ld.creditor_id
			LEFT OUTER JOIN dbo.tbl_loan_payment AS lp ON lc.contract_id = lp.contract_id
            WHERE {Value_datetime} {filterSingNumber} {filterComboBox}"


            Dim rpt As New Report_loan_paid_list

            Dim DataSql As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DataSql.ConnectionString = Cn_Report
                DataSql.SelectCommand = Sql
            Else
                DataSql.ConnectionString = Cn_Report2
                DataSql.SelectCommand = Sql
            End If

            ' Get Data for Report
            Sql = $"select * from tb_Shop"
            ' Overwriting Sql here leaves the report query alone, since its text was already
            ' copied into SelectCommand.
            Dim DsPic = cmd_excuteTeDataTable()
            rpt.txt_shop_name.Value = DsPic.Rows(0)("Shop_Name").ToString()
            rpt.txt_shop_add.Value = DsPic.Rows(0)("Shop_Address").ToString() & " " & DsPic.Rows(0)("Shop_Address2").ToString() & " " & DsPic.Rows(0)("Shop_Phone").ToString()

            Try
                'Get picture
                Dim PicByte() As Byte = DsPic.Rows(0)("Pic")
                Dim ms_Pic As New IO.MemoryStream(PicByte)
                rpt.PictureBox1.Value = Image.FromStream(ms_Pic)
            Catch ex As Exception

            End Try

            rpt.DataSource = DataSql ' * ส่ง Sql เข้า
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

End Class
