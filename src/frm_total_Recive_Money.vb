''' <summary>
''' A form that lists payments received for guarantee installment cycles within a date range,
''' optionally narrowed by customer name and product text, and shows them in a grid with a subtotal
''' row per pay day and a grand total row at the end. On load the date pickers are filled from today
''' and the grid columns are sized, but the grid stays empty until the search button runs
''' Get_data_DataGridView. That method assigns the query to Sql and then calls
''' cmd_excuteTeDataTable, which takes no arguments, and copies the result into the grid cell by
''' cell. Clicking a bill-number link stores that number in Pay_Bil_ID and passes it to
''' Print_Preview_ReciveMoney_Cycle.
''' </summary>
Public Class frm_total_Recive_Money

#Region "Member name"
    ''' <summary>
    ''' Bill number read from the most recently clicked grid row; it is reset to empty at the start
    ''' of every cell click.
    ''' </summary>
    Dim Pay_Bil_ID As String
#End Region

#Region "Main load"
    Private Sub frm_total_Recive_Money_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' Columns are addressed by position here and in the fill code, which writes cells 0 to
            ' 9, so the designed grid must keep at least ten columns in this order.
            .Columns(0).Width = 40
            .Columns(5).Width = 180
            .Columns(6).Width = 80
        End With
    End Sub
#End Region

#Region "Button"
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_data_DataGridView()
    End Sub
#End Region

