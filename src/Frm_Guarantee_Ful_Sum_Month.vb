''' <summary>
''' Builds a monthly report of guarantee amounts per customer, with a subtotal row for each month
''' and a grand total row at the bottom. On load, the date pickers get a default span that starts a
''' year back and the grid is set up. The search button runs one SQL query that filters by date and
''' customer name and groups the results. The returned rows are copied into the grid, where subtotal
''' rows are marked through a hidden flag column. The grand total row is then built by adding up
''' only those flagged subtotal rows.
''' </summary>
Public Class Frm_Guarantee_Ful_Sum_Month
    Private Sub Frm_Guarantee_Ful_Sum_Month_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The start picker is seeded from a date one year before today, and the end picker from
        ' today, so the first search covers roughly the last twelve months.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' Column 0 holds the running sequence number written in the fill loop. Column 1 is
            ' hidden and holds the IsTotalRow flag that the grand total pass later reads.
            .Columns(0).Width = 40             '  Column ลำดับ
            .Columns(1).Visible = False
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_data_DataGridView()
    End Sub

    Private Sub Get_data_DataGridView()
        ' The cursor is set back to Default after the Try block, so it is restored both after a
        ' normal run and after a caught error.
        Cursor.Current = Cursors.WaitCursor
        Try
            ' ดึงข้อมูลจาก TextBox control
            Dim Str_Date As String = "CTE_Principal.GF_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
            ' Because of the surrounding wildcards, an empty search box gives a pattern that
            ' matches every name.
            Dim Str_Search As String = "AND Tcus.CS_Name Like '%" & CleanTextinput(txt_Search.Text) & "%'"
            ' SQL command
            sql = String.Format("WITH CTE_Principal AS (
                    -- เงินต้น
                    SELECT 
                        GF_ID,
                        GF_Date, 
                        GF_CusID,
                        FORMAT(GF_Date, 'yyyyMM', 'EN') AS YearMonthEN,
                        FORMAT(GF_Date, 'MMM yy', 'TH') AS MonthYearTH,
                        SUM(GF_PriceC) AS GF_PriceC, 
                        SUM(GF_PriceS) AS GF_PriceS, 
                        SUM(GF_Money_Dow) AS GF_Money_Dow, 
                        SUM(GF_PriceS_Net) AS GF_PriceS_Net
                    FROM TB_Guarantee_Ful 
                    GROUP BY GF_ID, GF_Date, GF_CusID
                ),
                CTE_Outstanding AS (
                    -- ค้างชำระ
                    SELECT 
                        GFS_ID,
                        SUM(GFS_PriceCycle) AS GFS_PriceCycle_Outstanding
                    FROM TB_Guarantee_Ful_Sub 
                    WHERE GFS_Status = 'ค้างชำระ' 
                    GROUP BY GFS_ID
                ),
                CTE_Paid AS (
                    -- ชำระแล้ว
                    SELECT 
                        GFS_ID,
                        SUM(GFS_PriceCycle) AS GFS_PriceCycle_Paid
                    FROM TB_Guarantee_Ful_Sub 
                    WHERE GFS_Status = 'ชำระแล้ว' 
                    GROUP BY GFS_ID
                )

                SELECT 
                    CTE_Principal.YearMonthEN, 
                    CTE_Principal.MonthYearTH,
                    CTE_Principal.GF_CusID,
                    Tcus.CS_Name,
                    Tcus.CS_Phone,
                    SUM(CTE_Principal.GF_PriceC) AS GF_PriceC,
                    SUM(CTE_Principal.GF_PriceS) AS GF_PriceS,
                    SUM(CTE_Principal.GF_Money_Dow) AS GF_Money_Dow,
                    SUM(CTE_Principal.GF_PriceS_Net) AS GF_PriceS_Net,
                    SUM(COALESCE(CTE_Outstanding.GFS_PriceCycle_Outstanding, 0)) AS GFS_PriceCycle_Outstanding,
                    SUM(COALESCE(CTE_Paid.GFS_PriceCycle_Paid, 0)) AS GFS_PriceCycle_Paid,
                    CASE 
                        WHEN CTE_Principal.GF_CusID IS NULL THEN 1  
                        ELSE 0  
                    END AS IsTotalRow
                FROM CTE_Principal
                LEFT JOIN CTE_Outstanding ON CTE_Principal.GF_ID = CTE_Outstanding.GFS_ID
                LEFT JOIN CTE_Paid ON CTE_Principal.GF_ID = CTE_Paid.GFS_ID
                INNER JOIN TB_Customer Tcus ON CTE_Principal.GF_CusID = Tcus.CS_ID 
                WHERE {0} {1}

                GROUP BY GROUPING SETS (
                    (CTE_Principal.GF_CusID, CTE_Principal.YearMonthEN, CTE_Principal.MonthYearTH, Tcus.CS_Name, Tcus.CS_Phone),
                    (CTE_Principal.YearMonthEN, CTE_Principal.MonthYearTH)  
                )
                ORDER BY 
                    CTE_Principal.YearMonthEN,  -- เรียงตามเดือนก่อน
                    IsTotalRow ASC,  
                    Tcus.CS_Name;", Str_Date, Str_Search)

            ' The SQL returns detail rows and subtotal rows together. The LEFT JOINs with COALESCE
            ' turn a guarantee that has no sub rows of a given status into 0. The INNER JOIN drops
            ' guarantees whose customer id has no match. GROUPING SETS gives one detail row per
            ' customer per month, plus one row per month with a NULL GF_CusID, which becomes
            ' IsTotalRow 1. Ordering by month, then flag, then name puts each subtotal after its
            ' customers. For example, customers A and B in 202401 come out as A, B, then the
            ' 202401 subtotal.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            With DataGridView1
                ' The grid is cleared first so that row i always matches dt row i. If the query
                ' returns no rows, the grid stays empty and no grand total row is added.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Cursor.Current = Cursors.WaitCursor
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i)("IsTotalRow").ToString
                        .Rows(i).Cells(2).Value = dt.Rows(i)("GF_CusID").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i)("CS_Name").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("CS_Phone").ToString
                        ' On a subtotal row, the customer id and name come back empty. The phone
                        ' cell is overwritten with the Thai month label, and the styling skips the
                        ' hidden-flag column 0 onward starting at 1.
                        If (dt.Rows(i)("IsTotalRow").ToString = "1") Then
                            .Rows(i).Cells(4).Value = "รวม " & dt.Rows(i)("MonthYearTH").ToString
                            .Rows(i).Cells(4).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            For k As Integer = 1 To .Columns.Count - 1
                                .Rows(i).Cells(k).Style.BackColor = Color.LightGray
                                .Rows(i).Cells(k).Style.ForeColor = Color.Blue
                            Next
                        End If
                        ' The amounts are stored in the cells as formatted strings, not numbers.
                        ' The grand total pass parses them back with CDbl.
                        .Rows(i).Cells(5).Value = CDbl(dt.Rows(i)("GF_PriceC")).ToString("#,##0.00")
                        .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("GF_PriceS")).ToString("#,##0.00")
                        .Rows(i).Cells(7).Value = CDbl(dt.Rows(i)("GF_Money_Dow")).ToString("#,##0.00")
                        .Rows(i).Cells(8).Value = CDbl(dt.Rows(i)("GF_PriceS_Net")).ToString("#,##0.00")
                        .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("GFS_PriceCycle_Outstanding")).ToString("#,##0.00")
                        .Rows(i).Cells(10).Value = CDbl(dt.Rows(i)("GFS_PriceCycle_Paid")).ToString("#,##0.00")
                        ' CInt rounds the outstanding sum before it is compared. An outstanding
                        ' amount of 0.4 becomes 0, so that name is shown in green.
                        If CInt(dt.Rows(i)("GFS_PriceCycle_Outstanding")) > 0 Then
                            .Rows(i).Cells(3).Style.ForeColor = Color.Red
                        Else
                            .Rows(i).Cells(3).Style.ForeColor = Color.Green
                        End If
                        .Rows(i).Cells(9).Style.ForeColor = Color.Red
                        .Rows(i).Cells(10).Style.ForeColor = Color.Green
                    Next



                    Dim SumCell5 As Double = 0
                    Dim SumCell6 As Double = 0
                    Dim SumCell7 As Double = 0
                    Dim SumCell8 As Double = 0
                    Dim SumCell9 As Double = 0
                    Dim SumCell10 As Double = 0

                    ' Only rows flagged "1" are added up. Each detail amount is already included
                    ' in its month's subtotal, so adding the detail rows as well would count every
                    ' amount twice. For example, subtotals of 1,000.00 and 2,500.00 give a grand
                    ' total of 3,500.00.
                    For Each row As DataGridViewRow In DataGridView1.Rows
                        If row.Cells(1).Value IsNot Nothing AndAlso row.Cells(1).Value.ToString() = "1" Then
                            ' CDbl parses the thousands-separated text using the current culture.
                            ' For example, "1,234.50" becomes 1234.5 under a culture that uses a
                            ' comma for grouping.
                            SumCell5 += CDbl(row.Cells(5).Value)
                            SumCell6 += CDbl(row.Cells(6).Value)
                            SumCell7 += CDbl(row.Cells(7).Value)
                            SumCell8 += CDbl(row.Cells(8).Value)
                            SumCell9 += CDbl(row.Cells(9).Value)
                            SumCell10 += CDbl(row.Cells(10).Value)
                        End If
                    Next

                    Dim Format_Number As String = "###,###,##0.00"

                    ' The row count is read before Add, so with six rows already in the grid the
                    ' total row takes index 6. Its hidden flag cell stays empty, so the summing
                    ' pass never treats it as a subtotal.
                    Dim Index_Row As Int32 = DataGridView1.Rows.Count

                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(Index_Row).Height = 25
                    DataGridView1.Rows(Index_Row).Cells(4).Value = "ยอดรวม"
                    DataGridView1.Rows(Index_Row).Cells(4).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                    DataGridView1.Rows(Index_Row).Cells(5).Value = Format(SumCell5, Format_Number)
                    DataGridView1.Rows(Index_Row).Cells(6).Value = Format(SumCell6, Format_Number)
                    DataGridView1.Rows(Index_Row).Cells(7).Value = Format(SumCell7, Format_Number)
                    DataGridView1.Rows(Index_Row).Cells(8).Value = Format(SumCell8, Format_Number)
                    DataGridView1.Rows(Index_Row).Cells(9).Value = Format(SumCell9, Format_Number)
                    DataGridView1.Rows(Index_Row).Cells(10).Value = Format(SumCell10, Format_Number)
                    ' The loop starts at column 1, so the sequence column keeps its default look.
                    ' Bold text sets the grand total apart from the blue subtotal rows.
                    For i As Integer = 1 To .Columns.Count - 1
                        .Rows(Index_Row).Cells(i).Style.BackColor = Color.LightGray
                        .Rows(Index_Row).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)

                    Next
                End If
            End With
        Catch ex As Exception
            ' Any failure, whether in building the query, reading the data or parsing a cell, is
            ' reported in one message box that includes the exception text. The grid may be left
            ' partly filled.
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

End Class
