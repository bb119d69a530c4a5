' Lists the sales that have an invoice but no receipt, with invoice dates inside the two pickers'
' range and an optional dealer-name filter, one page at a time in a grid. Get_Data_To_GridView1
' builds the filtered query, stores it in PagedQuerySql and fetches the total row count and price
' sum. ShowCurrentPage then runs that stored query with OFFSET/FETCH for the current page and adds
' a footer row. Clicking a "..." column cell copies that row's values into form fields. The
' context menu's print, receipt and delete handlers act on those fields.
Imports System.Data.SqlClient

Public Class frm_invoice_list
    ''' <summary>
    ''' Set from the clicked row by DataGridView1_CellClick and read by the menu handlers, so they
    ''' always refer to the most recently clicked row.
    ''' </summary>
    Dim invoice_id As String
    Dim sale_id As String
    Dim Total_Price As String

    Dim DL_Name As String
    Dim Status As String

    ''' <summary>
    ''' Permission flag from the current user's account row; only the value "1" enables invoice
    ''' deletion in ContextMenuStrip1_Opening.
    ''' </summary>
    Dim Chk_5 As String

    ''' <summary>
    ''' Holds only the rows of the page being shown, not the whole filtered result.
    ''' </summary>
    Dim FilteredData As DataTable
    Dim CurrentPage As Integer = 1
    ''' <summary>
    ''' Zero means the "ทั้งหมด" (all) choice: no OFFSET/FETCH is added and everything is shown on
    ''' one page.
    ''' </summary>
    Dim PageSize As Integer = 100
    ''' <summary>
    ''' Stays False until Load has preset ComboPageSize, so that preset does not trigger a query.
    ''' </summary>
    Dim PaginationReady As Boolean = False
    ''' <summary>
    ''' Base query ending in ORDER BY with no paging clause; ShowCurrentPage appends OFFSET/FETCH to
    ''' it for each page.
    ''' </summary>
    Dim PagedQuerySql As String = String.Empty
    Dim TotalRecords As Integer = 0
    ''' <summary>
    ''' Sum of Bil_Price over every filtered row, not just the current page; shown in the footer
    ''' row.
    ''' </summary>
    Dim FilteredTotalPrice As Double = 0.0
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_invoice_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .Columns(1).Width = 40
        End With
        Dim Data_Table As DataTable

        ' The username is quoted by doubling single quotes, and Rows(0) below assumes an account
        ' row exists for it, otherwise loading throws.
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Data_Table = cmd_excuteTeDataTable()

        Chk_5 = Data_Table.Rows(0).Item("Chk_5").ToString

        ' Set before PaginationReady is turned on, so the change handler exits early; the first
        ' data load comes from Activated instead.
        ComboPageSize.SelectedItem = "100"
        PaginationReady = True
    End Sub

    Private Sub frm_invoice_list_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        ' Skipped while a load runs or after one failed, so closing its error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        ' Runs on every activation, which also reloads the list when a modal dialog such as
        ' frm_RCV_Money closes and focus returns here.
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Reset_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub
    Private Sub ComboPageSize_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If Not PaginationReady Then Exit Sub
        ' "ทั้งหมด" maps to PageSize 0 (show all); any other text that is not a number falls back
        ' to 100.
        If ComboPageSize.Text = "ทั้งหมด" Then
            PageSize = 0
        ElseIf Not Integer.TryParse(ComboPageSize.Text, PageSize) Then
            PageSize = 100
        End If
        ' Page size changes go back to page 1 but reuse the stored query and totals, without
        ' rerunning the count.
        CurrentPage = 1
        ShowCurrentPage()
    End Sub
    Private Sub BtnPagePrev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPagePrev.Click
        If CurrentPage <= 1 Then Exit Sub
        CurrentPage -= 1
        ShowCurrentPage()
    End Sub
    Private Sub BtnPageNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPageNext.Click
        Dim totalPages As Integer = GetTotalPages()
        If CurrentPage >= totalPages Then Exit Sub
        CurrentPage += 1
        ShowCurrentPage()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Single quotes are doubled because the search text is joined into the SQL string as a
            ' literal.
            Dim Search_data As String = txt_Search.Text.Trim.Replace("'", "''")
            Dim SearchCriteria As String = String.Empty
            If Not Search_data = "" Then
                SearchCriteria = "AND dealer.DL_Name LIKE '%" & Search_data & "%' "
            End If

            ' The ORDER BY at the end is required for the OFFSET/FETCH that ShowCurrentPage
            ' appends; the LEFT JOIN plus the empty Re_id test keeps only rows without a receipt.
            PagedQuerySql = String.Format("SELECT
    FORMAT(inv.iv_date, 'dd MMMM yyyy', 'th-TH') AS IV_dateTH,

    -- ข้อมูลบิลขาย
    sale.Line_ID,
    sale.Bil_ID,
    sale.Bil_date,
    sale.Bil_DL_ID,
    sale.Bil_EM_Name,
    sale.Bil_Qty,
    sale.Bil_Price,
    sale.Bil_Remark,
    sale.Bil_Status,
    sale.Shop_ID,

    -- ข้อมูลการจัดส่ง
    sale.Bil_EM_Delivery,
    sale.Bil_EM_Delivery_Phone,

    -- ข้อมูลการชำระเงิน
    sale.Bil_M_Pay,
    sale.Bil_EM_Money,
    sale.Bil_Slip_Nub,
    sale.Bil_Rcv_M,
    sale.Bil_Thon_M,
    sale.Bil_Datetime_at,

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

    -- ข้อมูลใบแจ้งหนี้
    ISNULL(inv.iv_id, N'') AS iv_id,
    inv.iv_date,

    -- ข้อมูลใบเสร็จ
    ISNULL(receipt.Re_id, N'') AS Rec_id

FROM dbo.TB_Out AS sale

INNER JOIN dbo.TB_Dealer AS dealer
    ON sale.Bil_DL_ID = dealer.DL_ID

INNER JOIN dbo.TB_invoice AS inv
    ON sale.Bil_ID = inv.Bil_ID

LEFT JOIN dbo.TB_Receipt AS receipt
    ON inv.Bil_ID = receipt.Bil_ID
Where ISNULL(receipt.Re_id,'')=''
AND inv.IV_date >= '" & GetdateStart(DateTimePicker1.Value) & "'
AND inv.IV_date < DATEADD(DAY, 1, '" & GetdateStart(DateTimePicker2.Value) & "')
{0}ORDER BY inv.iv_id DESC", SearchCriteria)

            ' Uses the same joins and filters as the paged query, so the count and price sum cover
            ' the whole filtered set, whichever page is shown.
            Sql = "SELECT COUNT(*) AS TotalRecords, ISNULL(SUM(sale.Bil_Price), 0) AS TotalPrice " &
                  "FROM dbo.TB_Out AS sale " &
                  "INNER JOIN dbo.TB_Dealer AS dealer ON sale.Bil_DL_ID = dealer.DL_ID " &
                  "INNER JOIN dbo.TB_invoice AS inv ON sale.Bil_ID = inv.Bil_ID " &
                  "LEFT JOIN dbo.TB_Receipt AS receipt ON inv.Bil_ID = receipt.Bil_ID " &
                  "WHERE ISNULL(receipt.Re_id,'')='' " &
                  "AND inv.IV_date >= '" & GetdateStart(DateTimePicker1.Value) & "' " &
                  "AND inv.IV_date < DATEADD(DAY, 1, '" & GetdateStart(DateTimePicker2.Value) & "') " &
                  SearchCriteria
            Dim dtTotal As DataTable = cmd_excuteTeDataTable()
            TotalRecords = CInt(dtTotal.Rows(0)("TotalRecords"))
            FilteredTotalPrice = CDbl(dtTotal.Rows(0)("TotalPrice"))

            ' A new search always starts again from the first page.
            CurrentPage = 1
            ShowCurrentPage()
            ' Cleared only after a successful load, so Activated can load again.
            LoadErrorShown = False
        Catch ex As Exception
            LoadErrorShown = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Function GetTotalPages() As Integer
        ' Zero records or PageSize 0 (all) still count as one page, so the clamping in
        ' ShowCurrentPage never sets CurrentPage to 0.
        If TotalRecords = 0 OrElse PageSize = 0 Then Return 1
        ' Example: 250 records at 100 per page gives Ceiling(2.5) = 3 pages.
        Return CInt(Math.Ceiling(TotalRecords / PageSize))
    End Function
    Private Sub ShowCurrentPage()
        Dim total As Integer = TotalRecords
        Dim totalPages As Integer = GetTotalPages()
        ' Clamps CurrentPage into 1..totalPages before the offset is computed.
        If CurrentPage < 1 Then CurrentPage = 1
        If CurrentPage > totalPages Then CurrentPage = totalPages

        ' Example: page 3 of size 100 with 250 rows gives startIndex 200 and endIndex Min(300,
        ' 250) = 250, labelled "รายการ 201-250 จาก 250".
        Dim startIndex As Integer = If(PageSize = 0, 0, (CurrentPage - 1) * PageSize)
        Dim endIndex As Integer = If(PageSize = 0, total, Math.Min(startIndex + PageSize, total))

        ' The database is queried again for every page change; only the requested page's rows are
        ' fetched.
        Sql = PagedQuerySql
        If PageSize > 0 Then
            Sql &= " OFFSET " & startIndex & " ROWS FETCH NEXT " & PageSize & " ROWS ONLY"
        End If
        FilteredData = cmd_excuteTeDataTable()

        Dim Numd As Integer
        With DataGridView1
            .Rows.Clear()
            If total > 0 Then
                For i = 0 To FilteredData.Rows.Count - 1
                    Numd = .Rows.Count
                    Dim row As DataRow = FilteredData.Rows(i)
                    .Rows.Add()
                    .Rows(Numd).Height = 25
                    ' Numbering continues across pages, so the first row on page 2 at size 100 is
                    ' 101.
                    .Rows(Numd).Cells(1).Value = startIndex + i + 1
                    .Rows(Numd).Cells(2).Value = row.Item("IV_dateTH").ToString()
                    .Rows(Numd).Cells(3).Value = row.Item("iv_id").ToString()
                    .Rows(Numd).Cells(4).Value = row.Item("Bil_ID").ToString()
                    .Rows(Numd).Cells(5).Value = row.Item("DL_Name").ToString()
                    .Rows(Numd).Cells(6).Value = row.Item("DL_ad1").ToString() & " " & row.Item("DL_ad2").ToString() & " " & row.Item("DL_ad3").ToString() & " " & row.Item("DL_ad4").ToString() & " " & row.Item("DL_ad5").ToString() & " " & row.Item("DL_ad6").ToString() & " " & row.Item("DL_ad7").ToString()
                    .Rows(Numd).Cells(7).Value = row.Item("DL_Phone").ToString()
                    .Rows(Numd).Cells(8).Value = row.Item("Bil_Remark").ToString()
                    ' The label chosen here is what Btn_Print_Click later reads back from cell 9
                    ' to choose the print routine.
                    If Not row.Item("Rec_id").ToString() = "" Then
                        .Rows(Numd).Cells(9).Value = "ใบเสร็จรับเงิน"
                        .Rows(Numd).Cells(9).Style.ForeColor = Color.Green
                    Else
                        .Rows(Numd).Cells(9).Value = "ใบแจ้งหนี้"
                        .Rows(Numd).Cells(9).Style.ForeColor = Color.OrangeRed
                    End If
                    ' Formatted with thousands separators, so Total_Price later holds text such as
                    ' "1,234.50", not a raw number.
                    .Rows(Numd).Cells(10).Value = CDbl(row.Item("Bil_Price")).ToString("#,##0.00")
                Next

                ' --- เพิ่มแถววรวมราคา (Footer) ---
                Dim myformat As String = "#,##0.00"
                ' The footer row leaves cell 3 empty, so clicking its "..." cell stops at the
                ' empty invoice_id check and opens no menu.
                Dim footerIndex As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(footerIndex).Height = 25
                .Rows(footerIndex).Cells(9).Value = "ยอดรวม"
                .Rows(footerIndex).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(footerIndex).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                ' Shows the sum over all filtered rows from the count query, not the sum of this
                ' page.
                .Rows(footerIndex).Cells(10).Value = Format(FilteredTotalPrice, myformat)
                For c = 1 To .Columns.Count - 1
                    .Rows(footerIndex).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
                ' --- จบแถววรวมราคา ---
            End If
        End With

        ' Both buttons are disabled when nothing matched; Next is also disabled on the last page.
        BtnPagePrev.Enabled = total > 0 AndAlso CurrentPage > 1
        BtnPageNext.Enabled = total > 0 AndAlso CurrentPage < totalPages
        If total = 0 Then
            LblPageInfo.Text = "ไม่พบข้อมูล"
        Else
            LblPageInfo.Text = String.Format("หน้า {0}/{1} | รายการ {2}-{3} จาก {4}", CurrentPage, totalPages, startIndex + 1, endIndex, total)
        End If
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header and row-header clicks give negative indices and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        With Me.DataGridView1
            Dim x As Integer = .Rows.Count
            Dim HeaderText As String = .Columns(e.ColumnIndex).HeaderText
            If HeaderText = "..." Then
                Dim rowIndex As Integer = e.RowIndex
                ' Cell values are assigned straight to String fields; an empty cell leaves
                ' invoice_id as Nothing, which VB treats as equal to "" in the check below.
                invoice_id = .Rows(rowIndex).Cells(3).Value
                sale_id = .Rows(rowIndex).Cells(4).Value

                DL_Name = .Rows(rowIndex).Cells(5).Value
                Status = .Rows(rowIndex).Cells(9).Value

                Total_Price = .Rows(rowIndex).Cells(10).Value
                If invoice_id = "" Then
                    Exit Sub
                End If
                ' The menu opens at the current mouse position, since the cell's screen position
                ' is not computed.
                Dim ClickedPoint As New Point(Windows.Forms.Control.MousePosition.X, Windows.Forms.Control.MousePosition.Y)
                Me.ContextMenuStrip1.Show(ClickedPoint)
            End If
        End With
    End Sub
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The text is reset on every opening because the restricted branch changes it, and one
        ' user session may see either state.
        Btn_Delete.Text = "3. ลบใบแจ้งหนี้"
        If Chk_5 = "1" Then
            Btn_Delete.Enabled = True
        Else
            Btn_Delete.Text = "3. ลบใบแจ้งหนี้(จำกัดสิทธิ์)"
            Btn_Delete.Enabled = False
        End If
    End Sub

    Private Sub Btn_Print_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Print.Click
        ' Nothing is printed when the clicked row has no status label, for example the footer row.
        If Status = "ใบแจ้งหนี้" Then
            Fuc_Print_invoice(sale_id)
        ElseIf Status = "ใบเสร็จรับเงิน" Then
            Fuc_Print_Receipt(sale_id, True)
        End If
    End Sub

    Private Sub Btn_Sen_Bill_RECRIPTE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Create_Receipt.Click
        ' Answering No cancels before any value is handed to the receipt form.
        If confirm("คุณต้องการ ออกใบเสร็จรับเงิน ( " & DL_Name & " )" & vbNewLine & " คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        With frm_RCV_Money
            .Lbl_Bil_id.Text = sale_id
            .txt_Show_Price.Text = Total_Price
            .GroupControl1.Text = " รับชำระเงินจาก ( " & DL_Name & " )"
            ' Fields are filled and Auto_genid is called before ShowDialog, so the dialog opens
            ' with the bill id, amount and a generated id already set.
            .Auto_genid()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Delete_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Delete.Click
        If confirm("คุณต้องการลบใบแจ้งหนี้ (" & invoice_id & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        connect()

        Sql = "update TB_Out set Bil_Status=@Bil_Status Where Bil_ID=@Bil_ID"
        ' An empty connection-switch setting selects Cn; any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else '**คลังใหม่
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_ID", sale_id)
        cmd.Parameters.AddWithValue("Bil_Status", "ส่งออก")
        ' If no TB_Out row matched the bill id, the method stops here and the invoice is left
        ' undeleted.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("update TB_Out ใบแจ้งหนี้ ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Deletes by invoice id using the shared helper, with quotes doubled because the id is
        ' joined into the SQL text.
        Sql = "delete from TB_invoice where iv_id = '" & invoice_id.Replace("'", "''") & "'"
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            ' The list is reloaded before the success message, so the deleted invoice is already
            ' gone from the grid when the message appears.
            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub


End Class
