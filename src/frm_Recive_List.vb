' Lists inbound receipt bills, joined with their dealers, for a date range and an optional text
' search, pages them with SQL OFFSET/FETCH, and lets the user open, print, return or export them.
' Search_Data builds the base page query and runs a separate count-and-sum query into shared
' fields. ShowCurrentPage then adds the paging clause, fills the grid and appends a totals row
' built from those fields. A cell click stores Bil_ID and Status, which the double-click, the
' context menu and its buttons read to choose between reopening a NEW bill for editing in
' frm_Recive_ad and showing a print preview. Returning a bill subtracts each line's quantity from
' product stock and sets the line and bill statuses back to NEW inside one transaction.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop 'ไลบรารีสำหรับการใช้งาน Office

Public Class frm_Recive_List
    'ประกาศตัวแปร
    Dim Bil_ID As String
    ''' <summary>
    ''' Set together with Bil_ID on each cell click, from grid column 6. NEW allows editing, รับเข้า
    ''' allows printing and returning, and the handlers compare against these exact texts.
    ''' </summary>
    Dim Status As String
    ''' <summary>
    ''' Holds only the rows of the page on screen and is replaced on every ShowCurrentPage call.
    ''' </summary>
    Dim FilteredData As DataTable
    Dim CurrentPage As Integer = 1
    ''' <summary>
    ''' A value of 0 means no OFFSET/FETCH clause, so every filtered row shows on a single page.
    ''' </summary>
    Dim PageSize As Integer = 100
    ''' <summary>
    ''' Setting the combo's selected item in Load raises SelectedIndexChanged. This flag makes that
    ''' handler exit until the form has finished its own first search.
    ''' </summary>
    Dim PaginationReady As Boolean = False
    ''' <summary>
    ''' The base SELECT with no paging clause. It ends in ORDER BY, which SQL Server needs before
    ''' OFFSET/FETCH can be appended.
    ''' </summary>
    Dim PagedQuerySql As String = String.Empty
    Dim PagedSearchText As String = String.Empty
    ''' <summary>
    ''' These three values cover the whole filtered set, not just the current page. They drive the
    ''' page count and the footer totals.
    ''' </summary>
    Dim TotalRecords As Integer = 0
    Dim FilteredTotalQty As Double = 0
    Dim FilteredTotalPrice As Double = 0

    ''' <summary>
    ''' Order matters here: the date pickers are set before Search_Data reads them, and
    ''' PaginationReady turns true only after the combo has its selection, so the first query runs
    ''' exactly once.
    ''' </summary>
    Private Sub frm_Recive_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 1 receives the running row number in ShowCurrentPage.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
        End With

        ComboPageSize.SelectedItem = "100"
        PaginationReady = True
        Search_Data()
    End Sub

    ''' <summary>
    ''' Prepares frm_Recive_ad for a new bill, with today's date, a generated ID, the logged-in
    ''' user's full name and a blue save caption, then shows it modally.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        Cursor.Current = Cursors.WaitCursor

        'ประกาศฟอร์ม
        With frm_Recive_ad
            'ล้างค่า
            .Lbl_Title.Text = "บิลรับเข้าจำนวนสินค้า"
            .DateTimePicker1.Value = Today
            .genarate_ID_Auto()
            .Txt_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            'แสดงฟอร์ม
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
    'ถ้ามีการกดปุ่ม Enter ในช่อง ค้นหา
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is the Enter key. Handled stops the key from being processed further by the
        ' textbox.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If Not PaginationReady Then Exit Sub

        ' The non-numeric item ทั้งหมด maps to page size 0, which the rest of the code treats as
        ' showing all rows.
        If ComboPageSize.Text = "ทั้งหมด" Then
            PageSize = 0
        ElseIf Not Integer.TryParse(ComboPageSize.Text, PageSize) Then
            PageSize = 100
        End If

        ' The old page number may lie beyond the new page count, so paging restarts at page 1.
        CurrentPage = 1
        ShowCurrentPage()
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        If CurrentPage <= 1 Then Exit Sub
        CurrentPage -= 1
        ShowCurrentPage()
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        Dim totalPages As Integer = GetTotalPages()
        ' GetTotalPages is never below 1, so with no rows or in all-rows mode the Next button does
        ' nothing.
        If CurrentPage >= totalPages Then Exit Sub
        CurrentPage += 1
        ShowCurrentPage()
    End Sub

    'ฟังกรับข้อมูลเพื่อส่งไปค้นหาใน SQL
    Friend Sub Search_Data()
        Dim SearchText As String = txt_Search.Text.Trim
        Dim WhereExtra As String = String.Empty
        ' Saved for Search_Parameters, which ShowCurrentPage calls later during paging.
        PagedSearchText = SearchText

        If SearchText <> "" Then
            ' Both columns match the same parameter. Search_Parameters wraps it in %, so the text
            ' ab matches any bill ID or dealer name that contains ab.
            WhereExtra = "AND (inp.Bil_ID LIKE @SearchText OR dl.DL_Name LIKE @SearchText)"
        End If
        'fromat วันที่ 
        PagedQuerySql = String.Format("
    SELECT
        FORMAT(inp.Bil_date, 'dd MMM yy', 'th-TH') AS Bil_dateTH,
        inp.Line_ID,
        inp.Bil_ID,
        inp.Bil_date,
        inp.Bil_DL_ID,
        inp.Bil_EM_Name,
        inp.Bil_Qty,
        inp.Bil_Price,
        inp.Bil_Remark,
        inp.Bil_Status,
        inp.Bil_NumRef,
        inp.Shop_ID,

        dl.DL_ID,
        dl.DL_Name,
        dl.DL_Phone,
        dl.DL_Email,
        dl.DL_Smart_ID,
        dl.DL_ad1,
        dl.DL_ad2,
        dl.DL_ad3,
        dl.DL_ad4,
        dl.DL_ad5,
        dl.DL_ad6,
        dl.DL_ad7,
        dl.DL_Post_ID,
        dl.DL_Taxid

    FROM dbo.TB_In AS inp

    INNER JOIN dbo.TB_Dealer AS dl
        ON inp.Bil_DL_ID = dl.DL_ID

    WHERE inp.Bil_date >= '" & M_gn.GetdateStart(DateTimePicker1.Value) & "'
      AND inp.Bil_date <  DATEADD(
                                DAY,
                                1,
                                '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'
                            )

      " & WhereExtra & "

    ORDER BY inp.Bil_ID DESC")
        'เอาไว้นับค่าต่าง ๆ 
        M_cd.Sql = "SELECT COUNT(*) AS TotalRecords, ISNULL(SUM(inp.Bil_Qty), 0) AS TotalQty, ISNULL(SUM(inp.Bil_Price), 0) AS TotalPrice FROM dbo.TB_In AS inp INNER JOIN dbo.TB_Dealer AS dl ON inp.Bil_DL_ID = dl.DL_ID WHERE inp.Bil_date >= '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' " &
                   "AND inp.Bil_date < DATEADD(DAY, 1, '" & M_gn.GetdateStart(DateTimePicker2.Value) & "') " &
                   WhereExtra

        ' The page query and the summary query share one WHERE clause. Bil_date must be on or
        ' after the start of the first date and before the day after the second date, so a range
        ' of 1 to 31 March includes 31 March 23:59 but not 1 April 00:00. ISNULL turns the NULL
        ' sums of an empty set into 0, so the summary always returns one row.
        Dim SummaryTable As DataTable
        'เพื่อแยกค่าออกมาจาก database 
        SummaryTable = Query_Table(M_cd.Sql, Search_Parameters())
        TotalRecords = CInt(SummaryTable.Rows(0)("TotalRecords"))
        FilteredTotalQty = CDbl(SummaryTable.Rows(0)("TotalQty"))
        FilteredTotalPrice = CDbl(SummaryTable.Rows(0)("TotalPrice"))

        ' A new filter always starts again from the first page.
        CurrentPage = 1
        ShowCurrentPage()
    End Sub

    Private Function GetTotalPages() As Integer
        ' Returning 1 for an empty result or all-rows mode keeps CurrentPage clamped to 1 rather
        ' than 0. For example, 250 records at 100 per page gives Ceiling(2.5) = 3.
        If TotalRecords = 0 OrElse PageSize = 0 Then Return 1
        Return CInt(Math.Ceiling(TotalRecords / PageSize))
    End Function

    Private Function Search_Parameters() As SqlClient.SqlParameter()
        ' The SQL only contains @SearchText when there is search text. A new parameter array is
        ' built on every call because one SqlParameter cannot belong to two commands' parameter
        ' collections at once.
        If PagedSearchText = "" Then Return New SqlClient.SqlParameter() {}
        Return New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@SearchText", SqlDbType.NVarChar) With {.Value = "%" & PagedSearchText & "%"}}
    End Function

    ''' <summary>
    ''' Calls M_cd.connect, then runs the SQL on Cn when the connection-switch setting is empty and
    ''' on Cn2 otherwise. The rest of the form repeats this same switch.
    ''' </summary>
    Private Function Query_Table(ByVal sql As String, ByVal ParamArray values() As SqlClient.SqlParameter) As DataTable
        M_cd.connect()
        Dim cmd As SqlClient.SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(sql, M_cd.Cn)
        Else
            cmd = New SqlClient.SqlCommand(sql, M_cd.Cn2)
        End If
        ' An empty array adds no parameters.
        cmd.Parameters.AddRange(values)
        Dim dt As New DataTable
        ' Fill opens the connection if it is closed and leaves it in the state it found it.
        Using da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Returns the first column of the first row, or 0 when there is no row or the value is NULL. A
    ''' username missing from tb_User_Account therefore reads as 0.
    ''' </summary>
    Private Function Query_Scalar(ByVal sql As String, ByVal ParamArray values() As SqlClient.SqlParameter) As Double
        Dim dt As DataTable = Query_Table(sql, values)
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return 0
        Return CDbl(dt.Rows(0)(0))
    End Function


    Private Sub ShowCurrentPage()
        Dim totalRows As Integer = TotalRecords
        ' The page count comes from TotalRecords, which the summary query set, not from the rows
        ' fetched below.
        Dim totalPages As Integer = GetTotalPages()

        If CurrentPage < 1 Then CurrentPage = 1
        If CurrentPage > totalPages Then CurrentPage = totalPages

        ' With page 3, size 100 and 250 rows, startIndex is 200 and endIndex is Min(300, 250) =
        ' 250. The label then reads 201-250 of 250.
        Dim startIndex As Integer = If(PageSize = 0, 0, (CurrentPage - 1) * PageSize)
        Dim endIndex As Integer = If(PageSize = 0, totalRows, Math.Min(startIndex + PageSize, totalRows))

        M_cd.Sql = PagedQuerySql
        If PageSize > 0 Then
            ' This relies on PagedQuerySql ending with ORDER BY. Without it, the server rejects
            ' OFFSET.
            M_cd.Sql &= " OFFSET " & startIndex & " ROWS FETCH NEXT " & PageSize & " ROWS ONLY"
        End If

        FilteredData = Query_Table(M_cd.Sql, Search_Parameters())

        With DataGridView1
            ' Rows are added by hand rather than bound, so the grid is cleared before each page.
            .Rows.Clear()
            ' With no rows there is no totals row, so the grid stays empty.
            If totalRows > 0 Then
                Dim row As Integer
                Dim _Row As Integer
                Dim Dr As DataRow

                For row = 0 To FilteredData.Rows.Count - 1
                    ' The index the next added row will take.
                    _Row = .Rows.Count
                    Dr = FilteredData.Rows(row)

                    .Rows.Add()
                    .Rows(_Row).Height = 25
                    ' Numbering continues across pages: the first row of page 2 at size 100 shows
                    ' 101.
                    .Rows(_Row).Cells(1).Value = startIndex + row + 1
                    .Rows(_Row).Cells(2).Value = Dr("Bil_dateTH").ToString
                    .Rows(_Row).Cells(3).Value = Dr("Bil_ID").ToString
                    .Rows(_Row).Cells(4).Value = Dr("DL_Name").ToString & " " & Dr("DL_Phone").ToString
                    ' The seven dealer address parts are joined with single spaces. Empty parts
                    ' leave extra spaces in the result.
                    .Rows(_Row).Cells(5).Value = Dr("DL_ad1").ToString & " " & Dr("DL_ad2").ToString & " " & Dr("DL_ad3").ToString & " " & Dr("DL_ad4").ToString & " " & Dr("DL_ad5").ToString & " " & Dr("DL_ad6").ToString & " " & Dr("DL_ad7").ToString

                    Dim statusValue As String = Dr("Bil_Status").ToString
                    .Rows(_Row).Cells(6).Value = statusValue
                    ' The click handler reads this cell back as Status, so the text must stay
                    ' exactly as stored.
                    If statusValue = "NEW" Then
                        .Rows(_Row).Cells(6).Style.ForeColor = Color.Green
                    End If

                    .Rows(_Row).Cells(7).Value = Dr("Bil_Remark").ToString
                    .Rows(_Row).Cells(8).Value = Dr("Bil_EM_Name").ToString
                    .Rows(_Row).Cells(9).Value = CDbl(Dr("Bil_Qty")).ToString("#,##0.00")
                    .Rows(_Row).Cells(10).Value = CDbl(Dr("Bil_Price")).ToString("#,##0.00")
                Next

                Dim numFormat As String = "#,##0.00"
                Dim total_row As Integer = .Rows.Count
                ' The footer is an ordinary grid row with no bill ID in column 3. Clicking it
                ' gives an empty Bil_ID, so no menu opens.
                .Rows.Add(1)
                .Rows(total_row).Height = 25
                .Rows(total_row).Cells(8).Value = "ยอดรวม"
                .Rows(total_row).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(total_row).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                ' These totals cover the whole filtered set from the summary query, not only the
                ' rows on this page.
                .Rows(total_row).Cells(9).Value = Format(FilteredTotalQty, numFormat)
                .Rows(total_row).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(total_row).Cells(10).Value = Format(FilteredTotalPrice, numFormat)

                For c As Integer = 1 To .Columns.Count - 1
                    .Rows(total_row).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            End If
        End With

        ' Each button is enabled only when a page exists in its direction.
        BtnPagePrev.Enabled = totalRows > 0 AndAlso CurrentPage > 1
        BtnPageNext.Enabled = totalRows > 0 AndAlso CurrentPage < totalPages

        If totalRows = 0 Then
            LblPageInfo.Text = "ไม่พบข้อมูล"
        Else
            ' For example: page 1/3, items 1-100 of 250.
            LblPageInfo.Text = $"หน้า {CurrentPage}/{totalPages} | รายการ {startIndex + 1}-{endIndex} จาก {totalRows}"
        End If
    End Sub

    ''' <summary>
    ''' Every click on a data cell updates the selected Bil_ID and Status. A left click opens the
    ''' menu only in the column headed "...", while a right click opens it from any column, in both
    ''' cases only when Bil_ID is not empty.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                With DataGridView1
                    ' A Nothing or DBNull cell becomes an empty string, which the checks below
                    ' treat as no bill.
                    Bil_ID = If(.Rows(e.RowIndex).Cells(3).Value Is Nothing OrElse IsDBNull(.Rows(e.RowIndex).Cells(3).Value), String.Empty, .Rows(e.RowIndex).Cells(3).Value.ToString)
                    Status = .Rows(e.RowIndex).Cells(6).Value
                    If e.Button = MouseButtons.Left Then
                        If .Columns(e.ColumnIndex).HeaderText = "..." Then
                            If Bil_ID <> "" Then
                                Dim p As New Point(MousePosition.X, MousePosition.Y)
                                ' The menu is shown at the screen position of the mouse.
                                ContextMenuStrip1.Show((p)) 'แสดงตามตำ่แหน่งนั้น ๆ
                            End If
                        End If
                    ElseIf e.Button = MouseButtons.Right Then
                        If e.Button = MouseButtons.Right Then
                            If Bil_ID <> "" Then
                                Dim p As New Point(MousePosition.X, MousePosition.Y)
                                ContextMenuStrip1.Show((p))
                            End If
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Relies on the Bil_ID and Status that CellMouseClick stored for the first click of the
    ''' double-click. NEW bills open for editing, and every other status opens the print preview.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        Try
            If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
                If Bil_ID = "" Then
                    M_cd.msg_confirm("ไม่พบเลขที่บิลเอกสาร !", "แจ้งเตือน")
                    Exit Sub
                End If
                If Status = "NEW" Then
                    Get_data_to_from()
                Else
                    Print_Preview()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    'ดึงข้อมูลจากตาราง มาใส่ ฟอร์ม เพื่อแก้ไข
    Private Sub Get_data_to_from()
        ' Fills frm_Recive_ad with the bill header and dealer, then with its line items, switches
        ' the save button to edit mode and shows the form modally.
        Cursor.Current = Cursors.WaitCursor
        Dim Dr As DataRow
        With frm_Recive_ad
            .Lbl_Title.Text = "บิลรับเข้าจำนวนสินค้า"
            ' ดึงข้อมูลหลัก
            M_cd.Sql = "SELECT * From TB_In inner join TB_Dealer ON TB_In.Bil_DL_ID=TB_Dealer.DL_ID Where Bil_ID=@Bil_ID"
            Dim adapter As DataTable = Query_Table(M_cd.Sql, New SqlClient.SqlParameter("@Bil_ID", Bil_ID))
            ' Takes the first row that matches the bill ID.
            Dr = adapter.Rows(0)

            .Lbl_Line_ID.Text = Dr!Line_ID.ToString
            .DateTimePicker1.Value = Dr!Bil_date.ToString
            .Txt_Bil_ID.Text = Dr!Bil_ID.ToString
            .Txt_Number_Reference.Text = Dr!Bil_NumRef.ToString
            .Txt_DL_ID.Text = Dr!DL_ID.ToString
            .Txt_DL_Name.Text = Dr!DL_Name.ToString
            .Txt_EM_Name.Text = Dr!Bil_EM_Name.ToString
            .Txt_Remark.Text = Dr!Bil_Remark.ToString

            ' The line-item steps have their own Try. If the bill has no lines, Rows(0) throws,
            ' the rest of this block is skipped, and the form still opens with only the header
            ' filled.
            Try
                ' ดึงข้อมูลสินค้าลูก
                M_cd.Sql = "SELECT Format(TB_In_Out_Sub.P_dateEnd,'yyyy-MM-dd','TH')as P_dateEndTH,* From TB_In_Out_Sub inner join TB_Product ON TB_In_Out_Sub.P_ID=TB_Product.P_ID Where TB_In_Out_Sub.Bil_ID=@Bil_ID"
                Dim adapter1 As DataTable = Query_Table(M_cd.Sql, New SqlClient.SqlParameter("@Bil_ID", Bil_ID))

                ' The lot ID and expiry date shown on the form come from the first line only.
                .Txt_Lot_ID.Text = adapter1.Rows(0)!P_Lotid.ToString
                .DateTimePicker2_End.Value = adapter1.Rows(0)!P_dateEnd.ToString


                ' ล้างข้อมูลใน ListView1 ก่อนเพิ่มใหม่
                .ListView1.Items.Clear()
                For i As Integer = 0 To adapter1.Rows.Count - 1
                    ' row(10) declares 11 elements, indexes 0 to 10, one for each list column.
                    Dim row(10) As String
                    row(0) = (.ListView1.Items.Count + 1).ToString
                    row(1) = adapter1.Rows(i)("P_ID").ToString
                    row(2) = adapter1.Rows(i)("P_Name").ToString
                    row(3) = adapter1.Rows(i)("P_Location").ToString
                    row(4) = adapter1.Rows(i)("P_Storage").ToString
                    row(5) = CDbl(adapter1.Rows(i)("P_Qtyin")).ToString("#,##0.00")
                    row(6) = adapter1.Rows(i)("P_Unit").ToString
                    row(7) = adapter1.Rows(i)("P_Lotid").ToString
                    ' P_dateEndTH is the expiry date that the query formatted as yyyy-MM-dd.
                    row(8) = adapter1.Rows(i)("P_dateEndTH").ToString
                    row(9) = CDbl(adapter1.Rows(i)("P_Price")).ToString("#,##0.00")
                    row(10) = CDbl(adapter1.Rows(i)("P_T_Price")).ToString("#,##0.00")

                    Dim lvi As New ListViewItem(row)
                    .ListView1.Items.Add(lvi)
                Next

                ' Colours items in pairs. With an odd count the last item keeps its default
                ' colour: for 5 items, i takes the values 0 and 2, which colour items 0 to 3.
                For i As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items.Item(i).BackColor = Color.White
                    .ListView1.Items.Item(i + 1).BackColor = Color.LightYellow
                Next

                .Calcultor_Total()

            Catch ex As Exception
            End Try

            ' The red caption marks the form as editing an existing bill, unlike the blue caption
            ' used for a new one.
            .btn_Save.Text = "แก้ใขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            ' แสดงฟอร์ม
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' NEW allows only opening the bill. รับเข้า allows printing, and allows returning only when
    ''' the user's Chk_5 is 1. Any other status leaves the buttons as they were last set.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If Status = "NEW" Then
            Btn_Print.Enabled = False
            Btn_Return.Enabled = False
            Btn_Open_Bil.Enabled = True

        ElseIf Status = "รับเข้า" Then
            Btn_Print.Enabled = True
            'เช็คสิทธ์ว่าให้ return บิลได้ไหม
            M_cd.Sql = "select Chk_5 from tb_User_Account where Username=@Username"
            ' A user with no account row reads as 0 through Query_Scalar, so returning stays
            ' disabled.
            Dim chack As Double = Query_Scalar(M_cd.Sql, New SqlClient.SqlParameter("@Username", SqlDbType.NVarChar) With {.Value = Frm_main.Lbl_Username.Text})
            If chack = 1 Then
                Btn_Return.Enabled = True
            Else
                Btn_Return.Enabled = False
            End If

            Btn_Open_Bil.Enabled = False
        End If
    End Sub

    Private Sub Btn_Open_Bil_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bil.Click
        If Status = "NEW" Then
            Get_data_to_from()
        End If
    End Sub

    'Return Bill
    Private Sub Btn_Return_Click(sender As Object, e As EventArgs) Handles Btn_Return.Click
        If Status = "รับเข้า" Then
            ' Only a No answer stops the return. Any other result goes on.
            Select Case M_cd.confirm("คุณต้องการ Return บิล ( " & Bil_ID & " )  คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน")
                Case MsgBoxResult.No
                    Exit Sub
            End Select

            'ย้ายสถานะ Return บิลกลับไปะ Database
            M_cd.Sql = "SELECT * From TB_In_Out_Sub Where Bil_ID=@Bil_ID"
            ' The bill's lines are read before the transaction begins, on a separate query.
            Dim Dt As DataTable = Query_Table(M_cd.Sql, New SqlClient.SqlParameter("@Bil_ID", Bil_ID))
            Dim Row As Integer

            M_cd.connect()
            ' Each line's received quantity is subtracted from product stock, one statement per
            ' line. If an update matches no product, the loop stops. The stock and status updates
            ' share one transaction, so closing the connection there rolls back the subtractions
            ' already made, and neither status is changed.
            Dim tran As SqlClient.SqlTransaction = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2).BeginTransaction()
            For Row = 0 To Dt.Rows.Count - 1
                M_cd.Sql = "update tb_product set P_Qty-=@P_Qtyin Where P_id=@P_ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                ' SqlCommand requires the pending local transaction of its connection to be set
                ' before it can execute.
                M_cd.cmd.Transaction = tran
                ' Quantities are subtracted line by line, so a product that appears on two lines
                ' is reduced twice.
                M_cd.cmd.Parameters.AddWithValue("@P_Qtyin", CDbl(Dt.Rows(Row)!P_Qtyin))
                M_cd.cmd.Parameters.AddWithValue("@P_ID", Dt.Rows(Row)!P_ID.ToString)
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.CloseConnect()
                    M_cd.msg_error("Dow_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                    Exit Sub
                End If
            Next

            M_cd.connect()
            ' A bill with no lines matches zero rows here, which ends the return without
            ' committing.
            M_cd.Sql = "update TB_In_Out_Sub set P_Status='NEW' Where Bil_ID=@Bil_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Transaction = tran
            M_cd.cmd.Parameters.AddWithValue("@Bil_ID", Bil_ID)
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.CloseConnect()
                M_cd.msg_error("Return_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If

            M_cd.connect()
            M_cd.Sql = "update TB_In set Bil_Status='NEW' Where Bil_ID=@Bil_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Transaction = tran
            M_cd.cmd.Parameters.AddWithValue("@Bil_ID", Bil_ID)
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.CloseConnect()
                M_cd.msg_error("ปรับ Status BiLL ผิดพลาด !", "ผิดพลาด")
                Exit Sub
            End If
            ' Commits only after the stock, line-status and bill-status updates have all affected
            ' rows.
            tran.Commit()

            ' Refreshing goes back to page 1 and reloads the row, so its new NEW status shows.
            Search_Data()
            M_cd.msg_ok("Return บิล ( " & Bil_ID & " ) สำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Print_Preview()
    End Sub
    'พิมพ์บิล
    Private Sub Print_Preview()
        ' The Telerik report runs the SELECT itself through the report connection string, with
        ' @Bil_ID bound on the data source. The date-range and third price fields are always
        ' hidden, and the price fields show "-" when the user's Chk_7 is 0.
        Dim MyReportSource As Telerik.Reporting.SqlDataSource

        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            ' TOP (100) limits the printed lines of one bill to at most 100.
            M_cd.Sql = String.Format("SELECT TOP (100) Format(TB_In.Bil_date, 'dd MMMM yyyy', 'TH') AS Bil_DateTH, TB_In.Line_ID, TB_In.Bil_ID, TB_In.Bil_date, TB_In.Bil_EM_Name, TB_In.Bil_Qty, TB_In.Bil_Price, TB_In.Bil_Remark, TB_In.Bil_Status, TB_In.Bil_NumRef, TB_In_Out_Sub.P_ID, TB_In_Out_Sub.P_Lotid, TB_In_Out_Sub.P_Lotdate, TB_In_Out_Sub.P_dateEnd, TB_In_Out_Sub.P_Qtyin, TB_In_Out_Sub.P_Price, TB_In_Out_Sub.P_T_Price, TB_Product.P_Name, TB_Product.P_GrName, TB_Product.P_Unit, TB_In_Out_Sub.P_Location, TB_Product.P_Bran, TB_Product.P_Qty, TB_Product.P_Qty_Min, tb_Shop.Shop_Name, tb_Shop.Shop_Detail, tb_Shop.Shop_Address, tb_Shop.Shop_Address2, tb_Shop.Shop_Phone, tb_Shop.Shop_Email, tb_Shop.Pic, tb_Shop.Shop_Taxid, TB_Product.P_Price AS Expr5, TB_In.Bil_DL_ID, TB_In.Shop_ID, TB_Dealer.DL_Name, TB_Dealer.DL_Phone, TB_Dealer.DL_Email, TB_Dealer.DL_ad1, TB_Dealer.DL_ad2, TB_Dealer.DL_ad3, TB_Dealer.DL_ad4, TB_Dealer.DL_ad5, TB_Dealer.DL_ad6, TB_Dealer.DL_ad7, TB_Dealer.DL_Taxid, TB_Dealer.DL_Post_ID, TB_In_Out_Sub.P_Storage FROM     TB_In INNER JOIN TB_In_Out_Sub ON TB_In.Bil_ID = TB_In_Out_Sub.Bil_ID INNER JOIN TB_Product ON TB_In_Out_Sub.P_ID = TB_Product.P_ID INNER JOIN tb_Shop ON TB_In.Shop_ID = tb_Shop.Shop_ID INNER JOIN TB_Dealer ON TB_In.Bil_DL_ID = TB_Dealer.DL_ID Where TB_in.Bil_ID=@Bil_ID")

            Dim Report As New Report_Print_Preview_Bil
            MyReportSource = New Telerik.Reporting.SqlDataSource

            ' เชื่อมข้อมูลจาก View
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                MyReportSource.ConnectionString = M_cdreport.Cn_Report
                MyReportSource.SelectCommand = M_cd.Sql
            Else
                MyReportSource.ConnectionString = M_cdreport.Cn_Report2
                MyReportSource.SelectCommand = M_cd.Sql
            End If
            ' The bill ID is bound as a report data-source parameter, not as an ADO.NET command
            ' parameter.
            MyReportSource.Parameters.Add("@Bil_ID", DbType.String, Bil_ID)

            Report.Lbl_From_Day.Visible = False
            Report.Lbl_To_Day.Visible = False
            Report.Txt_From_Day.Visible = False
            Report.Txt_To_Day.Visible = False

            Report.Lbl_T1.Visible = False
            Report.Txt_Price3.Visible = False
            Report.Txt_T1.Visible = False
            Report.Txt_T_Price3.Visible = False

            M_cd.Sql = "select Chk_7 from tb_User_Account where Username=@Username"
            Dim chack As Double = Query_Scalar(M_cd.Sql, New SqlClient.SqlParameter("@Username", SqlDbType.NVarChar) With {.Value = Frm_main.Lbl_Username.Text})
            ' A missing user also reads as 0 here, so prices are masked.
            If chack = 0 Then
                Report.Txt_Price.Value = "-"
                Report.Txt_Price2.Value = "-"
                Report.Txt_Price3.Value = "-"
                Report.Txt_T_Price.Value = "-"
                Report.Txt_T_Price2.Value = "-"
                Report.Txt_T_Price3.Value = "-"
            End If

            Report.DataSource = MyReportSource
            .ReportViewer_PrintPreview.ReportSource = Report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    ' Export to excel
    Private Sub btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        ' The chosen path stays in SaveFileDialog1.FileName, which Export_To_Excel reads.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub

    Private Sub Export_To_Excel()
        Dim app As Excel.Application = Nothing
        Dim wb As Excel.Workbook = Nothing
        Dim ws As Excel.Worksheet = Nothing
        Try
            With DataGridView1

                SaveFileDialog1.Title = "Save Excel File"
                SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"

                ' Without a chosen path, nothing is created.
                If SaveFileDialog1.FileName = "" Then Exit Sub

                Cursor.Current = Cursors.WaitCursor

                ' Initialize Excel application
                app = New Excel.Application()
                ' The new workbook becomes the active one, and its active sheet receives the data.
                app.Workbooks.Add()

                wb = app.ActiveWorkbook
                ws = wb.ActiveSheet

                ' Add headers to Excel worksheet
                Dim Myhead As Integer = 1

                ' Column 0 is skipped, so grid column 1 goes to sheet column A, with the headers
                ' in row 1.
                For j As Integer = 1 To .Columns.Count - 1
                    ws.Cells(1, Myhead) = .Columns(j).HeaderText
                    Myhead += 1
                Next

                ' Add data from DataGridView to Excel worksheet
                For i As Integer = 0 To .Rows.Count - 1
                    ' Grid row i goes to sheet row i + 2, under the headers. The totals footer row
                    ' is exported as well.
                    If Not .Rows(i).IsNewRow Then
                        Myhead = 1
                        For j As Integer = 1 To .Columns.Count - 1
                            ' Cell values are written as the grid holds them, including the
                            ' formatted number strings.
                            ws.Cells(i + 2, Myhead) = .Rows(i).Cells(j).Value
                            Myhead += 1
                        Next
                    End If
                Next

                ' Save Excel file
                wb.SaveAs(SaveFileDialog1.FileName)

                ' Close Excel application
                app.Workbooks.Close()
                ' Quit runs after the workbooks are closed so that Excel can exit.
                app.Quit()

                ' Release COM object resources
                releaseObject(ws)
                ' Inner objects are released before the application object that owns them.
                releaseObject(wb)
                releaseObject(app)

                Cursor.Current = Cursors.Default
                M_cd.msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
            End With
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' On failure, the partly created objects, any of which may still be Nothing, are
            ' passed to Quit_Excel along with releaseObject.
            Quit_Excel(app, wb, ws, AddressOf releaseObject)
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    'ฟังกชั่นคืนค่า
    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' ReleaseComObject lowers the runtime wrapper's reference count. Setting obj to
            ' Nothing clears only this ByVal copy, not the caller's variable.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Runs on every call, whether the release succeeded or threw.
            GC.Collect()
        End Try
    End Sub

End Class
