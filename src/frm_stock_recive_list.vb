''' <summary>
''' Shows a paged stock summary for the current shop and a detail list for whichever summary row is
''' clicked. Searcth_data builds one SQL CTE that groups tb_Receive rows into received, sold and
''' balance counts. It runs that CTE twice: once to count the groups, once to fetch the current
''' page. The paging fields currentPage, pageSize and totalRows are shared between the search, the
''' paging buttons and UpdatePagingInfo. Each summary row carries its grouping key in its Tag, which
''' the cell-click handler passes to get_data_product to fill DataGridView2. isFormLoading keeps the
''' combo-box handlers from searching while Load is still setting the controls up.
''' </summary>
Public Class frm_stock_recive_list
    ''' <summary>
    ''' One-based page index; Searcth_data clamps it to the page count after every count query.
    ''' </summary>
    Private currentPage As Integer = 1
    ''' <summary>
    ''' Rows per page; 0 means every row on one page, with paging disabled.
    ''' </summary>
    Private pageSize As Integer = 100
    ''' <summary>
    ''' Number of grouped rows matching the current filters, taken from the COUNT query.
    ''' </summary>
    Private totalRows As Integer = 0
    ''' <summary>
    ''' True until Load finishes, so that setting combo text during setup does not start a search.
    ''' </summary>
    Private isFormLoading As Boolean = True

    ''' <summary>
    ''' The brand list comes from distinct brands already received by this shop. The ทั้งหมด entry
    ''' is added after the query fills the combo, so it sits last; setting it as the text here
    ''' selects the no-brand-filter case.
    ''' </summary>
    Private Sub frm_stock_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        M_cd.Sql = "select Distinct Prd_Bran from tb_Receive Where Shop_ID ='" & EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text) & "' Order by Prd_Bran ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_brand)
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

        InitPagingControls()
        ' Cleared only after the paging combo has its default, so neither combo handler runs a
        ' search during Load; the first load comes from Activated instead.
        isFormLoading = False
    End Sub
    Private Sub frm_stock_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires after Load and again whenever the form regains focus. Each activation
        ' reloads on the current page and clears the detail grid.
        Searcth_data(False)

    End Sub
    Private Sub Combo_brand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_brand.SelectedIndexChanged
        If isFormLoading Then Exit Sub
        Searcth_data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Searcth_data()
    End Sub
    ''' <summary>
    ''' Items are added only when the list is empty, so calling this again does not duplicate them.
    ''' An empty page size falls back to 100.
    ''' </summary>
    Private Sub InitPagingControls()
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
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; Nothing becomes
    ''' an empty string.
    ''' </summary>
    Private Function EscapeSqlValue(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Maps the combo text to a row count: empty gives 100, ทั้งหมด gives 0 (no paging), a number
    ''' gives itself, and any unparsable text such as "abc" gives 100.
    ''' </summary>
    Private Function GetSelectedPageSize() As Integer
        If ComboPageSize Is Nothing OrElse ComboPageSize.Text = "" Then
            Return 100
        ElseIf ComboPageSize.Text = "ทั้งหมด" Then
            Return 0
        Else
            Dim size As Integer = 100
            If Integer.TryParse(ComboPageSize.Text, size) Then
                Return size
            End If
        End If
        Return 100
    End Function

    ''' <summary>
    ''' The / operator gives a Double here, so Ceiling rounds partial pages up. For example, 250
    ''' rows at 100 per page gives 3 pages. Zero rows, or pageSize 0, still give 1 page.
    ''' </summary>
    Private Function GetTotalPage() As Integer
        If pageSize <= 0 Then
            Return 1
        End If
        Return Math.Max(1, CInt(Math.Ceiling(totalRows / pageSize)))
    End Function

    ''' <summary>
    ''' With page 3, size 100 and 250 rows, the label shows rows 201-250 of 250. With no rows it
    ''' shows 0-0. Both buttons are disabled when all rows are shown on one page.
    ''' </summary>
    Private Sub UpdatePagingInfo()
        If LblPageInfo Is Nothing Then Exit Sub

        Dim totalPage As Integer = GetTotalPage()
        Dim startRow As Integer = 0
        Dim endRow As Integer = 0

        If totalRows > 0 Then
            If pageSize <= 0 Then
                startRow = 1
                endRow = totalRows
            Else
                startRow = ((currentPage - 1) * pageSize) + 1
                endRow = Math.Min(currentPage * pageSize, totalRows)
            End If
        End If

        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & "/" & totalPage.ToString("#,##0") & " | แสดง " & startRow.ToString("#,##0") & "-" & endRow.ToString("#,##0") & " จาก " & totalRows.ToString("#,##0") & " รายการ"

        If BtnPagePrev IsNot Nothing Then
            BtnPagePrev.Enabled = (pageSize > 0 AndAlso currentPage > 1)
        End If

        If BtnPageNext IsNot Nothing Then
            BtnPageNext.Enabled = (pageSize > 0 AndAlso currentPage < totalPage)
        End If
    End Sub
    ''' <summary>
    ''' Filter changes use the default resetPage=True to start at page 1. Paging buttons and
    ''' Activated pass False to keep the page they have set.
    ''' </summary>
    Friend Sub Searcth_data(Optional resetPage As Boolean = True)
        If resetPage Then currentPage = 1
        ' Re-read on every search, so a page-size change takes effect even when the search is
        ' started by another control.
        pageSize = GetSelectedPageSize()

        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            Dim shopId As String = EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text)
            Dim prdBrand As String = EscapeSqlValue(M_gn.CleanTextinput(Combo_brand.Text))
            Dim prdSearch As String = EscapeSqlValue(M_gn.CleanTextinput(txt_Search.Text))
            Dim brandCondition As String = ""

            ' Compares the raw combo text, not the cleaned value, to decide whether the brand
            ' filter is skipped.
            If Combo_brand.Text <> "ทั้งหมด" Then
                brandCondition = " AND i.Prd_Bran = '" & prdBrand & "' "
            End If

            ' With an empty search box this becomes LIKE '%%', which matches any non-null name or
            ' stock value.
            Dim searchCondition As String = " AND ( i.Prd_Name LIKE '%" & prdSearch & "%' " &
                                            " OR i.Prd_Stock LIKE '%" & prdSearch & "%' ) "

            ' in_stock counts every receive row per shop/name/brand/stock group; out_stock counts
            ' only rows with status ขายแล้ว. The LEFT JOIN keeps groups that have no sold rows,
            ' and ISNULL turns their count into 0. For example, 5 received and 2 sold gives a
            ' balance of 3. The filters sit inside stock_result, so the count and the page query
            ' see the same set.
            Dim cteSql As String = "
        WITH in_stock_count AS (
            SELECT 
                Shop_ID,
                Prd_Name,
                Prd_Bran,
                Prd_Stock,
                COUNT(*) AS in_stock
            FROM tb_Receive
            WHERE Shop_ID = '" & shopId & "'
            GROUP BY Shop_ID, Prd_Name, Prd_Bran, Prd_Stock
        ),
        out_stock_count AS (
            SELECT 
                Shop_ID,
                Prd_Name,
                Prd_Bran,
                Prd_Stock,
                COUNT(*) AS out_stock
            FROM tb_Receive
            WHERE Bil_Status = 'ขายแล้ว'
              AND Shop_ID = '" & shopId & "'
            GROUP BY Shop_ID, Prd_Name, Prd_Bran, Prd_Stock
        ),

        stock_result AS (
        SELECT 
            i.Shop_ID,
            i.Prd_Name,
            i.Prd_Bran,
            i.Prd_Stock,
            i.in_stock,
            ISNULL(o.out_stock, 0) AS out_stock,
            (i.in_stock - ISNULL(o.out_stock, 0)) AS balance_stock
        FROM in_stock_count i
        LEFT JOIN out_stock_count o
            ON i.Shop_ID = o.Shop_ID
            AND i.Prd_Name = o.Prd_Name
            AND i.Prd_Bran = o.Prd_Bran
            AND i.Prd_Stock = o.Prd_Stock
        WHERE 1 = 1
            " & brandCondition & "
            " & searchCondition & "
        )
        "

            ' Counts groups, not receive rows, because it reads from the grouped CTE.
            M_cd.Sql = cteSql & " SELECT COUNT(1) FROM stock_result"
            totalRows = CInt(M_cd.cmd_excuteScalar())

            Dim totalPage As Integer = GetTotalPage()
            ' Clamps the page when narrower filters shrink the result; for example, page 5 of a
            ' result that now has 2 pages becomes page 2. Zero rows gives page 1.
            If currentPage > totalPage Then currentPage = totalPage

            Dim dt As DataTable

            If pageSize <= 0 Then
                M_cd.Sql = cteSql & "
        SELECT *
        FROM stock_result
        ORDER BY Prd_Stock, Prd_Bran, Prd_Name"
            Else
                ' Page 2 at size 100 gives rows 101 to 200. ROW_NUMBER uses the same ordering as
                ' the show-all query, so pages keep a stable order.
                Dim startNo As Integer = ((currentPage - 1) * pageSize) + 1
                Dim endNo As Integer = currentPage * pageSize

                M_cd.Sql = cteSql & "
        SELECT *
        FROM (
            SELECT
                ROW_NUMBER() OVER (ORDER BY Prd_Stock, Prd_Bran, Prd_Name) AS RowNum,
                *
            FROM stock_result
        ) AS paged
        WHERE RowNum BETWEEN " & startNo & " AND " & endNo & "
        ORDER BY RowNum"
            End If

            dt = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

            .Rows.Clear()

            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' The Tag tuple holds the four grouping columns that DataGridView1_CellClick
                    ' passes to get_data_product.
                    .Rows.Add()

                    ' เก็บค่า Shop_ID, Prd_Name, Prd_Bran, Prd_Stock ไว้ใน Tag แทน
                    .Rows(i).Tag = Tuple.Create(
                dt.Rows(i)("Shop_ID").ToString(),
                dt.Rows(i)("Prd_Name").ToString(),
                dt.Rows(i)("Prd_Bran").ToString(),
                dt.Rows(i)("Prd_Stock").ToString()
            )
                    .Rows(i).Height = 28
                    ' Numbers run across pages: the first row of page 3 at size 100 shows 201.
                    .Rows(i).Cells(0).Value = If(pageSize <= 0, (i + 1), ((currentPage - 1) * pageSize) + (i + 1))
                    .Rows(i).Cells(1).Value = dt.Rows(i)("Prd_Stock").ToString()
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Prd_Bran").ToString()
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Prd_Name").ToString()
                    .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("in_stock")).ToString("#,##0")
                    .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("out_stock")).ToString("#,##0")
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("balance_stock")).ToString("#,##0")

                    ' Only positive balances are highlighted; zero and negative balances are
                    ' greyed.
                    If CDbl(dt.Rows(i)("balance_stock")) > 0 Then
                        .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(6).Style.BackColor = Color.LightSkyBlue
                    Else
                        .Rows(i).Cells(6).Style.ForeColor = Color.DarkGray
                    End If
                Next

                ' ============================== Sum Data ==============================================
                Dim sumTotal1 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 4))
                ' The sums run before the total row is added, so they cover only the rows on the
                ' current page and not the total row itself.
                Dim sumTotal2 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 5))
                Dim sumTotal3 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 6))
                Dim numFormat As String = "###,###,##0"
                ' The total row gets no Tag, so clicking it does not load any detail.
                Dim newRowIndex As Integer = .Rows.Count
                .Rows.Add()
                .Rows(newRowIndex).Height = 25
                .Rows(newRowIndex).Cells(3).Value = "ยอดรวม"
                .Rows(newRowIndex).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight ' จัดขวา
                .Rows(newRowIndex).Cells(4).Value = Format(sumTotal1, numFormat)
                .Rows(newRowIndex).Cells(5).Value = Format(sumTotal2, numFormat)
                .Rows(newRowIndex).Cells(6).Value = Format(sumTotal3, numFormat)
                .Rows(newRowIndex).Cells(6).Style.ForeColor = Color.Blue

                For j As Integer = 0 To .Columns.Count - 1
                    .Rows(newRowIndex).Cells(j).Style.BackColor = Color.LightGray
                Next

            End If
        End With
        ' Cleared after every reload because the group shown in the detail grid may no longer be
        ' on this page.
        DataGridView2.Rows.Clear()
        UpdatePagingInfo()
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Changing the page size uses the default reset and goes back to page 1.
    ''' </summary>
    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If isFormLoading Then Exit Sub
        Searcth_data()
    End Sub

    ''' <summary>
    ''' The guard repeats the button's enabled state; False keeps the page just decremented.
    ''' </summary>
    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        If currentPage > 1 Then
            currentPage -= 1
            Searcth_data(False)
        End If
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' Uses totalRows from the last search, so Next cannot move past the page count that was
        ' last shown.
        If currentPage < GetTotalPage() Then
            currentPage += 1
            Searcth_data(False)
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Skips the header row (index -1) and any row without a Tag, such as the total row.
        If e.RowIndex >= 0 Then
            ' ดึง Tag แล้วแยก Tuple
            Dim row = DataGridView1.Rows(e.RowIndex)
            If row.Tag IsNot Nothing Then
                Dim tagData = CType(row.Tag, Tuple(Of String, String, String, String))
                Dim shopID = tagData.Item1
                Dim prdName = tagData.Item2
                Dim prdBrand = tagData.Item3
                Dim prdStock = tagData.Item4

                get_data_product(shopID, prdName, prdBrand, prdStock)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the individual receive rows with status รับซื้อ for one group, joined to tb_Customer
    ''' for the customer name. There is no ORDER BY, so row order is whatever the server returns.
    ''' </summary>
    Private Sub get_data_product(shopID As String, prdName As String, prdBrand As String, prdStock As String)
        With DataGridView2

            ' ประกาศตัวแปร
            Dim whereCondition As String = " WHERE rv.Shop_ID = '" & EscapeSqlValue(shopID) & "' " &
                               "  AND rv.Prd_Name = '" & EscapeSqlValue(prdName) & "' " &
                               "  AND rv.Prd_Bran = '" & EscapeSqlValue(prdBrand) & "' " &
                               "  AND rv.Prd_Stock = '" & EscapeSqlValue(prdStock) & "' " &
                               "AND rv.Bil_Status='รับซื้อ'"

            ' ประกอบ SQL Query
            M_cd.Sql = "
        SELECT 
            Bil_R_ID, Date_Bil, Bil_R_ID2, cs.Cus_ID, cs.Cus_Name_Last, 
            Prd_ID, Prd_IMEI, Prd_Name, Prd_Bran, Prd_Type, Prd_Wieth,
            Prd_Stock, Prd_Remark, EM_Name, Shop_ID, Prd_Price_rcv,
            Bil_Status, Bil_DateTime_at, Bil_J_ID
        FROM tb_Receive rv 
        LEFT JOIN tb_Customer cs ON rv.Cus_ID = cs.Cus_ID
        " & whereCondition

            ' Each key value is escaped separately because each one is placed inside its own
            ' quoted literal.
            Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable, DataTable)

            ' โหลดข้อมูลเข้า DataGridView
            .Rows.Clear()
            ' An empty result leaves the detail grid cleared, with no total row.
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    ' The Tag holds a one-item tuple with the receive bill ID.
                    .Rows(i).Tag = Tuple.Create(dt.Rows(i)("Bil_R_ID").ToString()) ' = ใส่ค่าลงไปใน Tag ของ Row นั้น 
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt.Rows(i)("Prd_Stock").ToString()
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Prd_Bran").ToString()
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Prd_Name").ToString()
                    .Rows(i).Cells(4).Value = dt.Rows(i)("Bil_R_ID").ToString()
                    .Rows(i).Cells(5).Value = dt.Rows(i)("Cus_Name_Last").ToString()
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("Prd_Price_rcv")).ToString("#,##0.00")

                    .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(6).Style.ForeColor = Color.Red
                Next

                ' The sum is taken before the total row is added, so it covers only the listed
                ' receive prices.
                Dim sumTotal As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView2, 6)) ' คำนวณผลรวม
                Dim numFormat As String = "###,###,##0.00"

                Dim newRowIndex As Integer = .Rows.Count
                .Rows.Add()
                .Rows(newRowIndex).Height = 25
                .Rows(newRowIndex).Cells(5).Value = "ยอดรวม" 'ใส่คำว่า "ยอดรวม"
                .Rows(newRowIndex).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight ' จัดขวา
                .Rows(newRowIndex).Cells(6).Value = Format(sumTotal, numFormat) ' ใส่ค่าผลรวม
                .Rows(newRowIndex).Cells(6).Style.ForeColor = Color.Red
                For j As Integer = 0 To .Columns.Count - 1
                    .Rows(newRowIndex).Cells(j).Style.BackColor = Color.LightGray
                Next
            End If
        End With
    End Sub


End Class
