''' <summary>
''' Lists receipts joined to their sales bills and dealers for a date range and an optional
''' dealer-name search, shows them page by page in DataGridView1, and adds a grand-total row.
''' Get_Data_To_GridView1 builds the paged SELECT and a COUNT/SUM summary query, and keeps the SQL,
''' search text, count and total in fields. ShowCurrentPage reuses those fields to fetch and draw
''' one page, so Get_Data_To_GridView1 must have run before the paging buttons or the page-size
''' combo can load anything. Clicking the "..." column copies the row's receipt, bill, dealer,
''' status and price into fields, which the context menu's print and delete actions then read. The
''' 58mm print draws the bill's lines at fixed coordinates, and the Excel export copies the grid
''' rows into a new workbook through Office interop.
''' </summary>
Public Class frm_Receipt_List
    '=เก็บค่า Receipt_id ณ แถวปัจจุบัน=
    Dim Receipt_id As String
    '=เก็บค่า sale_id ณ แถวปัจจุบัน=
    Dim sale_id As String
    '=เก็บค่า Total_Price ณ แถวปัจจุบัน=
    Dim Total_Price As String
    '=เก็บค่า DL_Name ณ แถวปัจจุบัน=
    Dim DL_Name As String
    '=เก็บค่า Status ณ แถวปัจจุบัน=
    Dim Status As String
    '=เก็บค่า Chk_5 ณ แถวปัจจุบัน=
    Dim Chk_5 As String
    '=เก็บผลลัพธ์ที่กรองแล้วสำหรับใช้งานร่วมกับ Pagination=
    Private FilteredData As DataTable
    '=เก็บเลขหน้าปัจจุบัน สำหรับ Pagination=
    Private CurrentPage As Integer = 1
    '=เก็บขนาดหน้าปัจจุบัน สำหรับ Pagination ค่าเริ่มต้น 100=
    Private PageSize As Integer = 100
    '=ใช้กันการ trigger เรียกซ้ำระหว่างตั้งค่าหน้าแรก=
    Private PaginationReady As Boolean = False
    '=เก็บคำสั่ง SQL แบบ paging จริงเพื่อใช้ได้ทั้ง refresh และ toggle หน้า=
    Private PagedQuerySql As String = String.Empty
    '=เก็บคำค้นหาชื่อลูกค้าที่ใช้กับคำสั่ง SQL แบบ paging=
    Private PagedSearchText As String = String.Empty
    '=เก็บจำนวนรายการทั้งหมดหลังกรอง=
    Private TotalRecords As Integer = 0
    '=เก็บยอดรวมราคาทั้งหมดหลังกรอง ใช้สำหรับบรรทัดสรุปยอดรวม=
    Private FilteredTotalPrice As Double = 0
    ''' <summary>
    ''' Shared by the Activated handler and by both the success and failure paths of
    ''' Get_Data_To_GridView1.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    ''' <summary>
    ''' Runs before the first Activated, so it only prepares the pickers, the grid, the delete
    ''' permission and the page size. The first query comes from Activated.
    ''' </summary>
    Private Sub frm_Receipt_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The query later keeps Re_date from DateTimePicker1's value up to, but not including, the
        ' day after DateTimePicker2's value, so the end day itself is covered.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        '=DataGridView=
        With DataGridView1
            .Font = New Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 1 gets the running row number from ShowCurrentPage, so both narrow columns
            ' stay fixed while the rest share the Fill width.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
        End With
        '=+++++++++++++++++++++++++++++++++=
        '=ค้นหา User ID login เพื่อตรวจสิทธิ์=
        '=+++++++++++++++++++++++++++++++++=
        '=Query ข้อมูลจากฐานข้อมูล=
        Dim dt As DataTable
        sql = "select * from tb_User_Account where Username=@Username"
        ' Looks up the logged-in user by the name shown on Frm_main. If no account row matches,
        ' Rows(0) throws and the rest of Load does not run.
        dt = GetDataTable(sql, New SqlClient.SqlParameter("@Username", Frm_main.Lbl_Username.Text))
        ' Kept as text and later compared with "1" when the context menu opens, to decide whether
        ' deleting is allowed.
        Chk_5 = dt.Rows(0)("Chk_5").ToString()

        '=+++++++++++++++++++++++++++++++++++++++++++++++=
        '=ตั้งค่าจำนวนรายการเริ่มต้นของ page ให้ตรงกับ UI=
        '=+++++++++++++++++++++++++++++++++++++++++++++++=
        ComboPageSize.SelectedItem = "100"
        ' Set only after the combo is assigned. Assigning SelectedItem raises
        ' SelectedIndexChanged, which exits while this is False, so no page is fetched before
        ' PagedQuerySql exists.
        PaginationReady = True
    End Sub

    Private Sub frm_invoice_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, including after its own dialogs close.
        ' Each time it re-queries and stays on the current page. It is skipped while a load runs or
        ' after one failed, so closing its error box does not load again; the next load that
        ' succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        ' Passing False keeps CurrentPage. ShowCurrentPage pulls it back to the last page if the
        ' re-run summary now reports fewer pages.
        Get_Data_To_GridView1(False)
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' Uses the default resetPage = True, so every new search starts on page 1.
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' ChrW(13) is the Enter key, so pressing Enter in the search box runs the same search as
        ' the button.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True ' Suppress the beep sound
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' With empty text, Get_Data_To_GridView1 leaves out the LIKE clause, so only the date
        ' range filters.
        txt_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Changes only how the already-built query is sliced. The summary is not re-run, so
    ''' TotalRecords and FilteredTotalPrice stay as they were and only the page layout changes.
    ''' </summary>
    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If PaginationReady = False Then Exit Sub
        If ComboPageSize.Text = "ทั้งหมด" Then
            ' PageSize 0 means no paging. GetTotalPages then returns 1, and ShowCurrentPage sends
            ' the query without OFFSET/FETCH.
            PageSize = 0
        ElseIf Not Integer.TryParse(ComboPageSize.Text, PageSize) Then
            ' TryParse writes 0 into PageSize when it fails, so text that is not a number is reset
            ' to the default of 100 here.
            PageSize = 100
        End If
        CurrentPage = 1
        ShowCurrentPage()
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        ' Stops at page 1. ShowCurrentPage also disables this button there, so this check guards
        ' against direct calls.
        If CurrentPage <= 1 Then Exit Sub
        CurrentPage -= 1
        ShowCurrentPage()
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' For example, 250 records at 100 per page give 3 pages, so Next stops once CurrentPage
        ' reaches 3.
        Dim TotalPages As Integer = GetTotalPages()
        If CurrentPage >= TotalPages Then Exit Sub
        CurrentPage += 1
        ShowCurrentPage()
    End Sub

    ''' <summary>
    ''' Rebuilds both queries from the current pickers and search box, stores them for paging, reads
    ''' the total count and price, and then draws the chosen page.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1(Optional resetPage As Boolean = True)
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            '=++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++=
            '=ย้าย logic query และ filter ออกมาจาก sub เพื่อให้ toggle หน้าได้อย่างปลอดภัย=
            '=++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++=
            Dim SearchText As String = txt_Search.Text.Trim()
            Dim SearchTextQuery As String = String.Empty
            ' The search text goes in as the @SearchText parameter and is never spliced into the
            ' SQL. The same clause is appended to both the row query and the summary query, so the
            ' count and the rows always agree.
            If SearchText <> "" Then SearchTextQuery = "AND dealer.DL_Name LIKE N'%' + @SearchText + N'%' "
            ' Stored so that ShowCurrentPage can pass the same @SearchText value. The parameter is
            ' passed in every case, even when the clause is absent.
            PagedSearchText = SearchText

            ' The INNER JOIN to TB_Receipt keeps only bills that have a receipt. The closing ORDER
            ' BY rcp.Re_id DESC lists the newest receipt ids first, and SQL Server requires an
            ' ORDER BY before the OFFSET/FETCH that ShowCurrentPage appends. ISNULL turns a null
            ' Re_id into an empty string, which the grid and CellClick test for.
            PagedQuerySql = String.Format("SELECT
    FORMAT(rcp.Re_date, 'dd MMMM yyyy', 'th-TH') AS Re_dateTH,

    -- ข้อมูลบิลขาย
    out_hdr.Line_ID,
    out_hdr.Bil_ID,
    out_hdr.Bil_date,
    out_hdr.Bil_DL_ID,
    out_hdr.Bil_EM_Name,
    out_hdr.Bil_Qty,
    out_hdr.Bil_Price,
    out_hdr.Bil_Remark,
    out_hdr.Bil_Status,
    out_hdr.Shop_ID,

    -- ข้อมูลการจัดส่ง
    out_hdr.Bil_EM_Delivery,
    out_hdr.Bil_EM_Delivery_Phone,

    -- ข้อมูลการชำระเงิน
    out_hdr.Bil_M_Pay,
    out_hdr.Bil_EM_Money,
    out_hdr.Bil_Slip_Nub,
    out_hdr.Bil_Rcv_M,
    out_hdr.Bil_Thon_M,
    out_hdr.Bil_Datetime_at,

    -- ข้อมูลลูกค้า/ตัวแทน
    dealer.DL_ad1,
    dealer.DL_ad2,
    dealer.DL_ad3,
    dealer.DL_ad4,
    dealer.DL_ad5,
    dealer.DL_ad6,
    dealer.DL_ad7,
    dealer.DL_Name,
    dealer.DL_Phone,
    dealer.DL_Email,

    -- ข้อมูลใบเสร็จ
    ISNULL(rcp.Re_id, N'') AS Rec_id

FROM dbo.TB_Out AS out_hdr

INNER JOIN dbo.TB_Dealer AS dealer
    ON out_hdr.Bil_DL_ID = dealer.DL_ID

INNER JOIN dbo.TB_Receipt AS rcp
    ON out_hdr.Bil_ID = rcp.Bil_ID 
Where rcp.Re_date >= '" & GetdateStart(DateTimePicker1.Value) & "'
AND rcp.Re_date < DATEADD(DAY, 1, '" & GetdateStart(DateTimePicker2.Value) & "')
" & SearchTextQuery & "ORDER BY rcp.Re_id DESC")

            'Query ข้อมูลจากฐานข้อมูล
            sql = "SELECT COUNT(*) AS TotalRecords, ISNULL(SUM(out_hdr.Bil_Price), 0) AS TotalPrice FROM dbo.TB_Out AS out_hdr INNER JOIN dbo.TB_Dealer AS dealer ON out_hdr.Bil_DL_ID = dealer.DL_ID INNER JOIN dbo.TB_Receipt AS rcp ON out_hdr.Bil_ID = rcp.Bil_ID WHERE rcp.Re_date >= '" & GetdateStart(DateTimePicker1.Value) & "' " &
                "AND rcp.Re_date < DATEADD(DAY, 1, '" & GetdateStart(DateTimePicker2.Value) & "') " & SearchTextQuery
            ' COUNT and SUM cover the whole filtered set, not just one page, so the footer total
            ' and the page count span every page. When no rows match, ISNULL makes the sum 0, and
            ' a count of 0 leads to the "no data" label.
            Dim dtSummary As DataTable = GetDataTable(sql, New SqlClient.SqlParameter("@SearchText", PagedSearchText))
            TotalRecords = CInt(dtSummary.Rows(0)("TotalRecords"))
            FilteredTotalPrice = CDbl(dtSummary.Rows(0)("TotalPrice"))
            ' A new search starts on page 1; ShowCurrentPage clamps a kept page that no longer exists
            ' under the filter.
            If resetPage Then CurrentPage = 1
            ' ShowCurrentPage runs before LoadErrorShown is cleared. An exception while drawing
            ' the page is therefore handled by the Catch below like a query failure.
            ShowCurrentPage()
            LoadErrorShown = False

        Catch ex As Exception
            ' Stays True so that closing the message box, which reactivates the form, does not
            ' start another failing load.
            LoadErrorShown = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            ' Runs on both success and failure, so the wait cursor never stays on after an error.
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns at least 1, so page bounds and labels never divide by or clamp to 0.
    ''' </summary>
    Private Function GetTotalPages() As Integer
        '=คำนวณจำนวนหน้าจากจำนวนรายการและขนาดหน้าปัจจุบัน=
        If TotalRecords = 0 OrElse PageSize = 0 Then Return 1
        ' In VB, / gives a Double, so a partial last page rounds up. For example, 120 / 100 = 1.2
        ' becomes 2 pages.
        Return CInt(Math.Ceiling(TotalRecords / PageSize))
    End Function

    ''' <summary>
    ''' Every query in this form goes through here. The ParamArray lets callers pass zero or more
    ''' parameters. Each call site builds new SqlParameter objects, because a parameter can belong
    ''' to only one command's collection at a time.
    ''' </summary>
    Private Function GetDataTable(ByVal query As String, ByVal ParamArray values() As SqlClient.SqlParameter) As DataTable
        '=Query ข้อมูลพร้อมพารามิเตอร์ แล้วคืนค่าเป็น DataTable=
        connect()
        Dim command As SqlClient.SqlCommand
        ' An empty setting sends the command through cn, and any other value sends it through cn2.
        ' Both are prepared by connect().
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            command = New SqlClient.SqlCommand(query, cn)
        Else
            command = New SqlClient.SqlCommand(query, cn2)
        End If
        command.Parameters.AddRange(values)
        Dim table As New DataTable
        Using adapter As New SqlClient.SqlDataAdapter(command)
            ' Fill returns the whole result into a new table. Callers index Rows(0) directly, so
            ' they rely on at least one row coming back.
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Fetches only the rows for CurrentPage from the server, then rebuilds the grid, the footer
    ''' total, the button states and the page label.
    ''' </summary>
    Private Sub ShowCurrentPage()
        '=แสดงเฉพาะข้อมูลของหน้าปัจจุบัน และอัปเดต label แบ่งหน้า=
        Dim TotalRows As Integer = TotalRecords
        Dim TotalPages As Integer = GetTotalPages()

        If CurrentPage < 1 Then CurrentPage = 1
        ' For example, if page 3 was kept but a new filter leaves 120 rows at 100 per page,
        ' TotalPages is 2 and the page becomes 2.
        If CurrentPage > TotalPages Then CurrentPage = TotalPages

        ' On page 2 of 120 rows at 100 per page, RowStart is 100 and RowEndExclusive is min(200,
        ' 120) = 120. The label then shows items 101-120 of 120, so RowEndExclusive works as the
        ' 1-based number of the last row shown.
        Dim RowStart As Integer = If(PageSize = 0, 0, (CurrentPage - 1) * PageSize)
        Dim RowEndExclusive As Integer = If(PageSize = 0, TotalRows, Math.Min(RowStart + PageSize, TotalRows))

        '=Query เฉพาะหน้าที่ต้องการแสดง=
        sql = PagedQuerySql
        If PageSize > 0 Then
            ' Appended after the stored ORDER BY. On page 2 at 100 per page this adds OFFSET 100
            ' ROWS FETCH NEXT 100 ROWS ONLY.
            sql &= " OFFSET " & RowStart & " ROWS FETCH NEXT " & PageSize & " ROWS ONLY"
        End If
        FilteredData = GetDataTable(sql, New SqlClient.SqlParameter("@SearchText", PagedSearchText))

        With DataGridView1
            ' Cleared before refilling, so switching pages replaces the rows instead of adding to
            ' them. It also removes the previous footer row.
            .Rows.Clear()
            If TotalRows > 0 Then
                For i As Integer = 0 To FilteredData.Rows.Count - 1
                    Dim row_Idx As Integer = .Rows.Count
                    Dim r As DataRow = FilteredData.Rows(i)
                    .Rows.Add()
                    .Rows(row_Idx).Height = 25
                    ' Numbers the rows across all pages, so the first row of page 2 at 100 per
                    ' page shows 101.
                    .Rows(row_Idx).Cells(1).Value = RowStart + i + 1
                    .Rows(row_Idx).Cells(2).Value = r("Re_dateTH").ToString()
                    .Rows(row_Idx).Cells(3).Value = r("Rec_id").ToString()
                    .Rows(row_Idx).Cells(4).Value = r("Bil_ID").ToString()
                    .Rows(row_Idx).Cells(5).Value = r("DL_Name").ToString()
                    ' Joins the seven address parts with single spaces. Empty parts still add
                    ' their separators.
                    .Rows(row_Idx).Cells(6).Value = r("DL_ad1").ToString() & " " & r("DL_ad2").ToString() & " " &
                                                    r("DL_ad3").ToString() & " " & r("DL_ad4").ToString() & " " &
                                                    r("DL_ad5").ToString() & " " & r("DL_ad6").ToString() & " " &
                                                    r("DL_ad7").ToString()
                    .Rows(row_Idx).Cells(7).Value = r("DL_Phone").ToString()
                    ' Only rows with a receipt id get the green status text, and Cells(8) stays
                    ' empty otherwise. With the INNER JOIN above, rows normally have an id.
                    If r("Rec_id").ToString() <> "" Then
                        .Rows(row_Idx).Cells(8).Value = "ใบเสร็จรับเงิน"
                        .Rows(row_Idx).Cells(8).Style.ForeColor = Color.Green
                    End If
                    .Rows(row_Idx).Cells(9).Value = CDbl(r("Bil_Price")).ToString("#,##0.00")
                Next

                '=---Add - Sum Qty Price---=
                Dim fs As String = "#,##0.00"
                ' The footer is added after the page's rows and shows FilteredTotalPrice, the sum
                ' over every filtered row. Its value is the same on every page and is not the sum
                ' of the visible rows.
                Dim iclr As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(iclr).Height = 25
                .Rows(iclr).Cells(8).Value = "ยอดรวม"
                .Rows(iclr).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(iclr).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Rows(iclr).Cells(9).Value = Format(FilteredTotalPrice, fs)

                ' Starts at column 1, so every footer cell except column 0 is drawn in bold.
                For j As Integer = 1 To .Columns.Count - 1
                    .Rows(iclr).Cells(j).Style.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Bold)
                Next
                '=----End - Add - Sum Qty Price----=
            End If
        End With

        If TotalRows > 0 Then Btn_ExportExcel.Enabled = True Else Btn_ExportExcel.Enabled = False
        ' Both buttons are off when there is no data, and they match the same bounds that the
        ' click handlers check.
        BtnPagePrev.Enabled = TotalRows > 0 AndAlso CurrentPage > 1
        BtnPageNext.Enabled = TotalRows > 0 AndAlso CurrentPage < TotalPages
        If TotalRows = 0 Then
            LblPageInfo.Text = "ไม่พบข้อมูล"
        Else
            LblPageInfo.Text = String.Format("หน้า {0}/{1} | รายการ {2}-{3} จาก {4}",
                                             CurrentPage, TotalPages, RowStart + 1, RowEndExclusive, TotalRows)
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        With DataGridView1
            ' Reads the row count into a local variable before the header check.
            Dim row_Idx As Integer = .Rows.Count

            ' Only clicks in the column whose header is "..." count. Clicks elsewhere just select
            ' the row.
            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                ' These fields carry the selected row to the print and delete handlers. A later
                ' click on another row replaces them.
                Receipt_id = .Rows(e.RowIndex).Cells(3).Value
                sale_id = .Rows(e.RowIndex).Cells(4).Value
                DL_Name = .Rows(e.RowIndex).Cells(5).Value
                Status = .Rows(e.RowIndex).Cells(8).Value
                Total_Price = .Rows(e.RowIndex).Cells(9).Value
                ' The footer row has no value in Cells(3). VB compares Nothing with "" as equal,
                ' so clicking the footer never opens the menu.
                If Receipt_id <> "" Then
                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects, so the menu appears at the cursor.
                    Dim Pos As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(Pos)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Resets the delete item's text each time the menu opens, so the restricted label never
    ''' carries over once permission applies.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        With Me.Btn_Delete
            .Text = "2. ลบใบเสร็จรับเงิน"
        End With
        ' Chk_5 was read once in Load, so a permission change only takes effect after the form is
        ' loaded again.
        If Chk_5 = "1" Then
            '=เปิดสิทธิ์ให้ Users ตามที่ Admin ให้=
            With Me.Btn_Delete
                .Enabled = True
            End With
        Else
            With Me.Btn_Delete
                .Text = "2. ลบใบเสร็จรับเงิน(จำกัดสิทธิ์)"
                .Enabled = False
            End With
        End If
    End Sub

    Private Sub Btn_Print_A4_Click(sender As Object, e As EventArgs) Handles Btn_Print_A4.Click
        ' Prints for the bill id taken from the clicked row, not for the receipt id.
        Fuc_Print_Receipt(sale_id, True)
    End Sub

    ''' <summary>
    ''' Sets the bill's status back to the invoice status, then deletes the receipt by Re_id. If the
    ''' update changes no rows, the delete is not attempted.
    ''' </summary>
    Private Sub Btn_Delete_Click_1(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        '=ยืนยัน=
        If confirm("คุณต้องการลบใบเสร็จ (" & Receipt_id & ") " & vbNewLine & vbNewLine &
                   "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        '=เปิด Connection=
        connect()

        '=อัพเดต TB_Out กลับเป็นใบแจ้งหนี้=
        sql = "update TB_Out set Bil_Status=@Bil_Status Where Bil_ID=@Bil_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(sql, cn)
        Else
            cmd = New SqlClient.SqlCommand(sql, cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_ID", sale_id)
        cmd.Parameters.AddWithValue("Bil_Status", "ใบแจ้งหนี้")
        ' ExecuteNonQuery returns the number of affected rows, so 0 means no TB_Out row had this
        ' Bil_ID.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("update TB_Out ใบแจ้งหนี้ ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            '=เขียน SQL ลบข้อมูล ใบเสร็จ  Table TB_Receipt ตาม Receipt_id=
            sql = "delete from TB_Receipt where Re_id = @Re_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(sql, cn)
            Else
                cmd = New SqlClient.SqlCommand(sql, cn2)
            End If
            cmd.Parameters.AddWithValue("Re_id", Receipt_id)
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Else
                '=ให้ฟอร์มนี้ Activate ใหม่เพื่อ Refresh ค่า=
                Get_Data_To_GridView1()
                msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub

    Private Sub Btn_Print_58mm_Click(sender As Object, e As EventArgs) Handles Btn_Print_58mm.Click
        ' Each preview raises PrintPage, which reads sale_id at that moment, so the receipt shown
        ' is the last one clicked.
        PrintPreviewDialog1.Document = Me.PrintDocument1
        PrintPreviewDialog1.ClientSize = New Size(700, 500)
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.5
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' wh holds x positions, with wh(10) = 190 as the right edge. dif moves down the header: it
    ''' starts at 10, steps by 25 or 14, and ends at 144 for the salesperson line. The item table
    ''' then starts at a fixed 160.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim wh(10) As Integer
        wh(1) = 2
        wh(2) = 10
        wh(3) = 15
        wh(4) = 30
        wh(5) = 50
        wh(6) = 95
        wh(7) = 120
        wh(8) = 130
        wh(9) = 150
        wh(10) = 190

        Dim dif As Integer = 10
        Dim dif_new As Integer = 0

        '=++++++++++++++++++++++++++=
        '=Select ข้อมูลบิล=
        '=++++++++++++++++++++++++++=
        sql = "select A.Bil_date,A.Bil_Datetime_at,A.Bil_ID,A.Bil_Price,A.Bil_EM_Money,A.Bil_M_Pay,A.Bil_Rcv_M,A.Bil_Thon_M,A.Bil_Remark, B.P_Qtyout, B.P_PriceS, B.P_T_PriceS, C.Shop_ID, C.Shop_Name, C.Shop_Address,C.Shop_Address2,C.Shop_Phone,C.Shop_Taxid, D.P_Name, TRe.Re_id, TRe.Re_date from TB_Out A " &
              "inner join TB_In_Out_Sub B ON A.Bil_ID=B.Bil_ID " &
              "inner join tb_Shop C ON A.Shop_ID=C.Shop_ID " &
              "inner join TB_Product D ON B.P_ID=D.P_ID " &
              "inner join TB_Receipt TRe ON A.Bil_ID=TRe.Bil_ID " &
              "Where  A.Bil_ID=@Bil_ID"
        ' Returns one row per product line, with the bill, shop and receipt fields repeated on
        ' each row. Header values come from Rows(0). If(sale_id, String.Empty) avoids a Nothing
        ' value when no row has been clicked yet.
        Dim dtPrint As DataTable = GetDataTable(sql, New SqlClient.SqlParameter("@Bil_ID", If(sale_id, String.Empty)))

        '============
        '=Box Header=
        '============
        FormatString_Normal(e.Graphics, "เลขที่บิล : ", wh(6) + 10, dif, StringAlignment.Far)
        FormatString_Normal(e.Graphics, dtPrint.Rows(0)("Re_id").ToString() & "", wh(10), dif, StringAlignment.Far)
        dif = dif + 25
        FormatString_fnt_bold(e.Graphics, dtPrint.Rows(0)("shop_Name").ToString() & "", wh(6), dif, StringAlignment.Center)
        dif = dif + 14
        FormatString_Normal(e.Graphics, "ใบกำกับภาษีอย่างย่อ / ใบเสร็จรับเงิน", wh(6), dif, StringAlignment.Center)
        dif = dif + 25
        FormatString_Normal(e.Graphics, dtPrint.Rows(0)("Shop_Address").ToString() & "", wh(6), dif, StringAlignment.Center)
        dif = dif + 14
        FormatString_Normal(e.Graphics, dtPrint.Rows(0)("Shop_Address2").ToString() & "", wh(6), dif, StringAlignment.Center)
        dif = dif + 14
        FormatString_Normal(e.Graphics, "โทร." & dtPrint.Rows(0)("Shop_Phone").ToString(), wh(6), dif, StringAlignment.Center)
        dif = dif + 14
        FormatString_Normal(e.Graphics, "เลขประจำตัวผู้เสียภาษี " & dtPrint.Rows(0)("Shop_Taxid").ToString() & "", wh(6), dif, StringAlignment.Center)
        dif = dif + 14
        FormatString_Normal(e.Graphics, "วันที่", wh(1), dif, StringAlignment.Near)
        ' Format uses the current culture's month names, not the Thai culture that the grid query
        ' requests in SQL.
        FormatString_Normal(e.Graphics, Format(dtPrint.Rows(0)("Re_date"), "dd MMMM yyyy").ToString() & "", wh(10), dif, StringAlignment.Far)
        dif = dif + 14
        FormatString_Normal(e.Graphics, "พนักงานขาย", wh(1), dif, StringAlignment.Near)
        FormatString_Normal(e.Graphics, dtPrint.Rows(0)("Bil_EM_Money").ToString() & "", wh(10), dif, StringAlignment.Far)
        dif_new = 160
        '=================
        '==Box Data Head==
        '=================
        FormatString_Normal(e.Graphics, "จำนวน", wh(3), dif_new, StringAlignment.Center)
        FormatString_Normal(e.Graphics, " รายการ", wh(4), dif_new, StringAlignment.Near)
        FormatString_Normal(e.Graphics, "ราคา", wh(8), dif_new, StringAlignment.Center)
        FormatString_Normal(e.Graphics, "รวมราคา", wh(10), dif_new, StringAlignment.Far)
        ' Underlines the column headings 15 units below them, from x 2 to 190.
        e.Graphics.DrawLine(Pens.Black, wh(1), dif_new + 15, 190, dif_new + 15)
        '=================
        '==Box Data Body==
        '=================
        For i As Integer = 0 To dtPrint.Rows.Count - 1
            ' Each item row is 15 units below the previous one. With three items they fall at 175,
            ' 190 and 205, and the separator and total then sit at 220.
            dif_new = dif_new + 15
            Dim dataP(8) As String
            dataP(1) = dtPrint.Rows(i)("P_Qtyout").ToString()
            dataP(2) = dtPrint.Rows(i)("P_Name").ToString()
            dataP(3) = CDbl(dtPrint.Rows(i)("P_PriceS")).ToString("#,##0.00")
            dataP(4) = CDbl(dtPrint.Rows(i)("P_T_PriceS")).ToString("#,##0.00")

            FormatString_Normal(e.Graphics, dataP(1), wh(3), dif_new, StringAlignment.Center)
            FormatString_Normal(e.Graphics, dataP(2), wh(4), dif_new, StringAlignment.Near)
            FormatString_Normal(e.Graphics, dataP(3), wh(8), dif_new, StringAlignment.Center)
            FormatString_Normal(e.Graphics, dataP(4), wh(10), dif_new, StringAlignment.Far)
        Next
        dif_new = dif_new + 15
        e.Graphics.DrawLine(Pens.Black, wh(1), dif_new, 190, dif_new)

        FormatString_Normal(e.Graphics, "ยอดรวม", wh(4), dif_new, StringAlignment.Near)
        FormatString_fnt_bold(e.Graphics, CDbl(dtPrint.Rows(0)("Bil_Price")).ToString("#,##0.00") & "", wh(10), dif_new, StringAlignment.Far)

        dif_new = dif_new + 14
        FormatStringMini(e.Graphics, "การชำระ", wh(1), dif_new, StringAlignment.Near)
        dif_new = dif_new + 14
        ' Only the exact cash label shows the received amount and the change. Any other payment
        ' value shows the transfer label with the full Bil_Price.
        If dtPrint.Rows(0)("Bil_M_Pay").ToString() = "เงินสด" Then
            FormatString_Normal(e.Graphics, "เงินสด", wh(4), dif_new, StringAlignment.Near)
            FormatString_Normal(e.Graphics, CDbl(dtPrint.Rows(0)("Bil_Rcv_M")).ToString("#,##0.00") & "", wh(10), dif_new, StringAlignment.Far)
            dif_new = dif_new + 14
            FormatString_Normal(e.Graphics, "เงินทอน", wh(4), dif_new, StringAlignment.Near)
            FormatString_Normal(e.Graphics, CDbl(dtPrint.Rows(0)("Bil_Thon_M")).ToString("#,##0.00") & "", wh(10), dif_new, StringAlignment.Far)
        Else
            FormatString_Normal(e.Graphics, "เงินโอน", wh(4), dif_new, StringAlignment.Near)
            FormatString_Normal(e.Graphics, CDbl(dtPrint.Rows(0)("Bil_Price")).ToString("#,##0.00") & "", wh(10), dif_new, StringAlignment.Far)
        End If
        dif_new = dif_new + 25
        FormatStringMini(e.Graphics, "*** ขอบคุณที่ใช้บริการ ***", wh(6), dif_new, StringAlignment.Center)

    End Sub
    '=Class=Font=
    Sub FormatString_fnt_bold(ByVal g As System.Drawing.Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        ' With a point position, StringFormat.Alignment sets where xPos lies on the text: Near
        ' starts the text there, Center centers it there, and Far ends it there. This is why
        ' right-hand columns use wh(10).
        Dim Fnt As New Font("Angsana New", 10, FontStyle.Bold)
        Dim reportFormat As New System.Drawing.StringFormat
        reportFormat.Alignment = align
        g.DrawString(printString, Fnt, Brushes.Black, xPos, yPos, reportFormat)
        reportFormat.Dispose()
        Fnt.Dispose()
    End Sub

    Sub FormatStringMini(ByVal g As System.Drawing.Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        ' Same as FormatString_Normal but with a smaller 8-point font, used for the payment
        ' heading and the closing line.
        Dim Fnt As New Font("Angsana New", 8)
        Dim reportFormat As New System.Drawing.StringFormat
        reportFormat.Alignment = align
        g.DrawString(printString, Fnt, Brushes.Black, xPos, yPos, reportFormat)
        reportFormat.Dispose()
        Fnt.Dispose()
    End Sub

    Sub FormatString_Normal(ByVal g As System.Drawing.Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        ' Creates and disposes the Font and StringFormat on every call, so nothing is held between
        ' drawn strings.
        Dim Fnt As New Font("Angsana New", 10)
        Dim reportFormat As New System.Drawing.StringFormat
        reportFormat.Alignment = align
        g.DrawString(printString, Fnt, Brushes.Black, xPos, yPos, reportFormat)
        reportFormat.Dispose()
        Fnt.Dispose()
    End Sub


    Private Sub Btn_ExportExcel_Click(sender As Object, e As EventArgs) Handles Btn_ExportExcel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        ' The export runs only after the user confirms a file name. Export_To_Excel reads that
        ' name from SaveFileDialog1.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub

    Private Sub Export_To_Excel()
        Dim ExcelAPP As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim objWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim objWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            With DataGridView1
                SaveFileDialog1.Title = "Save Excel File"
                SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
                ' Guards the SaveAs call below, which needs a path.
                If SaveFileDialog1.FileName = "" Then Exit Sub

                Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

                ' Starts a new Excel instance and writes into the active sheet of a new workbook.
                ExcelAPP = New Microsoft.Office.Interop.Excel.Application
                ExcelAPP.Workbooks.Add()
                objWorkBook = ExcelAPP.ActiveWorkbook
                objWorkSheet = objWorkBook.ActiveSheet

                Dim iRows As Integer = 1
                Dim iCol As Integer = 1

                '=+++++++++++++++++++++++++++++++++=
                '=ส่วน Column Header of Excel File=
                '=+++++++++++++++++++++++++++++++++=
                For c As Integer = 0 To .Columns.Count - 1
                    ' Writes every grid column's header into row 1, column 0 included.
                    objWorkSheet.Cells(1, iCol) = .Columns(c).HeaderText.ToString
                    iCol = iCol + 1
                Next
                '=++++++++++++++++++++++++++++++++++++++++=
                '=ส่วน Body of Excel File####Start Row = 2=
                '=++++++++++++++++++++++++++++++++++++++++=
                For r As Integer = 0 To .Rows.Count - 1
                    ' Row 2 onward copies grid columns 1 through 9 into Excel columns 2 through
                    ' 10. Column 0 is not copied, so Excel column 1 is blank below its header.
                    ' Only the rows currently in the grid are exported, meaning the current page
                    ' plus its footer row.
                    objWorkSheet.Cells(r + 2, 2) = .Rows(r).Cells(1).Value
                    objWorkSheet.Cells(r + 2, 3) = .Rows(r).Cells(2).Value
                    objWorkSheet.Cells(r + 2, 4) = .Rows(r).Cells(3).Value
                    objWorkSheet.Cells(r + 2, 5) = .Rows(r).Cells(4).Value
                    objWorkSheet.Cells(r + 2, 6) = .Rows(r).Cells(5).Value
                    objWorkSheet.Cells(r + 2, 7) = .Rows(r).Cells(6).Value
                    objWorkSheet.Cells(r + 2, 8) = .Rows(r).Cells(7).Value
                    objWorkSheet.Cells(r + 2, 9) = .Rows(r).Cells(8).Value
                    objWorkSheet.Cells(r + 2, 10) = .Rows(r).Cells(9).Value
                Next

                objWorkBook.SaveAs(SaveFileDialog1.FileName)

                ' Closes the workbooks and quits Excel, then releases the sheet, the workbook and
                ' the application in that order.
                ExcelAPP.Workbooks.Close()
                ExcelAPP.Quit()
                releaseObject(objWorkSheet)
                releaseObject(objWorkBook)
                releaseObject(ExcelAPP)

                Cursor.Current = System.Windows.Forms.Cursors.Default

                msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " &
                          vbNewLine & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
            End With

        Catch ex As Exception
            Cursor.Current = System.Windows.Forms.Cursors.Default
            ' Receives releaseObject as a delegate, so the error path can release whichever COM
            ' objects were created before the failure.
            Quit_Excel(ExcelAPP, objWorkBook, objWorkSheet, AddressOf releaseObject)
            msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' Releases the COM reference on the object. The Finally then calls GC.Collect whether
            ' or not the release succeeded.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
