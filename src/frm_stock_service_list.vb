''' <summary>
''' Lists a shop's service records grouped by brand, product name and stock code, with counts per
''' bill status for each group, and shows the open bills of a group when its row is clicked.
''' Searcth_data builds one grouped query from the shop, brand and keyword filters. It runs that
''' query first for a row count and then for one page, and fills DataGridView1 with the rows plus a
''' summary row. The fields currentPage, pageSize and totalRows are shared by the paging helpers,
''' the Prev/Next buttons and the page label, and they hold real values only after Searcth_data has
''' run. Each group row keeps its key in Tag, and a cell click passes that key to get_data_product
''' to fill DataGridView2.
''' </summary>
Public Class frm_stock_service_list

    ''' <summary>
    ''' One-based page number. Searcth_data clamps it to the range from 1 to the page count after
    ''' each row count.
    ''' </summary>
    Private currentPage As Integer = 1
    ''' <summary>
    ''' A value of 0 means no paging: every row loads on one page and Prev/Next are disabled.
    ''' </summary>
    Private pageSize As Integer = 100
    ''' <summary>
    ''' Number of grouped rows from the last count query, not the number of raw records. It is set
    ''' to 0 when a search fails.
    ''' </summary>
    Private totalRows As Integer = 0
    ''' <summary>
    ''' Stays True through Load so that setting the combo texts there does not start a search from
    ''' their change handlers.
    ''' </summary>
    Private isFormLoading As Boolean = True
    Private lastSearchFailed As Boolean = False

    Private Sub frm_stock_service_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Brands come from the shop ID shown on the main form, with single quotes doubled so the
        ' value fits in the quoted literal.
        M_cd.Sql = "select Distinct Prd_Bran from tb_Myservice Where Shop_ID ='" & EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text) & "' Order by Prd_Bran ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_brand)
        ' The all-brands entry is added after the distinct brands and selected. Searcth_data
        ' treats this text as no brand filter.
        Combo_brand.Items.Add("ทั้งหมด")
        Combo_brand.Text = "ทั้งหมด"

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 40
        End With

        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 40
        End With

        ' This runs while isFormLoading is still True, so setting the page-size text does not
        ' search. The first search comes from Activated, which fires after Load.
        InitPagingControls()
        isFormLoading = False
    End Sub

    Private Sub frm_stock_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Skipped while a search runs or after one failed, so closing an error box does not search
        ' again; the next search that succeeds turns it back on.
        If lastSearchFailed Then Exit Sub
        ' Set before the call, so an Activated event raised during the search exits early. Only a
        ' search that completes sets it back to False. Passing False keeps the current page.
        lastSearchFailed = True
        Searcth_data(False)
    End Sub

    Private Sub Combo_brand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_brand.SelectedIndexChanged
        If isFormLoading Then Exit Sub
        Searcth_data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Searcth_data()
    End Sub

    Private Sub InitPagingControls()
        ' The guard stops duplicate sizes if this is ever called again.
        If ComboPageSize.Items.Count = 0 Then
            ComboPageSize.Items.Add("100")
            ComboPageSize.Items.Add("300")
            ComboPageSize.Items.Add("500")
            ComboPageSize.Items.Add("1000")
            ComboPageSize.Items.Add("ทั้งหมด")
        End If

        If ComboPageSize.Text = "" Then
            ComboPageSize.Text = "100"
        End If

        UpdatePagingInfo()
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal: O'Neil becomes
    ''' O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Function EscapeSqlValue(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Returns 0 for the all-rows entry. An empty or non-numeric text falls back to 100.
    ''' </summary>
    Private Function GetSelectedPageSize() As Integer
        If ComboPageSize Is Nothing OrElse ComboPageSize.Text = "" Then Return 100
        If ComboPageSize.Text = "ทั้งหมด" Then Return 0

        Dim value As Integer = 100
        If Integer.TryParse(ComboPageSize.Text, value) Then Return value
        Return 100
    End Function

    ''' <summary>
    ''' For example, 250 rows at 100 per page gives Ceiling(2.5) = 3. Zero rows still gives 1, so
    ''' the label never shows page 1/0.
    ''' </summary>
    Private Function GetTotalPage() As Integer
        If pageSize <= 0 Then Return 1
        Return Math.Max(1, CInt(Math.Ceiling(totalRows / pageSize)))
    End Function

    Private Sub UpdatePagingInfo()
        If LblPageInfo Is Nothing Then Exit Sub

        Dim totalPage As Integer = GetTotalPage()
        Dim startRow As Integer = 0
        Dim endRow As Integer = 0

        ' With no rows the range stays 0-0.
        If totalRows > 0 Then
            If pageSize <= 0 Then
                startRow = 1
                endRow = totalRows
            Else
                ' For example, page 3 at 100 per page with 250 rows shows 201-250, because endRow
                ' is capped at totalRows.
                startRow = ((currentPage - 1) * pageSize) + 1
                endRow = Math.Min(currentPage * pageSize, totalRows)
            End If
        End If

        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & "/" & totalPage.ToString("#,##0") &
                           " | แสดง " & startRow.ToString("#,##0") & "-" & endRow.ToString("#,##0") &
                           " จาก " & totalRows.ToString("#,##0") & " รายการ"

        ' Both buttons stay disabled in all-rows mode, since there is only one page.
        If BtnPagePrev IsNot Nothing Then BtnPagePrev.Enabled = pageSize > 0 AndAlso currentPage > 1
        If BtnPageNext IsNot Nothing Then BtnPageNext.Enabled = pageSize > 0 AndAlso currentPage < totalPage
    End Sub

    ''' <summary>
    ''' Callers that move between pages, and Activated, pass False so the current page is kept.
    ''' Search, brand and page-size changes start again from page 1.
    ''' </summary>
    Friend Sub Searcth_data(Optional resetPage As Boolean = True)
        If resetPage Then currentPage = 1
        ' The page size is read from the combo on every search, so a changed size takes effect
        ' here.
        pageSize = GetSelectedPageSize()

        Cursor.Current = Cursors.WaitCursor

        Try
            Dim shopID As String = EscapeSqlValue(M_gn.CleanTextinput(Frm_main.StatusLbl_Shop_ID.Text))
            Dim brand As String = EscapeSqlValue(M_gn.CleanTextinput(Combo_brand.Text))
            Dim keyword As String = EscapeSqlValue(M_gn.CleanTextinput(txt_Search.Text))

            Dim brandWhere As String = ""
            ' Brand is compared after quote escaping. The all-brands entry contains no quote, so
            ' it still matches its literal.
            If brand <> "" AndAlso brand <> "ทั้งหมด" Then
                brandWhere = " AND m.Prd_Bran = N'" & brand & "'"
            End If

            Dim keywordWhere As String = ""
            If keyword <> "" Then
                ' The keyword is matched as a substring against name, brand and stock code,
                ' combined with AND after the shop and brand filters.
                keywordWhere = " AND (m.Prd_Name LIKE N'%" & keyword & "%' " &
                               "OR m.Prd_Bran LIKE N'%" & keyword & "%' " &
                               "OR m.Prd_Stock LIKE N'%" & keyword & "%')"
            End If

            ' The CTE groups matching records by shop, brand, name and stock code. balance_in_shop
            ' counts records whose status is neither of the two statuses counted in the columns
            ' above it. Both the count query and the page query reuse this text.
            Dim sqlBase As String =
                "
WITH stock_result AS (
    SELECT
        m.Shop_ID,
        m.Prd_Bran,
        m.Prd_Name,
        m.Prd_Stock,
        COUNT(*) AS repair_total,
        SUM(CASE WHEN m.Status_Bil = N'ส่งศูนย์บริการ'
                 THEN 1 ELSE 0 END) AS send_center_total,
        SUM(CASE WHEN m.Status_Bil = N'รับสินค้ากลับแล้ว'
                 THEN 1 ELSE 0 END) AS customer_received_total,
        SUM(CASE WHEN m.Status_Bil NOT IN (
                            N'ส่งศูนย์บริการ',
                            N'รับสินค้ากลับแล้ว')
                 THEN 1 ELSE 0 END) AS balance_in_shop
    FROM tb_Myservice m
    WHERE m.Shop_ID = N'" & shopID & "'" & brandWhere & keywordWhere & "
    GROUP BY
        m.Shop_ID,
        m.Prd_Bran,
        m.Prd_Name,
        m.Prd_Stock
)
"

            ' The count comes first because the page count must be known before currentPage can be
            ' clamped and the OFFSET computed.
            M_cd.Sql = sqlBase & "SELECT COUNT(*) FROM stock_result"
            totalRows = Convert.ToInt32(M_cd.cmd_excuteScalar())

            Dim totalPage As Integer = GetTotalPage()
            ' For example, on page 4 of 5, a narrower filter leaving 2 pages moves the view to
            ' page 2 instead of fetching an empty page.
            currentPage = Math.Max(1, Math.Min(currentPage, totalPage))

            Dim dt As DataTable
            ' OFFSET/FETCH needs an ORDER BY. The same order is used in both branches so rows keep
            ' their place across pages.
            If pageSize <= 0 Then
                M_cd.Sql = sqlBase & "
SELECT *
FROM stock_result
ORDER BY Prd_Stock, Prd_Bran, Prd_Name"
            Else
                ' For example, page 3 at 100 per page skips 200 rows.
                Dim offsetRows As Integer = (currentPage - 1) * pageSize
                M_cd.Sql = sqlBase & "
SELECT *
FROM stock_result
ORDER BY Prd_Stock, Prd_Bran, Prd_Name
OFFSET " & offsetRows & " ROWS
FETCH NEXT " & pageSize & " ROWS ONLY"
            End If

            dt = M_cd.cmd_excuteTeDataTable()
            With DataGridView1
                .Rows.Clear()

                For i = 0 To dt.Rows.Count - 1
                    Dim rowIndex As Integer = .Rows.Add()

                    With .Rows(rowIndex)
                        ' The tuple order is shop, name, brand, stock. DataGridView1_CellClick
                        ' reads Item1 to Item4 in exactly this order.
                        .Tag = Tuple.Create(dt.Rows(i)("Shop_ID").ToString(), dt.Rows(i)("Prd_Name").ToString(), dt.Rows(i)("Prd_Bran").ToString(), dt.Rows(i)("Prd_Stock").ToString())
                        .Height = 28
                        ' Numbering continues across pages: on page 2 at 100 per page, the first
                        ' row is numbered 101.
                        .Cells(0).Value = If(pageSize <= 0, i + 1, ((currentPage - 1) * pageSize) + i + 1)
                        .Cells(1).Value = dt.Rows(i)("Prd_Stock").ToString()
                        .Cells(2).Value = dt.Rows(i)("Prd_Bran").ToString()
                        .Cells(3).Value = dt.Rows(i)("Prd_Name").ToString()
                        .Cells(4).Value = Convert.ToDouble(dt.Rows(i)("repair_total")).ToString("#,##0")
                        .Cells(5).Value = Convert.ToDouble(dt.Rows(i)("send_center_total")).ToString("#,##0")
                        .Cells(6).Value = Convert.ToDouble(dt.Rows(i)("customer_received_total")).ToString("#,##0")
                        .Cells(7).Value = Convert.ToDouble(dt.Rows(i)("balance_in_shop")).ToString("#,##0")

                        ' Groups that still have items in the shop are highlighted; the others are
                        ' greyed.
                        If Convert.ToDouble(dt.Rows(i)("balance_in_shop")) > 0 Then
                            .Cells(7).Style.ForeColor = Color.Blue
                            .Cells(7).Style.BackColor = Color.MistyRose
                        Else
                            .Cells(7).Style.ForeColor = Color.DarkGray
                        End If
                    End With
                Next

                ' The sums are taken before the summary row is added, so that row is not part of
                ' its own totals.
                If dt.Rows.Count > 0 Then
                    Dim repairSum As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 4)
                    Dim sendCenterSum As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 5)
                    Dim customerReceivedSum As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 6)
                    Dim balanceSum As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 7)
                    ' The summary row gets no Tag, so clicking it is ignored by
                    ' DataGridView1_CellClick.
                    Dim sumRow As Integer = .Rows.Add()

                    With .Rows(sumRow)
                        .Height = 25
                        .Cells(3).Value = "ยอดรวม"
                        .Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Cells(4).Value = repairSum.ToString("#,##0")
                        .Cells(5).Value = sendCenterSum.ToString("#,##0")
                        .Cells(6).Value = customerReceivedSum.ToString("#,##0")
                        .Cells(7).Value = balanceSum.ToString("#,##0")
                        .Cells(7).Style.ForeColor = Color.Blue

                        For c As Integer = 0 To .Cells.Count - 1
                            .Cells(c).Style.BackColor = Color.LightGray
                        Next
                    End With
                End If
            End With

            ' The bill list is cleared because it belonged to a group row that has just been
            ' replaced.
            DataGridView2.Rows.Clear()
            UpdatePagingInfo()
            lastSearchFailed = False
        Catch ex As Exception
            ' Keeping the flag True stops Activated from searching again when the error box
            ' closes.
            lastSearchFailed = True
            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()
            totalRows = 0
            currentPage = 1
            UpdatePagingInfo()
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If isFormLoading Then Exit Sub
        Searcth_data()
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        ' These guards match the button enabling, for clicks that arrive before UpdatePagingInfo
        ' has run.
        If currentPage <= 1 Then Exit Sub
        currentPage -= 1
        Searcth_data(False)
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        If currentPage >= GetTotalPage() Then Exit Sub
        currentPage += 1
        Searcth_data(False)
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub

        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' Rows without a Tag, such as the summary row, have no group key to look up.
        If row.Tag Is Nothing Then Exit Sub

        Dim tagData As Tuple(Of String, String, String, String) = CType(row.Tag, Tuple(Of String, String, String, String))
        Dim prdShopID As String = tagData.Item1
        Dim prdName As String = tagData.Item2
        Dim prdBrand As String = tagData.Item3
        Dim prdStock As String = tagData.Item4

        get_data_product(prdShopID, prdName, prdBrand, prdStock)
    End Sub

    ''' <summary>
    ''' Lists one row per bill for the clicked group, using the same status exclusion as
    ''' balance_in_shop. The INNER JOIN leaves out any record without a matching customer.
    ''' </summary>
    Private Sub get_data_product(shopID As String, prdName As String, prdBrand As String, prdStock As String)
        With DataGridView2
            ' ===== SQL เคลียร์ค่าก่อน Query =====
            shopID = EscapeSqlValue(M_gn.CleanTextinput(shopID))
            prdName = EscapeSqlValue(M_gn.CleanTextinput(prdName))
            prdBrand = EscapeSqlValue(M_gn.CleanTextinput(prdBrand))
            prdStock = EscapeSqlValue(M_gn.CleanTextinput(prdStock))

            M_cd.Sql = "
                SELECT
                    m.Shop_ID,
                    m.Bil_ID,
                    m.Prd_Bran,
                    m.Prd_Name,
                    m.Prd_Stock,
                    m.Total_Price_Vat_Next,
                    cs.Cus_Name_Last
                FROM tb_Myservice m
                INNER JOIN tb_Customer cs ON m.Cus_ID = cs.Cus_ID
            WHERE m.Shop_ID = N'" & shopID & "'
              AND m.Prd_Name = N'" & prdName & "'
              AND m.Prd_Bran = N'" & prdBrand & "'
              AND m.Prd_Stock = N'" & prdStock & "'
              AND m.Status_Bil NOT IN (
                  N'ส่งศูนย์บริการ',
                  N'รับสินค้ากลับแล้ว'
              )
            ORDER BY m.Bil_ID"

            Dim dataTable As DataTable = M_cd.cmd_excuteTeDataTable()

            '==== ลบข้อมูลเก่าก่อน
            .Rows.Clear()

            ' Rows were just cleared, so .Rows(i) is the row added in the same loop pass. Each
            ' row's Tag holds a one-item tuple with its bill ID.
            If dataTable.Rows.Count > 0 Then
                For i = 0 To dataTable.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Tag = Tuple.Create(dataTable.Rows(i)("Bil_ID").ToString())
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = (i + 1)
                    .Rows(i).Cells(1).Value = dataTable.Rows(i)("Prd_Stock").ToString()
                    .Rows(i).Cells(2).Value = dataTable.Rows(i)("Prd_Bran").ToString()
                    .Rows(i).Cells(3).Value = dataTable.Rows(i)("Prd_Name").ToString()
                    .Rows(i).Cells(4).Value = dataTable.Rows(i)("Bil_ID").ToString()
                    .Rows(i).Cells(5).Value = dataTable.Rows(i)("Cus_Name_Last").ToString()
                    .Rows(i).Cells(6).Value = CDbl(dataTable.Rows(i)("Total_Price_Vat_Next")).ToString("#,##0.00")

                    .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(6).Style.ForeColor = Color.Red
                Next

                '=========รวมราคาทั้งหมดของคอลัม6 ==================

                Dim sumP_apply As Double = M_listview.Sum_Column_DataGridView(DataGridView2, 6)
                Dim Currency As String = "###,###,##0.00"
                Dim row_add As Integer = 0
                ' The summary row goes after the last bill row. It is added only when at least one
                ' bill was found.
                row_add = .Rows.Count
                .Rows.Add()
                .Rows(row_add).Height = 25
                .Rows(row_add).Cells(5).Value = "ยอดรวม"
                .Rows(row_add).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(row_add).Cells(6).Value = Format(sumP_apply, Currency)
                .Rows(row_add).Cells(6).Style.ForeColor = Color.Red
                For c = 0 To .Columns.Count - 1
                    .Rows(row_add).Cells(c).Style.BackColor = Color.LightGray
                Next
            End If
        End With
    End Sub

End Class
