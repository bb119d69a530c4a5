' Lists contract bill records for the current shop in a paged grid, filtered by a service-date
' range, a status choice and a free-text match on bill numbers, customer and product.
' Searcth_Listview builds one shared FROM/WHERE clause, runs a paged SELECT through M_cd, then
' fills and colors DataGridView1. It then arms TimerLoadTotal, so a second query built by
' BuildTotalSql on the same clause fills in the exact row count and a grey summary row after the
' page is already visible. The fields Bil_ID, Level_ID, Status and their neighbours hold the last
' clicked row, and the context menu handlers read them to open detail, messaging, remark, picture
' and print actions. reloadOnActivate is raised before each child dialog so that closing it
' reloads the current page.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports ThaiNationalIDCard

Public Class Jumnum_List_Bil

    Private chk_11 As String
    ''' <summary>
    ''' Page numbers are 1-based; Searcth_Listview turns currentPage into an OFFSET of (currentPage
    ''' - 1) * pageSize rows.
    ''' </summary>
    Private currentPage As Integer = 1
    ''' <summary>
    ''' A value of 0 means no paging, with all matching rows in one query; GetSelectedPageSize sets
    ''' this before each search.
    ''' </summary>
    Private pageSize As Integer = 100
    ''' <summary>
    ''' Starts as an estimate from the page just loaded, then is replaced by the exact COUNT from
    ''' the total query when the timer fires.
    ''' </summary>
    Private totalRows As Integer = 0
    ''' <summary>
    ''' True between a page load and the end of the total query; while it is set, UpdatePagingInfo
    ''' appends a calculating notice to the page label.
    ''' </summary>
    Private totalLoading As Boolean = False
    Private totalQueryVersion As Integer = 0
    ''' <summary>
    ''' Holds the total query for the latest search; it is empty until the first search, so an early
    ''' timer tick does nothing.
    ''' </summary>
    Private pendingTotalSql As String = ""
    ''' <summary>
    ''' A Tick-based timer, so it fires on the UI thread; InitPagingControls sets its 100 ms
    ''' interval.
    ''' </summary>
    Private WithEvents TimerLoadTotal As New Timer
    ''' <summary>
    ''' The th-TH culture uses the Thai Buddhist calendar by default, so formatted years come out
    ''' 543 above the Gregorian year.
    ''' </summary>
    Private Shared ReadOnly ThaiCulture As New CultureInfo("th-TH")

    ''' <summary>
    ''' Reads the logged-in user's account row for this shop. Rows(0) throws if no row matches, so
    ''' the form needs a valid login. It sets up the status list, the date window and the grid
    ''' layout but runs no search itself; the first load happens in Activated.
    ''' </summary>
    Private Sub Jumnum_List_Bil_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' M_cd is driven by setting Sql first and then calling an execute method, so these two
        ' steps must stay together and in this order everywhere in this class.
        M_cd.Sql = "select * from tb_User_Account where Username='" & EscapeSqlValue(Frm_main.StatusLabel_Username.Text) & "' AND Shop_ID ='" & EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text) & "'"
        Dim Permiss_dt As DataTable = M_cd.cmd_excuteTeDataTable
        chk_11 = Permiss_dt.Rows(0).Item("Chk_11").ToString

        Combo_Status.Items.Clear()
        Combo_Status.Items.Add("ขายฝาก")
        Combo_Status.Items.Add("ต่อดอก")
        Combo_Status.Items.Add("ไถ่ถอน")
        Combo_Status.Items.Add("(ต่อดอก+ไถ่ถอน)")
        Combo_Status.Items.Add("หลุดสัญญา")
        Combo_Status.Items.Add("ทั้งหมด")
        ' Setting the text here does not start a search, because the SelectedIndexChanged handler
        ' only reacts while the combo has focus.
        Combo_Status.Text = ("ขายฝาก")
        ' The window runs from the first day of the month one year back to the last day of the
        ' current month, about thirteen months.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column indices are fixed by the designer layout; the code writes up to Cells(34), so
            ' the grid needs at least 35 columns in this order.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 100
            ' These hidden columns are the same set that ApplyGridColumnVisibility later shows or
            ' hides according to CheckEdit_ex_colum.
            .Columns(14).Visible = False
            .Columns(23).Visible = False
            .Columns(24).Visible = False
            .Columns(25).Visible = False
            .Columns(26).Visible = False
            .Columns(27).Visible = False
            .Columns(28).Visible = False
            .Columns(29).Visible = False
            .Columns(30).Visible = False
            .Columns(31).Visible = False
            ' Freezing columns 0 to 5 keeps the leading bill and customer cells in view while the
            ' user scrolls right.
            For i = 0 To 5
                .Columns(i).Frozen = True
            Next
        End With

        ' Runs before the first search, so the page-size combo has its items and a default of 100
        ' by the time Activated loads data.
        InitPagingControls()
    End Sub

    ''' <summary>
    ''' True on first show and before each child dialog opens, so the list reloads only then.
    ''' </summary>
    Private reloadOnActivate As Boolean = True

    Private Sub Jumnum_List_Bil_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' This runs on first show and after a child dialog of this screen closes. It keeps the
        ' current page so edits show up without jumping back to page 1.
        If reloadOnActivate Then
            reloadOnActivate = False
            Searcth_Listview(False)
        End If
    End Sub

    Private Sub BtnSearch_ArrowButtonClick(sender As Object, e As EventArgs) Handles BtnSearch.ArrowButtonClick
        ' The arrow part of the split button opens the card-scan menu under the button, while a
        ' click on the main part runs a search.
        ContextMenuStrip1_Scan_Card.Show(BtnSearch, 0, BtnSearch.Height)
    End Sub

    ''' <summary>
    ''' Returns False when the reader list is Nothing or when GetReaders throws; in the throw case
    ''' it also shows a message, so callers only need to exit on False.
    ''' </summary>
    Function GetReader() As Boolean
        Try
            Dim aTIC As New ThaiNationalIDCard.ThaiIDCard
            Dim readers() As String = aTIC.GetReaders

            If (readers Is Nothing) Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            MessageBox.Show("Smart Card Reader not found !", "ไม่พบเครื่องอ่านการ์ด !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Fills the search box with the card's citizen ID and runs a normal search, which matches it
    ''' against Cus_ID among the other fields, then empties the box again.
    ''' </summary>
    Private Sub Btn_Scan_Card_Click(sender As Object, e As EventArgs) Handles Btn_Scan_Card.Click

        If GetReader() = False Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' The wait form is closed in every branch before any message box appears, so the message
        ' is not hidden behind it.
        SplashScreenManager1.ShowWaitForm()
        Try
            Dim aTIC As New ThaiNationalIDCard.ThaiIDCard

            Dim data As ThaiNationalIDCard.Personal
            Me.Refresh()
            data = aTIC.readAllPhoto()

            If Not (IsNothing(data)) Then
                With data
                    txt_Search.Text = data.Citizenid
                    ' Uses the default resetPage True, so a card lookup always starts from page 1.
                    Searcth_Listview()
                    txt_Search.Text = ""
                    If DataGridView1.Rows.Count = 0 Then
                        SplashScreenManager1.CloseWaitForm()
                        M_cd.msg_confirm(" ไม่พบข้อมูล ! " & vbNewLine & vbNewLine & " คุณสามารถค้นหาตามชื่อ .....  ", "แจ้งเตือน")
                    Else
                        SplashScreenManager1.CloseWaitForm()
                        MessageBox.Show("ค้นหาข้อมูล สำเร็จ ", " Complete ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                End With
            Else
                If (aTIC.ErrorCode > 0) Then 'has Error!, msg is error
                    SplashScreenManager1.CloseWaitForm()
                    M_cd.msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & aTIC.Error, "แจ้งเตือน")
                Else
                    SplashScreenManager1.CloseWaitForm()
                    MessageBox.Show("Catch All", "ความผิดพลาด ! ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        Catch ex As Exception
            SplashScreenManager1.CloseWaitForm()
            M_cd.msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

    ''' <summary>
    ''' The gray prompt text works as a placeholder: it is cleared on focus and restored when the
    ''' box is left empty. Searcth_Listview also clears it, so the prompt is never used as a search
    ''' term.
    ''' </summary>
    Private Sub Txt_search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        If txt_Search.Text = "เลขบิล / ชื่อลูกค้า / สินค้า" Then

            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub Txt_search_LostFocus(sender As Object, e As EventArgs) Handles txt_Search.LostFocus
        If String.IsNullOrWhiteSpace(txt_Search.Text) Then
            txt_Search.Text = "เลขบิล / ชื่อลูกค้า / สินค้า"
            txt_Search.ForeColor = Color.Gray
        End If
    End Sub
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Searcth_Listview()
    End Sub

    ''' <summary>
    ''' Enter searches from page 1. Handled keeps the Enter character from reaching the text box,
    ''' and the text stays selected so the next typing replaces it.
    ''' </summary>
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Searcth_Listview()
            txt_Search.Focus()
            txt_Search.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only user clicks start a search; the focus check ignores changes made in code.
    ''' </summary>
    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged
        If CheckEdit_ex_colum.EditorContainsFocus Then
            Searcth_Listview()
        End If
    End Sub

    Private Sub Check_Over_date_pay_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Over_date_pay.CheckedChanged
        If Check_Over_date_pay.EditorContainsFocus Then
            Searcth_Listview()
        End If
    End Sub
    ''' <summary>
    ''' The same focus gate applies here. BuildSearchFromWhere sets Combo_Status.Text in code when
    ''' the overdue box is ticked, and that change must not start a second search.
    ''' </summary>
    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        If Combo_Status.Focused Then
            Searcth_Listview()
        End If
    End Sub

    ''' <summary>
    ''' Items are added only once, so calling this again keeps the list and any size already chosen.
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

        BtnPagePrev.Enabled = False
        BtnPageNext.Enabled = False
        LblPageInfo.Text = "ยังไม่มีข้อมูล"
        TimerLoadTotal.Interval = 100
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        ' Going back keeps the filters and only moves the offset, which is why resetPage is False.
        If currentPage > 1 Then
            currentPage -= 1
            Searcth_Listview(False)
        End If
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' totalPage may still come from the estimated totalRows. The estimate is one row past the
        ' loaded page when that page came back full, which lets Next work before the exact count
        ' arrives.
        Dim totalPage As Integer = GetTotalPage()
        If currentPage < totalPage Then
            currentPage += 1
            Searcth_Listview(False)
        End If
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        ' A new size changes how rows map to pages, so the view goes back to page 1.
        If ComboPageSize.Focused Then
            currentPage = 1
            Searcth_Listview(False)
        End If
    End Sub

    ''' <summary>
    ''' Maps the combo text to rows per page. The last item gives 0 (no paging), a number gives
    ''' itself, and anything that does not parse falls back to 100.
    ''' </summary>
    Private Function GetSelectedPageSize() As Integer
        If ComboPageSize Is Nothing OrElse ComboPageSize.Text = "ทั้งหมด" Then
            Return 0
        End If

        Dim value As Integer = 100
        If Integer.TryParse(ComboPageSize.Text, value) Then
            Return value
        End If

        Return 100
    End Function

    ''' <summary>
    ''' Returns the ceiling of rows over page size, never below 1. For example, 250 rows at 100 per
    ''' page gives Ceiling(2.5) = 3, and 0 rows gives 1, so the label reads page 1/1.
    ''' </summary>
    Private Function GetTotalPage() As Integer
        If pageSize <= 0 Then
            Return 1
        End If

        Return Math.Max(1, CInt(Math.Ceiling(totalRows / CDbl(pageSize))))
    End Function

    ''' <summary>
    ''' Doubles each single quote so the value stays inside a quoted SQL literal; for example, ab'c
    ''' becomes ab''c. Nothing becomes an empty string. LIKE wildcards such as % and _ pass through
    ''' unchanged.
    ''' </summary>
    Private Function EscapeSqlValue(value As String) As String
        If value Is Nothing Then
            Return ""
        End If

        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Treats Nothing, DBNull and empty text as 0; any other value goes through CDbl, which throws
    ''' on text that is not a number.
    ''' </summary>
    Private Function NzDouble(value As Object) As Double
        If value Is Nothing OrElse IsDBNull(value) OrElse value.ToString = "" Then
            Return 0
        End If

        Return CDbl(value)
    End Function

    ''' <summary>
    ''' Returns an empty string for missing values, so blank dates show as empty cells; other values
    ''' are formatted with ThaiCulture.
    ''' </summary>
    Private Function FormatThaiDate(value As Object, pattern As String) As String
        If value Is Nothing OrElse IsDBNull(value) OrElse value.ToString = "" Then
            Return ""
        End If

        Return Convert.ToDateTime(value).ToString(pattern, ThaiCulture)
    End Function

    ''' <summary>
    ''' Wraps the same FROM/WHERE used by the page query in a single aggregate row, so the count and
    ''' sums cover every matching row and not only the current page.
    ''' </summary>
    Private Function BuildTotalSql(fromWhereSql As String) As String
        Dim capitalField As String

        ' With the last (all) option, capital is summed only for rows whose status is neither
        ' 'ขายฝาก' nor 'หลุดสัญญา'. This matches the grid, which shows 0.00 capital for those rows
        ' under that option.
        If Combo_Status.Text = "ทั้งหมด" Then
            capitalField = "CASE WHEN TBJS.Status NOT IN ('ขายฝาก','หลุดสัญญา') AND CAST(TBJS.Level_ID AS INT) = MX.Max_Level_ID THEN ISNULL(TBJS.Prd_Price,0) ELSE 0 END"
        Else
            ' In both cases capital counts once per bill, because only the row whose Level_ID
            ' equals MX.Max_Level_ID adds Prd_Price. A bill with levels 1, 2 and 3 contributes
            ' only the price on level 3.
            capitalField = "CASE WHEN CAST(TBJS.Level_ID AS INT) = MX.Max_Level_ID THEN ISNULL(TBJS.Prd_Price,0) ELSE 0 END"
        End If

        ' Rows with status 'หลุดสัญญา' add nothing to the fee sums, just as the grid sets their
        ' fee cells to 0.00. The outer ISNULL gives 0 when no rows match.
        Return "
SELECT
    COUNT(1) AS TotalRows,
    ISNULL(SUM(CASE WHEN TBJS.Status = 'หลุดสัญญา' THEN 0 ELSE ISNULL(TBJS.Dok_Bath,0) END),0) AS Total_Dok,
    ISNULL(SUM(CASE WHEN TBJS.Status = 'หลุดสัญญา' THEN 0 ELSE ISNULL(TBJS.Over_day_Bath,0) END),0) AS Total_Fine,
    ISNULL(SUM(CASE WHEN TBJS.Status = 'หลุดสัญญา' THEN 0 ELSE ISNULL(TBJS.Orther_bath,0) END),0) AS Total_Other,
    ISNULL(SUM(CASE WHEN TBJS.Status = 'หลุดสัญญา' THEN 0 ELSE ISNULL(TBJS.Dok_Bath,0) + ISNULL(TBJS.Over_day_Bath,0) + ISNULL(TBJS.Orther_bath,0) END),0) AS Total_All,
    ISNULL(SUM(" & capitalField & "),0) AS Total_PrdPrice
" & fromWhereSql
    End Function

    ''' <summary>
    ''' Returns the clause shared by both queries. Callers must pass values that are already
    ''' escaped, with searchText already wrapped in % signs.
    ''' </summary>
    Private Function BuildSearchFromWhere(startDate As String, endDate As String, shopID As String, searchText As String) As String
        Dim sql As New Text.StringBuilder

        ' MX gives each bill its highest Level_ID as an integer, and both queries compare against
        ' it to show or sum Prd_Price only on the last level. The CAST keeps the comparison
        ' numeric, so level 10 ranks above level 9.
        sql.AppendLine("
FROM dbo.tb_Jumnum AS TBJ

INNER JOIN dbo.tb_Jumnum_Sub AS TBJS
    ON TBJ.Bil_ID = TBJS.Bil_ID

INNER JOIN (
    SELECT
        Bil_ID,
        MAX(CAST(Level_ID AS INT)) AS Max_Level_ID
    FROM dbo.tb_Jumnum_Sub
    GROUP BY Bil_ID
) AS MX
    ON TBJS.Bil_ID = MX.Bil_ID

INNER JOIN (
    SELECT
        Cus_ID,
        Cus_Name_Last,
        Cus_Address,
        Cus_Address2,
        Cus_Phone,
        Cus_Token_ID
    FROM dbo.tb_Customer
) AS TBC
    ON TBJ.Cus_ID = TBC.Cus_ID
WHERE
    TBJS.Date_Service BETWEEN '" & startDate & "' AND '" & endDate & "'
    AND TBJ.Shop_ID = '" & shopID & "'
    AND (
        TBJ.Bil_ID LIKE '" & searchText & "'
        OR TBJ.Bil_ID2 LIKE '" & searchText & "'
        OR TBJ.Bil_ID3 LIKE '" & searchText & "'
        OR TBC.Cus_Name_Last LIKE '" & searchText & "'
        OR TBJ.Prd_Name LIKE '" & searchText & "'
        OR TBC.Cus_ID LIKE '" & searchText & "'
    )
")

        ' The overdue box overrides the status choice: it forces the combo to 'ขายฝาก' and keeps
        ' only rows whose Date_END is before today, where DATEDIFF from today is negative.
        ' ApplyGridColumnVisibility and the summary-row code later read the forced text.
        If Check_Over_date_pay.Checked = True Then
            Combo_Status.Text = "ขายฝาก"
            sql.AppendLine("AND TBJS.Status = 'ขายฝาก'")
            sql.AppendLine("AND DATEDIFF(DAY, GETDATE(), TBJS.Date_END) < 0")
        Else
            ' The last (all) option has no Case here, so no status filter is added.
            Select Case Combo_Status.Text
                Case "ขายฝาก"
                    sql.AppendLine("AND TBJS.Status = 'ขายฝาก'")
                Case "ต่อดอก"
                    sql.AppendLine("AND TBJS.Status = 'ต่อดอก'")
                Case "ไถ่ถอน"
                    sql.AppendLine("AND TBJS.Status = 'ไถ่ถอน'")
                Case "(ต่อดอก+ไถ่ถอน)"
                    sql.AppendLine("AND TBJS.Status IN ('ต่อดอก','ไถ่ถอน')")
                Case "หลุดสัญญา"
                    sql.AppendLine("AND TBJS.Status = 'หลุดสัญญา'")
            End Select
        End If

        Return sql.ToString
    End Function

    ''' <summary>
    ''' Sets which money columns show for the chosen status. Capital alone shows for 'ขายฝาก' and
    ''' 'หลุดสัญญา', the four fee columns for 'ต่อดอก', and all five for the other three options.
    ''' All five are hidden first, so each call starts from the same state.
    ''' </summary>
    Private Sub ApplyGridColumnVisibility()
        With DataGridView1
            .Columns(16).Visible = False 'ค่าดอกเบี้ย
            .Columns(17).Visible = False 'ค่าปรับ
            .Columns(18).Visible = False 'ค่าอื่นๆ
            .Columns(19).Visible = False 'ดอกเบี้ย+ค่าปรับ+อื่นๆ
            .Columns(20).Visible = False 'เงิยต้น
            If Combo_Status.Text = "ขายฝาก" Or Combo_Status.Text = "หลุดสัญญา" Then
                .Columns(20).Visible = True 'เงิยต้น
            End If
            If Combo_Status.Text = "ต่อดอก" Then
                .Columns(16).Visible = True 'ค่าดอกเบี้ย
                .Columns(17).Visible = True 'ค่าปรับ
                .Columns(18).Visible = True 'ค่าอื่นๆ
                .Columns(19).Visible = True 'ดอกเบี้ย+ค่าปรับ+อื่นๆ
            End If
            If Combo_Status.Text = "ไถ่ถอน" Or Combo_Status.Text = "(ต่อดอก+ไถ่ถอน)" Or Combo_Status.Text = "ทั้งหมด" Then
                .Columns(16).Visible = True 'ค่าดอกเบี้ย
                .Columns(17).Visible = True 'ค่าปรับ
                .Columns(18).Visible = True 'ค่าอื่นๆ
                .Columns(19).Visible = True 'ดอกเบี้ย+ค่าปรับ+อื่นๆ
                .Columns(20).Visible = True 'เงิยต้น
            End If

            ' These extra detail columns follow CheckEdit_ex_colum; this list must match the
            ' indices hidden in Load.
            Dim hiddenColumns() As Integer = {14, 23, 24, 25, 26, 27, 28, 29, 30, 31}
            For Each columnIndex In hiddenColumns
                .Columns(columnIndex).Visible = CheckEdit_ex_colum.Checked
            Next
        End With
    End Sub

    ''' <summary>
    ''' Builds the page label from currentPage, pageSize and totalRows and enables Prev and Next.
    ''' For example, page 3 at size 100 with 250 rows shows rows 201 to 250 of 250, with Prev on and
    ''' Next off. With no paging, both buttons stay off and the range is 1 to totalRows.
    ''' </summary>
    Private Sub UpdatePagingInfo()
        If LblPageInfo Is Nothing Then
            Return
        End If

        Dim totalPage As Integer = GetTotalPage()
        Dim firstRow As Integer = 0
        Dim lastRow As Integer = 0

        ' With 0 rows the range stays 0-0.
        If totalRows > 0 Then
            If pageSize <= 0 Then
                firstRow = 1
                lastRow = totalRows
            Else
                firstRow = ((currentPage - 1) * pageSize) + 1
                lastRow = Math.Min(currentPage * pageSize, totalRows)
            End If
        End If

        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & "/" & totalPage.ToString("#,##0") & " | แสดง " & firstRow.ToString("#,##0") & "-" & lastRow.ToString("#,##0") & " จาก " & totalRows.ToString("#,##0") & " รายการ"
        If totalLoading Then
            LblPageInfo.Text &= " | กำลังคำนวณยอดรวม..."
        End If

        If BtnPagePrev IsNot Nothing Then
            BtnPagePrev.Enabled = pageSize > 0 AndAlso currentPage > 1
        End If

        If BtnPageNext IsNot Nothing Then
            BtnPageNext.Enabled = pageSize > 0 AndAlso currentPage < totalPage
        End If
    End Sub

    ''' <summary>
    ''' Finds the summary row by its label in the status column, accepting either the calculating
    ''' text or the final text. This lets the finished totals overwrite the placeholder instead of
    ''' adding a second row. Returns -1 when there is no such row.
    ''' </summary>
    Private Function FindTotalRowIndex() As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            Dim value = DataGridView1.Rows(i).Cells(15).Value
            If value IsNot Nothing AndAlso (value.ToString = "ยอดรวมทั้งหมด" OrElse value.ToString = "กำลังคำนวณยอดรวม...") Then
                Return i
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Appends a grey placeholder row whose status cell says the totals are being calculated. None
    ''' is added for 'ขายฝาก', and UpdateTotalSummaryRow skips that status too.
    ''' </summary>
    Private Sub AddTotalLoadingRow()
        If Combo_Status.Text = "ขายฝาก" Then
            Return
        End If

        Dim rowIndex = DataGridView1.Rows.Count
        DataGridView1.Rows.Add()
        DataGridView1.Rows(rowIndex).Height = 25
        DataGridView1.Rows(rowIndex).Cells(15).Value = "กำลังคำนวณยอดรวม..."
        DataGridView1.Rows(rowIndex).Cells(15).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        For i = 0 To DataGridView1.Columns.Count - 1
            DataGridView1.Rows(rowIndex).Cells(i).Style.BackColor = Color.LightGray
        Next
    End Sub

    ''' <summary>
    ''' Writes the five sums from the single row of the total query into columns 16 to 20, reusing
    ''' the placeholder row or appending a new one if it is gone.
    ''' </summary>
    Private Sub UpdateTotalSummaryRow(totalDt As DataTable)
        If Combo_Status.Text = "ขายฝาก" OrElse totalDt Is Nothing OrElse totalDt.Rows.Count = 0 Then
            Return
        End If

        Dim rowIndex = FindTotalRowIndex()
        If rowIndex < 0 Then
            rowIndex = DataGridView1.Rows.Count
            DataGridView1.Rows.Add()
            DataGridView1.Rows(rowIndex).Height = 25
        End If

        DataGridView1.Rows(rowIndex).Cells(15).Value = "ยอดรวมทั้งหมด"
        DataGridView1.Rows(rowIndex).Cells(15).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Rows(rowIndex).Cells(16).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Rows(rowIndex).Cells(17).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Rows(rowIndex).Cells(18).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Rows(rowIndex).Cells(19).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Rows(rowIndex).Cells(20).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Rows(rowIndex).Cells(16).Value = NzDouble(totalDt.Rows(0).Item("Total_Dok")).ToString("#,##0.00")
        DataGridView1.Rows(rowIndex).Cells(17).Value = NzDouble(totalDt.Rows(0).Item("Total_Fine")).ToString("#,##0.00")
        DataGridView1.Rows(rowIndex).Cells(18).Value = NzDouble(totalDt.Rows(0).Item("Total_Other")).ToString("#,##0.00")
        DataGridView1.Rows(rowIndex).Cells(19).Value = NzDouble(totalDt.Rows(0).Item("Total_All")).ToString("#,##0.00")
        DataGridView1.Rows(rowIndex).Cells(20).Value = NzDouble(totalDt.Rows(0).Item("Total_PrdPrice")).ToString("#,##0.00")
        For i = 0 To DataGridView1.Columns.Count - 1
            DataGridView1.Rows(rowIndex).Cells(i).Style.BackColor = Color.LightGray
        Next
    End Sub

    ''' <summary>
    ''' Stops first so the query runs once per search, even though the timer repeats.
    ''' Searcth_Listview restarts the timer after each search, so quick repeated searches only run
    ''' the total query of the last one, read from pendingTotalSql.
    ''' </summary>
    Private Sub TimerLoadTotal_Tick(sender As Object, e As EventArgs) Handles TimerLoadTotal.Tick
        TimerLoadTotal.Stop()

        If pendingTotalSql = "" Then
            Return
        End If

        Try
            M_cd.Sql = pendingTotalSql
            Dim totalDt As DataTable = M_cd.cmd_excuteTeDataTable()
            If totalDt.Rows.Count > 0 Then
                ' The exact COUNT replaces the estimate, which can change the page count and the
                ' state of the Next button.
                totalRows = CInt(NzDouble(totalDt.Rows(0).Item("TotalRows")))
                totalLoading = False
                UpdateTotalSummaryRow(totalDt)
                UpdatePagingInfo()
            End If
        Catch ex As Exception
            ' On failure, the page rows stay, the label reports the error, and the placeholder row
            ' keeps its calculating text.
            totalLoading = False
            LblPageInfo.Text = "โหลดรายการสำเร็จ แต่คำนวณยอดรวมไม่สำเร็จ: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Main load. It builds the shared WHERE clause, fetches one page of data, fills and colors the
    ''' grid, and then hands the totals to the timer. resetPage is True for new searches and False
    ''' for paging, page-size changes and reloads after a dialog.
    ''' </summary>
    Friend Sub Searcth_Listview(Optional resetPage As Boolean = True)
        ' Clears the placeholder so it is not matched as search text; an empty box becomes %%,
        ' which matches every row.
        If txt_Search.Text = "เลขบิล / ชื่อลูกค้า / สินค้า" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        End If

        If resetPage Then
            currentPage = 1
        End If

        ' Read on every search, so a changed combo takes effect even when the change did not
        ' itself start a search.
        pageSize = GetSelectedPageSize()

        Cursor.Current = Cursors.WaitCursor
        Dim rowsAdded As Boolean = False

        Try
            Dim s_date = EscapeSqlValue(M_gn.GetdateStart(DateTimePicker1.Value))
            Dim e_date = EscapeSqlValue(M_gn.GetdateStart(DateTimePicker2.Value))
            ' Wrapped in % on both sides, so the text can match anywhere inside each searched
            ' field.
            Dim a_000 = "%" & EscapeSqlValue(txt_Search.Text) & "%"
            Dim shopID = EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text)
            Dim fromWhereSql = BuildSearchFromWhere(s_date, e_date, shopID, a_000)
            Dim totalSql = BuildTotalSql(fromWhereSql)
            ' Stored before the page query runs, so the timer always picks up the clause of the
            ' latest search.
            pendingTotalSql = totalSql
            totalQueryVersion += 1

            ' For example, page 3 at 100 per page skips 200 rows; with no paging the offset is 0
            ' and no OFFSET clause is added.
            Dim offset As Integer = If(pageSize <= 0, 0, (currentPage - 1) * pageSize)
            Dim searchSql As New Text.StringBuilder
            ' Prd_Price is returned only for the bill's last level and is 0 otherwise, the same
            ' rule the total query uses. Contract_Number falls back to Bil_ID2 when Bil_ID3 is
            ' NULL or empty, since NULLIF turns '' into NULL. Amount_Day counts days from today to
            ' Date_END and turns negative once that date has passed.
            searchSql.AppendLine("
SELECT
    TBJ.Bil_ID,
    TBJ.Bil_ID2, COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number,
    TBJ.Bil_type_pay,
    TBJ.Bil_type_Dok,
    TBJS.Date_Service AS Date_Service_RAW,
    TBJS.Date_Start AS Date_Start_RAW,
    TBJS.Date_END AS Date_END_RAW,
    DATEDIFF(DAY, GETDATE(), TBJS.Date_END) AS Amount_Day,
    TBJ.Cus_ID,
    TBC.Cus_Name_Last,
    TBC.Cus_Address,
    TBC.Cus_Address2,
    TBC.Cus_Phone,
    TBC.Cus_Token_ID,
    TBJ.Prd_ID,
    TBJ.Prd_IMEI,
    TBJ.Prd_Name,
    TBJ.Prd_Bran,
    TBJ.Prd_Type,
    TBJ.Prd_Wieth,
    TBJ.Prd_Stock,
    TBJ.Prd_Remark,
    TBJ.EM_Name,
    TBJ.EM_Name2,
    TBJS.Level_ID,
    TBJS.Qty_Day,
    TBJS.Alert_Day,
    TBJS.Over_Day,
    TBJS.Bath_Day,
    TBJS.Dok_Bath,
    TBJS.Over_day_Bath,
    TBJS.EM_Money,
    CASE
        WHEN CAST(TBJS.Level_ID AS INT) = MX.Max_Level_ID THEN TBJS.Prd_Price
        ELSE 0
    END AS Prd_Price,
    TBJS.Persen_Price,
    TBJS.Prd_Price_Next,
    TBJS.Total_Price,
    TBJS.Status,
    TBJS.Remark,
    TBJS.Remark_pay,
    TBJS.Qty_Line_Post,
    TBJS.Qty_Gmail_Post,
    TBJS.Qty_sms_post,
    TBJS.Shop_ID,
    TBJS.DateTime_at,
    TBJS.Orther_detail,
    TBJS.Orther_bath
")
            searchSql.AppendLine(fromWhereSql)
            ' A fixed ORDER BY is required by OFFSET/FETCH and keeps page boundaries stable
            ' between requests.
            searchSql.AppendLine("ORDER BY TBJS.Bil_ID, TBJS.Date_Start ASC")
            If pageSize > 0 Then
                searchSql.AppendLine("OFFSET " & offset & " ROWS FETCH NEXT " & pageSize & " ROWS ONLY")
            End If

            M_cd.Sql = searchSql.ToString
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            ' Marks the totals as pending, so the label shows the calculating notice until the
            ' timer tick.
            totalLoading = True
            If pageSize <= 0 Then
                totalRows = dt.Rows.Count
            Else
                ' This is an estimate until the timer runs: a full page suggests more rows, so one
                ' is added. For example, page 3 at size 100 with 100 rows back gives 200 + 100 + 1
                ' = 301, which is 4 pages and enables Next; 40 rows back gives 240, which is 3
                ' pages.
                totalRows = offset + dt.Rows.Count
                If dt.Rows.Count >= pageSize Then
                    totalRows += 1
                End If
            End If

            With DataGridView1
                ' rowsAdded records that layout is suspended, so the Catch block can resume it if
                ' filling the grid throws.
                .SuspendLayout()
                rowsAdded = True
                .Rows.Clear()
                ' Must run after BuildSearchFromWhere, which may have forced the status text.
                ApplyGridColumnVisibility()

                ' -----ส่งออมูลเต็มทั้งหมด-----
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        ' Row numbers continue across pages; on page 2 with 100 per page, the
                        ' first row shows 101.
                        .Rows(i).Cells(1).Value = offset + i + 1
                        .Rows(i).Cells(2).Value = FormatThaiDate(dt.Rows(i).Item("Date_Service_RAW"), "dd MMMM yyyy")
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("Bil_ID").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i).Item("Contract_Number").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i).Item("Cus_Name_Last").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i).Item("Cus_Phone").ToString
                        .Rows(i).Cells(7).Value = dt.Rows(i).Item("Prd_Type").ToString
                        .Rows(i).Cells(8).Value = dt.Rows(i).Item("Prd_Bran").ToString
                        .Rows(i).Cells(9).Value = dt.Rows(i).Item("Prd_Name").ToString
                        .Rows(i).Cells(10).Value = dt.Rows(i).Item("Level_ID").ToString
                        .Rows(i).Cells(11).Value = FormatThaiDate(dt.Rows(i).Item("Date_Start_RAW"), "dd MMM yy")
                        .Rows(i).Cells(12).Value = FormatThaiDate(dt.Rows(i).Item("Date_END_RAW"), "dd MMM yy")
                        .Rows(i).Cells(13).Value = dt.Rows(i).Item("Amount_Day").ToString
                        .Rows(i).Cells(14).Value = dt.Rows(i).Item("Alert_Day").ToString
                        .Rows(i).Cells(15).Value = dt.Rows(i).Item("Status").ToString

                        ' The local named Over_day_Bath holds the Dok_Bath column and goes to
                        ' column 16, while Fine holds Over_day_Bath for column 17. Column 19 is
                        ' the sum of the three fee amounts.
                        Dim Over_day_Bath As Double = NzDouble(dt.Rows(i).Item("Dok_Bath"))
                        Dim Fine As Double = NzDouble(dt.Rows(i).Item("Over_day_Bath"))
                        Dim Other As Double = NzDouble(dt.Rows(i).Item("Orther_Bath"))
                        Dim Prd_Price As Double = NzDouble(dt.Rows(i).Item("Prd_Price"))

                        .Rows(i).Cells(16).Value = Over_day_Bath.ToString("#,##0.00")
                        .Rows(i).Cells(17).Value = Fine.ToString("#,##0.00")
                        .Rows(i).Cells(18).Value = Other.ToString("#,##0.00")
                        .Rows(i).Cells(19).Value = (Over_day_Bath + Fine + Other).ToString("#,##0.00")
                        .Rows(i).Cells(20).Value = Prd_Price.ToString("#,##0.00")
                        .Rows(i).Cells(21).Value = CStr(dt.Rows(i).Item("Bil_type_Dok").ToString)
                        .Rows(i).Cells(22).Value = CStr(dt.Rows(i).Item("Bil_type_pay").ToString)
                        .Rows(i).Cells(23).Value = CStr(dt.Rows(i).Item("Qty_Gmail_Post").ToString)
                        .Rows(i).Cells(24).Value = CStr(dt.Rows(i).Item("Qty_Line_Post").ToString)
                        .Rows(i).Cells(25).Value = CStr(dt.Rows(i).Item("Qty_sms_post").ToString)
                        .Rows(i).Cells(26).Value = CStr(dt.Rows(i).Item("Prd_Stock").ToString)
                        .Rows(i).Cells(27).Value = CStr(dt.Rows(i).Item("Prd_Remark").ToString)
                        .Rows(i).Cells(28).Value = CStr(dt.Rows(i).Item("Prd_ID").ToString)
                        .Rows(i).Cells(29).Value = CStr(dt.Rows(i).Item("Prd_IMEI").ToString)
                        .Rows(i).Cells(30).Value = dt.Rows(i).Item("EM_Name").ToString
                        .Rows(i).Cells(31).Value = dt.Rows(i).Item("EM_Name2").ToString
                        .Rows(i).Cells(32).Value = CStr(dt.Rows(i).Item("Remark").ToString)
                        .Rows(i).Cells(33).Value = CStr(dt.Rows(i).Item("Remark_pay").ToString)
                        .Rows(i).Cells(34).Value = dt.Rows(i).Item("DateTime_at").ToString

                        'สียิงความคืบหน้า
                        If dt.Rows(i).Item("Status").ToString = "ขายฝาก" Then
                            .Rows(i).Cells(2).Value = "รอการชำระ"
                            .Rows(i).Cells(2).Style.ForeColor = Color.Gray
                            Dim Amount_Day = (dt.Rows(i).Item("Amount_Day"))
                            Dim Alert_Day = (dt.Rows(i).Item("Alert_Day"))
                            If NzDouble(Amount_Day) <= 0 Then
                                .Rows(i).Cells(3).Style.BackColor = Color.OrangeRed
                                .Rows(i).Cells(4).Style.BackColor = Color.OrangeRed
                                .Rows(i).Cells(10).Style.BackColor = Color.OrangeRed
                                .Rows(i).Cells(13).Style.BackColor = Color.OrangeRed
                            ElseIf NzDouble(Amount_Day) <= NzDouble(Alert_Day) Then
                                .Rows(i).Cells(3).Style.BackColor = Color.Yellow
                                .Rows(i).Cells(4).Style.BackColor = Color.Yellow
                                .Rows(i).Cells(10).Style.BackColor = Color.Yellow
                                .Rows(i).Cells(13).Style.BackColor = Color.Yellow
                            End If
                        End If
                        'memo
                        If IsDBNull(dt.Rows(i).Item("Remark_pay")) = False Then
                            If dt.Rows(i).Item("Remark_pay").ToString <> "" Then
                                .Rows(i).Cells(3).Style.BackColor = Color.Red
                                .Rows(i).Cells(4).Style.BackColor = Color.Red
                                .Rows(i).Cells(5).Style.ForeColor = Color.Red
                                .Rows(i).Cells(6).Style.ForeColor = Color.Red
                                .Rows(i).Cells(10).Style.BackColor = Color.Red
                                .Rows(i).Cells(13).Style.BackColor = Color.Red
                            End If
                        End If

                        .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(15).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(20).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(21).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(22).Style.ForeColor = Color.Red
                        ' Status and capital text turn red for 'ขายฝาก' and 'หลุดสัญญา', replacing
                        ' the blue set just above.
                        Select Case dt.Rows(i).Item("Status").ToString
                            Case "ขายฝาก", "หลุดสัญญา"
                                .Rows(i).Cells(15).Style.ForeColor = Color.Red
                                .Rows(i).Cells(20).Style.ForeColor = Color.Red
                        End Select

                        ' Fees show as zero for 'หลุดสัญญา' rows, matching the total query, which
                        ' leaves those rows out of the fee sums.
                        If dt.Rows(i).Item("Status").ToString = "หลุดสัญญา" Then
                            .Rows(i).Cells(16).Value = "0.00"
                            .Rows(i).Cells(17).Value = "0.00"
                            .Rows(i).Cells(18).Value = "0.00"
                            .Rows(i).Cells(19).Value = "0.00"
                            .Rows(i).Cells(20).Style.ForeColor = Color.Red
                        End If


                        If CStr(dt.Rows(i).Item("Bil_type_Dok").ToString) = "ตามวัน" Then
                            .Rows(i).Cells(21).Style.ForeColor = Color.Red
                        End If
                        If CStr(dt.Rows(i).Item("Bil_type_pay").ToString) = "ไม่หักดอก" Then
                            .Rows(i).Cells(22).Style.ForeColor = Color.Blue
                        End If
                        If NzDouble(dt.Rows(i).Item("Qty_Gmail_Post")) > 0 Then
                            .Rows(i).Cells(23).Style.ForeColor = Color.Blue
                        End If
                        If NzDouble(dt.Rows(i).Item("Qty_Line_Post")) > 0 Then
                            .Rows(i).Cells(24).Style.ForeColor = Color.Blue
                        End If
                        If NzDouble(dt.Rows(i).Item("Qty_sms_post")) > 0 Then
                            .Rows(i).Cells(25).Style.ForeColor = Color.Blue
                        End If
                        ' Of these three options, only the all option can return 'ขายฝาก' or
                        ' 'หลุดสัญญา' rows. For those rows the capital shows 0.00, matching the
                        ' NOT IN condition in BuildTotalSql.
                        If Combo_Status.Text = "ไถ่ถอน" Or Combo_Status.Text = "(ต่อดอก+ไถ่ถอน)" Or Combo_Status.Text = "ทั้งหมด" Then
                            Select Case dt.Rows(i).Item("Status").ToString
                                Case "ขายฝาก", "หลุดสัญญา"
                                    .Rows(i).Cells(20).Value = "0.00"
                            End Select
                        End If
                    Next
                End If

                ' The placeholder goes last, after all page rows, where FindTotalRowIndex later
                ' finds it.
                AddTotalLoadingRow()
                .ResumeLayout()
                rowsAdded = False
            End With

            ' The label shows the estimate for now. Stop followed by Start restarts the 100 ms
            ' countdown, so the totals query runs after the grid has been drawn.
            UpdatePagingInfo()
            TimerLoadTotal.Stop()
            TimerLoadTotal.Start()

        Catch ex As Exception
            ' Resumes only if SuspendLayout was reached, keeping the suspend and resume calls
            ' paired.
            If rowsAdded Then
                DataGridView1.ResumeLayout()
            End If
            totalLoading = False
            MessageBox.Show(ex.Message, "ไม่สามารถโหลดข้อมูลได้", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Right-click moves the current cell and the selection to the row under the pointer, so the
    ''' highlighted row matches the one whose values CellMouseClick stores for the menu.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hitTestInfo As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If hitTestInfo.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hitTestInfo.RowIndex).Cells(hitTestInfo.ColumnIndex)
                DataGridView1.Rows(hitTestInfo.RowIndex).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' These hold the values of the last clicked row. The context menu and its item handlers read
    ''' them, so each action works on that row until another row is clicked.
    ''' </summary>
    Dim Bil_ID As String
    Dim Status As String
    Dim Level_ID As String
    Dim Bil_type_pay As String
    Dim Amount_Day As Integer
    Dim Alert_Day As Integer
    ''' <summary>
    ''' Copies the clicked row's cells into the fields above, then shows ContextMenuStrip1 at the
    ''' pointer on a left click in the column headed '...' or on any right click. An empty Bil_ID,
    ''' as on the summary row, opens no menu. Exceptions are caught and ignored, so a cell that
    ''' fails to convert opens no menu.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick

        Try
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then

                With DataGridView1

                    Bil_ID = If(.Rows(e.RowIndex).Cells(3).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(3).Value), String.Empty, .Rows(e.RowIndex).Cells(3).Value.ToString())
                    Level_ID = If(.Rows(e.RowIndex).Cells(10).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(10).Value), String.Empty, .Rows(e.RowIndex).Cells(10).Value.ToString())
                    Status = If(.Rows(e.RowIndex).Cells(15).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(15).Value), String.Empty, .Rows(e.RowIndex).Cells(15).Value.ToString())
                    ' Amount_Day and Alert_Day are read back from the text the grid holds and
                    ' converted with Convert.ToInt32.
                    Amount_Day = If(.Rows(e.RowIndex).Cells(13).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(13).Value), 0, Convert.ToInt32(.Rows(e.RowIndex).Cells(13).Value))
                    Alert_Day = If(.Rows(e.RowIndex).Cells(14).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(14).Value), 0, Convert.ToInt32(.Rows(e.RowIndex).Cells(14).Value))
                    Bil_type_pay = If(.Rows(e.RowIndex).Cells(22).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(22).Value), String.Empty, .Rows(e.RowIndex).Cells(22).Value.ToString())
                    If e.Button = MouseButtons.Left Then

                        If .Columns(e.ColumnIndex).HeaderText = "..." Then
                            If Not Bil_ID = "" Then
                                Dim locationOnForm As Point = New Point(MousePosition.X, MousePosition.Y)
                                ContextMenuStrip1.Show(locationOnForm)
                            End If
                        End If

                    ElseIf e.Button = MouseButtons.Right Then ' เพิ่มเงื่อนไขป้องกัน ! ถ้าเลือกแถวข้อมูล
                        If e.Button = MouseButtons.Right Then
                            If Not Bil_ID = "" Then
                                Dim locationOnForm As Point = New Point(MousePosition.X, MousePosition.Y)
                                ContextMenuStrip1.Show(locationOnForm)
                            End If
                        End If
                    End If
                End With

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enables menu items for the stored row before the menu shows. Messaging is enabled only for a
    ''' 'ขายฝาก' row that is due or within its alert window, and the print item only when
    ''' Bil_type_pay is 'หักดอก'.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' The label is reset on each opening, so the no-image suffix from an earlier row does not
        ' stay.
        btn_open_picture.Text = "5. ดูภาพสินค้า"
        '==============
        If Status = "ขายฝาก" Then
            If Amount_Day <= 0 Or Amount_Day <= Alert_Day Then
                Btn_Line_Post_One_List.Enabled = True
            Else
                Btn_Line_Post_One_List.Enabled = False
            End If

        Else
            Btn_Line_Post_One_List.Enabled = False
        End If
        '==============
        If Bil_type_pay = "หักดอก" Then
            Btn_Print_Type_dok_bath.Enabled = True
        Else
            Btn_Print_Type_dok_bath.Enabled = False
        End If
        ' Checks the database on every opening for a stored product image on this bill, and
        ' disables the picture item when there is none.
        M_cd.Sql = "select Prd_image from tb_Jumnum Where Bil_ID ='" & EscapeSqlValue(Bil_ID) & "' AND Shop_ID ='" & EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_image IS NOT NULL"
        Dim Permiss_dt As DataTable = M_cd.cmd_excuteTeDataTable
        If Permiss_dt.Rows.Count > 0 Then
            btn_open_picture.Enabled = True
        Else
            btn_open_picture.Text = "5. ดูภาพสินค้า(ไม่มีรูปภาพ)"
            btn_open_picture.Enabled = False
        End If
        '=====================
    End Sub
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Cursor.Current = Cursors.WaitCursor
        Select_List_OK()
    End Sub
    ''' <summary>
    ''' Fills Ad_New_Jumnum for the last clicked bill, raises reloadOnActivate, then shows the
    ''' dialog modally; once it closes, Activated reloads the current page.
    ''' </summary>
    Private Sub Select_List_OK()
        Select_List_OK(Bil_ID, Frm_main.StatusLbl_Shop_ID.Text)
        reloadOnActivate = True
        Ad_New_Jumnum.ShowDialog()
    End Sub

    ''' <summary>
    ''' Loads a bill and its customer into Ad_New_Jumnum without showing the dialog, for a given
    ''' bill and shop. It returns early when either id is empty or no row matches, leaving the
    ''' dialog as it was.
    ''' </summary>
    Friend Sub Select_List_OK(selectedBilId As String, selectedShopId As String)
        Dim safeBilId = EscapeSqlValue(selectedBilId)
        Dim safeShopId = EscapeSqlValue(selectedShopId)

        If safeBilId = "" OrElse safeShopId = "" Then
            Return
        End If

        With Ad_New_Jumnum
            ' The joined rows are ordered by Level_ID descending and only row 0 is read, so the
            ' header fields come from the first row in that order.
            M_cd.Sql = "select * from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Bil_ID ='" & safeBilId & "' AND TBJ.Shop_ID ='" & safeShopId & "' order by Level_ID DESC"
            Dim Permiss_dt As DataTable = M_cd.cmd_excuteTeDataTable
            If Permiss_dt.Rows.Count = 0 Then
                Exit Sub
            End If

            .txt_Bil_ID.Text = Permiss_dt.Rows(0).Item("Bil_ID").ToString
            .LoadStoredContractNumber(Permiss_dt.Rows(0))
            ' CDate parses the text of Date_Bil using the current culture.
            .DateTimePicker1.Value = CDate(Permiss_dt.Rows(0).Item("Date_Bil").ToString)

            .txt_Cus_ID.Text = Permiss_dt.Rows(0).Item("Cus_ID").ToString
            .txt_Cus_Name.Text = Permiss_dt.Rows(0).Item("Cus_Name_Last").ToString
            .Txt_Cus_Add.Text = Permiss_dt.Rows(0).Item("Cus_Address") & " " & Permiss_dt.Rows(0).Item("Cus_Address2") & " " & Permiss_dt.Rows(0).Item("Cus_Phone")

            .Txt_Prd_id.Text = Permiss_dt.Rows(0).Item("Prd_ID").ToString
            .Txt_Prd_IMEI_Serieal.Text = Permiss_dt.Rows(0).Item("Prd_IMEI").ToString
            .Txt_Prd_Name_Model.Text = Permiss_dt.Rows(0).Item("Prd_Name").ToString
            .Txt_Prd_Bran.Text = Permiss_dt.Rows(0).Item("Prd_Bran").ToString
            .Txt_Prd_Type.Text = Permiss_dt.Rows(0).Item("Prd_Type").ToString
            .Txt_Unlong.Text = Permiss_dt.Rows(0).Item("Prd_Wieth").ToString
            .Txt_Prd_Stock.Text = Permiss_dt.Rows(0).Item("Prd_Stock").ToString
            .Txt_Prd_Remark.Text = Permiss_dt.Rows(0).Item("Prd_Remark").ToString
            .Txt_Prd_Price.Text = CDbl(Permiss_dt.Rows(0).Item("Prd_Price")).ToString("#,##0.00")

            .Txt_Type_Dok.Text = Permiss_dt.Rows(0).Item("Bil_type_Dok").ToString
            .Txt_Type_pay.Text = Permiss_dt.Rows(0).Item("Bil_type_pay").ToString
            .Txt_Qty_Day.Text = Permiss_dt.Rows(0).Item("Qty_Day").ToString
            .Txt_Bath_Day.Text = Permiss_dt.Rows(0).Item("Bath_Day").ToString
            .Txt_Persen_Price.Text = Permiss_dt.Rows(0).Item("Persen_Price").ToString
            .Txt_Alert_Day.Text = Permiss_dt.Rows(0).Item("Alert_Day").ToString

            ' The pictures are cleared first. When an image column is DBNull or holds data that is
            ' not a valid image, the empty Catch leaves the box blank instead of showing the
            ' previous bill's picture.
            .PictureBox2_Cus.Image = Nothing
            .PictureBox1.Image = Nothing
            Try 'ภาพลูกค้า
                Dim data() As Byte
                data = Permiss_dt.Rows(0).Item("Cus_pic")
                .PictureBox2_Cus.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(data))
            Catch ex As Exception

            End Try
            Try 'ภาพสินค้า
                Dim data() As Byte
                data = Permiss_dt.Rows(0).Item("Prd_image")
                .PictureBox1.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(data))
            Catch ex As Exception

            End Try

            .Txt_EM_Name.Text = Permiss_dt.Rows(0).Item("EM_Name").ToString
            '=======================================================
            M_cd.Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & safeBilId & "' AND Shop_ID='" & safeShopId & "'"
            ' Reset_Listview runs only when the bill has at least one sub row for this shop.
            If M_cd.cmd_excuteScalar > 0 Then ' ถ้ามีการจ่ายดอกแล้ว อัพเดตล่าสุดไปแล้ว
                .Reset_Listview()
            End If

            '*** ปรับปรุงใหม่
            .Btn_New_Level.Enabled = False ' สำหรับกดสร้างงวดใหม่
            .Text_bill_number.Enabled = True 'เลขที่บิลทุนจำนำ


            ' A 'หลุดสัญญา' bill gets its level and exit buttons disabled; otherwise both are
            ' enabled and Check_Listview_NO_items runs.
            If Permiss_dt.Rows(0).Item("Status").ToString = "หลุดสัญญา" Then
                'ปรับปรุง หลุดนัดหมายชำระ
                .Btn_Ad_Level.Enabled = False
                .Btn_Out_Off_Bill_Exit.Enabled = False
            Else
                .Btn_Ad_Level.Enabled = True
                .Btn_Out_Off_Bill_Exit.Enabled = True
                .Check_Listview_NO_items()
            End If


            '========================================PERMISS User
            'เช็ค Admin
            M_cd.Sql = "select * from tb_User_Account where Username='" & EscapeSqlValue(Frm_main.StatusLabel_Username.Text) & "' AND Shop_ID='" & safeShopId & "'"
            Dim Permiss_dt1 As DataTable = M_cd.cmd_excuteTeDataTable
            ' Chk_4 equal to "1" enables editing of the employee name and Btn_Select_PriceSV;
            ' Rows(0) needs a matching account row.
            If Permiss_dt1.Rows(0).Item("Chk_4") = "1" Then 'แก้ไขรายการปลีกย่อยและเลขที่บิล
                .Txt_EM_Name.Enabled = True
                .Btn_Select_PriceSV.Enabled = True
            Else
                .Txt_EM_Name.Enabled = False
                .Btn_Select_PriceSV.Enabled = False
            End If
            ' The price box is locked for an existing bill; Btn_Open_New enables it for a new one.
            .Txt_Prd_Price.Enabled = False
        End With


    End Sub

    ''' <summary>
    ''' Fills Jumnum_Line_Post with the bill, dates, contacts and send counts for the last clicked
    ''' bill and level, then shows it modally. Rows(0) needs the query to return a row, so it relies
    ''' on Bil_ID and Level_ID coming from a real grid row.
    ''' </summary>
    Private Sub Btn_Post1_Click(sender As Object, e As EventArgs) Handles Btn_Post1.Click
        M_cd.Sql = "select T1.Shop_ID,T1.Bil_ID,T1.Bil_ID2, COALESCE(NULLIF(T1.Bil_ID3, N''), T1.Bil_ID2) AS Contract_Number,T1.Prd_Name,T2.Date_Start,T2.Date_END,T2.Level_ID,T3.Cus_ID,T3.Cus_Name_Last,T3.Cus_Token_ID,T3.Cus_Messages,T3.Cus_Email,T3.Cus_Phone,T2.Qty_Line_Post,T2.Qty_Gmail_Post,T2.Qty_sms_post from tb_Jumnum T1 inner join tb_Jumnum_Sub T2 ON T1.Bil_ID=T2.Bil_ID inner join tb_Customer T3 ON T1.Cus_ID=T3.Cus_ID Where T1.Shop_ID='" & EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text) & "' AND T1.Bil_ID ='" & EscapeSqlValue(Bil_ID) & "' AND T2.Level_ID ='" & EscapeSqlValue(Level_ID) & "'"
        Dim Data_dt As DataTable = M_cd.cmd_excuteTeDataTable

        With Jumnum_Line_Post
            ' Uses the same thresholds as the grid coloring: 0 days or fewer gives the due title
            ' in red, and a value within Alert_Day gives the near-due title in yellow. Otherwise
            ' the title is left as it was.
            If Amount_Day <= 0 Then
                .Txt_Title_Messeg.Text = "ครบกำหนดชำระ"
                .Txt_Title_Messeg.BackColor = Color.Red
                .Txt_Title_Messeg.ForeColor = Color.White
            ElseIf Amount_Day <= Alert_Day Then
                .Txt_Title_Messeg.Text = "ใกล้ครบกำหนดชำระ"
                .Txt_Title_Messeg.BackColor = Color.Yellow
                .Txt_Title_Messeg.ForeColor = Color.Blue
            End If

            .Txt_Bil_ID.Text = Data_dt.Rows(0).Item("Bil_ID").ToString
            .txt_Count_Level_ID.Text = Data_dt.Rows(0).Item("Level_ID").ToString
            .DateTimePicker1.Value = CDate(Data_dt.Rows(0).Item("Date_Start").ToString)
            .DateTimePicker2.Value = CDate(Data_dt.Rows(0).Item("Date_END").ToString)
            .Txt_Cus_Name.Text = Data_dt.Rows(0).Item("Cus_Name_Last").ToString

            .Txt_Email_To.Text = Data_dt.Rows(0).Item("Cus_Email").ToString
            .Txt_Phone_number.Text = Data_dt.Rows(0).Item("Cus_Phone").ToString

            ' Mid is 1-based, so this shows characters 20 to 39 of the token followed by a fixed
            ' mask; a token shorter than 20 characters shows only the mask.
            Dim ggg = Mid(Data_dt.Rows(0).Item("Cus_Token_ID").ToString, 20, 20)
            .Txt_TokenLine_Show.Text = ggg & "xxxxx"

            .Lbl_Cus_ID.Text = Data_dt.Rows(0).Item("Cus_ID").ToString
            .Txt_Qty_Post_Line.Text = Data_dt.Rows(0).Item("Qty_Line_Post").ToString
            .Txt_Qty_Post_Email.Text = Data_dt.Rows(0).Item("Qty_Gmail_Post").ToString
            .Txt_Qty_Post_sms.Text = Data_dt.Rows(0).Item("Qty_sms_post").ToString
            reloadOnActivate = True
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_open_picture_Click(sender As Object, e As EventArgs) Handles btn_open_picture.Click
        Cursor.Current = Cursors.WaitCursor
        ' Opens the product picture for the last clicked bill through M_bil.
        M_bil.Fuc_open_show_pic_prd(Bil_ID)
    End Sub

    Private Sub btn_remark_pay_Click(sender As Object, e As EventArgs) Handles btn_remark_pay.Click
        ' Loads the remark for the clicked bill and level into frm_Remark_pay. After the dialog
        ' closes, Activated reloads the page, so a saved remark shows as red cells.
        M_cd.Sql = "select T1.Shop_ID,T1.Bil_ID,T2.Level_ID,T2.Remark_pay,T3.Cus_Name_Last from tb_Jumnum T1 inner join tb_Jumnum_Sub T2 ON T1.Bil_ID=T2.Bil_ID inner join tb_Customer T3 ON T1.Cus_ID=T3.Cus_ID Where T1.Shop_ID='" & EscapeSqlValue(Frm_main.StatusLbl_Shop_ID.Text) & "' AND T1.Bil_ID ='" & EscapeSqlValue(Bil_ID) & "' AND T2.Level_ID ='" & EscapeSqlValue(Level_ID) & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        With frm_Remark_pay
            .txt_bil_id.Text = dt.Rows(0).Item("Bil_ID").ToString()
            .txt_level_id.Text = dt.Rows(0).Item("Level_ID").ToString()
            .txt_cus_name.Text = dt.Rows(0).Item("Cus_Name_Last").ToString()
            .Txt_Remark_pay.Text = dt.Rows(0).Item("Remark_pay").ToString()
            reloadOnActivate = True
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Prepares Ad_New_Jumnum for a new bill. It generates an id, enables only the new-level
    ''' button, fills the employee name from the logged-in user and unlocks the price box.
    ''' </summary>
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click


        With Ad_New_Jumnum
            Cursor.Current = Cursors.WaitCursor

            .Btn_Out_Off_Bill_Exit.Enabled = False ' สำหรับออก หรือ ยกเลิก รายการนี้
            .genarate_ID_Auto()
            .Btn_New_Level.Enabled = True ' สำหรับกดสร้างงวดใหม่
            .Btn_Ad_Level.Enabled = False
            .Btn_Out_Off_Bill_Exit.Enabled = False
            .Text_bill_number.Enabled = True


            ' This account lookup filters by username only, unlike the shop-filtered account
            ' lookups elsewhere in this class.
            M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname , * from tb_User_Account where Username='" & EscapeSqlValue(Frm_main.StatusLabel_Username.Text) & "'"
            Dim Emp_dt As DataTable = M_cd.cmd_excuteTeDataTable
            .Txt_EM_Name.Text = Emp_dt.Rows(0).Item("Name_Lastname").ToString


            If Emp_dt.Rows(0).Item("Chk_4") = "1" Then 'แก้ไขรายการปลีกย่อยและเลขที่บิล
                .Txt_EM_Name.Enabled = True
            Else
                .Txt_EM_Name.Enabled = False
            End If
            .Txt_Prd_Price.Enabled = True
            reloadOnActivate = True
            .ShowDialog()
        End With
    End Sub


    ''' <summary>
    ''' Only a confirmed save dialog starts the export, which then reads SaveFileDialog1.FileName.
    ''' </summary>
    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then ' เปิดหน้าต่างเพื่อเลือกที่จัดเก็บ
            Export_To_Excel()
        End If
    End Sub

    ''' <summary>
    ''' Copies the grid as shown into a new Excel workbook through COM interop, with headers in row
    ''' 1 and each grid row from row 2, including hidden columns and the grey summary row. On
    ''' success the sheet, workbook and application are released in that order. On failure
    ''' Quit_Excel receives the three objects along with releaseObject.
    ''' </summary>
    Private Sub Export_To_Excel()
        Dim excelApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim worbook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            With DataGridView1

                ' ตั้งค่า File Dialog
                SaveFileDialog1.Title = "Save Excel File"
                SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"

                ' An empty file name ends the export before Excel is started.
                If SaveFileDialog1.FileName = "" Then
                    Exit Sub
                Else ' ถ้าเลือกไฟล์เรียบร้อยแล้ว
                    ' เปิด Cursor แบบโหลด
                    Cursor.Current = Cursors.WaitCursor
                    ' สร้าง Object จาก Excel Library
                    excelApp = New Microsoft.Office.Interop.Excel.Application()
                    excelApp.Workbooks.Add()
                    worbook = excelApp.ActiveWorkbook
                    sheet = CType(worbook.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)

                    ' วนลูปเพื่อเขียนข้อมูลจาก Data grid view ไปยัง Excel
                    For i = 0 To .Columns.Count - 1
                        sheet.Cells(1, i + 1) = .Columns(i).HeaderText.ToString()
                    Next
                    For r = 0 To .Rows.Count - 1
                        If Not .Rows(r).IsNewRow Then
                            For c = 0 To .Columns.Count - 1
                                ' Grid row r goes to sheet row r + 2, because row 1 holds the
                                ' headers and Excel indices start at 1.
                                sheet.Cells(r + 2, c + 1) = .Rows(r).Cells(c).Value
                            Next
                        End If
                    Next

                    ' ถ้าครบแล้ว ให้ Save Excel แล้ว Close เทรดออก
                    worbook.SaveAs(SaveFileDialog1.FileName)
                    excelApp.Workbooks.Close()
                    excelApp.Quit()
                    releaseObject(sheet)
                    releaseObject(worbook)
                    releaseObject(excelApp)

                    ' ปิด Cursor แบบโหลด
                    Cursor.Current = Cursors.Default

                    M_cd.msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbNewLine & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
                End If
            End With
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            Quit_Excel(excelApp, worbook, sheet, AddressOf releaseObject)
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Releases one COM reference and then forces a garbage collection; any release error is
    ''' caught, so cleanup of the remaining objects continues.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub


    Private Sub Btn_Print_Type_dok_bath_Click(sender As Object, e As EventArgs) Handles Btn_Print_Type_dok_bath.Click
        ' Opens a print preview for the last clicked bill; the menu enables this item only when
        ' Bil_type_pay is 'หักดอก'.
        M_bil.Fuc_Preview_Bil_type_pay_bath(Bil_ID)
    End Sub

End Class
