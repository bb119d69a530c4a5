' Lists stock counts per product key (shop, name, brand, stock code) for the shop shown in
' Frm_main, paged on the server, and shows the matching bills when a row is clicked. Load fills
' the brand combo, styles both grids and sets up paging. Searcth_data is the single entry point
' for the brand combo, search button, page-size combo, paging buttons and form activation. It
' builds one CTE string that both a count query and a page query reuse. The fields currentPage,
' pageSize and totalRows are shared by Searcth_data, GetTotalPage and UpdatePagingInfo, and a
' click on DataGridView1 reads the row's Tag to fill DataGridView2 through get_data_product.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports System.Drawing.Drawing2D
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports System.Drawing.Printing
Public Class frm_stock_jumnum_list
    ''' <summary>
    ''' One-based page index; Searcth_data pulls it back to the last page when a filter leaves fewer
    ''' pages.
    ''' </summary>
    Dim currentPage As Integer = 1
    ''' <summary>
    ''' A value of 0 means show all rows on one page; it is overwritten from ComboPageSize on every
    ''' search.
    ''' </summary>
    Dim pageSize As Integer = 100
    ''' <summary>
    ''' Set by the count query; GetTotalPage and the page label both depend on it.
    ''' </summary>
    Dim totalRows As Integer = 0
    ''' <summary>
    ''' Stays True until the end of Load, so setting Combo_brand.Text and ComboPageSize.Text there
    ''' does not fire a search from their SelectedIndexChanged handlers.
    ''' </summary>
    Dim isFormLoading As Boolean = True
    Private Sub frm_stock_jumnum_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The ทั้งหมด entry is added after the distinct brands are filled, so it sits last;
        ' selecting it turns the brand filter off in Searcth_data.
        M_cd.Sql = "select Distinct Prd_Bran from tb_Jumnum Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Bran ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_brand)
        Combo_brand.Items.Add("ทั้งหมด")
        Combo_brand.Text = "ทั้งหมด"

        ' Columns(0) is the running-number column, so both grids must already have their columns
        ' defined before Load runs.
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

        ' Runs before isFormLoading is cleared, so the default page size it sets does not trigger
        ' a search.
        Call InitPagingControls()
        isFormLoading = False

    End Sub

    ''' <summary>
    ''' This runs whenever the form regains focus. It keeps the current page rather than going back
    ''' to page 1.
    ''' </summary>
    Private Sub frm_stock_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated also fires when the form is first shown, so this call is what loads the first
        ' data after Load.
        Call Searcth_data(False)
    End Sub

    Private Sub Combo_brand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_brand.SelectedIndexChanged
        If isFormLoading Then Exit Sub
        Call Searcth_data()
    End Sub



    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Searcth_data()
    End Sub

    Private Sub InitPagingControls()
        ' Only fills the list when it is empty, so calling this again does not duplicate the
        ' choices.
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
        Call UpdatePagingInfo()
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing yields an empty string.
    ''' </summary>
    Private Function EscapeSqlValue(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Empty or unparseable text falls back to 100, ทั้งหมด maps to 0 (show all), and "300" maps to
    ''' 300.
    ''' </summary>
    Private Function GetSelectedPageSize() As Integer
        If ComboPageSize Is Nothing OrElse ComboPageSize.Text = "" Then Return 100
        If ComboPageSize.Text = "ทั้งหมด" Then Return 0
        Dim size As Integer = 100
        If Integer.TryParse(ComboPageSize.Text, size) Then
            Return size
        End If
        Return 100
    End Function

    ''' <summary>
    ''' "/" here is floating division, so 250 rows at 100 per page gives Ceiling(2.5) = 3; zero rows
    ''' still gives 1, so currentPage is never clamped to 0.
    ''' </summary>
    Private Function GetTotalPage() As Integer
        If pageSize <= 0 Then Return 1
        Return Math.Max(1, CInt(Math.Ceiling(totalRows / pageSize)))
    End Function

    ''' <summary>
    ''' With no rows, startRow and endRow stay 0. For example, page 3 at size 100 with 250 rows
    ''' shows 201-250, because endRow is capped at totalRows.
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
        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & "/" & totalPage.ToString("#,##0") &
            " | แสดง " & startRow.ToString("#,##0") & "-" & endRow.ToString("#,##0") &
            " จาก " & totalRows.ToString("#,##0") & " รายการ"
        ' In show-all mode both buttons are disabled, because there is only one page.
        If BtnPagePrev IsNot Nothing Then
            BtnPagePrev.Enabled = (pageSize > 0 AndAlso currentPage > 1)
        End If
        If BtnPageNext IsNot Nothing Then
            BtnPageNext.Enabled = (pageSize > 0 AndAlso currentPage < totalPage)
        End If
    End Sub

    ''' <summary>
    ''' New filters pass resetPage True and start at page 1; paging and activation pass False to
    ''' keep the page, which is clamped after the count.
    ''' </summary>
    Friend Sub Searcth_data(Optional resetPage As Boolean = True)
        If resetPage Then currentPage = 1

        ' The page size is re-read on each call, so a changed combo takes effect even when the
        ' call comes from a paging button.
        pageSize = GetSelectedPageSize()
        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            'ยี่ห้อ
            Dim prdbran As String = Frm_main.StatusLbl_Shop_ID.Text
            Dim shopid As String = EscapeSqlValue(M_gn.CleanTextinput(Combo_brand.Text))
            Dim prdName As String = EscapeSqlValue(M_gn.CleanTextinput(txt_Search.Text))

            'เงื่อนไข
            Dim whereStock As String = ""
            ' The brand condition is added only when a specific brand is chosen, not ทั้งหมด.
            If Combo_brand.Text <> "ทั้งหมด" Then
                whereStock = " AND i.Prd_Bran = '" & shopid & "' "
            End If

            ' Always applied; an empty search becomes LIKE '%%', which still drops rows whose
            ' Prd_Name and Prd_Stock are both NULL. Both fragments are placed after WHERE 1 = 1
            ' inside stock_result and filter on the in_stock_count alias i.
            Dim whereSearch As String =
        " AND ( i.Prd_Name LIKE '%" & prdName & "%' " &
        " OR i.Prd_Stock LIKE '%" & prdName & "%' ) "

            'คำสั่ง
            Dim sqlCte As String =
        "
       WITH complete_bill AS (
            SELECT DISTINCT
                Shop_ID,
                Bil_ID
            FROM tb_Jumnum_Sub
        ),

        CTE_status AS (
            SELECT 
                Shop_ID,
                Bil_ID, 
                MAX(Level_ID) AS Max_Level, 
                Status 
            FROM tb_Jumnum_Sub 
            WHERE Status IN ('ไถ่ถอน', 'หลุดสัญญา')
            GROUP BY Shop_ID, Bil_ID, Status
        ),

        in_stock_count AS (
            SELECT 
                j.Shop_ID,
                j.Prd_Name,
                j.Prd_Bran,
                j.Prd_Stock,
                COUNT(*) AS in_stock
            FROM tb_Jumnum j
            INNER JOIN complete_bill cb
                ON j.Shop_ID = cb.Shop_ID
                AND j.Bil_ID = cb.Bil_ID
            WHERE j.Shop_ID = '" & prdbran & "'
            GROUP BY j.Shop_ID, j.Prd_Name, j.Prd_Bran, j.Prd_Stock
        ),

        out_stock_count AS (
            SELECT 
                j.Shop_ID,
                j.Prd_Name,
                j.Prd_Bran,
                j.Prd_Stock,
                COUNT(*) AS out_stock
            FROM tb_Jumnum j
            INNER JOIN CTE_status st 
                ON j.Shop_ID = st.Shop_ID
                AND j.Bil_ID = st.Bil_ID
            WHERE j.Shop_ID = '" & prdbran & "'
            GROUP BY j.Shop_ID, j.Prd_Name, j.Prd_Bran, j.Prd_Stock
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
            AND (i.Prd_Bran = o.Prd_Bran OR (i.Prd_Bran IS NULL AND o.Prd_Bran IS NULL))
            AND (i.Prd_Stock = o.Prd_Stock OR (i.Prd_Stock IS NULL AND o.Prd_Stock IS NULL))
        WHERE 1 = 1
                    " & whereStock & "
                    " & whereSearch & "
        )
        "

            ' complete_bill holds each distinct bill in tb_Jumnum_Sub, and in_stock counts this
            ' shop's tb_Jumnum rows per product key that have such a bill. out_stock counts rows
            ' whose bill has a sub row with one of the two listed statuses. stock_result
            ' left-joins them, matching NULL brand or stock code to NULL, so a missing out count
            ' becomes 0; balance is in minus out, e.g. 5 - 2 = 3. The CTE has no final SELECT, so
            ' the count here and the page query below use identical filters.
            M_cd.Sql = sqlCte & " SELECT COUNT(1) FROM stock_result"
            ' The count includes every page, not just the current one; GetTotalPage uses it right
            ' away.
            totalRows = CInt(M_cd.cmd_excuteScalar())
            Dim totalPage As Integer = GetTotalPage()
            ' Example: on page 5, a filter that leaves 120 rows at size 100 gives totalPage 2, so
            ' page 2 is loaded instead of an empty page.
            If currentPage > totalPage Then
                currentPage = totalPage
            End If

            Dim dt As DataTable
            ' Show-all mode skips ROW_NUMBER but keeps the same ORDER BY, so rows appear in the
            ' same order as in paged mode.
            If pageSize <= 0 Then
                M_cd.Sql = sqlCte & "
        SELECT *
        FROM stock_result
        ORDER BY Prd_Stock, Prd_Bran, Prd_Name"
            Else
                ' ROW_NUMBER is one-based and BETWEEN is inclusive, so page 3 at size 100 asks for
                ' 201-300; the last page simply returns fewer rows.
                Dim startRow As Integer = ((currentPage - 1) * pageSize) + 1
                Dim endRow As Integer = currentPage * pageSize
                M_cd.Sql = sqlCte & "
        SELECT *
        FROM (
            SELECT
                ROW_NUMBER() OVER (ORDER BY Prd_Stock, Prd_Bran, Prd_Name) AS RowNum,
                *
            FROM stock_result
        ) AS paged
        WHERE RowNum BETWEEN " & startRow & " AND " & endRow & "
        ORDER BY RowNum"
            End If
            dt = M_cd.cmd_excuteTeDataTable
            ' The grid is emptied first so that grid row i matches DataTable row i in the loop.
            .Rows.Clear()

            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    ' CellClick reads this four-string key to load the detail grid; the footer row
                    ' gets no Tag.
                    .Rows(i).Tag = Tuple.Create(
                        dt.Rows(i)("Shop_ID").ToString,
                        dt.Rows(i)("Prd_Name").ToString,
                        dt.Rows(i)("Prd_Bran").ToString,
                        dt.Rows(i)("Prd_Stock").ToString
                        )
                    .Rows(i).Height = 28
                    ' Numbering continues across pages, e.g. the first row of page 2 at size 100
                    ' shows 101.
                    .Rows(i).Cells(0).Value = If(pageSize <= 0, i + 1, ((currentPage - 1) * pageSize) + i + 1)
                    .Rows(i).Cells(1).Value = dt.Rows(i)("Prd_Stock").ToString
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Prd_Bran").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Prd_Name").ToString
                    .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("in_stock")).ToString("#,##0")
                    .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("out_stock")).ToString("#,##0")
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("balance_stock")).ToString("#,##0")

                    ' Rows with a positive balance are highlighted; a zero or negative balance is
                    ' shown in grey.
                    If CDbl(dt.Rows(i)("balance_stock")) > 0 Then
                        .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(6).Style.BackColor = Color.MistyRose
                    Else
                        .Rows(i).Cells(6).Style.ForeColor = Color.DarkGray
                    End If
                Next

                'Footer row
                Dim sum_put As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 4)
                ' The sums are taken from grid columns 4-6 before the footer row is added, so they
                ' cover only the data rows of the current page.
                Dim sum_down As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 5)
                Dim sum_all As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 6)
                Dim moneyFormat = "###,###,##0"

                ' Rows.Count before Add equals the index of the row about to be added.
                Dim footerRow As Integer = .Rows.Count
                .Rows.Add()
                .Rows(footerRow).Height = 25
                .Rows(footerRow).Cells(3).Value = "ยอดรวม"
                .Rows(footerRow).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(footerRow).Cells(4).Value = Format(sum_put, moneyFormat)
                .Rows(footerRow).Cells(5).Value = Format(sum_down, moneyFormat)
                .Rows(footerRow).Cells(6).Value = Format(sum_all, moneyFormat)

                .Rows(footerRow).Cells(6).Style.ForeColor = Color.Blue

                For f As Integer = 0 To .Columns.Count - 1
                    .Rows(footerRow).Cells(f).Style.BackColor = Color.LightGray
                Next
            End If
        End With

        ' The detail grid is cleared on every search so it never shows bills for a product that is
        ' not in the new list.
        DataGridView2.Rows.Clear()
        ' Runs after totalRows and currentPage are final, so the label and the button states match
        ' the loaded page.
        Call UpdatePagingInfo()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If isFormLoading Then Exit Sub
        Call Searcth_data()
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        ' The page changes before the call, and False stops Searcth_data from resetting it to 1.
        If currentPage > 1 Then
            currentPage -= 1
            Call Searcth_data(False)
        End If
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' GetTotalPage uses totalRows from the last search, which is the same count that enabled
        ' the button.
        If currentPage < GetTotalPage() Then
            currentPage += 1
            Call Searcth_data(False)
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks report RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub

        With DataGridView1
            Dim mytag = .Rows(e.RowIndex).Tag
            ' The footer row and any row added without a Tag stop here.
            If mytag Is Nothing Then Exit Sub

            ' The cast relies on the four-string tuple shape stored in Searcth_data.
            Dim rowData = CType(mytag, Tuple(Of String, String, String, String))
            Dim shopID As String = rowData.Item1
            Dim prdName As String = rowData.Item2
            Dim prdBrand As String = rowData.Item3
            Dim prdStock As String = rowData.Item4

            Call get_data_product(shopID, prdName, prdBrand, prdStock)

        End With
    End Sub

    Private Sub get_data_product(shopID As String, prdName As String, prdBrand As String, prdStock As String)
        With DataGridView2
            ' All four key parts must match exactly, and each one is escaped because it comes from
            ' grid data.
            Dim where_cmd As String = " WHERE j.Shop_ID = '" & EscapeSqlValue(shopID) & "'" &
                      "   AND j.Prd_Name = '" & EscapeSqlValue(prdName) & "'" &
                      "   AND j.Prd_Bran = '" & EscapeSqlValue(prdBrand) & "'" &
                      "   AND j.Prd_Stock = '" & EscapeSqlValue(prdStock) & "'"

            ' CTE_status keeps, per bill, only sub rows with the single listed status and takes
            ' their highest Prd_Price. The inner join drops bills without that status, and the
            ' customer left join keeps bills whose customer is missing, leaving the name blank.
            M_cd.Sql = "
            WITH CTE_status AS (
            select Shop_ID, Bil_ID, Max(Level_ID) AS Max_Level, Status, Max(Prd_Price) AS Prd_Price from tb_Jumnum_Sub WHERE Status='ขายฝาก' GROUP BY Shop_ID, Bil_ID, Status
            )
            select 
                        j.Bil_ID, j.Date_Bil, j.Bil_ID2, cs.Cus_ID, cs.Cus_Name_Last, 
                        j.Prd_ID, j.Prd_IMEI, j.Prd_Name, j.Prd_Bran, j.Prd_Type, j.Prd_Wieth,
                        j.Prd_Stock, j.Prd_Remark, j.EM_Name, j.Shop_ID, st.Prd_Price,
                        j.Bil_DateTime_at
            from tb_Jumnum j 
            INNER JOIN CTE_status st ON j.Shop_ID=st.Shop_ID AND j.Bil_ID=st.Bil_ID
            LEFT JOIN tb_Customer cs ON j.Cus_ID = cs.Cus_ID
        " & where_cmd
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    ' Each detail row keeps its bill ID in the Tag.
                    .Rows(i).Tag = Tuple.Create(dt.Rows(i)("Bil_ID").ToString)
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt.Rows(i)("Prd_Stock").ToString
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Prd_Bran").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Prd_Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("Bil_ID").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i)("Cus_Name_Last").ToString
                    ' CDbl expects Prd_Price to be numeric; it is shown with two decimals, unlike
                    ' the whole-number counts in DataGridView1.
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("Prd_Price")).ToString("#,##0.00")

                    .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(6).Style.ForeColor = Color.Red
                Next

                'Footer row
                Dim sum_all As Double = M_listview.Sum_Column_DataGridView(DataGridView2, 6)
                ' sum_all is read before the footer is added, so it totals only the bill rows.
                Dim moneyFormat = "###,###,##0.00" 'กำหนดรูปแบบที่ต้องการ
                ' As in Searcth_data, the count before Add gives the footer's index.
                Dim footerRow As Integer = .Rows.Count
                .Rows.Add()
                .Rows(footerRow).Height = 25
                .Rows(footerRow).Cells(5).Value = "ยอดรวม"
                .Rows(footerRow).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(footerRow).Cells(6).Value = Format(sum_all, moneyFormat)
                .Rows(footerRow).Cells(6).Style.ForeColor = Color.Red
                For f As Integer = 0 To .Columns.Count - 1
                    .Rows(footerRow).Cells(f).Style.BackColor = Color.LightGray
                Next
            End If
        End With
    End Sub
End Class
