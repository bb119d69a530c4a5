''' <summary>
''' Lists outgoing stock bills in a date range, optionally filtered by bill number or dealer name,
''' and shows them in the grid one page at a time. Search_Data builds the filtered query into
''' PagedQuerySql and counts rows and sums prices for the same filter. ShowCurrentPage adds an
''' OFFSET/FETCH clause to that query for the current page, then fills the grid and a bold totals
''' row. A row click copies the bill ID, dealer, status and price into fields that the menu, print,
''' invoice, receipt and edit handlers read, so a click must come before those actions. The grid can
''' also be written to an Excel workbook through COM interop.
''' </summary>
Public Class frm_Cut_Stock_List
    ''' <summary>
    ''' Bil_ID, Status, DL_Name and Total_Price hold the values of the last clicked grid row; the
    ''' context menu and action handlers read these fields rather than the grid.
    ''' </summary>
    Dim Bil_ID As String
    Dim Status As String
    Dim M_Pay As String
    Dim DL_Name As String
    Dim Total_Price As String
    ''' <summary>
    ''' Permission flag read from the user's account row on load; only the text "1" enables the
    ''' edit-bill menu item.
    ''' </summary>
    Dim Chk_5 As String
    ''' <summary>
    ''' Holds only the rows of the page on screen, not the whole filtered result.
    ''' </summary>
    Private FilteredData As DataTable
    Private CurrentPage As Integer = 1
    ''' <summary>
    ''' Zero means show every row: no OFFSET/FETCH clause is added, and GetTotalPages reports one
    ''' page.
    ''' </summary>
    Private PageSize As Integer = 100
    Private PaginationReady As Boolean = False
    ''' <summary>
    ''' Unpaged query text for the current filter; Search_Data compares the new text with the old
    ''' one to decide whether to go back to page 1.
    ''' </summary>
    Private PagedQuerySql As String = String.Empty
    ''' <summary>
    ''' TotalRecords and FilteredTotalPrice cover the whole filter, not just the page, so the totals
    ''' row and page label describe all matching bills.
    ''' </summary>
    Private TotalRecords As Integer = 0
    Private FilteredTotalPrice As Double = 0
    ''' <summary>
    ''' Set just before Search_Data runs from Activated and cleared only when Search_Data finishes,
    ''' so if a search throws, later activations skip the reload until a search succeeds.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_Cut_Stock_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The default range is the current month.
        DateTimePicker1.Value = M_Gn.GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = M_Gn.GetLastDayOfMonth(Today())

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            'Set Column Style
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' The first two columns are kept narrow; column 1 gets the running row number in
            ' ShowCurrentPage.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
        End With
        ' Quotes in the username are doubled so it stays inside the SQL literal; Rows(0) expects
        ' the account row to exist, and with no match the load throws.
        M_Cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim Dt_Chk As DataTable = M_Cd.cmd_excuteTeDataTable()
        Chk_5 = Dt_Chk.Rows(0)("Chk_5").ToString
        ' Set before PaginationReady is true, so the page-size handler exits without querying; the
        ' first list load comes from the Activated handler.
        ComboPageSize.SelectedItem = "100"
        PaginationReady = True
    End Sub

    ''' <summary>
    ''' This handler fires when the form is first shown and again whenever it regains focus, such as
    ''' after the edit, invoice or receipt dialogs close. The list therefore reloads, on the same
    ''' page, and shows changes made in those dialogs.
    ''' </summary>
    Private Sub frm_Cut_Stock_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub

    ''' <summary>
    ''' Opens the shared entry dialog for a new bill with today's date, a generated ID and the
    ''' signed-in user's full name; the button text and colour mark it as a new-bill save.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        With frm_Cut_Stock_ad
            .Lbl_Title.Text = "บิลตัดเบิกจำนวนสินค้า"
            .DateTimePicker1.Value = Today
            .genarate_ID_Auto()
            .Txt_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text

            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Marking the key handled keeps the Enter character out of the text box while the search
        ' runs.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs)
        Search_Data()
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If Not PaginationReady Then Exit Sub
        ' The all-rows option maps to PageSize 0. Any other text that does not parse as a number
        ' falls back to 100, because TryParse leaves 0 on failure.
        If ComboPageSize.Text = "ทั้งหมด" Then
            PageSize = 0
        ElseIf Not Integer.TryParse(ComboPageSize.Text, PageSize) Then
            PageSize = 100
        End If
        ' A new page size always starts from the first page.
        CurrentPage = 1
        ShowCurrentPage()
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        ' Ignored on the first page; ShowCurrentPage also disables the button there.
        If CurrentPage <= 1 Then Exit Sub
        CurrentPage -= 1
        ShowCurrentPage()
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        Dim totalPages As Integer = GetTotalPages()
        ' Stops at the last page, e.g. page 3 of 3 when 250 records are shown 100 per page.
        If CurrentPage >= totalPages Then Exit Sub
        CurrentPage += 1
        ShowCurrentPage()
    End Sub
    ''' <summary>
    ''' Builds the filter, runs the count and total query, then shows a page. The paged query and
    ''' the count query share the same joins and WHERE, so the page rows, the total and the page
    ''' count agree.
    ''' </summary>
    Friend Sub Search_Data()

        Dim Search_Text As String

        Dim search_key As String
        ' The search text is trimmed and its single quotes are doubled so it can sit inside the
        ' LIKE literals.
        Search_Text = txt_Search.Text.Trim.Replace("'", "''")
        search_key = String.Empty
        If Search_Text <> "" Then
            ' Matches the text anywhere in the bill ID or the dealer name; empty text adds no
            ' condition, so every bill in the date range is listed.
            search_key = "AND (out_hdr.Bil_ID LIKE '%" & Search_Text & "%' OR dealer.DL_Name LIKE '%" & Search_Text & "%') "
        End If

        ' Keeps the previous query text so a reload with an unchanged filter can stay on the
        ' current page.
        Dim Old_PagedQuerySql As String = PagedQuerySql
        ' The upper bound uses "<" one day after the DateTimePicker2 value, so when that value is
        ' the start of its day the whole last day is included. The ORDER BY must end the text
        ' because ShowCurrentPage appends OFFSET/FETCH, which SQL Server accepts only after ORDER
        ' BY. The LEFT JOINs keep bills that have no invoice or receipt, and ISNULL turns their
        ' missing IDs into empty text.
        PagedQuerySql = ("SELECT" & vbLf &
            "    FORMAT(out_hdr.Bil_date, 'dd MMM yy', 'th-TH') AS Bil_dateTH," & vbCrLf &
            vbCrLf &
            "    -- ข้อมูลบิล" & vbCrLf &
            "    out_hdr.Line_ID," & vbCrLf &
            "    out_hdr.Bil_ID," & vbCrLf &
            "    out_hdr.Bil_date," & vbCrLf &
            "    out_hdr.Bil_DL_ID," & vbCrLf &
            "    out_hdr.Bil_EM_Name," & vbCrLf &
            "    out_hdr.Bil_Qty," & vbCrLf &
            "    out_hdr.Bil_Price," & vbCrLf &
            "    out_hdr.Bil_Remark," & vbCrLf &
            "    out_hdr.Bil_Status," & vbCrLf &
            "    out_hdr.Shop_ID," & vbCrLf &
            vbCrLf &
            "    -- ข้อมูลการจัดส่ง" & vbCrLf &
            "    out_hdr.Bil_EM_Delivery," & vbCrLf &
            "    out_hdr.Bil_EM_Delivery_Phone," & vbCrLf &
            vbCrLf &
            "    -- ข้อมูลการชำระเงิน" & vbCrLf &
            "    out_hdr.Bil_M_Pay," & vbCrLf &
            "    out_hdr.Bil_EM_Money," & vbCrLf &
            "    out_hdr.Bil_Slip_Nub," & vbCrLf &
            "    out_hdr.Bil_Rcv_M," & vbCrLf &
            "    out_hdr.Bil_Thon_M," & vbCrLf &
            "    out_hdr.Bil_Datetime_at," & vbCrLf &
            vbCrLf &
            "    -- ข้อมูลลูกค้า/ตัวแทน" & vbCrLf &
            "    dealer.DL_ad1," & vbCrLf &
            "    dealer.DL_ad2," & vbCrLf &
            "    dealer.DL_ad3," & vbCrLf &
            "    dealer.DL_ad4," & vbCrLf &
            "    dealer.DL_ad5," & vbCrLf &
            "    dealer.DL_ad6," & vbCrLf &
            "    dealer.DL_ad7," & vbCrLf &
            "    dealer.DL_Name," & vbCrLf &
            "    dealer.DL_Phone," & vbCrLf &
            "    dealer.DL_Email," & vbCrLf &
            vbCrLf &
            "    -- เลขที่ใบแจ้งหนี้และใบเสร็จ" & vbCrLf &
            "    ISNULL(inv.iv_id, N'') AS invoice_id," & vbCrLf &
            "    ISNULL(rcp.Re_id, N'') AS Rec_id" & vbCrLf &
            vbCrLf &
            "FROM dbo.TB_Out AS out_hdr" & vbCrLf &
            vbCrLf &
            "INNER JOIN dbo.TB_Dealer AS dealer" & vbCrLf &
            "    ON out_hdr.Bil_DL_ID = dealer.DL_ID" & vbCrLf &
            vbCrLf &
            "LEFT JOIN dbo.TB_invoice AS inv" & vbCrLf &
            "    ON out_hdr.Bil_ID = inv.Bil_ID" & vbCrLf &
            vbCrLf &
            "LEFT JOIN dbo.TB_Receipt AS rcp" & vbCrLf &
            "    ON out_hdr.Bil_ID = rcp.Bil_ID " & vbCrLf &
            "Where out_hdr.Bil_date >= '" & M_Gn.GetdateStart(DateTimePicker1.Value) & "'" & vbLf &
            "AND out_hdr.Bil_date < DATEADD(DAY, 1, '" & M_Gn.GetdateStart(DateTimePicker2.Value) & "')" & vbLf &
            search_key & vbLf & "ORDER BY out_hdr.Bil_ID DESC")

        ' Repeats the joins and WHERE of the paged query but has no ORDER BY, since it only
        ' aggregates. ISNULL makes the total 0 when nothing matches.
        M_Cd.Sql = "SELECT COUNT(*) AS TotalRecords, ISNULL(SUM(out_hdr.Bil_Price), 0) AS TotalPrice " &
                   "FROM dbo.TB_Out AS out_hdr " &
                   "INNER JOIN dbo.TB_Dealer AS dealer ON out_hdr.Bil_DL_ID = dealer.DL_ID " &
                   "LEFT JOIN dbo.TB_invoice AS inv ON out_hdr.Bil_ID = inv.Bil_ID " &
                   "LEFT JOIN dbo.TB_Receipt AS rcp ON out_hdr.Bil_ID = rcp.Bil_ID " &
                   "WHERE out_hdr.Bil_date >= '" & M_Gn.GetdateStart(DateTimePicker1.Value) & "' " &
                   "AND out_hdr.Bil_date < DATEADD(DAY, 1, '" & M_Gn.GetdateStart(DateTimePicker2.Value) & "') " &
                   search_key
        Dim dt_count As DataTable = M_Cd.cmd_excuteTeDataTable()
        ' An aggregate query without GROUP BY always returns exactly one row, so Rows(0) is
        ' present even when no bill matches.
        TotalRecords = CInt(dt_count.Rows(0)("TotalRecords"))
        FilteredTotalPrice = CDbl(dt_count.Rows(0)("TotalPrice"))

        ' A new filter starts again at page 1; a reload of the same filter keeps the page.
        If PagedQuerySql <> Old_PagedQuerySql Then CurrentPage = 1
        ShowCurrentPage()
        ' Clearing the flag lets the next Activated event reload the list again.
        LoadErrorShown = False
    End Sub

    ''' <summary>
    ''' Rounds up, e.g. 250 records at 100 per page gives Ceiling(2.5) = 3. No records, or PageSize
    ''' 0, gives 1, so ShowCurrentPage never clamps CurrentPage to 0.
    ''' </summary>
    Private Function GetTotalPages() As Integer
        If TotalRecords = 0 OrElse PageSize = 0 Then
            Return 1
        End If
        Return CInt(Math.Ceiling(TotalRecords / PageSize))
    End Function

    ''' <summary>
    ''' Runs the stored query for one page, refills the grid with the page rows plus a totals row,
    ''' and updates the navigation buttons and the page label.
    ''' </summary>
    Private Sub ShowCurrentPage()
        Dim totalRows As Integer = TotalRecords
        Dim totalPages As Integer = GetTotalPages()

        ' Clamping covers a kept page number that no longer exists, e.g. page 3 after a reload
        ' that now has only 2 pages.
        If CurrentPage < 1 Then CurrentPage = 1
        If CurrentPage > totalPages Then CurrentPage = totalPages

        ' Page 3 at 100 per page gives startIndex 200 and endIndex Min(300, 250) = 250, so the
        ' label reads 201-250 of 250.
        Dim startIndex As Integer = If(PageSize = 0, 0, (CurrentPage - 1) * PageSize)
        Dim endIndex As Integer = If(PageSize = 0, totalRows, Math.Min(startIndex + PageSize, totalRows))

        M_Cd.Sql = PagedQuerySql
        If PageSize > 0 Then
            ' OFFSET is zero-based, matching startIndex.
            M_Cd.Sql &= " OFFSET " & startIndex & " ROWS FETCH NEXT " & PageSize & " ROWS ONLY"
        End If
        FilteredData = M_Cd.cmd_excuteTeDataTable()

        With DataGridView1
            .Rows.Clear()
            ' With no records the grid stays empty and gets no totals row.
            If totalRows > 0 Then
                For i As Integer = 0 To FilteredData.Rows.Count - 1
                    Dim row As Integer = .Rows.Count
                    Dim dr As DataRow = FilteredData.Rows(i)
                    .Rows.Add()
                    'Set Row Height
                    .Rows(row).Height = 25
                    ' Numbering continues across pages, so the first row of page 2 at 100 per page
                    ' shows 101.
                    .Rows(row).Cells(1).Value = startIndex + i + 1
                    .Rows(row).Cells(2).Value = dr("Bil_dateTH").ToString
                    .Rows(row).Cells(3).Value = dr("Bil_ID").ToString
                    .Rows(row).Cells(4).Value = dr("DL_Name").ToString
                    .Rows(row).Cells(5).Value = dr("DL_ad1").ToString & " " & dr("DL_ad2").ToString & " " & dr("DL_ad3").ToString & " " & dr("DL_ad4").ToString & " " & dr("DL_ad5").ToString & " " & dr("DL_ad6").ToString & " " & dr("DL_ad7").ToString
                    .Rows(row).Cells(6).Value = dr("DL_Phone").ToString
                    .Rows(row).Cells(7).Value = dr("Bil_Remark").ToString
                    .Rows(row).Cells(8).Value = dr("Bil_EM_Money").ToString
                    ' A receipt outranks an invoice, which outranks the bill's own status. The
                    ' text placed in column 9 becomes Status on row click, and the context menu
                    ' and print handlers compare against exactly these texts.
                    If dr("Rec_id").ToString <> "" Then
                        .Rows(row).Cells(9).Value = "ใบเสร็จรับเงิน"
                        .Rows(row).Cells(9).Style.ForeColor = Color.Green
                    ElseIf dr("invoice_id").ToString <> "" Then
                        .Rows(row).Cells(9).Value = "ใบแจ้งหนี้"
                        .Rows(row).Cells(3).Style.BackColor = Color.LightBlue
                        .Rows(row).Cells(9).Style.BackColor = Color.LightBlue
                        .Rows(row).Cells(3).Style.ForeColor = Color.OrangeRed
                        .Rows(row).Cells(9).Style.ForeColor = Color.OrangeRed
                    Else
                        .Rows(row).Cells(9).Value = dr("Bil_Status").ToString
                        If dr("Bil_Status").ToString = "NEW" Then
                            .Rows(row).Cells(9).Style.BackColor = Color.Red
                        ElseIf dr("Bil_Status").ToString = "ส่งออก" Then
                            .Rows(row).Cells(9).Style.BackColor = Color.LightYellow
                        End If
                    End If
                    ' CDbl needs a non-null Bil_Price; the cell holds it formatted with thousands
                    ' separators and two decimals.
                    .Rows(row).Cells(10).Value = CDbl(dr("Bil_Price")).ToString("#,##0.00")
                Next

                ''=== เพิ่มแถวยอดรวมที่ท้ายตาราง ===
                Dim NumberFormat_Price = "#,##0.00"
                ' The totals row follows the page rows but shows the sum for the whole filter. Its
                ' bill-ID cell stays empty, so a click on it yields an empty Bil_ID and no menu
                ' opens.
                Dim lastRow As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(lastRow).Height = 25

                .Rows(lastRow).Cells(9).Value = "ยอดรวม"
                .Rows(lastRow).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(lastRow).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(lastRow).Cells(10).Value = Format(FilteredTotalPrice, NumberFormat_Price)

                ' Starts at column 1, leaving column 0 in the default font.
                For J As Integer = 1 To .Columns.Count - 1
                    .Rows(lastRow).Cells(J).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            End If
        End With

        ' Both buttons are disabled when nothing matched.
        BtnPagePrev.Enabled = totalRows > 0 AndAlso CurrentPage > 1
        BtnPageNext.Enabled = totalRows > 0 AndAlso CurrentPage < totalPages

        If totalRows = 0 Then
            LblPageInfo.Text = "ไม่พบข้อมูล"
        Else
            LblPageInfo.Text = String.Format("หน้า {0}/{1} | รายการ {2}-{3} จาก {4}",
                                             CurrentPage,
                                             totalPages,
                                             startIndex + 1,
                                             endIndex,
                                             totalRows)
        End If
    End Sub

    ''' <summary>
    ''' Header clicks arrive with RowIndex -1 and are ignored. Every data-row click refreshes the
    ''' selection fields before a menu opens.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
                With DataGridView1
                    ' An empty bill-ID cell, as on the totals row, becomes an empty string, and
                    ' the menu is then not shown.
                    Bil_ID = If(.Rows(e.RowIndex).Cells(3).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(3).Value), String.Empty, .Rows(e.RowIndex).Cells(3).Value.ToString)
                    DL_Name = .Rows(e.RowIndex).Cells(4).Value
                    Status = .Rows(e.RowIndex).Cells(9).Value
                    Total_Price = .Rows(e.RowIndex).Cells(10).Value
                    If e.Button = MouseButtons.Left Then
                        ' A left click opens the menu only on the column whose header text is
                        ' "..."; a right click opens it from any cell.
                        If .Columns(e.ColumnIndex).HeaderText = "..." Then
                            If Bil_ID <> "" Then
                                Dim ContextMenuStrip1Point As New Point(MousePosition.X, MousePosition.Y)
                                ContextMenuStrip1.Show(ContextMenuStrip1Point)
                            End If
                        End If
                    ElseIf e.Button = MouseButtons.Right Then
                        If e.Button = MouseButtons.Right Then
                            If Bil_ID <> "" Then
                                ' Show the ContextMenuStrip1 if the right mouse button is clicked
                                Dim ContextMenuStrip1Point As New Point(MousePosition.X, MousePosition.Y)
                                ContextMenuStrip1.Show(ContextMenuStrip1Point)
                            End If
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Btn_Open_Bil_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bil.Click
        Get_Dat_Listview()
    End Sub
    ''' <summary>
    ''' Loads the selected bill's header and item lines into the shared entry dialog and opens it in
    ''' edit mode; Bil_ID must already hold a clicked row's ID.
    ''' </summary>
    Private Sub Get_Dat_Listview()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        With frm_Cut_Stock_ad
            .Lbl_Title.Text = "บิลส่งออกจำนวนสินค้า"
            ' Rows(0) expects the bill to exist in TB_Out with a matching dealer.
            M_Cd.Sql = "SELECT * From TB_Out inner join TB_Dealer ON TB_Out.Bil_DL_ID=TB_Dealer.DL_ID Where Bil_ID='" & Bil_ID.Replace("'", "''") & "'"
            Dim ValueDT = M_Cd.cmd_excuteTeDataTable
            .Lbl_Line_ID.Text = ValueDT.Rows(0)("Line_ID").ToString
            ' The date comes from the column's string text and is converted implicitly on
            ' assignment.
            .DateTimePicker1.Value = ValueDT.Rows(0)("Bil_date").ToString
            .Txt_Bil_ID.Text = ValueDT.Rows(0)("Bil_ID").ToString
            .Txt_DL_ID.Text = ValueDT.Rows(0)("DL_ID").ToString
            .Txt_DL_Name.Text = ValueDT.Rows(0)("DL_Name").ToString
            .Txt_EM_Name.Text = ValueDT.Rows(0)("Bil_EM_Name").ToString
            .Txt_Remark.Text = ValueDT.Rows(0)("Bil_Remark").ToString

            Try
                M_Cd.Sql = "SELECT Format(TB_In_Out_Sub.P_dateEnd,'yyyy-MM-dd','TH')as P_dateEndTH,* From TB_In_Out_Sub inner join TB_Product ON TB_In_Out_Sub.P_ID=TB_Product.P_ID Where TB_In_Out_Sub.Bil_ID='" & Bil_ID.Replace("'", "''") & "'"
                Dim ValueDT2 = M_Cd.cmd_excuteTeDataTable
                .ListView1.Items.Clear()
                For i = 0 To ValueDT2.Rows.Count - 1
                    ' The array has eleven slots; columns 0 to 9 are filled and slot 10 stays
                    ' empty.
                    Dim arr(10) As String
                    ' Item numbers run from 1 because the list is cleared just before the loop.
                    arr(0) = .ListView1.Items.Count + 1
                    arr(1) = ValueDT2.Rows(i)("P_ID").ToString
                    arr(2) = ValueDT2.Rows(i)("P_Name").ToString
                    arr(3) = ValueDT2.Rows(i)("P_Location").ToString
                    arr(4) = ValueDT2.Rows(i)("P_Storage").ToString
                    arr(5) = CDbl(ValueDT2.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                    arr(6) = ValueDT2.Rows(i)("P_Unit").ToString
                    arr(7) = ValueDT2.Rows(i)("P_Lotid").ToString
                    arr(8) = CDbl(ValueDT2.Rows(i)("P_PriceS")).ToString("#,##0.00")
                    arr(9) = CDbl(ValueDT2.Rows(i)("P_T_PriceS")).ToString("#,##0.00")
                    Dim lvtem As New ListViewItem(arr)
                    .ListView1.Items.Add(lvtem)
                Next
                ' Colours items in pairs; with an odd count the last item keeps its default
                ' colour, e.g. with 5 items only items 0 to 3 are coloured.
                For i = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items(i).BackColor = Color.White
                    .ListView1.Items(i + 1).BackColor = Color.LightYellow
                Next
                ' Runs after every item is added so the dialog's total covers the whole list.
                .Calcultor_Total()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                ' If loading fails, the dialog is cleared and not shown.
                .Clear_Textbox()
                Exit Sub
            End Try

            ' The red button text marks an edit save, in contrast to the blue new-bill text set in
            ' Btn_Open_Click.
            .btn_Save.Text = "แก้ใขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Invoice and receipt items are enabled first, then narrowed by status. A status outside the
    ''' four known texts leaves them enabled and keeps Print as it was last set. Chk_5 decides the
    ''' edit item last, overriding the status rules.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Create_invoice.Enabled = True
        Btn_Create_Receipt.Enabled = True
        Btn_Open_Bil.Text = "4. แก้ไขบิลเอกสาร"
        If Status = "NEW" Then
            Btn_Print.Enabled = False
            Btn_Open_Bil.Enabled = True
            Btn_Create_invoice.Enabled = False
            Btn_Create_Receipt.Enabled = False
        ElseIf Status = "ส่งออก" Then
            Btn_Print.Enabled = True
            Btn_Create_invoice.Enabled = True
            Btn_Create_Receipt.Enabled = False
        ElseIf Status = "ใบแจ้งหนี้" Then
            Btn_Print.Enabled = True
            Btn_Create_invoice.Enabled = False
            Btn_Create_Receipt.Enabled = True
        ElseIf Status = "ใบเสร็จรับเงิน" Then
            Btn_Print.Enabled = True
            Btn_Create_invoice.Enabled = False
            Btn_Create_Receipt.Enabled = False
        End If
        If Chk_5 = "1" Then
            Btn_Open_Bil.Enabled = True
        Else
            Btn_Open_Bil.Text = "4. แก้ไขบิลเอกสาร(จำกัดสิทธิ์)"
            Btn_Open_Bil.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Picks the print routine that matches the row's status; a NEW bill prints nothing, and the
    ''' menu disables Print for it anyway.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        If Status = "ส่งออก" Then
            M_Bil.Fuc_Print_Cutstock(Bil_ID)
        ElseIf Status = "ใบแจ้งหนี้" Then
            M_Bil.Fuc_Print_invoice(Bil_ID)
        ElseIf Status = "ใบเสร็จรับเงิน" Then
            M_Bil.Fuc_Print_Receipt(Bil_ID, True)
        End If
    End Sub
    Private Sub Btn_Print2_Click(sender As Object, e As EventArgs)
        ' Settings are copied into the dialog and back again, so the printer and page range chosen
        ' there are the ones used to print.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        PrintDialog1.AllowSomePages = True

        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub Btn_Create_invoice_Click(sender As Object, e As EventArgs) Handles Btn_Create_invoice.Click
        With frm_cut_to_invoice
            ' The invoice dialog receives the bill ID before it generates its own ID.
            .Lbl_sale_id.Text = Bil_ID
            .genarate_ID_Auto()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Create_Receipt_Click(sender As Object, e As EventArgs) Handles Btn_Create_Receipt.Click
        ' Nothing happens unless the user confirms.
        If M_Cd.confirm("คุณต้องการ ออกใบเสร็จรับเงิน " & " ( " & Bil_ID & " ) " & Chr(13) & Chr(10) & " คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        With frm_RCV_Money
            .Lbl_Bil_id.Text = Bil_ID
            ' Total_Price is the formatted text from column 10, e.g. "1,250.00", passed on as
            ' displayed.
            .txt_Show_Price.Text = Total_Price
            .GroupControl1.Text = " รับชำระเงินจาก ( " & DL_Name & " )"
            .Auto_genid()
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        ' Export_To_Excel reads the chosen path from SaveFileDialog1.FileName, so the dialog must
        ' run first.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub

    ''' <summary>
    ''' Copies every grid row, the totals row included, into a new workbook, saves it to the chosen
    ''' path, then closes Excel and releases its COM objects; on error it shuts Excel down through
    ''' Quit_Excel.
    ''' </summary>
    Private Sub Export_To_Excel()
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            With DataGridView1
                SaveFileDialog1.Title = "Save Excel File"
                SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
                If SaveFileDialog1.FileName = "" Then Exit Sub
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                'Creating new excel Instance  
                xlApp = New Microsoft.Office.Interop.Excel.Application()

                'Adding New Workbook  
                xlApp.Workbooks.Add()
                workbook = xlApp.ActiveWorkbook

                'Accessing the active worksheet in workbook  
                worksheet = CType(workbook.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)

                'Setting Header Names  
                Dim k As Integer = 1
                ' Grid column 0 is skipped, so grid column i lands in sheet column i.
                For i = 1 To .Columns.Count - 1
                    worksheet.Cells(1, (k)) = .Columns(i).HeaderText
                    k += 1
                Next

                'Placing Data in Cells  
                For i = 0 To .Rows.Count - 1
                    'if the row is not the new row, then Add cells data to current row in Excel  
                    If Not .Rows(i).IsNewRow Then
                        k = 1
                        For j = 1 To .Columns.Count - 1
                            ' Row 1 of the sheet holds the headers, so grid row i goes to sheet
                            ' row i + 2.
                            worksheet.Cells((i + 2), (k)) = .Rows(i).Cells(j).Value
                            k += 1
                        Next
                    End If
                Next
                workbook.SaveAs(SaveFileDialog1.FileName)
                ' Workbooks are closed and Excel quits before the COM references are released,
                ' worksheet first and application last.
                xlApp.Workbooks.Close()
                xlApp.Quit()
                releaseObject(worksheet)
                releaseObject(workbook)
                releaseObject(xlApp)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                M_Cd.msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & Chr(13) & Chr(10) & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
            End With
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            ' releaseObject is passed as a delegate so the cleanup uses the same release logic as
            ' the success path.
            Quit_Excel(xlApp, workbook, worksheet, AddressOf releaseObject)
            M_Cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    'This Method Release the Resources  
    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' Frees the runtime wrapper's reference to the COM object; any exception is ignored,
            ' and GC.Collect runs on every call through Finally.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            System.GC.Collect()
        End Try
    End Sub
End Class
