' Lists the current shop's service (repair) bills in a grid, with keyword search, a status filter,
' a date range and server-side paging, and offers row actions on the current row: open, delete,
' email, print and Excel export. Searcth_DataGridView builds one WHERE clause that is shared by a
' COUNT query and the paged SELECT. It then fills the grid by fixed cell index and hands off to
' FormatDataGridViewWarranty and UpdatePaginationControls. The fields currentPage, pageSize,
' totalRows and totalPages hold the paging state that all of these share. CHK_7 is read once on
' load and decides whether bills with status รับสินค้ากลับแล้ว can be reopened and whether delete
' is offered.
Imports System.ComponentModel
Imports System.IO
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel

Public Class Service_List_Bil
    ''' <summary>
    ''' Holds the CHK_7 column of the logged-in user's account row, or "0" when that row or column
    ''' is missing. Only the value "1" unlocks editing of returned bills and the delete menu item.
    ''' </summary>
    Dim CHK_7 As String ' for Permission
    Private currentPage As Integer = 1
    ''' <summary>
    ''' A value of 0 means "show all rows". Searcth_DataGridView re-reads this from ComboPageSize on
    ''' every query, so the initial 100 only matters until then.
    ''' </summary>
    Private pageSize As Integer = 100
    Private totalRows As Integer
    Private totalPages As Integer = 1
    ''' <summary>
    ''' Set True while Load assigns ComboPageSize's default, so the page-size handler ignores that
    ''' change and the first query runs only once, at the end of Load.
    ''' </summary>
    Private isInitializingPagination As Boolean
    ''' <summary>
    ''' Keeps the print button in step with the current row: it is enabled only when a bill row is
    ''' current and its status is รับสินค้ากลับแล้ว.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        btn_print.Enabled =
            GetSelectedBilID() <> "" AndAlso
            GetSelectedStatusBil() = "รับสินค้ากลับแล้ว"
    End Sub
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        Dim billId As String = GetSelectedBilID()
        ' Checks again at click time, because btn_print's Enabled state is also set by
        ' ContextMenuStrip1_Opening and may be out of date for the row that is current now.
        If billId = "" OrElse GetSelectedStatusBil() <> "รับสินค้ากลับแล้ว" Then Exit Sub
        ' The shop ID shown on the main form is passed along, so the receipt is for the same shop
        ' the grid is filtered by.
        ServiceReceiptPrinter.ShowPreview(Me, billId, Frm_main.StatusLbl_Shop_ID.Text)
    End Sub
    Private Sub Service_List_Bil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ================= Default Status =================
        btn_print.Enabled = False

        ' ================= Default Date =================
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddYears(-1))
        ' The default range runs from the first day of the current month one year back to the last
        ' day of the current month, which is about thirteen months. For example, from any day in
        ' month M, it runs from the 1st of M last year to the end of M this year.
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' ================= Permission =================
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        ' The username is embedded with single quotes doubled, so a name containing an apostrophe
        ' still forms a valid string literal.
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' Defaults to "0" before the lookup, so a missing account row or a missing CHK_7 column
        ' leaves the user without the extra rights.
        CHK_7 = "0"

        If dt.Rows.Count > 0 AndAlso dt.Columns.Contains("CHK_7") Then
            CHK_7 = dt.Rows(0)("CHK_7").ToString()
        End If

        ' ================= Status ComboBox =================
        If Combo_Status.Items.Count > 0 Then
            ' Selects the first status entry, so Combo_Status.Text is not empty when the first
            ' search reads it.
            Combo_Status.SelectedIndex = 0
        End If

        ' The guard stays up only around this one assignment;
        ' ComboPageSize_SelectionChangeCommitted checks it and exits early.
        isInitializingPagination = True
        ComboPageSize.SelectedItem = "100"
        isInitializingPagination = False

        ' ================= DataGridView Style =================
        With DataGridView1
            ' The grid font and header style are set here in code, so they apply no matter what
            ' the designer holds.
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            ' ===== Freeze (เฉพาะ Index นิ่ง ๆ ปลอดภัย) =====
            .Columns(0).Width = 40
            ' Columns 0 to 4 are frozen so they stay visible during horizontal scroll; cells 2 to
            ' 4 hold the status, bill date and bill number. This needs the designer grid to have
            ' at least five columns.
            .Columns(1).Width = 40
            .Columns(2).Width = 100

            For i As Integer = 0 To 4
                .Columns(i).Frozen = True
            Next
        End With

        ' ================= Load Data =================
        Searcth_DataGridView(True)
    End Sub

    ''' <summary>
    ''' Opens the shared Service_Ad_New form in "new bill" mode. It clears the form, unlocks the
    ''' bill date, generates a new ID, and sets a blue save caption. Select_List_OK reuses the same
    ''' form in edit mode with a red caption and a locked date, so each path must set these values
    ''' itself.
    ''' </summary>
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With Service_Ad_New
            .Clear_texbox()
            .DateTimePicker1_Bil.Enabled = True
            .Btn_Save.Enabled = True
            .genarate_ID_Auto()
            .Btn_Save.Text = "บันทึกข้อมูล-พิมพ์"
            .Btn_Save.ForeColor = Color.Blue
            .ShowDialog()


        End With

    End Sub
    Private Sub BtnSearch_ArrowButtonClick(sender As Object, e As EventArgs) Handles BtnSearch.ArrowButtonClick
        ' The arrow part of the split button opens the card-scan menu directly below the button.
        ContextMenuStrip1_Scan_Card.Show(BtnSearch, 0, BtnSearch.Height)
    End Sub
    ''' <summary>
    ''' Returns True whenever GetReaders gives back a non-Nothing array, including an empty one. Any
    ''' exception from the card library shows a reader-not-found warning and returns False.
    ''' </summary>
    Function GetReader() As Boolean
        Try
            Dim card As New ThaiNationalIDCard.ThaiIDCard()
            Dim readers() As String
            readers = card.GetReaders()
            If readers Is Nothing Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show("Smart Card Reader not found !", "ไม่พบเครื่องอ่านการ์ด !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads a Thai ID card and searches the grid by its citizen ID. The ID is placed in txt_Search
    ''' only for the search and is then cleared, so the box is left empty rather than showing the
    ''' placeholder.
    ''' </summary>
    Private Sub Btn_Scan_Card_Click(sender As Object, e As EventArgs) Handles Btn_Scan_Card.Click
        If Not GetReader() Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        SplashScreenManager1.ShowWaitForm()
        Try
            Dim card As New ThaiNationalIDCard.ThaiIDCard()
            Refresh()
            ' readAllPhoto is called with Nothing and returns Nothing when the read fails, which
            ' leads to the error-code branch below.
            Dim N As ThaiNationalIDCard.Personal = card.readAllPhoto(Nothing)    '//-- ทั้งหมด
            If IsNothing(N) = False Then
                With N
                    txt_Search.Text = .Citizenid
                    Searcth_DataGridView(True)
                    txt_Search.Text = ""
                End With
                ' The wait form must be closed before any message box on each path. Each branch
                ' closes it itself before showing its message.
                SplashScreenManager1.CloseWaitForm()
                If DataGridView1.Rows.Count = 0 Then
                    msg_confirm(" ไม่พบข้อมูล ! " & vbCrLf & vbCrLf &
                                " คุณสามารถค้นหาตามชื่อ .....  ", "แจ้งเตือน")
                    Exit Sub
                End If
                MessageBox.Show("ค้นหาข้อมูล สำเร็จ ", " Complete ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                ' When no data came back and the card reports a positive error code, the card's
                ' own error text is shown. A zero code falls through to the generic message
                ' further down.
                Dim errorCode As Integer = card.ErrorCode()
                If errorCode > 0 Then
                    SplashScreenManager1.CloseWaitForm()
                    msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbCrLf & " กรุณาตรวจสอบบัตร " & vbCrLf & card.Error(), "แจ้งเตือน")
                    Exit Sub
                End If
            End If

            SplashScreenManager1.CloseWaitForm()
            MessageBox.Show("Catch All", "ความผิดพลาด ! ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As Exception
            SplashScreenManager1.CloseWaitForm()
            msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbCrLf & " กรุณาตรวจสอบบัตร " & vbCrLf & ex.Message(), "แจ้งเตือน")
            Exit Sub
        Finally
            ' Runs on every exit path, including the Exit Sub calls inside Try, so the cursor is
            ' always restored.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Searcth_DataGridView(True)

    End Sub

    ''' <summary>
    ''' A committed status change is a new filter, so the page is reset to 1.
    ''' </summary>
    Private Sub Combo_Status_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Combo_Status.SelectionChangeCommitted
        Searcth_DataGridView(True)
    End Sub

    Private Sub ComboPageSize_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboPageSize.SelectionChangeCommitted
        ' Skips the query that would otherwise run while Load is still setting up the default page
        ' size.
        If isInitializingPagination Then Exit Sub
        Searcth_DataGridView(True)
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        ' Does nothing on the first page. Otherwise it moves back one page and re-queries without
        ' resetting, so currentPage is kept.
        If currentPage <= 1 Then Exit Sub
        currentPage -= 1
        Searcth_DataGridView(False)
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' Does nothing on the last page. Searcth_DataGridView still clamps currentPage in case the
        ' total has shrunk since the last query.
        If currentPage >= totalPages Then Exit Sub
        currentPage += 1
        Searcth_DataGridView(False)
    End Sub
    Private Sub Txt_search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        ' Gray placeholder text acts as a hint. It is removed on focus and put back on blur when
        ' the box is blank. Searcth_DataGridView treats this exact text as an empty keyword.
        If txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ชื่อ-รุ่นสินค้า" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Txt_search_LostFocus(sender As Object, e As EventArgs) Handles txt_Search.LostFocus
        If String.IsNullOrWhiteSpace(txt_Search.Text) Then
            txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ชื่อ-รุ่นสินค้า"
            txt_Search.ForeColor = Color.Gray
        End If
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter runs a fresh search from page 1. Setting Handled stops the text box from
        ' processing the key, and the text is then selected so the next typing replaces it.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Searcth_DataGridView(True)
            txt_Search.Focus()
            txt_Search.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Pass True to go back to page 1 (new search or filter) or False to keep currentPage (paging,
    ''' refresh after delete). It first counts the matching rows to work out totalPages and clamp
    ''' currentPage, then fetches one page with OFFSET/FETCH and rebuilds the grid rows.
    ''' </summary>
    Friend Sub Searcth_DataGridView(Optional resetPage As Boolean = False)
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim shopId As String = Frm_main.StatusLbl_Shop_ID.Text
            Dim keyword As String = txt_Search.Text.Trim()
            Dim status As String = Combo_Status.Text.Trim()

            Dim statusCondition As String = ""
            Dim pageSql As String = ""

            ' The placeholder must not become a search term, or it would filter out every row.
            If keyword = "เลขที่บิล/ชื่อลูกค้า/ชื่อ-รุ่นสินค้า" Then keyword = ""

            ' ===== Reset Page เฉพาะตอน "ค้นหา / เปลี่ยนเงื่อนไข" =====
            If resetPage Then currentPage = 1

            ' ===== PageSize =====
            If ComboPageSize.Text = "ทั้งหมด" Then
                ' "ทั้งหมด" turns paging off: no OFFSET clause is added and the whole result is
                ' loaded.
                pageSize = 0   ' 0 = แสดงทั้งหมด
            ElseIf Not Integer.TryParse(ComboPageSize.Text, pageSize) OrElse pageSize <= 0 Then
                pageSize = 100
            End If


            ' ================= SEARCH =================
            keyword = keyword.Replace("'", "''")
            ' Quotes are doubled because these values are placed inside single-quoted SQL literals
            ' below.
            shopId = shopId.Replace("'", "''")
            status = status.Replace("'", "''")

            ' ================= STATUS FILTER =================
            If Not String.IsNullOrEmpty(status) AndAlso status <> "ทั้งหมด" Then
                ' Adds a status filter only for a real status; an empty combo or the "ทั้งหมด"
                ' entry matches every status.
                statusCondition = " AND TBS.Status_Bil = N'" & status & "'"
            End If

            ' ================= COUNT ROWS =================
            Dim conditionSql As String = "
