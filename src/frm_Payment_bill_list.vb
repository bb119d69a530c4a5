''' <summary>
''' Lists supplier payment bills for a date range in a grid and lets the user open, print, edit or
''' cancel a selected bill. Search_Data_To_DataGridView1 builds one SQL query that returns detail
''' rows, one subtotal row per month and a final grand-total row, and the grid is painted from that
''' result row by row. Clicking a detail row stores its payment_id, payment_number and
''' payment_status in the form fields, and the print, edit and cancel handlers then read those
''' fields. Opening a new bill or editing one fills the shared frm_Payment_create_bill instance and
''' shows it modally.
''' </summary>
Public Class frm_Payment_bill_list
    Dim payment_id As String
    Dim payment_number As String
    Dim payment_status As String
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Payment_bill_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait cursor covers filling the combos from the database; the first search does not
        ' run here but on the first Activated event.
        Cursor.Current = Cursors.WaitCursor
        '============================================
        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ชำระแล้ว")
        combo_Status.Items.Add("ทั้งหมด")
        ' The last entry, "ทั้งหมด", is the "all" choice: Search_Data_To_DataGridView1 adds no
        ' status condition while it is selected.
        combo_Status.Text = "ทั้งหมด"
        '============================================
        M_cd.Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        ' The "all" entry is appended after the helper fills the dealer names, so it sits at the
        ' end of the list, and it is preselected so the first search is not narrowed to one
        ' dealer.
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"
        '============================================
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        '============================================
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 are frozen so they stay visible when the grid scrolls sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With
    End Sub

    Private Sub frm_invoice_AP_bill_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The flag gates a reload on each activation. The first activation sets it and searches. A
        ' successful search clears it, so the next activation searches again. If the search
        ' throws, the flag stays set, so returning to the form does not repeat the error dialog.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        ' The Focused check means only a user's own selection triggers a search, not the items or
        ' text set from code in the Load handler.
        If combo_Status.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_create.Click
        ' The shared default instance of the create form is reset and prepared for a new bill; the
        ' edit handler fills the same instance with stored data instead.
        With frm_Payment_create_bill
            .Clear_TextBox()
            .Txt_bill_Number.Enabled = True
            M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_create_by)
            ' The logged-in user's full name is appended after the user list and selected as the
            ' creator.
            .Combo_create_by.Items.Add(M_permiss.Login_Fullname)
            .Combo_create_by.Text = M_permiss.Login_Fullname
            .Combo_payment_method.Items.Clear()
            .Combo_payment_method.Items.Add("เงินสด")
            .Combo_payment_method.Items.Add("เงินโอน")
            .Combo_payment_method.Items.Add("เช็ค")
            ' New bills default to the transfer method and the paid status.
            .Combo_payment_method.Text = "เงินโอน"
            .Combo_status.Items.Clear()
            .Combo_status.Items.Add("รออนุมัติ")
            .Combo_status.Items.Add("อนุมัติ")
            .Combo_status.Items.Add("ชำระแล้ว")
            .Combo_status.Text = "ชำระแล้ว"
            '============================================
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate5='1' 
                Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_MybookName)
            ' The supplier box is re-enabled here because the edit handler may have disabled it on
            ' this same form instance.
            .txt_supplier_id.Enabled = True
            ' ShowDialog blocks until the create form closes; this list is not refreshed here.
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Friend scope lets other code in the same assembly trigger a refresh of this grid.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' The free-text search is cleaned by the helper before it is put into the LIKE
                ' patterns. The result matches either the bill number or the dealer name anywhere
                ' in the text.
                Dim safetxt_search As String = M_gn.CleanTextinput(txt_search.Text)
                Dim SqlWhere As String = "payment_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND 
                (payment_number Like '%" & safetxt_search & "%' OR DL_Name Like '%" & safetxt_search & "%')"
                ' Status and dealer conditions are added only when the matching combo is not on
                ' the "all" entry; single quotes in the text are doubled so they stay inside the
                ' SQL literal.
                If combo_Status.Text <> "ทั้งหมด" Then
                    SqlWhere &= " AND payment_status = '" & combo_Status.Text.Replace("'", "''") & "'"
                End If
                If combo_dealer_Name.Text <> "ทั้งหมด" Then
                    SqlWhere &= " AND DL_Name = '" & combo_dealer_Name.Text.Replace("'", "''") & "'"
                End If

                ' BillItemTotal sums item amounts per payment, and BillMain joins it to the header
                ' and dealer, using 0 when a header has no items. MonthlySummary groups BillMain
                ' by year and month, and TotalSummary sums all of it. The ORDER BY puts the NULL
                ' group_month of the total last through '9999-12-31', then Rows_order, so each
                ' month's detail rows (1) come before its subtotal (2). Example: two January
                ' payments and one February payment give Jan, Jan, Jan subtotal, Feb, Feb
                ' subtotal, grand total.
                M_cd.Sql = String.Format("
                    WITH 
                    BillItemTotal AS ( 
	                    SELECT 
		                    payment_id,
		                    SUM(paid_amount) AS paid_amount
	                    FROM tbl_payment_item
	                    GROUP BY payment_id
                    ),

                    BillMain AS (
	                    SELECT 
			                        pm.payment_id,
			                        pm.payment_number,
			                        pm.payment_date,
			                        FORMAT(pm.payment_date, 'dd MMM yyyy', 'th-TH') AS payment_dateTH,
			                        dl.DL_Name,
			                        dl.DL_Phone,
			                        pm.payment_method,
			                        pm.bank_name,
			                        pm.book_name,
			                        pm.payment_ref,
			                        pm.remark,
			                        pm.created_by,
			                        ISNULL(i.paid_amount, 0) AS paid_amount,
			                        pm.payment_status,
			                        CAST(FORMAT(pm.payment_date, 'yyyy-MM-01') AS DATE) AS group_month,
		                            1 AS Rows_order
	                    FROM tbl_payment_header pm
	                    LEFT JOIN TB_Dealer dl ON pm.supplier_id = dl.DL_ID
	                    LEFT JOIN BillItemTotal i ON pm.payment_id = i.payment_id
                        WHERE {0}
                    ),

				MonthlySummary AS (
						SELECT 
			                        NULL AS payment_id,
									NULL AS payment_number,
			                        NULL AS payment_date,
			                        FORMAT(MIN(payment_date), 'MMM yyyy', 'th-TH') AS payment_dateTH,
			                        NULL AS DL_Name,
			                        NULL AS DL_Phone,
			                        NULL AS payment_method,
			                        NULL AS bank_name,
					 NULL AS book_name,
			                        NULL AS payment_ref,
			                        NULL AS remark,
			                        NULL AS created_by,
			                        SUM(ISNULL(paid_amount, 0)) AS paid_amount,
			                        NULL AS payment_status,
			                        CAST(FORMAT(MIN(payment_date), 'yyyy-MM-01') AS DATE) AS group_month,
									 2 AS Rows_order
						FROM BillMain
						GROUP BY YEAR(payment_date), MONTH(payment_date)
					),

                    TotalSummary AS (
	                    SELECT 
								NULL AS payment_id,
                                NULL AS payment_number,
								NULL AS payment_date,
		                        NULL AS payment_dateTH,
		                        NULL AS DL_Name,
		                        NULL AS DL_Phone,
		                        NULL AS payment_method,
		                        NULL AS bank_name,
                                NULL AS book_name,
		                        NULL AS payment_ref,
		                        NULL AS remark,
		                        NULL AS created_by,
		                        SUM(ISNULL(paid_amount, 0)) AS paid_amount,
                                NULL AS payment_status,
								NULL AS group_month,
		                        3 AS Rows_order
	                    FROM BillMain
                    )

                    SELECT * FROM (
	                    SELECT * FROM BillMain
	                    UNION ALL
	                    SELECT * FROM MonthlySummary
	                    UNION ALL
	                    SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY
	                    ISNULL(group_month, '9999-12-31'),
	                    Rows_order,
	                    payment_id
                    ", SqlWhere)
                ' Because TotalSummary aggregates with no GROUP BY, the query returns the single
                ' grand-total row even when no payment matches, so the row count is not zero in
                ' that case.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Clearing first and adding exactly one grid row per DataTable row keeps grid row
                ' r aligned with dt row r throughout the loop.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    Dim i As Integer = 0
                    For r As Integer = 0 To dt.Rows.Count - 1
                        ' The fresh text cell is used only by the summary branches to replace cell
                        ' 0.
                        Dim c0 As New DataGridViewTextBoxCell()
                        .Rows.Add()
                        .Rows(r).Height = 35
                        If dt.Rows(r)("Rows_order") = 1 Then
                            ' Only detail rows get a Tag. The click handler reads the id, number
                            ' and status back from this tuple and treats an untagged row as a
                            ' summary.
                            .Rows(r).Tag = Tuple.Create(dt.Rows(r)("payment_id").ToString, dt.Rows(r)("payment_number").ToString, dt.Rows(r)("payment_status").ToString)
                            i += 1
                            ' The running number counts detail rows only, so the numbering
                            ' continues across month subtotals without gaps.
                            .Rows(r).Cells(1).Value = i
                            .Rows(r).Cells(2).Value = dt.Rows(r)("payment_dateTH").ToString
                            .Rows(r).Cells(3).Value = dt.Rows(r)("payment_number").ToString
                            .Rows(r).Cells(4).Value = dt.Rows(r)("DL_Name").ToString
                            .Rows(r).Cells(6).Value = dt.Rows(r)("payment_status").ToString
                            .Rows(r).Cells(7).Value = dt.Rows(r)("payment_ref").ToString
                            .Rows(r).Cells(8).Value = dt.Rows(r)("payment_method").ToString
                            ' The book name and bank name share one cell, separated by a space.
                            .Rows(r).Cells(9).Value = dt.Rows(r)("book_name").ToString & " " & dt.Rows(r)("bank_name").ToString
                            .Rows(r).Cells(10).Value = dt.Rows(r)("remark").ToString
                            ' A paid bill is shown all in grey, with its number and status in
                            ' green. Every other status shows the number and status in red.
                            If dt.Rows(r)("payment_status").ToString = "ชำระแล้ว" Then
                                For c As Integer = 0 To .Columns.Count - 1
                                    .Rows(r).Cells(c).Style.ForeColor = Color.Gray
                                Next
                                .Rows(r).Cells(3).Style.ForeColor = Color.Green
                                .Rows(r).Cells(6).Style.ForeColor = Color.Green
                            Else
                                .Rows(r).Cells(3).Style.ForeColor = Color.Red
                                .Rows(r).Cells(6).Style.ForeColor = Color.Red
                            End If
                        ElseIf dt.Rows(r)("Rows_order") = 2 Then
                            .Rows(r).Height = 24
                            c0.Value = ""
                            ' Cell 0 is swapped for a plain empty text cell so summary rows show
                            ' nothing in that column. If the row then holds more cells than the
                            ' grid has columns, the cell at index 1 is removed.
                            .Rows(r).Cells(0) = c0 : If .Rows(r).Cells.Count > .Columns.Count Then .Rows(r).Cells.RemoveAt(1)
                            ' The month label comes from the summary's Thai month and year text,
                            ' right-aligned against the amount column next to it.
                            .Rows(r).Cells(4).Value = "รวม " & dt.Rows(r)("payment_dateTH").ToString
                            .Rows(r).Cells(4).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For c As Integer = 0 To .Columns.Count - 1
                                .Rows(r).Cells(c).Style.BackColor = Color.LightGray
                            Next
                        ElseIf dt.Rows(r)("Rows_order") = 3 Then
                            .Rows(r).Height = 24
                            c0.Value = ""
                            ' The grand-total row gets the same cell-0 swap as the monthly row,
                            ' plus bold text across every cell.
                            .Rows(r).Cells(0) = c0 : If .Rows(r).Cells.Count > .Columns.Count Then .Rows(r).Cells.RemoveAt(1)

                            .Rows(r).Cells(4).Value = "รวมทั้งหมด "
                            .Rows(r).Cells(4).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For c As Integer = 0 To .Columns.Count - 1
                                .Rows(r).Cells(c).Style.BackColor = Color.LightGray
                                .Rows(r).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            Next
                        End If
                        ' The amount is written for every row type, so detail, subtotal and total
                        ' amounts all land in column 5, formatted with thousands separators and
                        ' two decimals.
                        .Rows(r).Cells(5).Value = M_gn.SafeToDoubleString(dt.Rows(r)("paid_amount"), "#,##0.00")
                    Next
                End If
            End With
            ' Clearing the flag only after a full successful fill lets the next activation reload
            ' the grid.
            LoadErrorShown = False
        Catch ex As Exception
            ' Any failure in building, querying or filling is reported in one message box; the
            ' grid keeps whatever rows were added before the exception.
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' ตรวจสอบว่าคลิกแถวจริง ๆ และไม่ใช่คลิก Header
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                ' ดึงค่าจาก Tag (ถ้ามี)
                If row.Tag IsNot Nothing Then
                    Dim data = DirectCast(row.Tag, Tuple(Of String, String, String))
                    payment_id = data.Item1
                    payment_number = data.Item2
                    payment_status = data.Item3
                    ' The action menu opens only from the column whose header text is "..." and
                    ' appears at the mouse's screen position.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        Dim p As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(p)
                    End If
                Else
                    ' Clicking a subtotal or total row clears the id and status, so the menu
                    ' actions have no bill to act on.
                    payment_id = Nothing
                    payment_status = Nothing
                End If
            End If
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Every opening starts from the restricted state, with both buttons disabled and labelled
        ' as limited, and then unlocks them only if the user holds the "chk_65" permission.
        Btn_pm_Edit.Enabled = False
        btn_pm_cancle.Enabled = False
        Btn_pm_Edit.Text = "2. แก้ใขใบชำระหนี้(จำกัดสิทธิ์)"
        btn_pm_cancle.Text = "3. ยกเลิกข้อมูลบิล(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_65") = True Then
            Btn_pm_Edit.Enabled = True
            btn_pm_cancle.Enabled = True
            Btn_pm_Edit.Text = "2. แก้ใขใบชำระหนี้"
            btn_pm_cancle.Text = "3. ยกเลิก/ลบบิล"
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_pm_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Printing uses the payment_id stored by the last row click.
        M_bill_document.Fuc_Print_Preview_bill_payment(payment_id)
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_pm_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Payment_create_bill
            ' The header row is looked up by the payment_id from the last row click. The bank book
            ' join supplies the display name that is later matched against the book combo.
            M_cd.Sql = String.Format("
	        SELECT 
				pm.payment_id,
				pm.payment_number,
				pm.payment_date,
                pm.supplier_id,
				dl.DL_ID,
				dl.DL_Name,
				dl.DL_Phone,
				pm.payment_method,
				pm.bank_name,
				pm.book_name,
                pm.book_number,
				pm.payment_ref,
				pm.remark,
				pm.created_by,
				pm.payment_status,
                (bk.Book_Name+' '+bk.Book_Loca)as Mybook_name
	        FROM tbl_payment_header pm
	        LEFT JOIN TB_Dealer dl ON pm.supplier_id = dl.DL_ID
            LEFT JOIN TB_Book_Bank bk ON pm.mybook_id=bk.bookid
            Where pm.payment_id='" & payment_id & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            ' When no header row is found, the create form is not opened and a not-found message
            ' is shown instead.
            If dt.Rows.Count > 0 Then
                .header_id = dt.Rows(0)("payment_id").ToString
                .supplier_id = dt.Rows(0)("supplier_id").ToString
                .Txt_bill_Number.Text = dt.Rows(0)("payment_number").ToString
                ' The date goes through its string form and CDate, so it depends on the current
                ' culture being able to parse that text.
                .DateTimePicker1.Value = CDate(dt.Rows(0)("payment_date").ToString)
                .txt_bank_name.Text = dt.Rows(0)("bank_name").ToString
                .txt_book_name.Text = dt.Rows(0)("book_name").ToString
                .txt_book_number.Text = dt.Rows(0)("book_number").ToString

                .Combo_payment_method.Items.Clear()
                .Combo_payment_method.Items.Add("เงินสด")
                .Combo_payment_method.Items.Add("เงินโอน")
                .Combo_payment_method.Items.Add("เช็ค")
                ' The combos are rebuilt before their text is set, so the stored method and status
                ' can match a list entry.
                .Combo_payment_method.Text = dt.Rows(0)("payment_method").ToString
                .Combo_status.Items.Clear()
                .Combo_status.Items.Add("รออนุมัติ")
                .Combo_status.Items.Add("อนุมัติ")
                .Combo_status.Items.Add("ชำระแล้ว")
                .Combo_status.Text = dt.Rows(0)("payment_status").ToString
                '============================================
                M_cd.Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_create_by)
                .Combo_create_by.Items.Add(M_permiss.Login_Fullname)
                ' The login name is added and selected first, and then the stored creator from the
                ' record replaces the combo text.
                .Combo_create_by.Text = M_permiss.Login_Fullname
                .Combo_create_by.Text = dt.Rows(0)("created_by").ToString
                .payment_ref_memo = dt.Rows(0)("payment_ref").ToString
                .txt_payment_ref.Text = dt.Rows(0)("payment_ref").ToString
                .Txt_Remark.Text = dt.Rows(0)("remark").ToString
                ' This is called after supplier_id has been assigned above, so the create form can
                ' show the supplier for this bill.
                .Show_supplierName()
                '============================================
                M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate5='1' 
                Order by Book_Name ASC"
                ' The book list holds only books marked as in use. A bill whose book is no longer
                ' in that list still has its name written as combo text.
                M_cd.cmd_excuteComboBoxAndListBox(.Combo_MybookName)
                .Combo_MybookName.Text = dt.Rows(0)("Mybook_name").ToString

                ' The items are read through the header and invoice joins, so each line carries
                ' its invoice number, document number and Thai-formatted invoice and due dates.
                M_cd.Sql = String.Format("
	               SELECT 
						i.payment_id,
						i.pj_id,
						i.h_id,
						i.invoice_id,
						iv.invoice_number,
						i.paid_amount,
						iv.invoice_no,
                        FORMAT(iv.invoice_date,'dd MMM yy','TH')AS invoice_dateTH,
						FORMAT(iv.due_date,'dd MMM yy','TH')AS due_dateTH,
						i.paid_amount,
						i.remark
	                    FROM tbl_payment_header pm
	                    LEFT JOIN TB_Dealer dl ON pm.supplier_id = dl.DL_ID
						LEFT JOIN tbl_payment_item i ON pm.payment_id=i.payment_id
						LEFT JOIN tbl_invoice_Header_ap iv ON i.invoice_id=iv.invoice_id
                    Where i.payment_id='" & payment_id & "'")
                Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable()
                With .DataGridView1_payment
                    .Rows.Clear()
                    If dt2.Rows.Count > 0 Then
                        For r As Integer = 0 To dt2.Rows.Count - 1
                            .Rows.Add()
                            .Rows(r).Height = 28
                            ' The first three cells hold the invoice, project and header ids; the
                            ' visible sequence starts at 1 in cell 3.
                            .Rows(r).Cells(0).Value = dt2.Rows(r)("invoice_id").ToString
                            .Rows(r).Cells(1).Value = dt2.Rows(r)("pj_id").ToString
                            .Rows(r).Cells(2).Value = dt2.Rows(r)("h_id").ToString
                            .Rows(r).Cells(3).Value = r + 1
                            .Rows(r).Cells(4).Value = dt2.Rows(r)("invoice_dateTH").ToString
                            .Rows(r).Cells(5).Value = dt2.Rows(r)("invoice_number").ToString
                            .Rows(r).Cells(6).Value = dt2.Rows(r)("invoice_no").ToString
                            .Rows(r).Cells(7).Value = dt2.Rows(r)("due_dateTH").ToString
                            .Rows(r).Cells(8).Value = M_gn.SafeToDoubleString(dt2.Rows(r)("paid_amount"), "#,##0.00")
                            .Rows(r).Cells(9).Value = dt2.Rows(r)("remark").ToString
                        Next
                    End If
                End With

                .Txt_bill_Number.Enabled = False
                ' Totals are recalculated only after the item grid is filled, so they reflect the
                ' loaded lines.
                .CalculateTotal()
                ' The supplier box is locked only when the bill already has a supplier; the bill
                ' number is always locked when editing.
                If Not String.IsNullOrEmpty(.supplier_id) Then
                    .txt_supplier_id.Enabled = False
                End If
                ' The save button is relabelled and shown in red so the shared form acts as an
                ' edit form.
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                .ShowDialog()
            Else
                M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
            End If
        End With
    End Sub

    Private Sub btn_po_cancle_Click(sender As Object, e As EventArgs) Handles btn_pm_cancle.Click
        ' The confirmation warns that deleting leaves a gap in the bill numbering. Answering No
        ' stops here before anything is deleted.
        If M_cd.confirm("การลบจะทำให้เลขที่บิลไม่ต่อเนื่อง" & vbCrLf &
                        "คุณต้องการยกเลิกรายการของบิลนี้ (" & payment_number & ")   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        ' Item rows are deleted before the header, so no items remain pointing at a removed
        ' header.
        M_cd.Sql = "select count (*) from tbl_payment_item Where payment_id='" & payment_id & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_payment_item Where payment_id='" & payment_id & "'"
            M_cd.cmd_excuteNonquery()
        End If
        M_cd.Sql = "select count (*) from tbl_payment_header Where payment_id='" & payment_id & "'"
        ' If no header row exists, the handler ends without a message or a refresh.
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_payment_header Where payment_id='" & payment_id & "'"
            If M_cd.cmd_excuteNonquery = 0 Then
                M_cd.msg_confirm("ยกเลิกรายการ ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                ' The list is reloaded only after a successful header delete, and then the success
                ' message is shown.
                Search_Data_To_DataGridView1()
                M_cd.msg_ok("ยกเลิกรายการสำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub

End Class