#Region "Call code Get_data_DataGridView"
    Private Sub Get_data_DataGridView()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Both picker values pass through GetdateStart and are quoted as literals; BETWEEN
            ' includes both ends of the range.
            Dim Check_Date As String = "TPY.Pay_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
            ' Each optional filter carries its own leading AND and becomes an empty string when
            ' its box is blank, so the WHERE clause stays valid with neither, one or both filters;
            ' the typed text passes through CleanTextinput before it is placed inside the LIKE
            ' pattern.
            Dim searchs_Customer As String = "" : If txt_Search.Text.Trim <> "" Then searchs_Customer = "AND TCS.CS_Name LIKE '%" & CleanTextinput(txt_Search.Text) & "%'"
            Dim searchs_Product As String = "" : If txt_Search_prd.Text.Trim <> "" Then searchs_Product = "AND TGUR.GF_Product LIKE '%" & CleanTextinput(txt_Search_prd.Text) & "%'"
            '=============================================================================================================
            Sql = String.Format("
            SELECT  
                FORMAT(TPY.Pay_Date, 'yyyyMMdd', 'EN') AS YearMonthdayEN,
                FORMAT(TPY.Pay_Date, 'dd MMM yy', 'TH') AS Pay_DateTH,
                TPY.DateTimeNow,
                TPY.Pay_Bil_ID,
                ISNULL(TPY.UserName, '-') AS UserName,
                FORMAT(TGURS.GFS_CycleDate, 'dd MMM yy', 'TH') AS GFS_CycleDateTH,
                TGUR.GF_ID,
                TGUR.GF_Product,
                TCS.CS_Name,
                TCS.CS_Phone,
                TGURS.GFS_Cycle,
                TGURS.GFS_PriceCycle,
                TGURS.GFS_Status,
                0 AS SortSumRow
            FROM TB_Guarantee_Ful TGUR 
            INNER JOIN TB_Customer TCS ON TGUR.GF_CusID = TCS.CS_ID 
            INNER JOIN TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID = TGURS.GFS_ID 
            INNER JOIN TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID = TPY.Pay_Bil_ID
            WHERE {0} {1} {2}

            UNION ALL

            -- แถวผลรวม
            SELECT  
                FORMAT(TPY.Pay_Date, 'yyyyMMdd', 'EN') AS YearMonthdayEN,
                NULL AS Pay_DateTH,
                NULL AS DateTimeNow,
                NULL AS Pay_Bil_ID,
                NULL AS UserName,
                NULL AS GFS_CycleDateTH,
                NULL AS GF_ID,
                'ยอดรวม' AS GF_Product,
                NULL AS CS_Name,
                NULL AS CS_Phone,
                NULL AS GFS_Cycle,
                SUM(TGURS.GFS_PriceCycle) AS GFS_PriceCycle,
                NULL AS GFS_Status,
                1 AS SortSumRow
            FROM TB_Guarantee_Ful TGUR 
            INNER JOIN TB_Customer TCS ON TGUR.GF_CusID = TCS.CS_ID 
            INNER JOIN TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID = TGURS.GFS_ID 
            INNER JOIN TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID = TPY.Pay_Bil_ID
            WHERE {0} {1} {2}
            GROUP BY FORMAT(TPY.Pay_Date, 'yyyyMMdd', 'EN')

            -- จัดลำดับโดยใช้คอลัมน์ SortSumRow
            ORDER BY 
                YearMonthdayEN,
                SortSumRow,       -- 0 มาก่อน (รายการปกติ), 1 มาหลัง (ยอดรวม)
                Pay_Bil_ID,
                GFS_Cycle", Check_Date, searchs_Customer, searchs_Product)
            ' The query is a UNION ALL of detail rows with SortSumRow 0 and one row per pay day
            ' with SortSumRow 1, the total label in GF_Product, the day's summed price and NULL in
            ' most other columns. Sorting by the yyyyMMdd key and then by SortSumRow places each
            ' subtotal after its own day's details. For example, payments of 500 and 300 on one
            ' day give rows 500, 300 and then 800.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            '=============================================================================================================
            With DataGridView1
                ' Clearing first keeps a repeated search from appending to the previous results.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        Cursor.Current = Cursors.WaitCursor
                        .Rows.Add()
                        .Rows(i).Height = 25
                        ' The running number counts subtotal rows too, because it uses the result
                        ' index.
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i)("Pay_DateTH").ToString
                        '=============================================================================================================
                        Dim linkCell As New DataGridViewLinkCell()
                        linkCell.Value = dt.Rows(i)("Pay_Bil_ID").ToString
                        linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                        linkCell.LinkColor = Color.Blue
                        linkCell.VisitedLinkColor = Color.Black
                        ' Column 2 receives a link cell so that clicks raise a content click on
                        ' it. The count check removes the cell at index 3 when the row ends up
                        ' with more cells than the grid has columns.
                        .Rows(i).Cells(2) = linkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(3)     ' Pay_Bil_ID
                        '=============================================================================================================
                        .Rows(i).Cells(3).Value = dt.Rows(i)("CS_Name").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("GF_ID").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i)("GF_Product").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i)("GFS_Cycle").ToString
                        ' The price is shown with thousands separators and two decimals, so 1234.5
                        ' is shown as "1,234.50".
                        .Rows(i).Cells(7).Value = CDbl(dt.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
                        .Rows(i).Cells(8).Value = dt.Rows(i)("UserName").ToString
                        .Rows(i).Cells(9).Value = dt.Rows(i)("DateTimeNow").ToString
                        .Rows(i).Cells(6).Style.ForeColor = Color.Green
                        .Rows(i).Cells(7).Style.ForeColor = Color.Green
                        '---------------------------------------------------------
                        If IsDBNull(dt.Rows(i)("Pay_Bil_ID")) OrElse dt.Rows(i)("Pay_Bil_ID").ToString.Trim = "" Then           ' ถ้าเป็น "ยอดรวม"
                            ' Only the summary half of the union produces a NULL Pay_Bil_ID,
                            ' because the inner join to TB_Bil_Pay requires a matching bill number
                            ' on detail rows; this is how subtotal rows are recognised.
                            .Rows(i).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight                        ' จัดข้อความให้ชิดขวา
                            ' The loop starts at 1, so the running-number column keeps its default
                            ' colours.
                            For c = 1 To .Columns.Count - 1
                                .Rows(i).Cells(c).Style.BackColor = Color.LightGray
                                .Rows(i).Cells(c).Style.ForeColor = Color.Blue
                            Next
                        End If
                    Next
                    '=======================================================================
                    Dim S1 As Double = 0
                    ' LOOP นับยอดรวมทั้งหมด
                    For Each row As DataGridViewRow In DataGridView1.Rows
                        ' Only rows labelled as totals in column 5 are added up, and these are the
                        ' per-day subtotals, so no detail amount is counted twice. The formatted
                        ' text is parsed back with CDbl, so subtotals "800.00" and "1,200.00" give
                        ' a grand total of 2,000.00.
                        If row.Cells(5).Value IsNot Nothing AndAlso row.Cells(5).Value.ToString = "ยอดรวม" Then
                            S1 += CDbl(row.Cells(7).Value)
                        End If
                    Next
                    Dim fm = "###,###,##0.00"
                    ' Rows.Count is read before Add, so n becomes the index of the row added next.
                    Dim n As Integer = DataGridView1.Rows.Count ' เช็ค index เอา

                    ' แทรกแถวใหม่ สำหรับยอดรวมทั้งหมด
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(n).Height = 25
                    DataGridView1.Rows(n).Cells(5).Value = "ยอดรวม"
                    DataGridView1.Rows(n).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight ' จัดชิดขวา
                    DataGridView1.Rows(n).Cells(7).Value = Format(S1, fm)

                    ' The grand total row is shaded like the subtotal rows but set in bold, which
                    ' sets it apart from them.
                    For c = 1 To .Columns.Count - 1
                        .Rows(n).Cells(c).Style.BackColor = Color.LightGray
                        .Rows(n).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                End If
            End With
        Catch ex As Exception
            ' Any failure, in the query or while filling the grid, is reported here with the
            ' exception text, and the rows already added stay in the grid.
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This reset is placed after the Try block, so the cursor is restored whether the search
        ' succeeds or fails.
        Cursor.Current = Cursors.Default        'Set รูป Cursor กลับไปเป็นแบบปกติ
    End Sub
#End Region

#Region "Link call bill view"
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            Pay_Bil_ID = ""
            ' Header clicks arrive with index -1 and are ignored by this check.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.RowIndex < .Rows.Count Then
                '=============================================================================================================
                Dim phoneValue = .Rows(e.RowIndex).Cells(2).Value       ' ดึงค่า ID จากคอลัมน์
                ' The bill number is always read from column 2, whichever cell in the row was
                ' clicked.
                If phoneValue IsNot Nothing Then
                    Pay_Bil_ID = phoneValue.ToString
                End If
                '=============================================================================================================
                If e.ColumnIndex >= 1 AndAlso TypeOf .Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewLinkCell Then    ' เช็คว่าเป็น DataGridViewLinkCell 
                    ' The preview opens only when the clicked cell is a link cell, and the fill
                    ' code creates link cells in column 2 only.
                    Print_Preview_ReciveMoney_Cycle(Pay_Bil_ID)
                End If
            End If
        End With
    End Sub
#End Region

End Class
