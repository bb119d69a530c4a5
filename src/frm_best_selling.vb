''' <summary>
''' Builds a best-selling report of received and sold quantities for each shop, product and month in
''' a chosen date range, with a subtotal row for each product group and month. On load it reads the
''' logged-in user's account row to decide whether the shop selector can be changed. It then fills
''' the shop and group combo boxes, each with an extra "ทั้งหมด" entry, presets the user's own shop
''' and the current month's date range, and sets up the grid. The search button, Enter in the search
''' box and user selections in either combo box all call Get_Data_To_GridView1. That method builds
''' one SQL statement from the current filters and rewrites every grid row, writing cells 1 to 11,
''' so the grid needs at least 12 columns.
''' </summary>
Public Class frm_best_selling
    Dim Chk_12 As String
    Dim Chk_15 As String

    Private Sub frm_best_selling_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '=== ตรวจสอบสิทธิ์การใช้งาน
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        Chk_12 = dt.Rows(0)("Chk_12").ToString
        Chk_15 = dt.Rows(0)("Chk_15").ToString
        ' Only the value "1" enables the shop selector. Any other value, including empty, leaves
        ' the user on the shop preset below.
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

        '=== เรียกข้อมูลใส่ ComboBox ชื่อร้าน/สาขา
        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' The "all" entry is added after the loaded names, so it appears last.
        ' Get_Data_To_GridView1 treats this exact text as "no shop filter".
        Txt_Shop_Name.Items.Add("ทั้งหมด")
        '=== เลือกแบบถ้าไม่มีสาขา แค่ 1 สาขา ให้ Cobobox แสดงสาขาตัวเอง
        M_cd.Sql = "select * from tb_Shop Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
        Dim dt_ck As DataTable = M_cd.cmd_excuteTeDataTable
        Txt_Shop_Name.Text = dt_ck.Rows(0)("shop_Name").ToString

        '=== ComboBox หมวดหมู่สินค้า
        M_cd.Sql = "select Distinct P_GrName from TB_Product ORDER BY P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_GroupPrd)
        ' Starts with every group selected, so the first load applies no group filter.
        Txt_GroupPrd.Items.Add("ทั้งหมด")
        Txt_GroupPrd.Text = "ทั้งหมด"
        '============== ตั้งค่าเดือนปัจจุบัน ========================
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today) ' จากวันที่
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today) 'ถึงวันที่

        '================== DataGridView1 ===============================
        With DataGridView1
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'เป็นการตัดคำ

            ' Column 0 is hidden and never filled by the loader. Column 1 receives the running
            ' number of detail rows.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 180
            .Columns(5).Width = 250 'ชื่อสินค้า
            ' Column sorting is turned off so the query's order stays intact, with each subtotal
            ' row directly after its detail rows.
            For Each Column As DataGridViewColumn In .Columns
                Column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

        '=== เรียกข้อมูลไปแสดงใน GridView
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' Acts only while the control has focus, so text set from code during load does not
        ' trigger extra queries.
        If Txt_Shop_Name.Focused Then
            ' Looks up the Shop_ID for the chosen name and shows it in the label, then reloads the
            ' grid.
            M_cd.Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Replace(CStr(Txt_Shop_Name.SelectedItem), "'", "''") & "'"
            Lbl_Shop_name.Text = "ชื่อร้าน/สาขา " & M_cd.cmd_excuteScalar
            Get_Data_To_GridView1() 'เรียกข้อมูลใน GridView
        End If
    End Sub
    Private Sub Txt_GroupPrd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_GroupPrd.SelectedIndexChanged
        If Txt_GroupPrd.Focused Then
            Get_Data_To_GridView1() 'เรียกข้อมูลใน GridView
        End If
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marks the Enter key as handled so it is not processed further as input in the text
            ' box.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub


    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                Dim Get_D1 As String = M_gn.GetdateStart(DateTimePicker1.Value)
                Dim Get_D2 As String = M_gn.GetdateStart(DateTimePicker2.Value)
                Dim txtSearch As String = M_gn.CleanTextinput(txt_Search.Text).Replace("'", "''")
                ' Both dates go into inclusive BETWEEN ranges. Receipts are filtered on the
                ' transfer date and sales on the sale date.
                Dim Bil_DateRCV As String = "tf.Bil_DateRCV BETWEEN '" & Get_D1 & "' AND '" & Get_D2 & "'"
                Dim Bil_Date_Sale As String = "sl.Bil_Date BETWEEN '" & Get_D1 & "' AND '" & Get_D2 & "'"
                ' When not "all", this adds the clause with a leading AND to the main_data WHERE,
                ' after the quantity test.
                Dim Shop_Name As String = If(Txt_Shop_Name.Text = "ทั้งหมด", "", " AND sh.Shop_Name = '" & M_gn.CleanTextinput(Txt_Shop_Name.Text).Replace("'", "''") & "'")
                ' The search text matches anywhere in the product code or name. An empty search
                ' produces '%%', which matches every non-null value.
                Dim Serch_Where As String = "WHERE (P_ID LIKE '%" & txtSearch & "%' OR P_Name LIKE '%" & txtSearch & "%')"
                Dim P_GrName As String = If(Txt_GroupPrd.Text = "ทั้งหมด", "", "AND P_GrName = '" & M_gn.CleanTextinput(Txt_GroupPrd.Text).Replace("'", "''") & "'")

                ' The product CTE limits products by search and group. The receive and sale CTEs
                ' sum quantities for each shop, product and yyyy-MM month, keeping the latest
                ' date. The FULL OUTER JOIN keeps months that have only receipts or only sales.
                ' Rows where neither quantity is above zero are dropped. summary_by_group sums
                ' main_data by group and month, and puts its label in Last_Receive_DateTH. The
                ' final ORDER BY sorts newest month first, then by group, with detail rows ('0')
                ' before subtotals ('1') and the highest Qty_Out first.
                M_cd.Sql = $"
            WITH product AS (
                SELECT P_GrName, P_ID, P_Name, P_Unit, P_Bran 
                FROM TB_Product {Serch_Where} {P_GrName}
            ),
            sum_amount_receive AS (
                SELECT 
                    st.BilS_Shop_ID,
                    st.BilS_Prd_ID,
                    FORMAT(tf.Bil_DateRCV, 'yyyy-MM') AS YearMonth,
                    MAX(tf.Bil_DateRCV) AS Last_Receive_Date,
                    SUM(st.BilS_Qty_in) AS Qty_in
                FROM TB_BilS_in_Out st 
                LEFT JOIN TB_Bil_Tranfer tf ON st.BilS_ID = tf.Bil_ID
                WHERE {Bil_DateRCV} 
                GROUP BY st.BilS_Shop_ID, st.BilS_Prd_ID, FORMAT(tf.Bil_DateRCV, 'yyyy-MM')
            ),
            sum_amount_sale AS (
                SELECT 
                    st.BilS_Shop_ID,
                    st.BilS_Prd_ID,
                    FORMAT(sl.Bil_Date, 'yyyy-MM') AS YearMonth,
                    MAX(sl.Bil_Date) AS Last_Sale_Date,
                    SUM(st.BilS_Qty_Out) AS Qty_Out
                FROM TB_BilS_in_Out st 
                INNER JOIN TB_Bil_Sale sl ON st.BilS_ID = sl.Bil_ID
                WHERE {Bil_Date_Sale}
                GROUP BY st.BilS_Shop_ID, st.BilS_Prd_ID, FORMAT(sl.Bil_Date, 'yyyy-MM')
            ),
            main_data AS (
                SELECT 
                    '0' AS RowOrder,
                    sh.Shop_ID,
                    sh.Shop_Name,
                    p.P_GrName,
                    p.P_ID,
                    p.P_Name,
                    p.P_Unit,
                    p.P_Bran,
                    ISNULL(rv.YearMonth, sl.YearMonth) AS YearMonth,
                    FORMAT(rv.Last_Receive_Date, 'dd MMM yy', 'TH') AS Last_Receive_DateTH,
                    ISNULL(rv.Qty_in, 0) AS Qty_in,
                    FORMAT(sl.Last_Sale_Date, 'dd MMM yy', 'TH') AS Last_Sale_DateTH,
                    ISNULL(sl.Qty_Out, 0) AS Qty_Out
                FROM product p
                LEFT JOIN (sum_amount_receive rv
                    FULL OUTER JOIN sum_amount_sale sl 
                        ON rv.BilS_Prd_ID = sl.BilS_Prd_ID 
                        AND rv.BilS_Shop_ID = sl.BilS_Shop_ID 
                        AND rv.YearMonth = sl.YearMonth)
                    ON p.P_ID = COALESCE(rv.BilS_Prd_ID, sl.BilS_Prd_ID)
                LEFT JOIN tb_Shop sh ON sh.Shop_ID = COALESCE(rv.BilS_Shop_ID, sl.BilS_Shop_ID)
                WHERE (rv.Qty_in > 0 OR sl.Qty_Out > 0) {Shop_Name}
            ),
            summary_by_group AS (
                SELECT 
                    '1' AS RowOrder,
                    NULL AS Shop_ID,
                    NULL AS Shop_Name,
                    P_GrName,
                    NULL AS P_ID,
                    NULL AS P_Name,
                    NULL AS P_Unit,
                    NULL AS P_Bran,
                    YearMonth,
		            (N'รวม '+'( '+P_GrName+' )') AS Last_Receive_DateTH,
                    SUM(Qty_in) AS Qty_in,
		            NULL AS Last_Sale_DateTH,
                    SUM(Qty_Out) AS Qty_Out
                FROM main_data
                GROUP BY P_GrName, YearMonth
            )

            -- รวมชุดข้อมูลหลักกับสรุป
            SELECT * FROM main_data

            UNION ALL

            SELECT * FROM summary_by_group

            ORDER BY 
                YearMonth DESC,
                P_GrName,     
                RowOrder ASC,
	            Qty_Out DESC;
        "

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                ' Old rows are cleared before refilling. One grid row is added for each result
                ' row, in order, so grid row i always matches dt row i.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    ' n counts only detail rows and keeps counting across months and groups, so
                    ' subtotal rows get no number.
                    Dim n As Integer = 1
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()

                        ' Example: in one month, group G has products selling 12 and 7. Those
                        ' become numbered detail rows in that order, followed by a subtotal row
                        ' with Qty_Out 19.
                        If dt.Rows(i)("RowOrder") = "0" Then
                            .Rows(i).Height = 28
                            .Rows(i).Cells(1).Value = n
                            n += 1
                            .Rows(i).Cells(2).Value = dt.Rows(i)("Shop_Name").ToString
                            .Rows(i).Cells(3).Value = dt.Rows(i)("P_GrName").ToString
                            .Rows(i).Cells(4).Value = dt.Rows(i)("P_ID").ToString
                            .Rows(i).Cells(5).Value = dt.Rows(i)("P_Name").ToString
                            .Rows(i).Cells(6).Value = dt.Rows(i)("P_Unit").ToString
                            .Rows(i).Cells(7).Value = dt.Rows(i)("P_Bran").ToString
                            .Rows(i).Cells(8).Value = dt.Rows(i)("Last_Receive_DateTH").ToString
                            ' CDbl followed by "#,##0" rounds to a whole number with thousands
                            ' separators, e.g. 1234.6 becomes "1,235".
                            .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("Qty_in")).ToString("#,##0")
                            .Rows(i).Cells(10).Value = dt.Rows(i)("Last_Sale_DateTH").ToString
                            .Rows(i).Cells(11).Value = CDbl(dt.Rows(i)("Qty_Out")).ToString("#,##0")

                            ' A zero quantity means no receipt in that month, so the date cell is
                            ' empty. Both cells are greyed to de-emphasise them.
                            If dt.Rows(i)("Qty_in") = 0 Then
                                .Rows(i).Cells(8).Style.ForeColor = Color.Gray
                                .Rows(i).Cells(9).Style.ForeColor = Color.Gray
                            End If
                            If dt.Rows(i)("Qty_Out") = 0 Then
                                .Rows(i).Cells(10).Style.ForeColor = Color.Gray
                                .Rows(i).Cells(11).Style.ForeColor = Color.Gray
                            End If
                            ' The receive cells (8–9) and sale cells (10–11) get separate tints on
                            ' every detail row, whatever the quantity.
                            .Rows(i).Cells(8).Style.BackColor = Color.FromArgb(255, 240, 230)
                            .Rows(i).Cells(9).Style.BackColor = Color.FromArgb(255, 240, 230)
                            .Rows(i).Cells(10).Style.BackColor = Color.FromArgb(235, 250, 235)
                            .Rows(i).Cells(11).Style.BackColor = Color.FromArgb(235, 250, 235)
                        Else
                            .Rows(i).Height = 25
                            ' On subtotal rows, cell 8 holds the group label built in the query.
                            ' It is right-aligned so it sits next to the totals.
                            .Rows(i).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Rows(i).Cells(8).Value = dt.Rows(i)("Last_Receive_DateTH").ToString
                            .Rows(i).Cells(9).Value = CDbl(dt.Rows(i)("Qty_in")).ToString("#,##0")
                            .Rows(i).Cells(10).Value = dt.Rows(i)("Last_Sale_DateTH").ToString
                            .Rows(i).Cells(11).Value = CDbl(dt.Rows(i)("Qty_Out")).ToString("#,##0")
                            ' The whole subtotal row is coloured blue on grey, including the empty
                            ' cells, to set it apart from detail rows.
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.ForeColor = Color.Blue
                                .Rows(i).Cells(j).Style.BackColor = Color.FromArgb(230, 230, 230)
                            Next
                        End If
                    Next
                End If
            End With

        Catch ex As Exception
            ' Any query or conversion error is shown in a message. Because rows were cleared
            ' earlier, the grid may be left partly filled.
            M_cd.msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block so the cursor is reset on both success and error.
        Cursor.Current = Cursors.Default
    End Sub


End Class