WHERE TBS.Date_Bil Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND
    TBS.Shop_ID = '" & shopId & "'" & statusCondition & "
    AND (
        TBS.Bil_ID LIKE '%" & keyword & "%' OR
        TBC.Cus_ID LIKE '%" & keyword & "%' OR
        TBC.Cus_Name_Last LIKE '%" & keyword & "%' OR
        TBC.Cus_Phone LIKE '%" & keyword & "%' OR
        TBS.Prd_Name LIKE '%" & keyword & "%' OR
        TBS.Prd_IMEI LIKE '%" & keyword & "%'
    )"

            ' The count uses the same conditionSql as the main query, so totalRows agrees with
            ' what the paged SELECT can return. An empty keyword gives LIKE '%%', which matches
            ' any non-NULL value, so a row passes the keyword test if any of the six columns is
            ' non-NULL.
            Sql = "
SELECT COUNT(*)
FROM tb_Myservice TBS
INNER JOIN tb_Customer TBC ON TBS.Cus_ID = TBC.Cus_ID
" & conditionSql

            ' totalRows drives the page count here and the pager label later, so it must come from
            ' this same filtered count.
            totalRows = Convert.ToInt32(cmd_excuteScalar())

            Dim offsetRows As Integer = 0
            If pageSize = 0 Then
                ' ===== แสดงทั้งหมด =====
                totalPages = 1
                currentPage = 1
            Else
                ' ===== แบ่งหน้า =====
                totalPages = Math.Max(1, CInt(Math.Ceiling(totalRows / pageSize)))
                ' VB's "/" divides as floating point, so Ceiling rounds partial pages up. For
                ' example, 250 rows at 100 per page gives 3 pages; a currentPage of 5 is clamped
                ' to 3, which gives an offset of 200 and shows 50 rows. With 0 rows, totalPages is
                ' still 1.
                currentPage = Math.Max(1, Math.Min(currentPage, totalPages))
                offsetRows = (currentPage - 1) * pageSize
                ' This is appended after the ORDER BY that ends the main query, because SQL Server
                ' accepts OFFSET/FETCH only after ORDER BY.
                pageSql = " OFFSET " & offsetRows & " ROWS FETCH NEXT " & pageSize & " ROWS ONLY"
            End If


            ' ================= MAIN SQL =================
            Sql = "
