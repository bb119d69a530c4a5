' Shows per-shop product stock quantities in a paged grid, a serial-number list for the clicked
' product, and context-menu actions for barcode printing, product editing, serial copying and
' Excel export. The Load handler reads the user's permission flags, fills the shop and group
' combos, styles the grid and then calls Search_Data, which every filter, page and page-size
' control also routes into. Search_Data reads a stock projection on a worker task through
' M_Stock_Read.ReadStockProjection and uses its three result tables for paging totals, a
' grand-total row and detail rows. The isLoading flag, currentPage, pageSize and totalRows are
' shared by the paging handlers and are guarded so they do not change while a load is running.
' Clicking a row stores the selected shop and product in fields that the serial search, context
' menu and edit actions read later.
Imports DevExpress.Utils.Extensions
Imports Telerik.Reporting.Processing
Imports System.Net.WebRequestMethods

Public Class frm_Product_Stock_Qty

    ''' <summary>
    ''' Permission flags copied from the logged-in user's account row at load and compared with "1":
    ''' Chk_12 decides whether the shop combo can be changed, and Chk_10 decides whether the product
    ''' edit menu item is enabled.
    ''' </summary>
    Dim Chk_12 As String
    Dim Chk_10 As String
    Dim Chk_15 As String

    ' ตัวแปรสำหรับการแบ่งหน้า
    Private pageSize As Integer = 500
    ''' <summary>
    ''' One-based page number. After each load it is replaced by the CurrentPage value the
    ''' projection returns, so later paging works from that number rather than the one requested. A
    ''' pageSize of 0 means every row is shown on one page.
    ''' </summary>
    Private currentPage As Integer = 1
    ''' <summary>
    ''' Row count reported by the projection's first table. GetTotalPages and the paging label both
    ''' derive from it.
    ''' </summary>
    Private totalRows As Integer = 0
    ''' <summary>
    ''' Summary table from the last load. Its first row feeds the grand-total row at the bottom of
    ''' the grid.
    ''' </summary>
    Private cachedSummaryDt As DataTable = Nothing
    ''' <summary>
    ''' Re-entrancy guard held by Search_Data across its Await. The paging and combo handlers return
    ''' early while it is true, so a second query cannot start and move currentPage mid-load.
    ''' </summary>
    Private isLoading As Boolean = False

    ''' <summary>
    ''' Selection state written by the grid click handlers and read later by the serial search,
    ''' context menu, barcode and edit actions. The values persist until another row is clicked.
    ''' </summary>
    Dim Shop_ID_Select As String
    Dim Prd_ID_Select As String
    Dim Prd_Name As String
    Dim Prd_unit As String
    Dim Stock_type As String

    ''' <summary>
    ''' Load sequence: permissions, combo contents, the login shop, grid styling, paging defaults,
    ''' then the first search. Both lookups index Rows(0), so they expect the current username and
    ''' the login shop id to exist in the database.
    ''' </summary>
    Private Sub frm_Product_Stock_Qty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        Me.Icon = My.Resources.Home_icon
        '               *** กำหนดสิทธิ์ในการใช้งาน Menu ***
        M_cd.Sql = "select * from tb_User_Account where Username='" & SqlText(Frm_main.Lbl_Username.Text) & "'"
        Dim dt_data As DataTable = M_cd.cmd_excuteTeDataTable ' Calling loading data
        Chk_12 = dt_data.Rows(0).Item("Chk_12").ToString()
        Chk_10 = dt_data.Rows(0).Item("Chk_10").ToString()
        Chk_15 = dt_data.Rows(0).Item("Chk_15").ToString()

        ' Only users whose Chk_12 is "1" can switch shops; everyone else stays on the login shop
        ' set below.
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' The ทั้งหมด ("all") entry is appended after the database names, so it appears last. When
        ' it is the combo text, Search_Data passes an empty shop id.
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        ' Preselects the login shop. The combo's change handler checks Focused, so setting Text
        ' here does not trigger a reload.
        M_cd.Sql = "select Shop_ID,shop_Name from tb_Shop Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "'"
        Dim dt_ID As DataTable = M_cd.cmd_excuteTeDataTable
        lbl_shop_id.Text = dt_ID.Rows(0).Item("Shop_ID").ToString()
        Txt_Shop_Name.Text = dt_ID.Rows(0).Item("shop_Name").ToString()

        M_cd.Sql = "select Distinct P_GrName from TB_Product ORDER BY P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_GroupPrd)
        Txt_GroupPrd.Items.Add("ทั้งหมด")
        Txt_GroupPrd.Text = "ทั้งหมด"

        '*** Style Datagridview ***
        With DataGridView1
            ' Set the font size for the entire DataGridView
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' Set the font size for the column headers
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' You can also set the font size for specific columns or rows if needed
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' These fixed column positions are relied on everywhere in this form: 2 shop id, 3
            ' shop name, 5 product id, 6 product name, 7 unit, 10 product type, 11 to 15
            ' quantities.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(3).Width = 150
            .Columns(5).Width = 110
            .Columns(6).Width = 150
            .Columns(7).Width = 50
            .Columns(8).Width = 90
            .Columns(9).Width = 90
            ' The product-type column starts hidden. Search_Data shows it only while
            ' Check_Serial_Show is checked.
            .Columns(10).Visible = False
        End With
        NumericUpDown_qty_min.Enabled = False
        CheckBox_qty_min.Checked = False

        ' Placeholder text until the first load replaces it through UpdatePagingStatus.
        lbl_page_info.Text = "หน้า 1/1  |  แสดง 0-0 จาก 0 รายการ"
        btn_prev_page.Enabled = False
        btn_next_page.Enabled = False

        ComboPageSize.SelectedItem = pageSize.ToString()

        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so only the
        ' explicit call below performs the first load.
        Combo_prd_type.SelectedIndex = 0
        Search_Data(resetPage:=True)
    End Sub

    ''' <summary>
    ''' Clamps the value into the bar's 0 to 100 range; for example, 120 becomes 100 and -5 becomes
    ''' 0. DoEvents repaints the label and bar, but it also processes queued input. That is one
    ''' reason the click handlers check isLoading.
    ''' </summary>
    Private Sub ShowStockProgress(statusText As String, progressValue As Integer)
        lbl_rebuild_status.Text = statusText
        lbl_rebuild_status.Visible = True
        ProgressBar_Rebuild.Visible = True
        ProgressBar_Rebuild.Value = Math.Max(0, Math.Min(100, progressValue))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Resets the bar to 0 so the next load's progress starts from empty.
    ''' </summary>
    Private Sub HideStockProgress()
        lbl_rebuild_status.Visible = False
        ProgressBar_Rebuild.Visible = False
        ProgressBar_Rebuild.Value = 0
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The minimum-quantity value can only be edited while the box is checked. Search_Data passes
    ''' both the checkbox state and the value to the projection.
    ''' </summary>
    Private Sub CheckBox_qty_min_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_qty_min.CheckedChanged
        If CheckBox_qty_min.Checked = True Then
            NumericUpDown_qty_min.Enabled = True

        Else
            NumericUpDown_qty_min.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The Focused check limits the reload to user-driven changes. The shop id is looked up by
    ''' display name and shown in the label that Search_Data reads.
    ''' </summary>
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        If Txt_Shop_Name.Focused = True Then
            M_cd.Sql = "select Shop_ID from tb_Shop where Shop_Name='" & SqlText(Txt_Shop_Name.SelectedItem) & "'"
            lbl_shop_id.Text = M_cd.cmd_excuteScalar()

            Lbl_Shop_name.Text = "ชื่อร้าน/สาขา " & lbl_shop_id.Text

            Search_Data(resetPage:=True)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same Focused guard as the shop combo, so setting Text in code does not trigger a
    ''' search.
    ''' </summary>
    Private Sub Txt_GroupPrd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_GroupPrd.SelectedIndexChanged
        If Txt_GroupPrd.Focused = True Then
            Search_Data(resetPage:=True)
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data(resetPage:=True)
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks an item, so programmatic changes
    ''' never reach this handler.
    ''' </summary>
    Private Sub Combo_prd_type_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Combo_prd_type.SelectionChangeCommitted
        If isLoading Then Return
        Search_Data(resetPage:=True)
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Setting Handled stops the Enter key from being processed as normal input after the
        ' search starts.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data(resetPage:=True)
        End If
    End Sub

    ''' <summary>
    ''' Adds an unbound bold grey row after the detail rows, built from the first summary row. It is
    ''' skipped when there is no summary row or when the balance total is null. Null values in the
    ''' other columns show as "0". Column 5 of this row stays empty, so clicking it stops early in
    ''' CellClick.
    ''' </summary>
    Private Sub AppendGrandTotalRow(summaryDt As DataTable)
        If summaryDt.Rows.Count = 0 Then Return

        Dim grandRow As DataRow = summaryDt.Rows(0)

        If IsDBNull(grandRow("T_Qty_Balacn")) Then Return

        With DataGridView1
            Dim idx As Integer = .Rows.Add()
            .Rows(idx).Height = 25
            ' Column 6 holds the "grand net total" caption instead of a product name.
            .Rows(idx).Cells(6).Value = "รวมสุทธิทั้งหมด"
            .Rows(idx).Cells(11).Value = FormatDoubleSafe(grandRow("T_Qty_Balacn"))
            .Rows(idx).Cells(12).Value = FormatDoubleSafe(grandRow("BilS_Qty_Tranfer"))
            .Rows(idx).Cells(13).Value = FormatDoubleSafe(grandRow("Claim_Qty"))
            .Rows(idx).Cells(14).Value = FormatDoubleSafe(grandRow("qty_Intransit"))
            .Rows(idx).Cells(15).Value = FormatDoubleSafe(grandRow("T_Qty_Balacn_Next"))

            .Rows(idx).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Styles every cell of the row, including hidden ones, so the whole visible row reads
            ' as a total.
            For col As Integer = 0 To .Columns.Count - 1
                .Rows(idx).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(idx).Cells(col).Style.BackColor = Color.LightGray
            Next
        End With
    End Sub

    ''' <summary>
    ''' Example: totalRows 1234 and pageSize 500 give Ceiling(2.468) = 3 pages. Zero rows still give
    ''' 1 page through Math.Max. A pageSize of 0 returns 1 directly, which also avoids dividing by
    ''' zero.
    ''' </summary>
    Private Function GetTotalPages() As Integer
        If pageSize = 0 Then Return 1 ' โหมดทั้งหมด

        Return Math.Max(1, CInt(Math.Ceiling(totalRows / pageSize)))
    End Function

    ''' <summary>
    ''' The ทั้งหมด entry maps to pageSize 0. Unparsable or non-positive text is ignored and
    ''' pageSize is left unchanged. Picking the current size again does nothing. Otherwise the form
    ''' jumps to page 1 and reloads; resetPage is False only because currentPage has already been
    ''' set here.
    ''' </summary>
    Private Sub ComboPageSize_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboPageSize.SelectionChangeCommitted
        If isLoading Then Return

        Dim requestedPageSize As Integer
        If ComboPageSize.Text = "ทั้งหมด" Then
            requestedPageSize = 0
        ElseIf Not Integer.TryParse(ComboPageSize.Text, requestedPageSize) OrElse requestedPageSize <= 0 Then
            Return
        End If

        If requestedPageSize = pageSize Then Return

        pageSize = requestedPageSize
        currentPage = 1
        Search_Data(resetPage:=False)
    End Sub

    ''' <summary>
    ''' Example: page 3, pageSize 500, 234 detail rows and totalRows 1234 give "rows 1001-1234 of
    ''' 1234" on page 3/3, with Next disabled. With pageSize 0, firstRowNo is 1 and lastRowNo equals
    ''' detailCount.
    ''' </summary>
    Private Sub UpdatePagingStatus(detailCount As Integer)
        Dim totalPages As Integer = GetTotalPages()
        Dim firstRowNo As Integer = If(totalRows = 0, 0, (currentPage - 1) * pageSize + 1)
        Dim lastRowNo As Integer = If(totalRows = 0, 0, firstRowNo + detailCount - 1)

        If pageSize = 0 Then
            lbl_page_info.Text = "แสดงทั้งหมด  |  แสดง " & firstRowNo & "-" & lastRowNo & " จาก " & totalRows & " รายการ"
        Else
            lbl_page_info.Text = "หน้า " & currentPage & "/" & totalPages & "  |  แสดง " & firstRowNo & "-" & lastRowNo & " จาก " & totalRows & " รายการ"
        End If

        btn_prev_page.Enabled = currentPage > 1
        btn_next_page.Enabled = currentPage < totalPages
    End Sub

    ''' <summary>
    ''' Returns "0" for DBNull. Otherwise it formats as a whole number with thousands separators,
    ''' for example 1234.6 becomes "1,235". A non-numeric value makes CDbl throw.
    ''' </summary>
    Private Function FormatDoubleSafe(value As Object) As String
        If IsDBNull(value) Then Return "0"
        Return CDbl(value).ToString("#,##0")
    End Function

    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a quoted SQL literal; for example, O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlText(value As Object) As String
        Return Replace(CStr(value), "'", "''")
    End Function

    ''' <summary>
    ''' Header clicks (index -1) are ignored. The row's shop, product, name, unit and type are
    ''' copied into the selection fields before any check. A row with no product id, such as the
    ''' grand-total row, stops after that copy. The "..." column opens the context menu; any other
    ''' column reloads the serial list with an empty filter.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

        Shop_ID_Select = ""
        Prd_ID_Select = ""
        Stock_type = ""
        With Me.DataGridView1
            Shop_ID_Select = CStr(.Rows(e.RowIndex).Cells(2).Value)
            Prd_ID_Select = CStr(.Rows(e.RowIndex).Cells(5).Value)
            Prd_Name = CStr(.Rows(e.RowIndex).Cells(6).Value)
            Prd_unit = CStr(.Rows(e.RowIndex).Cells(7).Value)
            Stock_type = CStr(.Rows(e.RowIndex).Cells(10).Value)

            If String.IsNullOrEmpty(Prd_ID_Select) Then Return

            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                ' If the clicked column is the "..." button column, show the context menu
                Dim menuPosition As New Point(Control.MousePosition.X, Control.MousePosition.Y)
                ContextMenuStrip1.Show(menuPosition)
            Else

                GroupControl2.Text = "รายการสินค้า " & Prd_ID_Select & " " & Prd_Name
                Txt_Search_SN.Text = ""
                SearchSerailNumber(Shop_ID_Select, Prd_ID_Select, Txt_Search_SN.Text)
            End If

            ' อนุญาตเฉพาะ cell ที่แสดงตัวเลข (สดมภ์ 12)
            If e.ColumnIndex = 12 Then
                ' Column 12 becomes a DataGridViewLinkCell only when the transfer quantity is
                ' above zero, so zero amounts open nothing. A click here first runs the serial
                ' search above, then opens the transfer-detail form modally.
                If TypeOf .Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewLinkCell Then
                    With frm_Product_Stock_see_qty_tranfer
                        .lbl_prd_id.Text = Prd_ID_Select
                        .lbl_prd_name.Text = Prd_Name & " (" & Prd_unit & ")"

                        ' Fills the transfer form's shop combo, defaults it to ทั้งหมด, and loads
                        ' its grid before the modal show.
                        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
                        M_cd.cmd_excuteComboBoxAndListBox(.combo_Shop_Name)
                        .combo_Shop_Name.Items.Add("ทั้งหมด")
                        .combo_Shop_Name.Text = "ทั้งหมด"
                        .Getdata_datagridview()
                        .ShowDialog()
                    End With
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' A right click selects the row and moves CurrentCell so the menu clearly belongs to that row.
    ''' Only Prd_ID_Select is refreshed here; the other selection fields keep the values from the
    ''' last left click. Any exception is reported through msg_confirm.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 Then
                ' Select the row
                With Me.DataGridView1
                    .ClearSelection()
                    .Rows(e.RowIndex).Selected = True
                    .CurrentCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)
                    ' Show context menu
                    Prd_ID_Select = .Rows(e.RowIndex).Cells(5).Value?.ToString()
                    If String.IsNullOrEmpty(Prd_ID_Select) Then Return
                    Dim menuPosition As New Point(Control.MousePosition.X, Control.MousePosition.Y)
                    ContextMenuStrip1.Show(menuPosition)

                End With
            End If
        Catch ex As Exception
            M_cd.msg_confirm("เลือกผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Open_qty_tranfer()

    End Sub

    Private Sub Txt_Search_SN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search_SN.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            ' Reruns the serial search for the last clicked shop and product with the typed
            ' filter, then keeps focus for the next entry.
            SearchSerailNumber(Shop_ID_Select, Prd_ID_Select, Txt_Search_SN.Text)
            Txt_Search_SN.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The check reads the Shop_ID_Select field rather than the sh_id parameter; both callers pass
    ''' that same field. Rows come from View_Stock_Prd_SN for one shop and one product, filtered by
    ''' a contains-match on the serial and ordered by status, then serial.
    ''' </summary>
    Private Sub SearchSerailNumber(sh_id As String, prd_id As String, text_search As String)
        If Not String.IsNullOrEmpty(Shop_ID_Select) Then
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' When warranty features are on, the CTE lists every claimed serial. Otherwise WHERE
            ' 1=0 yields an empty CTE with the same column, so the query below keeps one shape.
            ' The LEFT JOIN keeps every serial, and ISNULL turns an unmatched claim into ''.
            Dim WarrantyFromSql As String = If(
                M_Stock_Read.WarrantyFeaturesEnabled(Nothing),
                "SELECT BilS_SN AS BilS_SN_Claim FROM TB_Bil_Claim_head_sub GROUP BY BilS_SN",
                "SELECT CAST(NULL AS NVARCHAR(50)) AS BilS_SN_Claim WHERE 1=0")

            M_cd.Sql = "WITH cte AS (" & WarrantyFromSql & ") " & vbNewLine &
                   "SELECT VPrd_SN.*, ISNULL(cte.BilS_SN_Claim, '')as BilS_SN_Claim " & vbNewLine &
                   "FROM View_Stock_Prd_SN VPrd_SN " & vbNewLine &
                   "LEFT JOIN cte ON VPrd_SN.PSN_SN = cte.BilS_SN_Claim " & vbNewLine &
                   "WHERE VPrd_SN.Shop_ID = '" & SqlText(sh_id) & "' " & vbNewLine &
                   "AND VPrd_SN.P_ID = '" & SqlText(prd_id) & "' " & vbNewLine &
                   "AND VPrd_SN.PSN_SN LIKE '%" & M_gn.CleanTextinput(text_search) & "%' " & vbNewLine &
                   "ORDER BY VPrd_SN.PSN_Status, VPrd_SN.PSN_SN ASC"
            Dim dt_data As DataTable = M_cd.cmd_excuteTeDataTable

            ' Cleared first so each search replaces the list instead of appending to it.
            ListView2.Items.Clear()
            If dt_data.Rows.Count > 0 Then
                For count As Integer = 0 To dt_data.Rows.Count - 1 Step 1
                    ' Five sub-items, indexes 0 to 4: running number, product id, name, serial and
                    ' status.
                    Dim row_detail(4) As String
                    ' One-based running number taken from the current item count.
                    row_detail(0) = (ListView2.Items.Count + 1).ToString()
                    row_detail(1) = dt_data.Rows(count)("P_ID").ToString()
                    row_detail(2) = dt_data.Rows(count)("P_Name").ToString()
                    row_detail(3) = dt_data.Rows(count)("PSN_SN").ToString() ' เลข Serial
                    row_detail(4) = dt_data.Rows(count)("PSN_Status").ToString() ' สถานะ
                    Dim itemListView = New ListViewItem(row_detail)
                    ListView2.Items.Add(itemListView)

                    ' Alternates white and light-yellow backgrounds by even or odd result index.
                    If count Mod 2 = 0 Then
                        ' สลับสีพื้นหลัง
                        For col As Integer = 0 To ListView2.Columns.Count - 1
                            itemListView.SubItems(col).BackColor = Color.White
                        Next
                    Else
                        ' สลับสีพื้นหลัง
                        For col As Integer = 0 To ListView2.Columns.Count - 1
                            itemListView.SubItems(col).BackColor = Color.LightYellow
                        Next
                    End If
                    ' With the default True, the item's own style overrides the per-sub-item
                    ' colors. Turning it off makes the background and status colors visible.
                    ListView2.Items(count).UseItemStyleForSubItems = False
                    ' The status turns blue only when the serial has no claim and its status is
                    ' รับเข้า ("received"). Any other status, or any claimed serial, turns red.
                    If dt_data.Rows(count)("BilS_SN_Claim").ToString() = "" Then
                        If dt_data.Rows(count)("PSN_Status").ToString() = "รับเข้า" Then
                            ListView2.Items(count).SubItems(4).ForeColor = Color.Blue
                        Else
                            ListView2.Items(count).SubItems(4).ForeColor = Color.Red
                        End If
                    Else
                        ListView2.Items(count).SubItems(4).ForeColor = Color.Red
                    End If
                Next
            End If
            Cursor.Current = System.Windows.Forms.Cursors.Default ' คืนค่าตัวชี้เมาส์เป็นค่าเริ่มต้น
        Else
            ' Reached when no grid row has been clicked yet, so there is no shop to search in.
            M_cd.msg_confirm("กรูณาเลือกชื่อหน้าร้าน !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Check_Serial_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Serial_Show.CheckedChanged
        ' Shows or hides the serial panel. Search_Data also reads this box on the next load to
        ' decide whether the product-type column is visible.
        If Check_Serial_Show.Checked = True Then
            GroupControl2.Visible = True
        Else
            GroupControl2.Visible = False

        End If
    End Sub

    Private Sub btn_prev_page_Click(sender As Object, e As EventArgs) Handles btn_prev_page.Click
        ' Ignored during a load. Stops at page 1.
        If isLoading Then Return

        If currentPage > 1 Then
            currentPage -= 1
            Search_Data(resetPage:=False)
        End If
    End Sub

    Private Sub btn_next_page_Click(sender As Object, e As EventArgs) Handles btn_next_page.Click
        If isLoading Then Return

        ' The upper bound comes from totalRows of the last completed load.
        If currentPage < GetTotalPages() Then
            currentPage += 1
            Search_Data(resetPage:=False)
        End If
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items start disabled each time the menu opens. Barcode needs a selected product;
        ' editing also needs Chk_10 to be "1".
        Btn_Create_Barcode.Enabled = False
        Btn_Prd_Edit.Enabled = False
        If Not String.IsNullOrEmpty(Prd_ID_Select) Then
            Btn_Create_Barcode.Enabled = True
            If Chk_10 = "1" Then
                Btn_Prd_Edit.Enabled = True
            End If
        End If
    End Sub

    Private Sub Btn_Create_Barcode_Click(sender As Object, e As EventArgs) Handles Btn_Create_Barcode.Click
        If Prd_ID_Select = "" Then
            Return
        End If

        ' Using disposes the barcode form once its modal dialog closes.
        Using barcodeForm As New frm_PrintBarcode_prd()
            barcodeForm.LoadProduct(Prd_ID_Select, Prd_Name)
            barcodeForm.ShowDialog()
        End Using

    End Sub

    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        Export_To_Excel()
    End Sub

    ''' <summary>
    ''' Writes the grid to a new Excel workbook through Office interop: headers in row 1, each grid
    ''' row i in worksheet row i + 2. Every column, hidden ones included, and the grand-total row
    ''' are exported. COM objects are released worksheet first, then workbook, then application.
    ''' </summary>
    Private Sub Export_To_Excel()
        Dim excelApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            Using saveDialog As New SaveFileDialog()
                saveDialog.Title = "Save Excel File"
                saveDialog.Filter = "Excel Workbook (*.xlsx)|*.xlsx|Excel 97-2003 Workbook (*.xls)|*.xls"
                saveDialog.FilterIndex = 1
                saveDialog.DefaultExt = "xlsx"
                saveDialog.AddExtension = True
                saveDialog.RestoreDirectory = True

                If saveDialog.ShowDialog() <> DialogResult.OK Then
                    Return
                End If

                Dim filePath As String = saveDialog.FileName
                ' A name typed without an extension gets one from the chosen filter; for example,
                ' "stock" with filter 2 becomes "stock.xls".
                If Not IO.Path.HasExtension(filePath) Then
                    filePath &= If(saveDialog.FilterIndex = 2, ".xls", ".xlsx")
                End If

                Cursor.Current = Cursors.WaitCursor

                excelApp = New Microsoft.Office.Interop.Excel.Application()
                workbook = excelApp.Workbooks.Add()
                worksheet = workbook.ActiveSheet
                worksheet.Name = "ExportedData"

                ' ใส่ header
                For i As Integer = 0 To DataGridView1.Columns.Count - 1
                    worksheet.Cells(1, i + 1) = DataGridView1.Columns(i).HeaderText
                    worksheet.Cells(1, i + 1).Font.Bold = True
                Next

                ' ใส่ข้อมูลจาก DataGridView
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    If Not DataGridView1.Rows(i).IsNewRow Then
                        For j As Integer = 0 To DataGridView1.Columns.Count - 1
                            ' The null-conditional writes nothing for empty cells instead of
                            ' throwing.
                            worksheet.Cells(i + 2, j + 1) = DataGridView1.Rows(i).Cells(j).Value?.ToString()
                        Next
                    End If
                Next

                worksheet.Columns.AutoFit()

                workbook.SaveAs(filePath)
                workbook.Close(False)
                excelApp.Quit()

                releaseObject(worksheet)
                releaseObject(workbook)
                releaseObject(excelApp)

                Cursor.Current = Cursors.Default
                MessageBox.Show("Export to Excel สำเร็จ!" & vbCrLf & "( " & filePath & " )", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' On failure, the three references are handed to Quit_Excel together with
            ' releaseObject. Any of them may still be Nothing, depending on where the exception
            ' occurred.
            Quit_Excel(excelApp, workbook, worksheet, AddressOf releaseObject)
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Release failures are swallowed. The Finally runs GC.Collect on both success and failure.
    ''' </summary>
    Private Sub releaseObject(obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the full product row into the product form and disables the id box, so the key cannot
    ''' change in edit mode. Rows(0) requires the product to exist. CDbl on the prices expects
    ''' non-null values.
    ''' </summary>
    Private Sub Btn_Prd_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Prd_Edit.Click
        If Not String.IsNullOrEmpty(Prd_ID_Select) Then
            With frm_Product_ad
                ' Fill data to textbox
                M_cd.Sql = "select * from TB_Product Where P_ID='" & SqlText(Prd_ID_Select) & "'"
                Dim dt_detail As DataTable = M_cd.cmd_excuteTeDataTable
                .Txt_Line_ID.Text = dt_detail.Rows(0).Item("Line_ID").ToString
                .Txt_Prd_ID.Text = dt_detail.Rows(0).Item("P_ID").ToString
                .Txt_Prd_Name.Text = dt_detail.Rows(0).Item("P_Name").ToString
                .Txt_Prd_Detail.Text = dt_detail.Rows(0).Item("P_Detail").ToString
                .Txt_Prd_GroupName.Text = dt_detail.Rows(0).Item("P_GrName").ToString
                .Txt_Prd_Unit.Text = dt_detail.Rows(0).Item("P_Unit").ToString
                .Txt_Prd_Bran.Text = dt_detail.Rows(0).Item("P_Bran").ToString
                .Txt_Prd_ON_OFF.Text = dt_detail.Rows(0).Item("P_ON_OFF").ToString

                .Txt_Prd_Price_Cos.Text = CDbl(dt_detail.Rows(0).Item("P_PriceC")).ToString("#,##0.00")
                .Txt_Prd_Price_Sale.Text = CDbl(dt_detail.Rows(0).Item("P_PriceS")).ToString("#,##0.00")

                .Txt_Prd_ID.Enabled = False
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                .Reset_Combobox()
                .ShowDialog()
            End With
        End If
    End Sub

    Private Sub ListView2_SerialMouseDown(sender As Object, e As MouseEventArgs) Handles ListView2.MouseDown
        ' Right-click selection: empty space clears the selection, and an unselected item becomes
        ' the only selection. An item already inside a multi-selection keeps that selection, so a
        ' copy covers all of it.
        If e.Button <> MouseButtons.Right Then Return

        Dim selectedItem As ListViewItem = ListView2.GetItemAt(e.X, e.Y)
        If selectedItem Is Nothing Then
            ListView2.SelectedItems.Clear()
            Return
        End If

        If Not selectedItem.Selected Then
            ListView2.SelectedItems.Clear()
            selectedItem.Selected = True
        End If
        selectedItem.Focused = True
    End Sub

    Private Sub SerialCopyMenuOpening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' Copy is available only when at least one row is selected.
        btn_serial_copy.Enabled = ListView2.SelectedItems.Count > 0
    End Sub

    Private Sub btn_serial_copy_Click(sender As Object, e As EventArgs) Handles btn_serial_copy.Click
        Dim serialColumnIndex As Integer = ColumnHeader11.Index

        ' Skips items without the serial sub-item, trims each serial, and drops blanks and "-".
        ' Duplicates are removed, keeping the first occurrence; for example, A1, A1 and "-" give
        ' just A1.
        Dim serialValues = ListView2.SelectedItems.Cast(Of ListViewItem)() _
            .Where(Function(item) item.SubItems.Count > serialColumnIndex) _
            .Select(Function(item) item.SubItems(serialColumnIndex).Text.Trim()) _
            .Where(Function(serial) Not String.IsNullOrWhiteSpace(serial) AndAlso serial <> "-") _
            .Distinct() _
            .ToArray()

        If serialValues.Length = 0 Then
            MessageBox.Show("กรุณาเลือกแถวที่มีเลข Serial ก่อนคัดลอก", "คัดลอกเลข Serial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Try
            ' Clipboard access can throw when another process holds the clipboard, so the failure
            ' is reported as a warning.
            Clipboard.SetText(String.Join(Environment.NewLine, serialValues), TextDataFormat.UnicodeText)
        Catch ex As Exception
            MessageBox.Show("คัดลอกเลข Serial ไม่สำเร็จ กรุณาลองใหม่: " & ex.Message, "คัดลอกเลข Serial", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Async Sub guarded by isLoading. Every control value is copied into locals before Task.Run,
    ''' so the worker never touches controls. After the Await, execution continues on the UI thread,
    ''' where the grid is filled. Result table 0 holds TotalRows and CurrentPage, table 1 the
    ''' summary, and table 2 the detail rows.
    ''' </summary>
    Friend Async Sub Search_Data(Optional resetPage As Boolean = False)
        If isLoading Then Return

        Cursor.Current = Cursors.WaitCursor

        If Txt_GroupPrd.Text = "" Then
            ' An empty group text is treated as the ทั้งหมด entry.
            Txt_GroupPrd.Text = "ทั้งหมด"
        End If

        isLoading = True
        ' The controls that could start another load are disabled until the Finally block.
        Combo_prd_type.Enabled = False
        ComboPageSize.Enabled = False
        btn_prev_page.Enabled = False
        btn_next_page.Enabled = False
        ' The serial list is cleared because the previous selection may not be among the new rows.
        ListView2.Items.Clear()

        Try
            If resetPage Then currentPage = 1

            ShowStockProgress("กำลังอ่านสต็อกและสรุปยอด...", 20)
            ' An empty shop id stands for all shops when ทั้งหมด is chosen.
            Dim shopId As String = If(Txt_Shop_Name.Text = "ทั้งหมด", "", lbl_shop_id.Text.Trim())
            Dim groupName As String = Me.Txt_GroupPrd.Text
            Dim searchText As String = Me.txt_Search.Text.Trim()
            Dim shopIdCsv As String = M_Shop_Cycle.SessionCycleActor
            Dim sqlSource As String = M_Stock_Read.StockConnectionText()
            ' Maps the combo's display text to the type value stored in the data; any other text
            ' gives an empty string.
            Dim prdType As String = If(
                Combo_prd_type.Text = "สต็อกทั่วไป", "สต็อกทั่วไป",
                If(Combo_prd_type.Text = "สต็อก Serial", "สต็อกซีเรียลนัมเบอร์", ""))
            Dim minEnabled As Boolean = CheckBox_qty_min.Checked
            Dim minQty As Integer = CInt(NumericUpDown_qty_min.Value)
            ' The page and size are captured now, so the worker uses the values as they were when
            ' the search started.
            Dim requestedPage As Integer = currentPage
            Dim currentPageSize As Integer = pageSize

            Dim resultDs As DataSet = Await Task.Run(Function()
                                                         Return M_Stock_Read.ReadStockProjection(sqlSource, shopIdCsv, shopId, groupName, searchText, prdType, minEnabled, minQty, False, requestedPage, currentPageSize, "<products />", False)
                                                     End Function)

            ' totalRows and currentPage come from the result rather than the request, so the label
            ' and buttons match what was returned.
            totalRows = CInt(resultDs.Tables(0).Rows(0)("TotalRows"))
            currentPage = CInt(resultDs.Tables(0).Rows(0)("CurrentPage"))
            cachedSummaryDt = resultDs.Tables(1)

            Dim detailDt As DataTable = resultDs.Tables(2)
            ' Example: page 3 with pageSize 500 gives an offset of 1000, so numbering starts at
            ' 1001. A pageSize of 0 starts numbering at 1.
            Dim firstRowNo As Integer = If(pageSize = 0, 0, (currentPage - 1) * pageSize)

            ShowStockProgress("กำลังแสดงข้อมูล...", 90)

            With DataGridView1
                If Check_Serial_Show.Checked Then
                    .Columns(10).Visible = True
                Else
                    .Columns(10).Visible = False
                End If

                ' The grid is emptied first, so the index i used below matches each newly added
                ' row.
                .Rows.Clear()

                If detailDt.Rows.Count > 0 Then
                    Dim rowNo As Integer = firstRowNo + 1
                    For i As Integer = 0 To detailDt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(1).Value = rowNo : rowNo += 1
                        .Rows(i).Cells(2).Value = detailDt.Rows(i)("Shop_ID").ToString()
                        .Rows(i).Cells(3).Value = detailDt.Rows(i)("Shop_Name").ToString()
                        .Rows(i).Cells(4).Value = detailDt.Rows(i)("P_GrName").ToString()
                        .Rows(i).Cells(5).Value = detailDt.Rows(i)("BilS_Prd_ID").ToString()
                        .Rows(i).Cells(6).Value = detailDt.Rows(i)("P_Name").ToString()
                        .Rows(i).Cells(7).Value = detailDt.Rows(i)("P_Unit").ToString()
                        .Rows(i).Cells(8).Value = CDbl(detailDt.Rows(i)("P_PriceS")).ToString("#,##0.00")
                        .Rows(i).Cells(9).Value = CDbl(detailDt.Rows(i)("P_PriceS2")).ToString("#,##0.00")
                        .Rows(i).Cells(10).Value = detailDt.Rows(i)("P_Type").ToString()
                        .Rows(i).Cells(11).Value = FormatDoubleSafe(detailDt.Rows(i)("T_Qty_Balacn"))
                        .Rows(i).Cells(12).Value = FormatDoubleSafe(detailDt.Rows(i)("BilS_Qty_Tranfer"))
                        .Rows(i).Cells(13).Value = FormatDoubleSafe(detailDt.Rows(i)("Claim_Qty"))
                        .Rows(i).Cells(14).Value = FormatDoubleSafe(detailDt.Rows(i)("qty_Intransit"))
                        .Rows(i).Cells(15).Value = FormatDoubleSafe(detailDt.Rows(i)("T_Qty_Balacn_Next"))

                        ' The replacement link cell is what lets CellClick open transfer details
                        ' for this row. RemoveAt(13) runs only when the row ends up with more
                        ' cells than the grid has columns.
                        If CDbl(detailDt.Rows(i)("BilS_Qty_Tranfer")) > 0 Then
                            Dim qty_Transfer As New DataGridViewLinkCell()
                            qty_Transfer.Value = CDbl(detailDt.Rows(i)("BilS_Qty_Tranfer")).ToString("#,##0")
                            qty_Transfer.LinkBehavior = LinkBehavior.NeverUnderline
                            qty_Transfer.LinkColor = Color.Black
                            qty_Transfer.VisitedLinkColor = Color.Black
                            .Rows(i).Cells(12) = qty_Transfer : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(13)
                        End If
                        ' A claim quantity above zero is highlighted in bold red.
                        If CDbl(detailDt.Rows(i)("Claim_Qty")) > 0 Then
                            .Rows(i).Cells(13).Style.ForeColor = Color.Red
                            .Rows(i).Cells(13).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                        End If
                        ' A projected balance at or below the product minimum turns bold red; for
                        ' example, 3 against a minimum of 5, or 5 against 5.
                        If CDbl(detailDt.Rows(i)("T_Qty_Balacn_Next")) <= CDbl(detailDt.Rows(i)("P_Qty_Min")) Then
                            .Rows(i).Cells(15).Style.ForeColor = Color.Red
                            .Rows(i).Cells(15).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                        End If
                        If detailDt.Rows(i)("P_Type") = "สต็อกซีเรียลนัมเบอร์" Then
                            .Rows(i).Cells(10).Style.ForeColor = Color.Blue
                        End If
                        ' The background colors are applied after any link-cell swap, so they land
                        ' on the cell actually shown.
                        .Rows(i).Cells(12).Style.BackColor = Color.FromArgb(230, 255, 255)
                        .Rows(i).Cells(13).Style.BackColor = Color.FromArgb(255, 240, 230)
                        .Rows(i).Cells(14).Style.BackColor = Color.FromArgb(255, 240, 230)
                        .Rows(i).Cells(15).Style.BackColor = Color.FromArgb(230, 230, 230)
                    Next
                End If

                ' Appended after the loop, so the total row is always last and reflects this
                ' load's summary.
                AppendGrandTotalRow(cachedSummaryDt)
            End With

            ' Uses the detail count only, so the grand-total row is not included in the "shown"
            ' range.
            UpdatePagingStatus(detailDt.Rows.Count)
            ShowStockProgress("โหลดข้อมูลสำเร็จ", 100)
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ' Exceptions from the worker task are rethrown at the Await and end up here.
            Cursor.Current = Cursors.Default
            M_cd.msg_confirm("การเรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            ' Runs after both success and failure. It hides progress, clears the guard, re-enables
            ' the combos, and recomputes the paging buttons from the currentPage and totalRows now
            ' held.
            HideStockProgress()
            isLoading = False
            Combo_prd_type.Enabled = True
            ComboPageSize.Enabled = True
            btn_prev_page.Enabled = currentPage > 1
            btn_next_page.Enabled = currentPage < GetTotalPages()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
