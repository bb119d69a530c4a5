''' <summary>
''' Lists credit-payment purchase orders in a date range so one can be picked and turned into a
''' payable bill in frm_invoice_AP_create_bill. Load fills the project, home, status and dealer
''' filter combos, sets the date range to the current month, and runs the first search. Each filter
''' change or the Search button rebuilds a WHERE clause and reruns one summary query, then refills
''' the grid with the PO's id kept in each row's Tag. Rows that are awaiting approval or already
''' have an invoice are greyed, and their select button is swapped for read-only text. Clicking a
''' remaining select button loads that PO's header and items into the bill form and shows it
''' modally; every query goes through the shared Sql variable, set just before each helper call.
''' </summary>
Public Class frm_invoice_AP_check_bill_PO
    ''' <summary>
    ''' Set from the clicked row's Tag in the cell-click handler and used as the key in both queries
    ''' that feed the bill form.
    ''' </summary>
    Private po_id As String
    ''' <summary>
    ''' Created on first use and then reused for every locked select cell, so refills don't make a
    ''' new Font per row.
    ''' </summary>
    Private italicCellFont As Font
    Private Sub frm_invoice_AP_check_bill_PO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These status entries are the values compared with po_status in the search and in the
        ' row-locking check, so they must match the database text exactly.
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        combo_Status.Text = "ทั้งหมด"

        ' The shared Sql string is assigned first because the fill helper takes no query argument;
        ' the "all" entry is appended after the fill and then selected.
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        ' The default range runs from the first to the last day of the current month.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill       'ให้ขนาดคอลัมน์ ยืดหยุ่นตามขนาดหน้าจอ
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect            'เลือกทั้งแถว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True          'จัดเเนวนอน
            ' Search and the click handler address cells by fixed index: 0 running number, 1 date,
            ' 2 project, 3 home, 4 PO number, 5 dealer, 6 quantity, 7 to 9 amounts, 10 invoice
            ' number, 11 select button.
            .Columns(0).Width = 50
            .Columns(5).Width = 300
            .Columns(6).Width = 60
        End With
        ' The home list must be filled before the first search, because the search reads
        ' combo_H_Home.Text as a filter.
        get_combo_homeName()
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' The Focused test runs the search only for a change the user makes in the combo, not for
        ' Text assignments made in code, such as those in Load.
        If combo_PJ_Name.Focused = True Then
            ' The home list is refilled and reset to "all" before searching, so a home from the
            ' previously chosen project doesn't stay as a filter and empty the results.
            get_combo_homeName()
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub get_combo_homeName()
        ' When the project is "all", the home combo holds only the "all" entry, so there is no
        ' home filter without a project.
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID " &
                "Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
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
                ' มองเห็น DataGridView
                If CheckEdit_ex_colum.Checked Then
                    ' Project and home columns are only hidden or shown; the query returns them
                    ' either way.
                    .Columns(2).Visible = True
                    .Columns(3).Visible = True
                Else
                    .Columns(2).Visible = False
                    .Columns(3).Visible = False
                End If

                ' ช่อง WHERE หลัก
                Dim strWhere As String =
                "po_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND type_payment='เครดิต'"

                ' กรองเบื้องต้น
                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    ' Each equality filter is skipped when its combo shows "all", and single
                    ' quotes are doubled so a value like O'Neil becomes O''Neil inside the SQL
                    ' literal.
                    strWhere &= $" AND PJ_Name = '{combo_PJ_Name.Text.Replace("'", "''")}'"
                End If

                If combo_H_Home.Text <> "ทั้งหมด" Then
                    strWhere &= $" AND H_Name = '{combo_H_Home.Text.Replace("'", "''")}'"
                End If

                If combo_Status.Text <> "ทั้งหมด" Then
                    strWhere &= $" AND po_status = '{combo_Status.Text.Replace("'", "''")}'"
                End If

                Dim dt As DataTable
                ' The dealer text works as a substring search over dealer name, phone and PO
                ' number, so typing 081 matches any dealer phone or PO number containing 081;
                ' blank text or "all" adds no filter.
                If combo_dealer_Name.Text <> "" AndAlso combo_dealer_Name.Text <> "ทั้งหมด" Then
                    Dim search = combo_dealer_Name.Text.Replace("'", "''")
                    strWhere &= $" AND (DL_Name LIKE '%{search}%' OR DL_Phone LIKE '%{search}%' OR po_number LIKE '%{search}%')"
                End If

                ' คำสั่ง SQL สรุปใบแจ้งหนี้
                Sql = $"
                WITH 
                    BillItemTotal AS ( 
	                    SELECT 
		                    po_id,
		                    SUM(quantity) AS total_Qty,
		                    SUM(quantity * unit_price) AS total_price,
		                    SUM(quantity * unit_service_cost) AS total_priceS,
							SUM(discount_amount) AS discount_item
	                    FROM tbl_PO_item
	                    GROUP BY po_id
                    )

	                    SELECT 
		                    FORMAT(po.po_date, 'dd MMM yy', 'TH') AS po_dateTH,
		                    pj.PJ_Name,
		                    h.H_Name,
		                    po.po_id,
		                    po.po_number,
		                    po.po_date,
		                    po.po_emName,
		                    po.po_supplier_id,
		                    po.po_remark,
		                    po.po_status,
		                    po.approved_by,
		                    po.approved_date,
		                    po.po_created_at,
		                    dl.DL_Name,
		                    dl.DL_Phone,
		                    ISNULL(i.total_Qty, 0) AS total_Qty,
		                    CAST(ISNULL(i.total_price, 0) AS DECIMAL(18,2)) AS total_price,
		                    CAST(ISNULL(i.total_priceS, 0) AS DECIMAL(18,2)) AS total_priceS,
							-- รวมราคาก่อนส่วนลด
							CAST(
							(ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0))
							AS DECIMAL(18,2)) AS total_before_discount,
							--ส่วนลด
							CAST(ISNULL(i.discount_item, 0) AS DECIMAL(18,2)) AS discount_item,
							CAST(ISNULL(po.discount_amount, 0) AS DECIMAL(18,2)) AS discount_header,
							-- รวมส่วนลดรายการและท้ายบิล
							CAST(
							ISNULL(i.discount_item, 0) + ISNULL(po.discount_amount, 0) 
							AS DECIMAL(18,2)) AS total_discount,
							-- ราคาหลังหักส่วนลด แต่ก่อน VAT
		                    CAST(
							(ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0) - 
							(ISNULL(i.discount_item, 0) + ISNULL(po.discount_amount, 0)))
							AS DECIMAL(18,2)) AS amount_after_discount,
							-- VAT
							po.vat_type,
							po.vat_percent,
							po.vat_amount,
							-- ราคารวมสุทธิหลัง VAT
							(po.total_amount) AS grand_total,
							iv.invoice_number
	                    FROM tbl_PO_Header po
	                    LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
	                    LEFT JOIN BillItemTotal i ON po.po_id = i.po_id
	                    LEFT JOIN TB_Project pj ON po.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON po.h_id = h.H_ID
						LEFT JOIN tbl_invoice_Header_ap iv ON po.po_id=iv.po_id
                        WHERE {strWhere}
                        ORDER BY po_number
                "

                ' The query's BillItemTotal step sums item rows per PO, and amount_after_discount
                ' is price plus service minus item and header discounts: items 2×100 price and
                ' 2×10 service, 5 item discount and 15 header discount give 200+20-(5+15)=200.
                ' ISNULL makes a PO with no items show 0.
                dt = cmd_excuteTeDataTable()
                ' Rows are cleared first, so the row added on pass i sits at index i and the
                ' i-based indexing below stays aligned with dt.
                .Rows.Clear()

                ' === row   ===
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1

                        Dim btn_Col As New DataGridViewTextBoxCell
                        .Rows.Add()

                        .Rows(i).Height = 30
                        ' เก็บ po_id ใน DataGridView (แบบซ่อนใน Tag)
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("po_id").ToString())
                        .Rows(i).Cells(0).Value = (i + 1)
                        .Rows(i).Cells(1).Value = dt.Rows(i)("po_dateTH").ToString()
                        .Rows(i).Cells(2).Value = dt.Rows(i)("PJ_Name").ToString()
                        .Rows(i).Cells(3).Value = dt.Rows(i)("H_Name").ToString()
                        .Rows(i).Cells(4).Value = dt.Rows(i)("po_number").ToString()
                        .Rows(i).Cells(5).Value = dt.Rows(i)("DL_Name").ToString()
                        ' CDbl is safe here because the query wraps total_Qty in ISNULL, so it is
                        ' 0 rather than DBNull for a PO with no items.
                        .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("total_Qty")).ToString("#,##0") 'จำนวน
                        ' Money columns go through SafeToDoubleString; vat_amount and grand_total
                        ' come straight from the header without ISNULL.
                        .Rows(i).Cells(7).Value = SafeToDoubleString(dt.Rows(i)("amount_after_discount"), "#,##0.00")   'ราคาก่อนVAT
                        .Rows(i).Cells(8).Value = SafeToDoubleString(dt.Rows(i)("vat_amount"), "#,##0.00")                 'VAT
                        .Rows(i).Cells(9).Value = SafeToDoubleString(dt.Rows(i)("grand_total"), "#,##0.00")               'รวมภาษี
                        .Rows(i).Cells(10).Value = dt.Rows(i)("invoice_number").ToString()
                        .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(10).Style.ForeColor = Color.Blue

                        ' ตรวจสอบสถานะ PO และปุ่มเลือก
                        Dim poStatus As String = dt.Rows(i)("po_status").ToString()
                        ' Convert.ToString turns a DBNull invoice_number (no matching invoice
                        ' header from the LEFT JOIN) into an empty string, so IsNullOrEmpty means
                        ' no invoice yet.
                        Dim invoiceNumber As String = Convert.ToString(dt.Rows(i)("invoice_number"))

                        ' A row is locked if it is awaiting approval or already has an invoice: an
                        ' approved PO with an invoice number is locked, while an approved PO
                        ' without one keeps its select button.
                        If poStatus = "รออนุมัติ" OrElse Not String.IsNullOrEmpty(invoiceNumber) Then
                            ' เปลี่ยนสีข้อความใน cell ทั้งแถว
                            For col As Integer = 0 To .Columns.Count - 1
                                ' Greying covers every column, including the PO and invoice
                                ' numbers that were just set to blue.
                                .Rows(i).Cells(col).Style.ForeColor = Color.Gray
                            Next
                            Dim col_2 As Integer = 11
                            ' แทนที่ปุ่มเลือก (index 11) ด้วยข้อความ
                            .Rows(i).Cells(col_2) = New DataGridViewTextBoxCell() : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(col_2 + 1)
                            .Rows(i).Cells(col_2).Value = "ไม่สามารถเลือกได้"
                            .Rows(i).Cells(col_2).Style.ForeColor = Color.Gray
                            ' The italic font is derived from the grid's default font set in Load.
                            If italicCellFont Is Nothing Then italicCellFont = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            .Rows(i).Cells(col_2).Style.Font = italicCellFont
                            .Rows(i).Cells(col_2).ReadOnly = True
                        End If

                    Next
                End If
            End With
        Catch ex As Exception
            ' Any failure in building, running or filling is shown with the exception text; the
            ' cursor reset after the Try runs on both paths.
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the bill form for the clicked PO, provided the click hits an unlocked select button
    ''' and the PO still exists.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' ตรวจสอบว่า click cell ภายใน grid และเฉพาะคอลัมน์ "เลือก"
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                'ตรวจสอบว่าปุ่มในตาราง
                If TypeOf (.Rows(e.RowIndex).Cells(e.ColumnIndex)) Is DataGridViewButtonCell Then
                    If row.Tag IsNot Nothing Then
                        ' ดึงข้อมูลจาก Tag
                        Dim ltt As Tuple(Of String) = CType(row.Tag, Tuple(Of String))
                        po_id = ltt.Item1
                        ' The header text check keeps any other button column from opening the
                        ' bill form; po_id is still assigned before this test.
                        If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                            If Not String.IsNullOrEmpty(po_id) Then
                                Cursor.Current = Cursors.WaitCursor
                                ' The bill form is cleared before new values are loaded, so
                                ' nothing from a previous PO stays on it.
                                With frm_invoice_AP_create_bill
                                    .Clear_TextBox()
                                    Sql = $"
                                    SELECT  
                                        po.po_id,
                                        po.po_number,
                                        po.po_date,
                                        po.po_emName,
                                        po.pj_id,
                                        po.h_id,
                                        approved_by,
                                        approved_date,
                                        po.po_supplier_id,
                                        po.po_remark,
                                        po.po_status,
                                        po.po_created_at,
                                        po.discount_amount,
                                        dl.DL_Name,
                                        dl.DL_Phone
                                    FROM tbl_PO_Header po
                                    LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
                                    Where po.po_id='{po_id.Replace("'", "''")}'"
                                    Dim dt As DataTable = cmd_excuteTeDataTable()
                                    ' With no header row (for example, a PO deleted after the grid
                                    ' was filled), a not-found message is shown instead of the
                                    ' form.
                                    If dt.Rows.Count > 0 Then
                                        ' The project, home and supplier ids are copied as strings
                                        ' into the bill form's fields; ShowName_project_home and
                                        ' calculate_date_due are called only after these and the
                                        ' discount are set.
                                        .pj_id = dt.Rows(0)("pj_id").ToString()                  'id โครงการ
                                        .h_id = dt.Rows(0)("h_id").ToString()                     'id บ้าน
                                        .supplier_id = dt.Rows(0)("po_supplier_id").ToString()      'รหัส ID supplier
                                        .ref_po_id = dt.Rows(0)("po_id").ToString()
                                        .txt_ref_po_number.Text = dt.Rows(0)("po_number").ToString()
                                        .txt_discountAmount.Text = dt.Rows(0)("discount_amount").ToString()

                                        .ShowName_project_home()
                                        .calculate_date_due()
                                        'แสดง datagrid from PO item
                                        Sql = $"
                                         SELECT 
										     po_item_id,
                                             po.po_number,
                                             material_id, 
                                             po.po_id, 
                                             product_id,
                                             quantity, 
                                             unit_price,
                                             unit_service_cost,
										     i.discount_amount,
										     p.P_Name,
                                             p.P_Unit
                                         FROM tbl_PO_Header po
                                            INNER JOIN tbl_PO_item i ON po.po_id=i.po_id
                                         LEFT JOIN TB_Product p ON i.product_id = p.P_ID
                                         Where po.po_id='{po_id.Replace("'", "''")}'"
                                        Dim dt_item As DataTable = cmd_excuteTeDataTable()
                                        With .DataGridView1_insert_invoice
                                            .Rows.Clear()
                                            If dt_item.Rows.Count > 0 Then
                                                For i As Integer = 0 To dt_item.Rows.Count - 1
                                                    .Rows.Add()      'เพิ่ม row
                                                    .Rows(i).Height = 28     'กำหนดความสูงของ Row
                                                    ' Cell 0 keeps po_item_id and cell 1 a running
                                                    ' number from 1, matching the layout the bill form's
                                                    ' grid expects.
                                                    .Rows(i).Cells(0).Value = dt_item.Rows(i)("po_item_id").ToString
                                                    .Rows(i).Cells(1).Value = (i + 1)
                                                    .Rows(i).Cells(2).Value = dt_item.Rows(i)("product_id").ToString
                                                    .Rows(i).Cells(3).Value = dt_item.Rows(i)("P_Name").ToString
                                                    .Rows(i).Cells(4).Value = dt_item.Rows(i)("P_Unit").ToString
                                                    .Rows(i).Cells(5).Value = CDbl(dt_item.Rows(i)("quantity")).ToString("#,##0")
                                                    .Rows(i).Cells(6).Value = SafeToDoubleString(dt_item.Rows(i)("unit_price"), "#,##0.00")
                                                    .Rows(i).Cells(7).Value = SafeToDoubleString(dt_item.Rows(i)("unit_service_cost"), "#,##0.00")
                                                    .Rows(i).Cells(8).Value = SafeToDoubleString(dt_item.Rows(i)("discount_amount"), "#,##0.00")
                                                Next
                                            End If
                                        End With

                                        ' Totals are calculated after the item grid and the header
                                        ' discount text are filled, so they include both.
                                        .CalculateTotal()
                                        .Txt_bill_Number.Enabled = True

                                        ' The creator list comes from user accounts, then the
                                        ' logged-in user's full name is appended and selected as
                                        ' the default.
                                        Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
                                        cmd_excuteComboBoxAndListBox(.Combo_create_by)
                                        .Combo_create_by.Items.Add(Login_Fullname)
                                        .Combo_create_by.Text = Login_Fullname

                                        ' ShowDialog blocks until the bill form closes; the
                                        ' checking grid isn't refreshed here afterwards.
                                        .ShowDialog()
                                    Else
                                        msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
                                    End If
                                End With
                            End If
                        End If
                    End If
                End If
            End If
        End With
    End Sub
End Class
