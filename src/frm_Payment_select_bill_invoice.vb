' Lets the user filter accounts-payable invoices by date range, project, home and dealer, then
' send the chosen ones to frm_Payment_create_bill. Load fills the three combo boxes, each ending
' with a sentinel entry that switches its filter off, and Search_Data_To_DataGridView1 then builds
' a WHERE clause from them and fills DataGridView1. Rows that already have a payment number are
' greyed, and their column 11 cell is swapped for a read-only text cell, so Btn_confirm_Click,
' which reads only check-box cells, skips them. Confirmed rows are read again from the database
' and appended to the other form's DataGridView1_payment, and all of them must share one
' supplier_id. Each query is assigned to Sql right before the parameterless helper that runs it.
Imports DevExpress.Utils
Public Class frm_Payment_select_bill_invoice
    ''' <summary>
    ''' Order matters here. The columns are configured after the combo boxes are filled, and
    ''' get_combo_homeName runs before the first search because the search compares
    ''' combo_H_Home.Text with the sentinel. If the home box were still empty, the filter H_Name =
    ''' '' would be added and no row would match.
    ''' </summary>
    Private Sub frm_Payment_select_bill_invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        ' The combo-box helper takes no query argument, so Sql is set immediately before each
        ' call. The sentinel entry is appended after the query results and then shown as the
        ' current text.
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"
        Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        ' The default range covers the whole current month; any day in March gives 1 March to 31
        ' March.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill  ' มันจะยืดขยายเท่าๆกัน
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 0 holds the hidden invoice_id that Btn_confirm_Click reads back, while
            ' columns 1, 5 and 6 show the row number, invoice number and dealer name.
            .Columns(0).Visible = False
            .Columns(1).Width = 50
            .Columns(5).Width = 140
            .Columns(6).Width = 300
        End With
        get_combo_homeName()
        Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' The Focused test limits reloads to user selections, so changes made by code while the box
    ''' lacks focus, such as setting Text in Load, run no query. Changing the project refills the
    ''' home list first, so a home from the old project cannot stay selected.
    ''' </summary>
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        If combo_PJ_Name.Focused Then
            get_combo_homeName()
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' For a specific project, the home list is loaded through the join on PJ_ID. For the sentinel,
    ''' it is cleared to hold only the sentinel, so the home filter is off whenever the project
    ''' filter is.
    ''' </summary>
    Private Sub get_combo_homeName()
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Each filter is appended with AND only when its box shows something other than
                ' the sentinel. Single quotes in names are doubled, so a name containing a quote
                ' stays inside its string literal.
                Dim sqlWhereTB_po_ho As String = "invoice_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    sqlWhereTB_po_ho += " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                End If
                If combo_H_Home.Text <> "ทั้งหมด" Then
                    sqlWhereTB_po_ho += " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
                End If
                If combo_dealer_Name.Text <> "ทั้งหมด" Then
                    ' The dealer filter is a prefix match, so choosing ABC also lists invoices of
                    ' a dealer named ABC Trading. This is why Btn_confirm_Click still checks that
                    ' all chosen invoices share one supplier.
                    sqlWhereTB_po_ho += " AND DL_Name Like '" & combo_dealer_Name.Text.Replace("'", "''") & "%'"
                End If
                ' BillItemTotal sums item lines once per invoice, so the header join yields one
                ' row per invoice. amount_after_discount is goods plus service minus item and
                ' header discounts, e.g. 1000 + 200 - (50 + 100) = 1050. OUTER APPLY keeps
                ' invoices without payments, leaving payment_number NULL; otherwise it takes one
                ' payment number, ranking payments whose status equals the literal in the CASE
                ' first, then the highest payment_id.
                Sql = String.Format("
                WITH 
                    BillItemTotal AS ( 
	                    SELECT 
		                    invoice_id,
		                    SUM(quantity) AS total_Qty,
		                    SUM(quantity * unit_price) AS total_price,
		                    SUM(quantity * unit_service_cost) AS total_priceS,
		                    SUM(discount_amount) AS discount_item
	                    FROM tbl_invoice_item_ap
	                    GROUP BY invoice_id
                    )
	                    SELECT 
		                    FORMAT(iv.invoice_date, 'dd MMM yy', 'TH') AS invoice_dateTH,
		                    pj.PJ_Name,
		                    h.H_Name,
							iv.pj_id,
							iv.h_id,
                            iv.invoice_id,
		                    iv.po_id,
		                    iv.invoice_number,
		                    iv.invoice_date,
		                    iv.created_by,
		                    iv.supplier_id,
		                    iv.remark,
		                    iv.created_at,
		                    dl.DL_Name,
		                    dl.DL_Phone,
                            iv.invoice_no,
                            FORMAT(due_date, 'dd MMM yy', 'TH') AS due_dateTH,
							iv.due_date,
							iv.amount_due,
		                    ISNULL(i.total_Qty, 0) AS total_Qty,
		                    CAST(ISNULL(i.total_price, 0) AS DECIMAL(18,2)) AS total_price,
		                    CAST(ISNULL(i.total_priceS, 0) AS DECIMAL(18,2)) AS total_priceS,
		                    CAST((ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0)) AS DECIMAL(18,2)) AS total_before_discount,
		                    CAST(ISNULL(i.discount_item, 0) AS DECIMAL(18,2)) AS discount_item,
		                    CAST(ISNULL(iv.discount_amount, 0) AS DECIMAL(18,2)) AS discount_header,
		                    CAST((ISNULL(i.discount_item, 0) + ISNULL(iv.discount_amount, 0)) AS DECIMAL(18,2)) AS total_discount,
		                    CAST(
			                    (ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0) - 
			                    (ISNULL(i.discount_item, 0) + ISNULL(iv.discount_amount, 0)))
		                    AS DECIMAL(18,2)) AS amount_after_discount,
		                    iv.vat_type,
		                    iv.vat_percent,
		                    iv.vat_amount,
		                    iv.total_amount AS grand_total,
							pm.payment_number
	                    FROM tbl_invoice_Header_ap iv
	                    LEFT JOIN TB_Dealer dl ON iv.supplier_id = dl.DL_ID
	                    LEFT JOIN BillItemTotal i ON iv.invoice_id = i.invoice_id
	                    LEFT JOIN TB_Project pj ON iv.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON iv.h_id = h.H_ID
						OUTER APPLY (
							SELECT TOP 1 ph.payment_number
							FROM tbl_payment_item pmi
							INNER JOIN tbl_payment_header ph ON pmi.payment_id=ph.payment_id
							WHERE pmi.invoice_id=iv.invoice_id
							ORDER BY CASE WHEN ph.payment_status = N'ชำระแล้ว' THEN 0 ELSE 1 END, ph.payment_id DESC
						) pm
                        WHERE {0}
                        ORDER BY invoice_number
                ", sqlWhereTB_po_ho)
                ' The grid is cleared and rows are only appended, so grid row index equals table
                ' row index and row addresses both.
                Dim tb As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                If tb.Rows.Count > 0 Then
                    For row As Integer = 0 To tb.Rows.Count - 1
                        Dim Txt_Column_Qty As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(row).Height = 35
                        .Rows(row).Cells(0).Value = tb.Rows(row)("invoice_id").ToString
                        ' Cell 1 is a 1-based display number, so table row 0 shows 1.
                        .Rows(row).Cells(1).Value = row + 1
                        .Rows(row).Cells(2).Value = tb.Rows(row)("PJ_Name").ToString
                        .Rows(row).Cells(3).Value = tb.Rows(row)("H_Name").ToString
                        .Rows(row).Cells(4).Value = tb.Rows(row)("invoice_dateTH").ToString
                        .Rows(row).Cells(5).Value = tb.Rows(row)("invoice_number").ToString
                        .Rows(row).Cells(6).Value = tb.Rows(row)("DL_Name").ToString
                        .Rows(row).Cells(7).Value = tb.Rows(row)("invoice_no").ToString
                        .Rows(row).Cells(8).Value = tb.Rows(row)("due_dateTH").ToString
                        ' The pattern #,##0.00 renders 12345.5 as 12,345.50.
                        .Rows(row).Cells(9).Value = SafeToDoubleString(tb.Rows(row)("grand_total"), "#,##0.00")
                        .Rows(row).Cells(5).Style.ForeColor = Color.Blue

                        ' An empty payment_number, which is NULL from the OUTER APPLY, leaves the
                        ' row selectable. Otherwise the row is greyed from column 1 onward and
                        ' marked as not selectable.
                        If Not String.IsNullOrEmpty(tb.Rows(row)("payment_number").ToString) Then
                            .Rows(row).Cells(10).Value = tb.Rows(row)("payment_number").ToString
                            ' ตั้งเวลาตัวอักษรสีเทาถ้ามีเจ้าหนี้แล้ว
                            For col As Integer = 1 To .Columns.Count - 1
                                .Rows(row).Cells(col).Style.ForeColor = Color.Gray
                            Next

                            ' เพิ่ม TextBox ใส่ข้อความ
                            .Rows(row).Cells(11) = New DataGridViewTextBoxCell() : If .Rows(row).Cells.Count > .Rows(row).DataGridView.ColumnCount Then .Rows(row).Cells.RemoveAt(12)
                            .Rows(row).Cells(11).Value = "ไม่สามารถเลือกได้"
                            .Rows(row).Cells(11).Style.ForeColor = Color.Gray
                            .Rows(row).Cells(11).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            .Rows(row).Cells(11).ReadOnly = True
                        End If
                    Next
                End If
            End With
        Catch ex As Exception
            ' Any failure while building or running the query, or while filling the grid, shows
            ' the exception message. The cursor is reset afterward in both cases.
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_confirm_Click(sender As Object, e As EventArgs) Handles Btn_confirm.Click
        ' A specific dealer must be chosen before confirming; if the sentinel is still selected,
        ' the handler warns and stops here.
        If combo_dealer_Name.Text = "ทั้งหมด" Then
            msg_confirm("กรุณากรองชื่อเจ้าหนี้ !", "แจ้งเตือน")
            Exit Sub
        Else
            Dim count As Integer = 0
            With DataGridView1
                ' The first pass only counts ticked boxes so the confirmation dialog can show the
                ' number; three ticked rows give ( 3 ).
                For rowIndex = 0 To .Rows.Count - 1
                    Dim checkBoxCell = .Rows(rowIndex).Cells(11) ' index 11 = คอลัมน์เช็คบ็อกซ์
                    If TypeOf checkBoxCell Is DataGridViewCheckBoxCell Then
                        Dim isChecked As Boolean = Convert.ToBoolean(checkBoxCell.Value)
                        If isChecked Then
                            count += 1
                        End If
                    End If
                Next
                If count = 0 Then
                    msg_confirm("ยังไม่มีการเช็คเลือก !", "แจ้งเตือน")
                    Exit Sub
                End If
                If confirm("คุณต้องการยืนยันรายการ ( " & count & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                ' frm_Payment_create_bill is used through its default instance, so the rows go
                ' into that form's DataGridView1_payment and supplier_id.
                With frm_Payment_create_bill
                    For rowIndex = 0 To DataGridView1.Rows.Count - 1
                        Dim checkBoxCell = DataGridView1.Rows(rowIndex).Cells(11) ' index 11 = คอลัมน์เช็คบ็อกซ์
                        If TypeOf checkBoxCell Is DataGridViewCheckBoxCell Then
                            Dim isChecked As Boolean = Convert.ToBoolean(checkBoxCell.Value)
                            If isChecked Then
                                Dim txt_invoice_id As String = DataGridView1.Rows(rowIndex).Cells(0).Value?.ToString()
                                Dim txt_invoice_no As String = DataGridView1.Rows(rowIndex).Cells(5).Value?.ToString()

                                ' The header is read again by the hidden invoice_id rather than
                                ' taken from grid cells. This gives the voucher pj_id, h_id and
                                ' supplier_id, which the grid does not hold.
                                Sql = String.Format("
	                    SELECT 
		                    FORMAT(iv.invoice_date, 'dd MMM yy', 'TH') AS invoice_dateTH,
		                    pj.PJ_Name,
		                    h.H_Name,
                            iv.invoice_id,
							iv.pj_id,
							iv.h_id,
		                    iv.invoice_number,
		                    iv.supplier_id,
							iv.invoice_no,
							FORMAT(due_date, 'dd MMM yy', 'TH') AS due_dateTH,
							iv.amount_due,
		                    iv.total_amount AS grand_total
	                    FROM tbl_invoice_Header_ap iv
	                    LEFT JOIN TB_Dealer dl ON iv.supplier_id = dl.DL_ID
	                    LEFT JOIN TB_Project pj ON iv.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON iv.h_id = h.H_ID
                        WHERE iv.invoice_id='" & Replace(txt_invoice_id, "'", "''") & "'")
                                Dim tb As DataTable = cmd_excuteTeDataTable()
                                If tb.Rows.Count > 0 Then
                                    ' supplier_id is empty until the first invoice is added. After
                                    ' that, an invoice from another supplier clears the whole
                                    ' voucher grid, resets supplier_id and leaves without closing,
                                    ' discarding rows added earlier in this same loop.
                                    If Not String.IsNullOrEmpty(.supplier_id) Then
                                        If .supplier_id <> tb.Rows(0)("supplier_id").ToString Then
                                            .DataGridView1_payment.Rows.Clear()
                                            .supplier_id = ""
                                            msg_confirm("คุณสามารถเลือชำระตามชื่อเจ้าหนี้ได้ 1 ชื่อ ต่อ 1 ใบชำระหนี้ !", "แจ้งเตือน")
                                            Exit Sub
                                        End If
                                    End If

                                    ' An invoice already in the voucher stops the whole
                                    ' confirmation here, after the voucher details are refreshed
                                    ' and before Me.Close runs.
                                    For i As Integer = .DataGridView1_payment.Rows.Count - 1 To 0 Step -1
                                        Dim existingInvoiceID As String = .DataGridView1_payment.Rows(i).Cells(0).Value?.ToString()
                                        If existingInvoiceID = txt_invoice_id Then
                                            .Show_supplierName()
                                            .Show_supplierBookbank()
                                            .CalculateTotal()
                                            msg_confirm("รายการ ( " & txt_invoice_no & " ) คุณได้เลือกใว้แล้ว !", "แจ้งเตือน")
                                            Exit Sub
                                        End If
                                    Next

                                    ' A last row with an empty invoice id is dropped before
                                    ' appending, so the new invoice does not follow a blank row.
                                    If .DataGridView1_payment.Rows.Count > 0 Then
                                        Dim lastIndex As Integer = .DataGridView1_payment.Rows.Count - 1
                                        If .DataGridView1_payment.Rows(lastIndex).Cells(0).Value Is Nothing OrElse String.IsNullOrWhiteSpace(.DataGridView1_payment.Rows(lastIndex).Cells(0).Value.ToString()) Then
                                            .DataGridView1_payment.Rows.RemoveAt(lastIndex)
                                        End If
                                    End If

                                    .DataGridView1_payment.Rows.Add()
                                    Dim rowIndex_c = .DataGridView1_payment.Rows.Count - 1
                                    .DataGridView1_payment.Rows(rowIndex_c).Height = 28
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(0).Value = txt_invoice_id.ToString
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(1).Value = tb.Rows(0)("pj_id").ToString
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(2).Value = tb.Rows(0)("h_id").ToString
                                    ' The sequence number comes from the voucher grid; with two
                                    ' rows already present, the new row is numbered 3.
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(3).Value = rowIndex_c + 1
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(4).Value = tb.Rows(0)("invoice_dateTH").ToString
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(5).Value = tb.Rows(0)("invoice_number").ToString
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(6).Value = tb.Rows(0)("invoice_no").ToString
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(7).Value = tb.Rows(0)("due_dateTH").ToString
                                    .DataGridView1_payment.Rows(rowIndex_c).Cells(8).Value = SafeToDoubleString(tb.Rows(0)("grand_total"), "#,##0.00")
                                    ' Setting supplier_id after each successful add makes every
                                    ' later ticked row in this loop compare against it.
                                    .supplier_id = tb.Rows(0)("supplier_id").ToString
                                Else
                                    ' A missing header only warns, and the loop goes on with the
                                    ' remaining ticked rows.
                                    msg_confirm("ไม่พบรายการแจ้งหนี้ที่เลือก ! (" & txt_invoice_no & ")", "แจ้งเตือน")
                                End If
                            End If

                        End If
                    Next
                    ' Show_supplierName, Show_supplierBookbank and CalculateTotal run once after
                    ' all rows are added, and then this form closes.
                    .Show_supplierName()
                    .Show_supplierBookbank()
                    .CalculateTotal()
                End With
                Me.Close()
            End With
        End If
    End Sub
End Class