SELECT
    ROW_NUMBER() OVER (ORDER BY TBS.Bil_ID ASC) AS ลำดับ,
    TBS.Status_Bil AS สถานะบิล,
    FORMAT(TBS.Date_Bil, 'dd MMMM yyyy', 'TH') AS วันที่บิล,
    TBS.Bil_ID AS เลขที่บิล,
    TBC.Cus_Name_Last + '  ' + TBC.Cus_Phone AS ลูกค้า,
    TBS.Prd_Bran + '  ' + TBS.Prd_Name AS สินค้า,
    TBS.Prd_Color AS สี,
    TBS.Prd_IMEI AS IMEI,
    TBS.Reaction AS อาการ,
    TBS.Prd_Stock AS สต็อก,

    CASE 
        WHEN TBS.Status_Bil = N'รับสินค้ากลับแล้ว'
            THEN FORMAT(TBS.Date_Rcv, 'dd MMMM yyyy', 'TH')
        ELSE N'-'
    END AS วันที่ใบเสร็จ,

    CASE 
        WHEN TBS.Status_Bil = N'รับสินค้ากลับแล้ว'
            THEN CONVERT(NVARCHAR(20), TBS.Qty_Waranty)
        ELSE N'-'
    END AS จำนวนวันประกัน,

    CASE 
        WHEN TBS.Status_Bil = N'รับสินค้ากลับแล้ว'
            THEN FORMAT(TBS.Date_End_Waranty, 'dd MMMM yyyy', 'TH')
        ELSE N'-'
    END AS วันหมดประกัน,

    CASE 
        WHEN TBS.Status_Bil = N'รับสินค้ากลับแล้ว' THEN
            CASE 
                WHEN TBS.Qty_Waranty + DATEDIFF(DAY, GETDATE(), TBS.Date_Rcv) <= 0 THEN 0
                ELSE TBS.Qty_Waranty + DATEDIFF(DAY, GETDATE(), TBS.Date_Rcv)
            END
        ELSE NULL
    END AS วันคงเหลือ,

    CASE 
        WHEN TBS.Status_Bil <> N'รับสินค้ากลับแล้ว' THEN N'-'
        WHEN TBS.Qty_Waranty + DATEDIFF(DAY, GETDATE(), TBS.Date_Rcv) <= 0 THEN N'หมดประกัน'
        ELSE N'อยู่ในประกัน'
    END AS สถานะประกัน,

    TBS.Bil_Remark AS หมายเหตุ
