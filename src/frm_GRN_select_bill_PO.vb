''' <summary>
''' Lists purchase orders in a grid, filtered by date range, free-text search, supplier, division
''' and status, and lets the user pick one to copy into frm_GRN_Create_bill. Load fills the filter
''' controls and styles the grid, then calls Search_Data_To_DataGridView1, and every filter handler
''' reruns that same query. Each grid row stores its po_id in Tag. Clicking a button cell in the
''' "เลือก" column reads that id, queries the PO header and items, writes them into the create
''' form's fields and grid, calls CalculateTotal and closes this form. Rows that already have a GRN
''' or still await approval get their button replaced by read-only text, so they cannot be picked.
''' </summary>
Public Class frm_GRN_select_bill_PO
    ''' <summary>
    ''' Holds the id of the row last clicked, copied from the row Tag in the cell click handler and
    ''' used in both of its queries.
    ''' </summary>
    Dim po_id As String
    Private Sub frm_GRN_select_bill_PO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        ' "ทั้งหมด" is the no-filter value: the search adds a po_status condition only when the
        ' combo text differs from it.
        combo_Status.Text = "ทั้งหมด"
        ' The Enter and Leave handlers below clear and restore this same placeholder text, so the
        ' literal must stay identical in all three places.
        SetSearchPlaceholder(txt_search, "ค้นหา")

        ' Only the first 100 division names are loaded. The no-filter entry is appended after
        ' them, so it appears at the end of the list.
        M_cd.Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_division_name)
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"
        ' The default range starts in the month two months before today and ends in the current
        ' month.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddMonths(-2))
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        'Columns Header Of DataGridView1
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' The column indexes used here and in the search (0 to 9) must match the grid's column
            ' layout. Column 4 receives the supplier name, so it gets the wide fixed width.
            .Columns(0).Width = 50
            .Columns(4).Width = 300
        End With
        ' The supplier filter can only change through the picker dialog or the reset button, never
        ' by typing.
        txt_suppiler_Name.ReadOnly = True

        ' Fills the grid once with the default filters.
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged
        ' Rerunning the search applies the new visibility of columns 7 and 8, which is decided
        ' inside the search method.
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' The picker is shown modally; this handler does not rerun the search after the picker
        ' closes.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-เลือกใบสั่งซื้อ(PO)รับเข้าสินค้า"
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Only the supplier filter goes back to the no-filter value; the dates, search text,
        ' division and status keep their values.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Search_Data_To_DataGridView1()
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        ' Setting Text during Load can raise SelectedIndexChanged. The focus test makes only user
        ' changes trigger a search, which avoids extra queries before the form is ready.
        If combo_division_name.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Focused = True Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' ChrW(13) is the Enter key. Marking it handled stops the key from reaching the text box
        ' before the search runs.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' Only the placeholder is cleared, so any real search text survives re-entry.
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Friend lets other forms in the project refresh this list. Each call rebuilds the grid from
    ''' the current state of every filter control.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Columns 7 and 8 show the remark and the GRN number, and the check box toggles
                ' both together.
                If CheckEdit_ex_colum.Checked = True Then
                    .Columns(7).Visible = True
                    .Columns(8).Visible = True
                Else
                    .Columns(7).Visible = False
                    .Columns(8).Visible = False
                End If
                ' Single quotes are doubled so the text can sit inside a SQL literal. For example,
                ' O'Neil becomes O''Neil. An empty search yields '%%', which matches any non-null
                ' value.
                Dim search As String = Replace(GetSearchText(txt_search, "ค้นหา"), "'", "''")

                ' The search text is matched as a substring against the PO number, supplier name,
                ' supplier phone and division name. A row passes if any one of them contains it.
                Dim sWhere As String = "po_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND (po_number Like '%" & search & "%' 
                    OR po_number Like '%" & search & "%'
                    OR supplier_name Like '%" & search & "%'
                    OR supplier_phone Like '%" & search & "%'
                    OR division_name Like '%" & search & "%')"
                ' Each filter that is not the no-filter value adds an exact equality condition,
                ' with its quotes doubled the same way.
                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    sWhere &= " AND supplier_name = '" & txt_suppiler_Name.Text.Replace("'", "''") & "'"
                End If

                If combo_division_name.Text <> "ทั้งหมด" Then
                    sWhere &= " AND division_name = '" & combo_division_name.Text.Replace("'", "''") & "'"
                End If

                If combo_Status.Text <> "ทั้งหมด" Then
                    sWhere &= " AND po_status = '" & combo_Status.Text.Replace("'", "''") & "'"
                End If
                ' POid_fromGRN keeps one row per po_id, holding its lowest GRN number, so the join
                ' cannot duplicate a PO that has several GRNs. BillItemTotal sums the item
                ' quantities per PO; ISNULL turns POs with no items into 0. For example, items of
                ' 2 and 3.5 show as 5.500.
                M_cd.Sql = String.Format("
                WITH 
                POid_fromGRN AS (
                    SELECT 
                        po_id,
                        MIN(GRN_number) AS GRN_number 
                    FROM tbl_GRN_Header
                    GROUP BY po_id
                ),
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
		                    di.division_name,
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
		                    sp.supplier_name,
		                    sp.supplier_phone,
		                    ISNULL(i.total_Qty, 0) AS total_Qty,
							g.GRN_number
                    FROM tbl_PO_Header po
                    LEFT JOIN tbl_supplier sp ON po.po_supplier_id = sp.supplier_id
                    LEFT JOIN BillItemTotal i ON po.po_id = i.po_id
                    LEFT JOIN tbl_division di ON po.po_division_id = di.division_id
                    LEFT JOIN POid_fromGRN g ON po.po_id = g.po_id
                        WHERE {0}
                        ORDER BY po_number DESC, po_id DESC
                    ", sWhere)

                ' Runs the statement just placed in M_cd.Sql.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' The grid is cleared first, so row i added in the loop lines up with data row i.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Dim population_DataGridView As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(i).Height = 30
                        ' The one-element Tuple is read back by the click handler through CType to
                        ' Tuple(Of String), so both places must use the same type.
                        .Rows(i).Tag = Tuple.Create(Of String)(dt.Rows(i).Item("po_id").ToString())

                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i)("po_dateTH").ToString
                        .Rows(i).Cells(2).Value = dt.Rows(i)("division_name").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i)("po_number").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("supplier_name").ToString
                        ' CDbl fails on DBNull, but ISNULL in the query guarantees a number. For
                        ' example, 1234.5 is shown as 1,234.500.
                        .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("total_Qty")).ToString("#,##0.000")
                        .Rows(i).Cells(6).Value = dt.Rows(i)("po_status").ToString
                        .Rows(i).Cells(7).Value = dt.Rows(i)("po_remark").ToString
                        .Rows(i).Cells(8).Value = dt.Rows(i)("GRN_number").ToString

                        ' Approved POs have their number and status shown in blue; every other
                        ' status is shown in red.
                        If dt.Rows(i).Item("po_status").ToString() = "อนุมัติ" Then

                            .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                        Else
                            .Rows(i).Cells(3).Style.ForeColor = Color.Red
                            .Rows(i).Cells(6).Style.ForeColor = Color.Red
                        End If
                        ' Convert.ToString turns DBNull into an empty string, so only POs that
                        ' already have a GRN, or that are still awaiting approval, are blocked
                        ' here.
                        If Not String.IsNullOrEmpty(Convert.ToString(dt.Rows(i)("GRN_number"))) OrElse dt.Rows(i).Item("po_status").ToString() = "รออนุมัติ" Then
                            ' Swapping the button cell for a text cell is what blocks selection,
                            ' because the click handler reacts only to DataGridViewButtonCell.
                            .Rows(i).Cells(9) = New DataGridViewTextBoxCell() : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(10)
                            .Rows(i).Cells(9).Value = "ไม่สามารถเลือกได้"
                            .Rows(i).Cells(9).Style.ForeColor = Color.Gray
                            .Rows(i).Cells(9).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            .Rows(i).Cells(9).ReadOnly = True

                            ' Runs after the blue or red coloring above, so a blocked row ends up
                            ' entirely gray.
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.ForeColor = Color.Gray
                            Next
                        End If

                    Next
                End If
            End With
        Catch ex As Exception
            ' Any failure is shown as a message, and the grid keeps whatever rows were added
            ' before the error.
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Sits outside the Try, so the cursor is restored even after an error.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Header clicks report index -1, so they are ignored here.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                ' Blocked rows hold a text cell in column 9, so clicks on them stop at this check.
                If TypeOf (.Rows(e.RowIndex).Cells(e.ColumnIndex)) Is DataGridViewButtonCell Then
                    If row.Tag IsNot Nothing Then
                        Dim dataTag = CType(row.Tag, Tuple(Of String))
                        po_id = dataTag.Item1
                        'Select Bill
                        If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                            If Not String.IsNullOrEmpty(po_id) Then
                                Cursor.Current = Cursors.WaitCursor
                                ' Writes directly into the create form's fields and controls
                                ' before this picker closes.
                                With frm_GRN_Create_bill
                                    '--Load Data Bill Header--
                                    M_cd.Sql = String.Format("
                                   SELECT  
                                       po.po_id,
                                       po.po_number,
                                       po.po_date,
                                       po.po_emName,
                                       po.po_division_id,
					                   di.division_name,
                                       approved_by,
                                       approved_date,
                                       po.po_supplier_id,
                                       po.po_remark,
                                       po.po_status,
                                       po.po_created_at,
                                       sp.supplier_id,
                                       sp.supplier_name,
					                   sp.supplier_add,
					                   sp.supplier_phone
                                  FROM tbl_PO_Header po
                                  LEFT JOIN tbl_supplier sp ON po.po_supplier_id = sp.supplier_id
				                  LEFT JOIN tbl_division di ON po.po_division_id=di.division_id
                                    Where po.po_id='" & Replace(po_id, "'", "''") & "'")
                                    ' When no header row comes back, a message is shown and this
                                    ' form stays open.
                                    Dim tblBillheader As DataTable = M_cd.cmd_excuteTeDataTable
                                    If tblBillheader.Rows.Count > 0 Then
                                        .division_id = tblBillheader.Rows(0)("po_division_id").ToString
                                        .txt_division_name.Text = tblBillheader.Rows(0)("division_name").ToString
                                        .supplier_id = tblBillheader.Rows(0)("po_supplier_id").ToString
                                        .ref_po_id = tblBillheader.Rows(0)("po_id").ToString
                                        .txt_ref_po_number.Text = tblBillheader.Rows(0)("po_number").ToString

                                        ' Called only after supplier_id, division_id and ref_po_id
                                        ' are assigned above.
                                        .ShowName_suppiler()
                                        '--Load Data Item--
                                        M_cd.Sql = String.Format("
                                         SELECT 
										     po_item_id,
                                             po.po_number,
                                             po.po_id, 
                                             quantity, 
                                             unit_price,
                                             unit_service_cost,
										     poi.discount_amount,
                                             it.item_id,
											 it.item_code,
										     it.item_name,
                                             it.item_unit
                                         FROM tbl_PO_Header po
                                            INNER JOIN tbl_PO_item poi ON po.po_id=poi.po_id
                                         LEFT JOIN tbl_expense_category_item it ON poi.item_id=it.item_id
                                         Where po.po_id='" & Replace(po_id, "'", "''") & "'")
                                        Dim tblBill As DataTable = M_cd.cmd_excuteTeDataTable
                                        With .DataGridView1_insertGRN
                                            ' Any rows already in the create form's grid are
                                            ' discarded and replaced by this PO's items.
                                            .Rows.Clear()
                                            If tblBill.Rows.Count > 0 Then
                                                Dim i As Integer = 0
                                                Do While i < tblBill.Rows.Count
                                                    .Rows.Add()
                                                    .Rows(i).Height = 30

                                                    .Rows(i).Cells(0).Value = tblBill.Rows(i)("item_id").ToString
                                                    .Rows(i).Cells(1).Value = i + 1
                                                    .Rows(i).Cells(2).Value = tblBill.Rows(i)("item_code").ToString
                                                    .Rows(i).Cells(3).Value = tblBill.Rows(i)("item_name").ToString
                                                    .Rows(i).Cells(4).Value = tblBill.Rows(i)("item_unit").ToString
                                                    ' Cells 5 and 6 both start with the ordered
                                                    ' quantity. CDbl here fails if quantity is DBNull.
                                                    .Rows(i).Cells(5).Value = CDbl(tblBill.Rows(i)("quantity")).ToString("#,##0.00")
                                                    .Rows(i).Cells(6).Value = CDbl(tblBill.Rows(i)("quantity")).ToString("#,##0.00")
                                                    ' The price, service cost and discount go through
                                                    ' SafeToDoubleString, unlike quantity, which is
                                                    ' converted with CDbl.
                                                    .Rows(i).Cells(7).Value = SafeToDoubleString(tblBill.Rows(i)("unit_price"), "#,##0.00")
                                                    .Rows(i).Cells(8).Value = SafeToDoubleString(tblBill.Rows(i)("unit_service_cost"), "#,##0.00")
                                                    .Rows(i).Cells(9).Value = SafeToDoubleString(tblBill.Rows(i)("discount_amount"), "#,##0.00")
                                                    i += 1
                                                Loop
                                            End If
                                        End With
                                        ' Totals are computed only after every item row is filled;
                                        ' then this picker closes, leaving the create form to work
                                        ' with the loaded data.
                                        .CalculateTotal()
                                        Me.Close()
                                    Else
                                        M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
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
