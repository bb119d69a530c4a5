' Lets the user pick a purchase request (PR) from a filtered list and copy it into the PO form
' frm_PO_Create_bill. Load fills the filter controls and formats the grid. Activated, the filter
' events, the buttons and the Enter key all run Search_Data_To_DataGridView1. That method builds
' one SQL WHERE clause from the date range, search text, supplier, status and division, then
' refills DataGridView1 and stores each row's pr_id in the row's Tag. DataGridView1_CellClick_1
' reads that Tag and loads the chosen PR's header and items into frm_PO_Create_bill, then closes
' this form.
Imports ElvoVio._0._0.CommonFunctions

Public Class frm_PO_select_prd_fromPR
    ''' <summary>
    ''' Set by DataGridView1_CellClick_1 from the clicked row's Tag and used in both of its queries.
    ''' </summary>
    Private pr_id As String
    ''' <summary>
    ''' Guards the Activated search. It is set True before searching and reset to False only when a
    ''' search finishes without an exception. After a failed search it stays True, so later
    ''' activations skip searching until some other search succeeds.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_PO_select_prd_fromPR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        ' "ทั้งหมด" is the no-filter value. Search_Data_To_DataGridView1 adds no status condition
        ' while the combo shows this text.
        combo_Status.Text = "ทั้งหมด"

        ' At most 100 divisions are listed. The no-filter entry is appended after the query
        ' results, so it appears last in the list.
        M_cd.Sql = "select TOP(100) division_name from tbl_division Order by division_name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_division_name)
        combo_division_name.Items.Add("ทั้งหมด")
        combo_division_name.Text = "ทั้งหมด"

        ' The default date range is the current month, from its first day to its last.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns(0).Width = 50
            .Columns(1).Width = 90
            .Columns(4).Width = 200 'ชื่อจำหน่าย
            .Columns(5).Width = 80
            .Columns(6).Width = 80

            ' Header clicks never re-sort the rows, so the order stays the SQL ORDER BY and the
            ' running numbers in column 0 stay in sequence. Users can still drag columns into a
            ' new order.
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With

        M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")
        txt_suppiler_Name.ReadOnly = True
    End Sub

    Private Sub frm_PR_bill_list_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs the search when the form is first shown, and again on each later activation while
        ' the last search succeeded.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        ' Searches only when the combo has focus, so the selection set in code during Load does
        ' not start a query.
        If combo_Status.Focused Then Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub combo_division_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_division_name.SelectedIndexChanged
        If combo_division_name.Focused Then Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub txt_suppiler_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_Name.ButtonClick
        ' Opens the supplier picker modally. txt_suppiler_Name is read-only (set in Load), so the
        ' user cannot type a supplier into it.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-เลือกใบขอซื้อ"
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Puts the supplier filter back to the no-filter text, then searches again with the other
        ' filters unchanged.
        txt_suppiler_Name.Text = "ทั้งหมด"
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marks the Enter keystroke as handled so the text box does not process it, then
            ' searches.
            e.Handled = True
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub txt_search_cate_Enter(sender As Object, e As EventArgs) Handles txt_search.Enter
        ' Clears the text only when it is exactly the placeholder, so text the user typed is kept
        ' on focus.
        If txt_search.Text = "ค้นหา" Then
            txt_search.Text = ""
            txt_search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_search_Leave(sender As Object, e As EventArgs) Handles txt_search.Leave
        ' Blank or whitespace-only text is replaced by the placeholder again when focus leaves.
        If String.IsNullOrWhiteSpace(txt_search.Text) Then
            M_gn.SetSearchPlaceholder(txt_search, "ค้นหา")
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Friend, so other forms in the assembly can call it to refresh the list. Every filter is
    ''' joined with AND onto the date range.
    ''' </summary>
    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1

                '>> อ้างช่วงวันที่
                Dim searchText As String = M_gn.GetSearchText(txt_search, "ค้นหา")

                ' Both bounds are passed through GetdateStart and compared against pr_date with an
                ' inclusive BETWEEN.
                Dim whereClause As String = "pr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

                '>> ค้นหาแบบยืดหยุ่น
                If Not String.IsNullOrEmpty(searchText) Then
                    ' Each single quote is doubled so the text stays inside the SQL string
                    ' literal, e.g. O'Neil becomes O''Neil.
                    searchText = searchText.Replace("'", "''")
                    ' One search term is matched as a substring against PR number, PO number,
                    ' supplier name, supplier phone and division. A row is kept if any of these
                    ' contains it.
                    whereClause &= $" AND (pr_number Like '%{searchText}%' 
                    OR po_number Like '%{searchText}%'
                    OR supplier_name Like '%{searchText}%'
                    OR supplier_phone Like '%{searchText}%'
                    OR division_name Like '%{searchText}%')"
                End If


                If txt_suppiler_Name.Text <> "ทั้งหมด" Then
                    whereClause &= $" AND supplier_name = '{txt_suppiler_Name.Text.Replace("'", "''")}'"
                End If

                '>> เงื่อนไขสถานะเพิ่มเติม
                If combo_Status.Text <> "ทั้งหมด" Then
                    whereClause &= $" AND pr_status = '{combo_Status.Text.Replace("'", "''")}'"
                End If

                If combo_division_name.Text <> "ทั้งหมด" Then
                    whereClause &= $" AND division_name = '{combo_division_name.Text.Replace("'", "''")}'"
                End If

                ' PRid_fromPO keeps one PO number per PR (the smallest), so a PR referenced by
                ' several POs still gives one row. BillItemTotal sums items per PR, and ISNULL
                ' gives 0 for a PR with no items. total_priceNext adds the service cost to the
                ' item total. For example, two items of quantity 3, unit price 10 and service cost
                ' 1 give total_price 60, total_priceS 6 and total_priceNext 66.
                M_cd.Sql = $"
                       WITH 
                       PRid_fromPO AS (
                           SELECT 
                               ref_pr_id,
                               MIN(po_number) AS po_number 
                           FROM tbl_PO_Header
                           GROUP BY ref_pr_id
                       ),
                       BillItemTotal AS ( 
            SELECT 
            	pr_id,
            	SUM(quantity) AS total_Qty,
            	CAST(SUM(quantity * unit_price) AS DECIMAL(18,2)) AS total_price,
            	CAST(SUM(quantity * unit_service_cost) AS DECIMAL(18,2)) AS total_priceS
            FROM tbl_PR_item
            GROUP BY pr_id
                       ),
                       BillMain AS (
                           SELECT 
                               pr.pr_id,
                               pr_number,
                               FORMAT(pr_date, 'dd MMM yy', 'TH') AS pr_dateTH,
                               pr_date,
                               pr_emName,
                               pr_supplier_id,
                               pr_remark,
                               pr_status,
                               pr_created_at,
							   di.division_name,
                               sp.supplier_name,
                               sp.supplier_phone,
                               ISNULL(cal.total_Qty, 0) AS total_Qty,
                               ISNULL(cal.total_price, 0) AS total_price,
            	ISNULL(cal.total_priceS, 0) AS total_priceS,
            	(ISNULL(cal.total_price, 0) + ISNULL(cal.total_priceS, 0)) AS total_priceNext,
                               po.po_number,
                               1 AS Rows_order
                           FROM tbl_PR_Header pr
                           LEFT JOIN tbl_supplier sp ON pr.pr_supplier_id = sp.supplier_id
                           LEFT JOIN BillItemTotal cal ON pr.pr_id = cal.pr_id
                           LEFT JOIN PRid_fromPO po ON pr.pr_id = po.ref_pr_id
						   LEFT JOIN tbl_division di ON pr.pr_division_id = di.division_id
                        WHERE {whereClause}
                       )

                       SELECT * FROM (
                           SELECT * FROM BillMain
                       ) AS AllRows
                       ORDER BY pr_number DESC, pr_id DESC
                    "


                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' The grid is cleared first, so row i of the grid matches row i of dt.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    Dim S_count As Integer = 0
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Dim CellBtn1 As New DataGridViewTextBoxCell()

                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Holds a one-element Tuple with pr_id. DataGridView1_CellClick_1 casts
                        ' the Tag back to Tuple(Of String) to find the PR.
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("pr_id").ToString())

                        ' S_count always equals i + 1, giving a running number starting at 1.
                        S_count += 1
                        .Rows(i).Cells(0).Value = S_count
                        .Rows(i).Cells(1).Value = dt.Rows(i)("pr_dateTH").ToString()
                        .Rows(i).Cells(2).Value = dt.Rows(i)("pr_number").ToString() 'เลขที่ใบขอซื้อ
                        .Rows(i).Cells(3).Value = dt.Rows(i)("division_name").ToString() 'ฝ่าย/แผนก
                        .Rows(i).Cells(4).Value = dt.Rows(i)("supplier_name").ToString() 'ชื่อบริษัท
                        .Rows(i).Cells(8).Value = dt.Rows(i)("pr_status").ToString() 'สถานะ
                        .Rows(i).Cells(9).Value = dt.Rows(i)("pr_remark").ToString()
                        .Rows(i).Cells(10).Value = dt.Rows(i)("po_number").ToString() 'เลขที่สั่งสินค้า
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(8).Style.ForeColor = Color.Blue

                        ' The status cells are blue by default and red for the "รออนุมัติ" status.
                        If dt.Rows(i)("pr_status").ToString() = "รออนุมัติ" Then
                            .Rows(i).Cells(2).Style.ForeColor = Color.Red
                            .Rows(i).Cells(8).Style.ForeColor = Color.Red
                        End If
                        ' Convert.ToString turns a null po_number from the LEFT JOIN into an empty
                        ' string, so only PRs that already have a PO, or have the "รออนุมัติ"
                        ' status, reach this branch. Column 11 becomes a read-only text cell.
                        ' CellClick acts only on button cells, so these rows cannot be picked.
                        If Not String.IsNullOrEmpty(Convert.ToString(dt.Rows(i)("po_number"))) OrElse dt.Rows(i)("pr_status").ToString() = "รออนุมัติ" Then
                            .Rows(i).Cells(11) = New DataGridViewTextBoxCell() : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(12)
                            .Rows(i).Cells(11).Value = "ไม่สามารถเลือกได้"
                            .Rows(i).Cells(11).Style.ForeColor = Color.Gray
                            .Rows(i).Cells(11).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic)
                            .Rows(i).Cells(11).ReadOnly = True

                            ' Grays every cell of a blocked row, overriding the red or blue set
                            ' above.
                            For c = 0 To .Columns.Count - 1
                                .Rows(i).Cells(c).Style.ForeColor = Color.Gray
                            Next
                        End If


                        ' total_Qty is never null here because of ISNULL in the query. The
                        ' quantity is shown with three decimals, e.g. 1234.5 becomes 1,234.500.
                        .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("total_Qty")).ToString("#,##0.000") ' จำนวน
                        .Rows(i).Cells(6).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_price"), "#,##0.00") ' ยอดรวม
                        .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_priceNext"), "#,##0.00") ' ยอดรวมสุทธิ


                    Next

                Else
                    ' With no results, one blank row is shown. Its Tag is Nothing, so clicking it
                    ' does nothing in CellClick.
                    .Rows.Add()
                    .Rows(0).Height = 28
                End If

            End With
            LoadErrorShown = False

        Catch ex As Exception
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Sits after the Try block, so the cursor is restored whether or not the search failed.
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub DataGridView1_CellClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)

                ' A click is acted on only when it lands on a button cell, in a row with a Tag, in
                ' the column headed "เลือก".
                If TypeOf .Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewButtonCell Then
                    If row.Tag IsNot Nothing Then
                        Dim rowData = CType(row.Tag, Tuple(Of String))
                        pr_id = rowData.Item1
                        If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                            If Not String.IsNullOrEmpty(pr_id) Then
                                Cursor.Current = Cursors.WaitCursor

                                ' Fills the default instance of frm_PO_Create_bill. supplier_id
                                ' and the delivery date are set before ShowName_project_home is
                                ' called.
                                With frm_PO_Create_bill
                                    M_cd.Sql = $"
                                    SELECT  
                                        pr.pr_id,
                                        pr.pr_number,
                                        pr.pr_date,
                                        pr.pr_emName,
                                        approved_by,
                                        approved_date,
                                        pr.pr_supplier_id,
                                        pr.pr_remark,
                                        pr.pr_status,
                                        pr.pr_created_at,
                                        pr.required_date,
                                        di.division_id,
                                        di.division_name
                                    FROM tbl_PR_Header pr
                                    LEFT JOIN tbl_division di ON pr.pr_division_id = di.division_id
                                    Where pr.pr_id='{pr_id}'"

                                    Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                                    If dt.Rows.Count > 0 Then
                                        .header_id = Convert.ToInt32(dt.Rows(0)("pr_id"))
                                        .supplier_id = dt.Rows(0)("pr_supplier_id").ToString()
                                        ' The delivery date comes from the PR's required_date,
                                        ' read as a string and converted with CDate.
                                        .DateTimePicker2_delivery.Value = CDate(dt.Rows(0)("required_date").ToString())

                                        .ShowName_project_home()

                                        ' รายการสินค้า
                                        M_cd.Sql = $"
                                        SELECT 
											 pr.pr_number,
											 pr.pr_id, 
											 quantity, 
											 unit_price,
											 remark,
                                             pri.item_id,
											 ei.item_code,
											 ei.item_name,
											 ei.item_unit
                                        FROM tbl_PR_Header pr
                                        INNER JOIN tbl_PR_item pri ON pr.pr_id=pri.pr_id
										LEFT JOIN tbl_expense_category_item ei ON pri.item_id=ei.item_id
                                        Where pr.pr_id='{pr_id}'"

                                        Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable()
                                        With .DataGridView1_insertPO
                                            ' The PO item grid is replaced, not appended to, so
                                            ' choosing again does not pile up items from earlier
                                            ' PRs.
                                            .Rows.Clear()
                                            If dt1.Rows.Count > 0 Then
                                                For j As Integer = 0 To dt1.Rows.Count - 1
                                                    .Rows.Add()
                                                    .Rows(j).Height = 30
                                                    .Rows(j).Cells(0).Value = dt1.Rows(j)("item_id").ToString()
                                                    .Rows(j).Cells(1).Value = j + 1
                                                    .Rows(j).Cells(2).Value = dt1.Rows(j)("item_code").ToString()
                                                    .Rows(j).Cells(3).Value = dt1.Rows(j)("item_name").ToString()
                                                    .Rows(j).Cells(4).Value = dt1.Rows(j)("item_unit").ToString()
                                                    .Rows(j).Cells(5).Value = CDbl(dt1.Rows(j)("quantity")).ToString("#,##0.000")
                                                    .Rows(j).Cells(6).Value = M_gn.SafeToDoubleString(dt1.Rows(j)("unit_price"), "#,##0.00")
                                                    ' Column 7 starts at 0.00. The subtotal in column 8
                                                    ' is quantity × unit price, e.g. 2.5 × 40 gives
                                                    ' 100.00.
                                                    .Rows(j).Cells(7).Value = "0.00"
                                                    Dim i_subTotal As Double = CDbl(dt1.Rows(j)("quantity")) * CDbl(dt1.Rows(j)("unit_price"))
                                                    .Rows(j).Cells(8).Value = M_gn.SafeToDoubleString(i_subTotal, "#,##0.00") 'ราคารวม
                                                Next
                                            End If
                                        End With
                                        ' Totals are recalculated after all item rows exist. This
                                        ' form then closes, leaving frm_PO_Create_bill holding the
                                        ' copied PR.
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