FROM tb_Myservice TBS
INNER JOIN tb_Customer TBC ON TBS.Cus_ID = TBC.Cus_ID
" & conditionSql & "
ORDER BY TBS.Bil_ID DESC" & pageSql

            ' ROW_NUMBER counts the whole filtered set by ascending Bil_ID before OFFSET, while
            ' the output is sorted descending, so numbers run across pages from high to low. For
            ' 250 rows, page 1 shows 250 down to 151. Remaining warranty days are Qty_Waranty plus
            ' DATEDIFF to Date_Rcv, which is negative for past dates. For example, 30 days with
            ' receipt 10 days ago gives 20; receipt 45 days ago gives 0 and the expired status.
            Dim dt As DataTable = DirectCast(cmd_excuteTeDataTable(), DataTable)

            ' ================= DISPLAY DATA =================
            DataGridView1.Rows.Clear()
            ' The rows are filled by cell position, 1 to 16, so the designer's column order must
            ' match the aliases; cell 0 is not filled here. DBNull.ToString() gives an empty
            ' string, so the remaining-days cell is blank for bills that are not returned.
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim idx = DataGridView1.Rows.Add()
                With DataGridView1.Rows(idx)

                    .Cells(1).Value = dt.Rows(i)("ลำดับ").ToString()             ' ลำดับ
                    .Cells(2).Value = dt.Rows(i)("สถานะบิล").ToString()         ' สถานะบิล
                    .Cells(3).Value = dt.Rows(i)("วันที่บิล").ToString()         ' วันที่บิล
                    .Cells(4).Value = dt.Rows(i)("เลขที่บิล").ToString()         ' เลขที่บิล
                    .Cells(5).Value = dt.Rows(i)("ลูกค้า").ToString()         ' ลูกค้า
                    .Cells(6).Value = dt.Rows(i)("สินค้า").ToString()         ' สินค้า
                    .Cells(7).Value = dt.Rows(i)("สี").ToString()         ' สี
                    .Cells(8).Value = dt.Rows(i)("IMEI").ToString()             ' IMEI
                    .Cells(9).Value = dt.Rows(i)("อาการ").ToString()         ' อาการ
                    .Cells(10).Value = dt.Rows(i)("สต็อก").ToString()         ' สต็อก

                    .Cells(11).Value = dt.Rows(i)("วันที่ใบเสร็จ").ToString()         ' วันที่ใบเสร็จ
                    .Cells(12).Value = dt.Rows(i)("จำนวนวันประกัน").ToString()         ' จำนวนวันประกัน
                    .Cells(13).Value = dt.Rows(i)("วันหมดประกัน").ToString()         ' วันหมดประกัน
                    .Cells(14).Value = dt.Rows(i)("วันคงเหลือ").ToString()         ' วันคงเหลือ
                    .Cells(15).Value = dt.Rows(i)("สถานะประกัน").ToString()         ' สถานะประกัน
                    .Cells(16).Value = dt.Rows(i)("หมายเหตุ").ToString()           ' หมายเหตุ
                End With
            Next
            ' ================= FORMAT GRID =================
            FormatDataGridViewWarranty()
            ' The number of rows actually fetched is passed on so the pager label can show the
            ' real last row on a short final page.
            UpdatePaginationControls(dt.Rows.Count)

        Catch ex As Exception
            ' On failure the pager shows a load-failed message and disables both page buttons. The
            ' grid may still hold earlier or partly added rows.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LblPageInfo.Text = "ไม่สามารถโหลดข้อมูลได้"
            BtnPagePrev.Enabled = False
            BtnPageNext.Enabled = False
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Derives the button states and the label from the shared paging fields. Both buttons stay
    ''' disabled when there are no rows or when paging is off. For example, page 3 of 3 at 100 per
    ''' page with 50 rows shows 201-250 of 250.
    ''' </summary>
    Private Sub UpdatePaginationControls(displayedRows As Integer)
        BtnPagePrev.Enabled = totalRows > 0 AndAlso pageSize > 0 AndAlso currentPage > 1
        BtnPageNext.Enabled = totalRows > 0 AndAlso pageSize > 0 AndAlso currentPage < totalPages

        If totalRows = 0 Then
            LblPageInfo.Text = "ไม่พบข้อมูล"
        Else
            If pageSize = 0 Then
                LblPageInfo.Text = "แสดงทั้งหมด " & totalRows.ToString("#,##0") & " รายการ"
            Else
                Dim firstRow = (currentPage - 1) * pageSize + 1
                Dim lastRow = firstRow + displayedRows - 1
                LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & " / " & totalPages.ToString("#,##0") & "   แสดง " & firstRow.ToString("#,##0") & "-" & lastRow.ToString("#,##0") & " จาก " & totalRows.ToString("#,##0") & " รายการ"
            End If
        End If
    End Sub
    Private Sub BindDataGridViewColumns(dt As DataTable)
        Dim i As Integer = 0
        For Each col As DataGridViewColumn In DataGridView1.Columns
            '' ⛔ ไม่แตะปุ่ม
            If TypeOf col Is DataGridViewButtonColumn Then
                Continue For
            End If

            If i <= dt.Columns.Count - 1 Then
                col.DataPropertyName = dt.Columns(i).ColumnName
                col.Name = dt.Columns(i).ColumnName
                i += 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs after every refill, so the styles apply to freshly added rows. Rows alternate white and
    ''' light yellow. Cells 2 to 4 get a colour by repair status, and cells 13 to 15 turn red when
    ''' the warranty column says it has expired.
    ''' </summary>
    Private Sub FormatDataGridViewWarranty()
        With DataGridView1
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .ReadOnly = True
            .AllowUserToAddRows = False
            .RowHeadersVisible = False
        End With

        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Skips the placeholder new row in case AllowUserToAddRows is turned back on.
            If row.IsNewRow Then Continue For

            ' พื้นหลังสลับสี
            row.DefaultCellStyle.BackColor =
            If(row.Index Mod 2 = 1, Color.LightYellow, Color.White)

            Dim status As String = Convert.ToString(row.Cells(2).Value)   ' สถานะงานซ่อม
            Dim warranty As String = Convert.ToString(row.Cells(15).Value) ' สถานะประกัน

            ' A cell's own BackColor overrides the row default, so the status colour replaces the
            ' alternating colour on cells 2 to 4. Statuses not listed here, including
            ' รับสินค้ากลับแล้ว, keep the alternating colour.
            Select Case status
                Case "อยู่ระหว่างการซ่อม"
                    row.Cells(2).Style.BackColor = Color.Yellow
                    row.Cells(3).Style.BackColor = Color.Yellow
                    row.Cells(4).Style.BackColor = Color.Yellow


                Case "รอลูกค้ามารับ"
                    row.Cells(2).Style.BackColor = Color.LightBlue
                    row.Cells(3).Style.BackColor = Color.LightBlue
                    row.Cells(4).Style.BackColor = Color.LightBlue


                Case "ส่งศูนย์บริการ"
                    row.Cells(2).Style.BackColor = Color.Orange
                    row.Cells(3).Style.BackColor = Color.Orange
                    row.Cells(4).Style.BackColor = Color.Orange


            End Select
            If warranty = "หมดประกัน" Then
                row.Cells(13).Style.ForeColor = System.Drawing.Color.Red
                row.Cells(14).Style.ForeColor = System.Drawing.Color.Red
                row.Cells(15).Style.ForeColor = System.Drawing.Color.Red

            End If
        Next
    End Sub


    Private Sub SetRowCellBackColor(row As DataGridViewRow, color As Color, ParamArray columnNames() As String)
        For Each colName In columnNames
            If DataGridView1.Columns.Contains(colName) Then
                row.Cells(colName).Style.BackColor = color
            End If
        Next
    End Sub
    Private Sub SetRowCellForeColor(row As DataGridViewRow, color As Color, ParamArray columnNames() As String)
        For Each colName In columnNames
            If DataGridView1.Columns.Contains(colName) Then
                row.Cells(colName).Style.ForeColor = color
            End If
        Next
    End Sub
    ''' <summary>
    ''' Uses CurrentRow, not the selected rows, and returns "" when there is none or it is the new
    ''' row. Callers treat "" as "nothing selected". Cell 4 holds the bill number.
    ''' </summary>
    Private Function GetSelectedBilID() As String
        If DataGridView1.CurrentRow Is Nothing Then Return ""
        If DataGridView1.CurrentRow.IsNewRow Then Return ""
        Return Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value) ' เลขที่บิล
    End Function

    ''' <summary>
    ''' Reads cell 2 (bill status) with the same empty-row rules as GetSelectedBilID.
    ''' </summary>
    Private Function GetSelectedStatusBil() As String
        If DataGridView1.CurrentRow Is Nothing Then Return ""
        If DataGridView1.CurrentRow.IsNewRow Then Return ""
        Return Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value) ' สถานะบิล
    End Function
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Open_edit()
    End Sub
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' Ignores double-clicks on the column header (row index -1).
        If e.RowIndex < 0 Then Exit Sub
        Open_edit()
    End Sub
    ''' <summary>
    ''' Moves the current cell to the clicked cell first, so right-click acts on the row under the
    ''' mouse. Right-click, or a left click on a button column, opens the row menu at the cursor.
    ''' Other left clicks only change the selection.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        DataGridView1.ClearSelection()
        DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        DataGridView1.Rows(e.RowIndex).Selected = True

        Dim billId As String = GetSelectedBilID()
        If billId = "" Then Exit Sub

        Dim isButtonColumn As Boolean =
        TypeOf DataGridView1.Columns(e.ColumnIndex) Is DataGridViewButtonColumn

        If e.Button = MouseButtons.Left AndAlso isButtonColumn Then
            ' ปุ่ม ... กดคลิกเดียว
            ContextMenuStrip1.Show(DataGridView1, DataGridView1.PointToClient(Cursor.Position))
            Exit Sub
        End If

        If e.Button = MouseButtons.Right Then
            ' คลิกขวา
            ContextMenuStrip1.Show(DataGridView1, DataGridView1.PointToClient(Cursor.Position))
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' GetSelectedStatusBil returns "" when no row is current, which triggers the "select an item"
    ''' message. Users with CHK_7 = "1" can open any bill; others are stopped on bills whose status
    ''' is รับสินค้ากลับแล้ว.
    ''' </summary>
    Private Sub Open_edit()
        Dim billId As String = GetSelectedStatusBil()
        If billId = "" Then
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If

        If CHK_7 = "1" Then
            Select_List_OK()
            Exit Sub
        Else
            If GetSelectedStatusBil() = "รับสินค้ากลับแล้ว" Then
                msg_confirm("รับสินค้ากลับแล้ว ไม่สามารถแก้ไขได้ !", "แจ้งเตือน")
                Exit Sub
            Else
                Select_List_OK()
                Exit Sub

            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the current bill with its customer into the shared Service_Ad_New form in edit mode.
    ''' It runs parameterized queries for the header, the sub-item count and the user's Chk_3 right,
    ''' fills and locks fields to match, and then shows the form modally.
    ''' </summary>
    Private Sub Select_List_OK()
        Cursor.Current = Cursors.WaitCursor

        Try
            Dim billId As String = GetSelectedBilID()
            If billId = "" Then
                msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
                Exit Sub
            End If

            With Service_Ad_New

                ' ================= Query ข้อมูลหลัก =================
                Sql = "
SELECT *
FROM tb_Myservice TBS
INNER JOIN tb_Customer TBC ON TBS.Cus_ID = TBC.Cus_ID
WHERE TBS.Bil_ID = @Bil_ID
AND TBS.Shop_ID = @Shop_ID
"
                ' The command is built on Cn when My.Settings.Swicht_ConnectionString_Control is
                ' empty and on Cn2 otherwise. The same choice is repeated before each command in
                ' this form.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Bil_ID", billId)
                cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

                Dim da As New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                da.Fill(dt)

                ' No row is found when the bill no longer exists or belongs to another shop,
                ' because Shop_ID is part of the filter.
                If dt.Rows.Count = 0 Then
                    msg_confirm("ไม่พบข้อมูลใบรับซ่อม !", "แจ้งเตือน")
                    Exit Sub
                End If

                ' ================= Bind ข้อมูลหัวบิล =================
                .txt_Bil_ID.Text = dt.Rows(0)("Bil_ID").ToString()
                .DateTimePicker1_Bil.Value = CDate(dt.Rows(0)("Date_Bil"))
                .DateTimePicker1_Bil.Enabled = False
                ' Returned bills show their stored Date_Rcv and lock the picker. Any other status
                ' defaults to today and stays editable.
                .DateTimePicker2_Recive_Prd.Value =
    If(dt.Rows(0)("Status_Bil").ToString() = "รับสินค้ากลับแล้ว",
       CDate(dt.Rows(0)("Date_Rcv")),
       Today)

                .DateTimePicker2_Recive_Prd.Enabled =
    dt.Rows(0)("Status_Bil").ToString() <> "รับสินค้ากลับแล้ว"

                ' ลูกค้า
                .txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString()
                .txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString()
                .Txt_Cus_Add.Text =
                    dt.Rows(0)("Cus_Address").ToString() & " " &
                    dt.Rows(0)("Cus_Address2").ToString() & " " &
                    dt.Rows(0)("Cus_Phone").ToString()

                ' สินค้า
                .Txt_Prd_IMEI_Serieal.Text = dt.Rows(0)("Prd_IMEI").ToString()
                .Txt_Prd_Name_Model.Text = dt.Rows(0)("Prd_Name").ToString()
                .Txt_Prd_Bran.Text = dt.Rows(0)("Prd_Bran").ToString()
                .Txt_Prd_Type.Text = dt.Rows(0)("Prd_Type").ToString()
                .Txt_Prd_Color.Text = dt.Rows(0)("Prd_Color").ToString()
                .Txt_Prd_Stock.Text = dt.Rows(0)("Prd_Stock").ToString()
                .Txt_Prd_Remark.Text = dt.Rows(0)("Prd_Remark").ToString()

                ' รูป
                .PictureBox1.Image = Nothing
                ' PictureBox1 is cleared first so an earlier bill's image never stays behind. A
                ' DBNull image is skipped, and a byte array that fails to decode leaves the box
                ' empty.
                Try
                    If Not IsDBNull(dt.Rows(0)("Prd_image")) Then
                        Dim bytesImage As Byte() = DirectCast(dt.Rows(0)("Prd_image"), Byte())
                        .PictureBox1.Image = Image.FromStream(New MemoryStream(bytesImage))
                    End If
                Catch ex As Exception

                End Try

                ' อื่น ๆ
                .Txt_EM_Name.Text = dt.Rows(0)("EM_Name").ToString()
                .Txt_Reaction.Text = dt.Rows(0)("Reaction").ToString()
                .Txt_Unlog_phone.Text = dt.Rows(0)("Unlong_Phone").ToString()
                .Txt_Status_Bil.Text = dt.Rows(0)("Status_Bil").ToString()
                .Txt_Qty_Day_Waranty.Text = dt.Rows(0)("Qty_Waranty").ToString()
                .Txt_Status_Waranty.Text = dt.Rows(0)("Status_Waranty").ToString()
                ' CDate and CDbl throw on DBNull. The outer Catch then shows the message and the
                ' form is not opened.
                .DateTimePicker3_End_Waranty.Value = CDate(dt.Rows(0)("Date_End_Waranty"))
                .Txt_Type_Vat.Text = dt.Rows(0)("Type_Vat").ToString()
                .Txt_Discount.Text = CDbl(dt.Rows(0)("Total_Discount")).ToString("#,##0.00")
                .Txt_Bil_Remark.Text = dt.Rows(0)("Bil_Remark").ToString()

                ' ================= ตรวจสอบรายการย่อย =================
                Sql = "SELECT COUNT(Bil_ID) FROM tb_Myservice_Sub WHERE Bil_ID = @Bil_ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Bil_ID", billId)

                ' Calls Reset_Listview_Sub, Color_Listview1 and Call_Total on the edit form, in
                ' that order, only when the bill has sub-item rows.
                If CInt(cmd.ExecuteScalar()) > 0 Then
                    .Reset_Listview_Sub()
                    .Color_Listview1()
                    .Call_Total()
                End If

                ' ================= ปุ่ม Save / Permission =================
                .Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์"
                .Btn_Save.ForeColor = Color.Red

                ' Counts account rows for this username with Chk_3 = '1'. Zero disables the five
                ' editing controls, and any other count enables them. Both branches set Enabled
                ' because the default form instance keeps control state from its previous opening.
                Sql = "
SELECT COUNT(*)
FROM tb_User_Account
WHERE Username = @Username
AND Chk_3 = '1'
"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Username", Frm_main.Lbl_Username.Text)

                Dim chk As Integer = CInt(cmd.ExecuteScalar())

                If chk <= 0 Then
                    .Btn_Ad_List.Enabled = False
                    .Txt_Bil_Remark.Enabled = False
                    .Txt_Status_Bil.Enabled = False
                    .Txt_Type_Vat.Enabled = False
                    .Txt_Discount.Enabled = False
                Else
                    .Btn_Ad_List.Enabled = True
                    .Txt_Bil_Remark.Enabled = True
                    .Txt_Status_Bil.Enabled = True
                    .Txt_Type_Vat.Enabled = True
                    .Txt_Discount.Enabled = True
                End If

                ' ================= แสดงฟอร์ม =================
                .ShowDialog()

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Menu item states are set again each time the menu opens, from the current row and CHK_7. The
    ''' delete caption is reset first, so a previous "no permission" suffix does not carry over.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_print.Enabled =
           GetSelectedBilID() <> "" AndAlso
           GetSelectedStatusBil() = "รับสินค้ากลับแล้ว"
        Btn_Delete_Bil.Text = "4. ลบใบรับซ่อม"

        If DataGridView1.CurrentRow IsNot Nothing AndAlso
           Not DataGridView1.CurrentRow.IsNewRow Then
            Btn_Open_Bill.Enabled = True

            If CHK_7 = "1" Then
                Btn_Delete_Bil.Enabled = True
            Else
                Btn_Delete_Bil.Enabled = False
                Btn_Delete_Bil.Text = "4. ลบใบรับซ่อม(ไม่มีสิทธิ์)"
            End If

            PoToolStripMenuItem.Enabled = True
            Btn_Export_To_Excel.Enabled = True

        Else
            Btn_Open_Bill.Enabled = False
            Btn_Delete_Bil.Enabled = False
            PoToolStripMenuItem.Enabled = False
            Btn_Export_To_Excel.Enabled = False
        End If

    End Sub
    Private Sub Txt_Status_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub Btn_Delete_Bil_Click(sender As Object, e As EventArgs) Handles Btn_Delete_Bil.Click
        ' Gets the bill ID and the customer text from cell 5 and opens Confirm_Password with its
        ' counters cleared. The delete itself is in Delete_Bil_Service, which is Friend so it can
        ' be called from outside this form.
        Dim billId As String = GetSelectedBilID()
        If billId = "" Then
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim Cus_name As String = Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value)

        With Confirm_Password
            .Txt_Password.Text = ""
            .lbl_count_wrong.Text = "0"
            .Bil_ID = billId
            .Cus_Name = Cus_name
            .Txt_Password.Focus()
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Sub-items are deleted before the bill header, both limited to the current shop. The two
    ''' deletes are separate commands, so when the header delete affects no rows, the sub-item
    ''' delete has already run.
    ''' </summary>
    Friend Sub Delete_Bil_Service()
        Dim billId As String = GetSelectedBilID()
        If billId = "" Then
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        Try
            ' ===== ลบรายการย่อย =====
            Sql = "
DELETE FROM tb_Myservice_Sub
WHERE Bil_ID = @Bil_ID
AND Shop_ID = @Shop_ID
"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Bil_ID", billId)
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.ExecuteNonQuery()

            ' ===== ลบหัวบิล =====
            Sql = "
DELETE FROM tb_Myservice
WHERE Bil_ID = @Bil_ID
AND Shop_ID = @Shop_ID
"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Bil_ID", billId)
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

            If cmd.ExecuteNonQuery() = 0 Then
                msg_confirm("ไม่สามารถดำเนินการลบได้ !", "แจ้งเตือน")
                Exit Sub
            End If

            ' Refreshes without resetting the page, and the clamp handles an emptied last page.
            ' For example, 201 rows at 100 per page is 3 pages; deleting the only row on page 3
            ' leaves 2 pages, so currentPage becomes 2.
            Searcth_DataGridView(False)
            msg_ok("กระบวนการลบข้อมูล สำเร็จ", "สำเร็จ")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoToolStripMenuItem.Click
        ' Fills Gmail_Message_Post with the bill ID, customer name and email, the current bill
        ' status as the starting message, and Gmail_Count_Post, then shows it modally.
        Dim billId As String = GetSelectedBilID()
        If billId = "" Then
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If

        With Gmail_Message_Post
            ' ================= Query ข้อมูลหลัก =================
            Sql = "
                SELECT *
                FROM tb_Myservice TBS
                INNER JOIN tb_Customer TBC ON TBS.Cus_ID = TBC.Cus_ID
                WHERE TBS.Bil_ID = @Bil_ID
                AND TBS.Shop_ID = @Shop_ID
                "
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Bil_ID", billId)
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

            Dim da As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            ' A missing bill shows a message and the email form is not opened.
            If dt.Rows.Count = 0 Then
                msg_confirm("ไม่พบข้อมูล !", "แจ้งเตือน")

            Else
                .Txt_Bill_ID.Text = dt.Rows(0)("Bil_ID").ToString()
                .Txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString()
                .Txt_Cus_Email.Text = dt.Rows(0)("Cus_Email").ToString()
                .Txt_Message_Post.Text = dt.Rows(0)("Status_Bil").ToString()
                .Txt_Post_Count.Text = dt.Rows(0)("Gmail_Count_Post").ToString()
                .ShowDialog()
            End If

        End With
    End Sub
    Private Sub Btn_Export_To_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_To_Excel.Click
        Export_To_Excel()
    End Sub
    ''' <summary>
    ''' Exports only what the grid holds, which is the current page unless the page size is
    ''' "ทั้งหมด". Row 1 gets the headers of visible non-button columns, and data starts at row 2
    ''' with the same column filter, so header and data columns line up.
    ''' </summary>
    Private Sub Export_To_Excel()
        ' ตรวจสอบข้อมูลว่างก่อน Export
        If DataGridView1.Rows.Count = 0 Then
            msg_confirm("ไม่มีข้อมูลสำหรับส่งออก Excel !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim excelApp As Excel.Application = Nothing
        Dim excelWorkbook As Excel.Workbook = Nothing
        Dim excelWorksheet As Excel.Worksheet = Nothing
        Try
            With SaveFileDialog1
                .Title = "Save Excel File"
                .Filter = "Excel Files (*.xlsx)|*.xlsx|Excel files (*.xls)|*.xls"
                ' The suggested name includes a timestamp, so repeated exports do not clash.
                .FileName = "Service_Report_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".xlsx"
                'ถ้าผู้ใช้กดยกเลิกหน้าเลือกไฟล์
                If .ShowDialog() <> DialogResult.OK Then
                    Exit Sub
                End If
            End With
            Cursor.Current = Cursors.WaitCursor
            ' สร้าง Instance Excel
            excelApp = New Excel.Application()
            ' เพิ่ม Workbook ใหม่
            excelWorkbook = excelApp.Workbooks.Add()
            excelWorksheet = excelWorkbook.ActiveSheet
            ' เขียน Header
            Dim colIndex As Integer = 1
            For Each col As DataGridViewColumn In DataGridView1.Columns
                If TypeOf col Is DataGridViewButtonColumn Then
                    Continue For
                End If
                If Not col.Visible Then Continue For
                excelWorksheet.Cells(1, colIndex) = col.HeaderText
                colIndex += 1
            Next
            ' เขียนข้อมูล
            Dim rowIndex As Integer = 2

            For Each row As DataGridViewRow In DataGridView1.Rows
                If row.IsNewRow Then Continue For

                colIndex = 1
                For Each cell As DataGridViewColumn In DataGridView1.Columns
                    If TypeOf cell Is DataGridViewButtonColumn Then
                        Continue For
                    End If
                    If Not cell.Visible Then Continue For

                    Dim value = row.Cells(cell.Index).Value
                    ' Nothing and DBNull cells are written as empty strings; everything else is
                    ' written as its ToString text.
                    If value Is Nothing OrElse IsDBNull(value) Then
                        excelWorksheet.Cells(rowIndex, colIndex) = ""
                    Else
                        excelWorksheet.Cells(rowIndex, colIndex) = value.ToString()
                    End If

                    colIndex += 1
                Next
                rowIndex += 1
            Next

            'AutoFit จัดคอลัมน์อัตโนมัติ
            excelWorksheet.Columns.AutoFit()

            ' บันทึกไฟล์
            excelWorkbook.SaveAs(SaveFileDialog1.FileName)
            ' The workbook is closed and Excel quit on success. Finally quits again inside its own
            ' Try, so a failed export still shuts down the Excel instance.
            excelWorkbook.Close()
            excelApp.Quit()

            msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Export Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
            ' ล้าง COM object
            releaseObject(excelWorksheet)
            ' COM objects are released from the innermost outward: worksheet, then workbook, then
            ' application.
            releaseObject(excelWorkbook)
            If excelApp IsNot Nothing Then
                Try
                    excelApp.Quit()
                Catch
                End Try
            End If
            releaseObject(excelApp)
        End Try
    End Sub
    ''' <summary>
    ''' ReleaseComObject drops the .NET wrapper's reference to the COM object when one was created.
    ''' GC.Collect runs on every call, even for Nothing, to finalize any remaining wrappers.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            If obj IsNot Nothing Then
                Marshal.ReleaseComObject(obj)
            End If
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub


End Class
