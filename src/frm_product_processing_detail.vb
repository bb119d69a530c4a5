' Lists product stock rows linked to product order bills within a date range, on a form with a
' grid, two filter combos and a search box. Each activation refills both combos and then reloads
' the grid. The search box, the button and the combos all call Get_Data_To_GridView1, which reads
' the date pickers and filters, builds one SQL query and fills the grid row by row. Queries go
' through the shared Sql value, so Sql must be set just before each helper call that runs it. The
' grid always ends with a gray totals row for quantity and total weight.
Imports ElvoVio._0._0.M_cd
Imports ElvoVio._0._0.M_gn

Public Class frm_product_processing_detail
    ''' <summary>
    ''' True only while the Activated handler is doing its reload, so a nested activation during
    ''' that reload returns at once.
    ''' </summary>
    Private activating As Boolean = False
    Private Sub frm_product_processing_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range is the whole current month. Changing a picker does not reload the
        ' grid; the new dates apply on the next search.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 0 holds each row's bill_order_id and stays hidden; column 1 holds the running
            ' row number.
            .Columns(0).Visible = False

            .Columns(1).Width = 50

        End With
    End Sub
    ''' <summary>
    ''' A right click on a cell makes that cell current and selects its whole row, as a left click
    ''' would. Right clicks on headers or empty space change nothing.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim HitInfo As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If HitInfo.Type = DataGridViewHitTestType.Cell Then
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(HitInfo.RowIndex).Cells(HitInfo.ColumnIndex)
                Me.DataGridView1.Rows(HitInfo.RowIndex).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' This runs every time the form is activated, so the lists are refilled and the grid is
    ''' reloaded each time. The chosen location is kept while it is still listed.
    ''' </summary>
    Private Sub frm_material_order_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        '----------------ที่เก็บสินค้า-----------------------
        Dim selLocation As String = Combo_location.Text
        ' The query is placed in Sql before the helper is called, because the helper is given only
        ' the combo to fill.
        Sql = "select Distinct product_location from tbl_product_stock  Order by product_location ASC"
        cmd_excuteComboBoxAndListBox(Combo_location)
        ' The sentinel entry is added after the database values. While it is shown,
        ' Get_Data_To_GridView1 adds no location filter.
        Combo_location.Items.Add("ทั้งหมด")
        If Not Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        Combo_location.Text = selLocation
        '--------------------------Group กลุ่ม หมวดหมู่ต่างๆ----------
        Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
        cmd_excuteComboBoxAndListBox(Combo_group_name)
        Combo_group_name.Items.Add("ทั้งหมด")
        ' Unlike the location, the group filter goes back to the sentinel on every activation.
        Combo_group_name.Text = "ทั้งหมด"
        Get_Data_To_GridView1()
        activating = False
    End Sub
    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Only a change the user makes while the combo has focus reloads the grid. Text set by
        ' code in the Activated handler does not start a second query.
        If Combo_location.Focused Then Get_Data_To_GridView1()

    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_group_name.SelectedIndexChanged
        If Combo_group_name.Focused Then Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search, and marking the key handled stops it from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try

            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim dateStart As String = GetdateStart(DateTimePicker1.Value)
                ' The end date is moved one day ahead and compared with <, so every bill on the
                ' last picked day is counted. With pickers on the 1st and the 31st, the range runs
                ' up to, but not including, the day after the 31st.
                Dim dateEnd As String = GetdateStart(DateTimePicker2.Value.AddDays(1))
                ' The search text is escaped before it goes into the quoted LIKE patterns. An
                ' empty box gives '%%', which matches any non-null value, so then the date range
                ' does the filtering.
                Dim key As String = real_escape_string(Txt_Search.Text)
                Dim sql_where As String = "POR.bill_date >= '" & dateStart & "' AND POR.bill_date < '" & dateEnd & "' 
                    AND (POR.bill_number Like '%" & key & "%'
                    OR product_code Like '%" & key & "%'
                    OR product_name Like '%" & key & "%'
                    OR product_size Like '%" & key & "%'
                    OR PST.coil_number Like '%" & key & "%')"
                ' Each filter is added only when its combo shows something other than the sentinel
                ' entry, and its value is escaped before it is quoted.
                If Combo_location.Text <> "ทั้งหมด" Then sql_where &= String.Format(" AND product_location = '{0}'", real_escape_string(Combo_location.Text))
                If Combo_group_name.Text <> "ทั้งหมด" Then sql_where &= String.Format(" AND product_group = '{0}'", real_escape_string(Combo_group_name.Text))

                ' total_weight is worked out in SQL as quantity_in times product_weight_unit; a
                ' quantity of 3 and a unit weight of 250.4 give 751.2. The newest bill numbers
                ' come first, then coils and product codes in ascending order.
                Sql = String.Format("SELECT 
                    POR.bill_order_id, 
                    POR.bill_number, 
                    POR.bill_date,
                    PST.product_id, 
                    PST.product_location, 
			        PST.coil_number,
                    PST.product_weight_unit, 
                    PST.quantity_in,
			        (PST.quantity_in * product_weight_unit)as total_weight,
                    PST.product_remark,
                    PT.product_code, 
                    PT.product_name, 
                    PT.product_group, 
                    PT.product_size, 
                    PT.product_unit
                FROM 
                    dbo.tbl_product_order AS POR 
                    LEFT OUTER JOIN dbo.tbl_material_stock_processed AS MSTP 
                        ON POR.bill_number = MSTP.bill_number 
                    LEFT OUTER JOIN dbo.tbl_material_raw_processed AS MRP 
                        ON MSTP.processed_id = MRP.processed_id 
                    LEFT OUTER JOIN dbo.tbl_product_stock AS PST 
                        ON POR.bill_number = PST.bill_number 
                    LEFT OUTER JOIN dbo.tbl_product AS PT 
                        ON PST.product_id = PT.product_id
                    WHERE {0} ORDER BY POR.bill_number DESC, POR.bill_order_id DESC, PST.coil_number ASC, PT.product_code ASC", sql_where)
                Dim dtt As DataTable = cmd_excuteTeDataTable()
                ' The grid is cleared before it is filled, so grid row i lines up with table row i
                ' in the loop below.
                .Rows.Clear()
                If dtt.Rows.Count > 0 Then

                    For i As Integer = 0 To dtt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 26
                        .Rows(i).Cells(0).Value = dtt.Rows(i).Item("bill_order_id").ToString
                        .Rows(i).Cells(1).Value = i + 1 ' ลำดับ
                        .Rows(i).Cells(2).Value = dtt.Rows(i).Item("product_location").ToString
                        .Rows(i).Cells(3).Value = dtt.Rows(i).Item("coil_number").ToString
                        .Rows(i).Cells(4).Value = Format(dtt.Rows(i).Item("bill_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(5).Value = dtt.Rows(i).Item("bill_number").ToString
                        .Rows(i).Cells(6).Value = dtt.Rows(i).Item("product_group").ToString
                        .Rows(i).Cells(7).Value = dtt.Rows(i).Item("product_code").ToString
                        .Rows(i).Cells(8).Value = dtt.Rows(i).Item("product_name").ToString
                        .Rows(i).Cells(9).Value = dtt.Rows(i).Item("product_unit").ToString
                        .Rows(i).Cells(10).Value = dtt.Rows(i).Item("product_size").ToString
                        ' "#,##0" rounds to whole numbers with separators, so 1234.6 shows as
                        ' "1,235". A DBNull value is shown as 0.
                        .Rows(i).Cells(11).Value = If(IsDBNull(dtt.Rows(i).Item("quantity_in")), 0.0, CDbl(dtt.Rows(i).Item("quantity_in"))).ToString("#,##0")
                        .Rows(i).Cells(12).Value = If(IsDBNull(dtt.Rows(i).Item("product_weight_unit")), 0.0, CDbl(dtt.Rows(i).Item("product_weight_unit"))).ToString("#,##0")
                        ' total_weight is NULL whenever either factor is NULL, so such rows show 0
                        ' here even if the other value is set.
                        .Rows(i).Cells(13).Value = If(IsDBNull(dtt.Rows(i).Item("total_weight")), 0.0, CDbl(dtt.Rows(i).Item("total_weight"))).ToString("#,##0")
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(13).Style.ForeColor = Color.Blue
                    Next
                End If
                Dim Total As Double
                Dim SumTotal As Double
                ' The sums are taken before the totals row is added, so that row never counts
                ' toward itself. They read columns 11 and 13, which by now hold formatted text.
                Total = Sum_Column_DataGridView(DataGridView1, 11)
                SumTotal = Sum_Column_DataGridView(DataGridView1, 13)

                ' With this pattern, 1234567 shows as "1,234,567" and 0 shows as "0".
                Dim formatNumber As String = "###,###,##0"
                Dim row As Integer = .Rows.Count
                ' The totals row is added even when the query returned no rows. Its label sits in
                ' column 10, next to the two sums.
                .Rows.Add()
                .Rows(row).Height = 25
                .Rows(row).Cells((10)).Value = "ยอดรวม"
                .Rows(row).Cells((10)).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(row).Cells((11)).Value = Format((Total), formatNumber)
                .Rows(row).Cells((13)).Value = Format((SumTotal), formatNumber)
                ' Bold starts at column 1 because column 0 is hidden, while the gray background
                ' below covers every column.
                For c As Integer = 1 To .Columns.Count - 1
                    .Rows(row).Cells(c).Style.Font = New Font("Tahoma", 10, System.Drawing.FontStyle.Bold)
                Next

                For c As Integer = 0 To .Columns.Count - 1
                    .Rows(row).Cells(c).Style.BackColor = Color.LightGray
                Next
            End With


        Catch ex As Exception
            ' Any failure while querying or filling shows the exception text in a message. The
            ' grid keeps whatever rows were added before the failure.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is reset after the Try block, so it returns to the default on both the normal
        ' path and the failure path.
        Cursor.Current = Cursors.Default
    End Sub

End Class
