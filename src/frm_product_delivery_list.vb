Imports System.ComponentModel
Public Class frm_product_delivery_list
    ''' <summary>
    ''' Id of the delivery bill chosen by the last cell click, read from hidden column 1; the edit,
    ''' delete and print items use it, and it stays empty (or Nothing) when no bill row was clicked.
    ''' </summary>
    Dim bill_delivery_id As String
    ''' <summary>
    ''' Gate for the Activated reload. Only a successful Get_Data_To_GridView1 clears it, so its
    ''' value tells whether the last load finished.
    ''' </summary>
    Dim skip_next_activated_reload As Boolean = False
    Private Sub frm_product_delivery_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range is the current month. Load runs before the first Activated, so the
        ' first grid load already uses these dates.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            '====AutoSize Width Columns
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 40
        End With
    End Sub

    ''' <summary>
    ''' A right click on a cell makes that cell current and selects its row before CellMouseClick
    ''' opens the menu, so the highlighted row matches the row acted on. Clicks on headers or empty
    ''' space are ignored.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If (e.Button = MouseButtons.Right) Then
            Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If (hti.Type = DataGridViewHitTestType.Cell) Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resets the entry dialog for a new bill and shows it modally. When it closes and this form is
    ''' activated again, the Activated handler reloads the list.
    ''' </summary>
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With frm_product_delivery
            .Clear_TextBox()
            .genarate_Auto_number()

            .Clear_datagriview()

            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With

    End Sub

    Private Sub frm_product_create_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' A load that fails (its message box also activates the form) stops these reloads until one succeeds.
        If skip_next_activated_reload Then Exit Sub
        ' Setting the flag before the call also stops an activation raised during the load from
        ' starting a second load.
        skip_next_activated_reload = True
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the Enter key from reaching the text box, so Enter
            ' only starts the search.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Friend so other forms can refresh this list. It builds the filter, runs the query and
    ''' refills DataGridView1. It then appends a grey, bold summary row. Each query is assigned to
    ''' Sql just before the cmd_excute call that follows, so that order must be kept.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim datestart As String = GetdateStart(DateTimePicker1.Value)
                Dim dateend As String = GetdateStart(DateTimePicker2.Value)
                ' The search text goes through real_escape_string and then into every LIKE
                ' pattern. An empty box gives '%%', which matches any non-null value, so the date
                ' range alone then filters rows.
                Dim xSearch As String = real_escape_string(Txt_Search.Text)
                Dim Filter_Date As String = "pd.bill_date Between '" & datestart & "' AND '" & dateend & "' 
                    AND (pd.bill_number Like '%" & xSearch & "%'
                    OR bill_refereceNo Like '%" & xSearch & "%'
                    OR bill_remark Like '%" & xSearch & "%'
                    OR coil_number Like '%" & xSearch & "%'
                    OR ct.customer_code Like '%" & xSearch & "%'
                    OR ct.customer_phone Like '%" & xSearch & "%'
                    OR ct.customer_name Like '%" & xSearch & "%')"

                ' StockSummary totals stock lines per bill and coil. Weight is unit weight times
                ' quantity, cast to DECIMAL(10,2). The left join gives one grid row per coil of a
                ' bill, so a bill with two coils shows twice, each with its own totals. A bill
                ' with no stock lines still appears, with null coil and totals.
                Sql = String.Format("WITH StockSummary AS (
                        SELECT
                            bill_number,
		                    coil_number,
                            SUM(quantity_out) AS total_quantity_out,
                            SUM(CAST(product_weight_unit_out * quantity_out AS DECIMAL(10, 2))) AS total_weight_out
                        FROM 
                            tbl_product_stock
                        GROUP BY 
                            bill_number,
		                    coil_number
                    )
                    SELECT
                        pd.bill_delivery_id,
                        pd.bill_number,
                        pd.bill_refereceNo,
                        pd.customer_id,
                        pd.bill_date,
                        pd.bill_remark,
                        pd.bill_user,
	                    ss.coil_number,
	                    ss.total_quantity_out,
                        ss.total_weight_out,
	                    ct.*
                    FROM
                        tbl_product_delivery pd
                    LEFT JOIN
                        StockSummary ss ON pd.bill_number = ss.bill_number
                    LEFT JOIN
                        tbl_customer ct ON pd.customer_id=ct.customer_id
                    WHERE {0} ORDER BY pd.bill_number DESC, pd.bill_delivery_id DESC, ss.coil_number ASC", Filter_Date)
                Dim Dt As DataTable = cmd_excuteTeDataTable()

                '=============
                .Rows.Clear()
                ' The grid was just cleared, so grid row i lines up with table row i.
                If Dt.Rows.Count > 0 Then
                    For i As Integer = 0 To Dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = Dt.Rows(i)("bill_delivery_id").ToString
                        ' The running number is 1-based and counts coil rows, not bills.
                        .Rows(i).Cells(2).Value = (i + 1)
                        .Rows(i).Cells(3).Value = Dt.Rows(i)("coil_number").ToString '=Coil number
                        ' Shows day, abbreviated month name and two-digit year.
                        .Rows(i).Cells(4).Value = Format(Dt.Rows(i)("bill_date"), "dd MMM yy").ToString 'วันที่
                        .Rows(i).Cells(5).Value = Dt.Rows(i)("bill_number").ToString '=bill_number
                        .Rows(i).Cells(6).Value = Dt.Rows(i)("bill_refereceNo").ToString
                        .Rows(i).Cells(7).Value = Dt.Rows(i)("customer_code").ToString() 'customer code
                        .Rows(i).Cells(8).Value = Dt.Rows(i)("customer_name").ToString & "  " & Dt.Rows(i)("customer_phone").ToString() 'customer name
                        ' Null totals, from a bill with no stock lines, show as 0. "#,##0" rounds
                        ' to whole numbers, so 1234.56 shows as "1,235".
                        .Rows(i).Cells(9).Value = If(IsDBNull(Dt.Rows(i)("total_quantity_out")), 0.0, CDbl(Dt.Rows(i)("total_quantity_out"))).ToString("#,##0") '"total_quantity_out
                        .Rows(i).Cells(10).Value = If(IsDBNull(Dt.Rows(i)("total_weight_out")), 0.0, CDbl(Dt.Rows(i)("total_weight_out"))).ToString("#,##0") '"total_weight_out
                        .Rows(i).Cells(11).Value = Dt.Rows(i)("bill_remark").ToString() 'remark
                        .Rows(i).Cells(12).Value = Dt.Rows(i)("bill_user").ToString() 'user
                        '=============set forecolor
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(9).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(10).Style.ForeColor = Color.Blue
                    Next
                End If
                ' Both sums are read from grid columns 9 and 10, not from Dt. They are taken
                ' before the summary row exists, so it is not counted in itself.
                Dim Sum_Moneys As Double = Sum_Column_DataGridView(DataGridView1, 9)
                Dim Sum_Weights As Double = Sum_Column_DataGridView(DataGridView1, 10)
                Dim formatString As String = "###,###,##0"
                ' Rows.Add appends at the end, so the current count is the index the summary row
                ' will get. For example, 3 data rows give SumRow = 3.
                Dim SumRow As Integer = DataGridView1.Rows.Count
                .Rows.Add()
                .Rows(SumRow).Height = 25
                .Rows(SumRow).Cells(8).Value = "ยอดรวม"
                .Rows(SumRow).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(SumRow).Cells(9).Value = Format(Sum_Moneys, formatString)
                .Rows(SumRow).Cells(10).Value = Format(Sum_Weights, formatString)

                ' Bold starts at column 1, while the grey background below covers every column,
                ' including column 0.
                For num = 1 To .Columns.Count - 1
                    .Rows(SumRow).Cells(num).Style.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Bold)
                Next

                For num = 0 To .Columns.Count - 1
                    .Rows(SumRow).Cells(num).Style.BackColor = Color.LightGray
                Next


            End With
            ' Reached only when no exception was thrown. This re-arms the Activated reload.
            skip_next_activated_reload = False
        Catch ex As Exception
            ' On failure the flag stays set, and the cursor is still reset below because that line
            ' sits outside the Try.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Header clicks have index -1 and are skipped. The clicked row's column 1 becomes
    ''' bill_delivery_id. The summary row leaves that cell empty, and VB compares Nothing equal to
    ''' "", so clicking it never opens the menu.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim rowCnt As Integer = .Rows.Count
                '---ส่วนของการ click เลือก Row
                bill_delivery_id = ""
                If e.RowIndex >= 0 Then
                    bill_delivery_id = .Rows(e.RowIndex).Cells(1).Value
                End If

                '--สร้างตำแหน่งของ Menu
                Dim pos As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)

                ' A left click opens the menu only in the column headed "...". A right click opens
                ' it in any column.
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        If bill_delivery_id <> "" Then
                            ContextMenuStrip1.Show(pos)
                        End If

                    End If

                ElseIf e.Button = Windows.Forms.MouseButtons.Right Then

                    If e.Button = Windows.Forms.MouseButtons.Right Then
                        If bill_delivery_id <> "" Then
                            ContextMenuStrip1.Show(pos)
                        End If
                    End If

                End If

            End With
        End If

    End Sub

    ''' <summary>
    ''' Fills the entry dialog for editing. It loads the bill header by bill_delivery_id and then
    ''' the stock lines by that bill's number. It totals them with Sum_total_DataGridView and shows
    ''' the dialog modally. The code reads row 0 directly, so it expects the id to match a bill.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_product_delivery
            '===เอาข้อมูล output master มา
            Sql = String.Format("SELECT
                pd.bill_delivery_id,
                pd.bill_number,
                pd.bill_refereceNo,
                pd.customer_id,
                pd.bill_date,
                pd.bill_remark,
                pd.bill_user,
	            ct.*
            FROM
                tbl_product_delivery pd
            LEFT JOIN
                tbl_customer ct ON pd.customer_id=ct.customer_id
                    Where pd.bill_delivery_id='" & bill_delivery_id & "'")
            Dim Dt_product As DataTable = cmd_excuteTeDataTable()
            .lbl_customer_id.Text = Dt_product.Rows(0)("customer_id").ToString
            .txt_customer_code.Text = Dt_product.Rows(0)("customer_code").ToString
            .txt_customer_name.Text = Dt_product.Rows(0)("customer_name").ToString
            ' Address, phone and tax id are joined with no separator into one text box.
            .txt_customer_add.Text = Dt_product.Rows(0)("customer_add").ToString & Dt_product.Rows(0)("customer_phone").ToString & Dt_product.Rows(0)("customer_taxid").ToString
            .lbl_bill_delivery_id.Text = Dt_product.Rows(0)("bill_delivery_id").ToString
            .txt_bill_number.Text = Dt_product.Rows(0)("bill_number").ToString 'เลขที่ใบส่งของ
            .txt_bill_number_RefereceNO.Text = Dt_product.Rows(0)("bill_refereceNo").ToString
            ' The bill number box is locked because the stock lines are tied to the bill by this
            ' number.
            .txt_bill_number.Enabled = False

            ' The date goes through ToString and relies on VB's implicit String-to-Date
            ' conversion.
            .DateTimePicker1.Value = Dt_product.Rows(0)("bill_date").ToString
            .txt_bill_remark.Text = Dt_product.Rows(0)("bill_remark").ToString

            '===set ข้อมูลรายการสินค้า ลง Gridview
            Sql = String.Format("SELECT 
                PST.product_id,
                PST.bill_number,
                PST.product_date,
                PST.coil_number,
                PST.product_location,
                PST.product_weight_unit,
                PST.product_weight_unit_out,
                PST.quantity_out,
                PST.product_remark,
                PT.product_code,
                PT.product_name,
                PT.product_group,
                PT.product_size,
                PT.product_unit,
                CAST(PST.product_weight_unit_out * PST.quantity_out AS DECIMAL(10, 2)) AS total_weight_out
            FROM 
                dbo.tbl_product_stock AS PST
            INNER JOIN 
                dbo.tbl_product AS PT 
                ON PST.product_id = PT.product_id
                    Where PST.bill_number='" & Dt_product.Rows(0)("bill_number").ToString & "'")
            ' INNER JOIN drops stock lines whose product_id has no row in tbl_product, so those
            ' lines do not show in the dialog.
            Dim Dt_product_list As DataTable = cmd_excuteTeDataTable()
            With .DataGridView1
                .Rows.Clear()
                If Dt_product_list.Rows.Count > 0 Then
                    For a As Integer = 0 To Dt_product_list.Rows.Count - 1
                        .Rows.Add()
                        .Rows(a).Height = 28
                        .Rows(a).Cells(1).Value = Dt_product_list.Rows(a)("product_id").ToString
                        .Rows(a).Cells(2).Value = (a + 1)
                        .Rows(a).Cells(3).Value = Dt_product_list.Rows(a)("product_location").ToString
                        .Rows(a).Cells(4).Value = Dt_product_list.Rows(a)("coil_number").ToString
                        .Rows(a).Cells(5).Value = Dt_product_list.Rows(a)("product_code").ToString
                        .Rows(a).Cells(6).Value = Dt_product_list.Rows(a)("product_name").ToString

                        .Rows(a).Cells(7).Value = Dt_product_list.Rows(a)("product_unit").ToString
                        .Rows(a).Cells(8).Value = Dt_product_list.Rows(a)("product_size").ToString
                        .Rows(a).Cells(9).Value = Dt_product_list.Rows(a)("product_weight_unit_out").ToString
                        .Rows(a).Cells(10).Value = Dt_product_list.Rows(a)("product_remark").ToString

                        ' This column holds the per-line weight computed in SQL. It is the same
                        ' product as in the list query's StockSummary.
                        .Rows(a).Cells(11).Value = Dt_product_list.Rows(a)("total_weight_out").ToString 'total weight

                        ' Cells 2 to 9 are shaded WhiteSmoke. Cells 10 (remark) and 11 (total
                        ' weight) keep the default background.
                        .Rows(a).Cells(2).Style.BackColor = Color.WhiteSmoke
                        .Rows(a).Cells(3).Style.BackColor = Color.WhiteSmoke
                        .Rows(a).Cells(4).Style.BackColor = Color.WhiteSmoke
                        .Rows(a).Cells(5).Style.BackColor = Color.WhiteSmoke
                        .Rows(a).Cells(6).Style.BackColor = Color.WhiteSmoke
                        .Rows(a).Cells(7).Style.BackColor = Color.WhiteSmoke
                        .Rows(a).Cells(8).Style.BackColor = Color.WhiteSmoke
                        .Rows(a).Cells(9).Style.BackColor = Color.WhiteSmoke
                    Next
                End If

            End With

            ' Totals are computed only after the grid is filled, so they cover all loaded lines.
            .Sum_total_DataGridView()

            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' The bill number is read first so it can appear in the confirmation and be used to find the
    ''' stock lines. Stock lines link to the bill by number, not by id.
    ''' </summary>
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Sql = String.Format("select * from tbl_product_delivery Where bill_delivery_id='" & bill_delivery_id & "'")
        Dim Dt_out_stock As DataTable = cmd_excuteTeDataTable()
        Dim numbillout As String = Dt_out_stock.Rows(0)("bill_number").ToString
        If confirm("คุณต้องการลบรายการ ( " & numbillout & " ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Sql = "delete from tbl_product_delivery where bill_delivery_id='" & bill_delivery_id & "'"
        ' Stock lines are removed only when the header delete affected at least one row. The count
        ' query avoids a delete when the bill has no lines.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูล (" & numbillout & ") ได้ !", "ผิดพลาด")
        Else
            Sql = "select count (*) from tbl_product_stock where bill_number='" & numbillout & "'"
            Dim totalRows = cmd_excuteScalar()
            If totalRows > 0 Then
                Sql = "delete from tbl_product_stock where bill_number='" & numbillout & "'"
                cmd_excuteNonquery()
            End If
            ' Reloading here also clears the skip flag if it was still set.
            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        ' Printing uses the bill number, looked up from the chosen bill_delivery_id.
        Sql = String.Format("select * from tbl_product_delivery Where bill_delivery_id='" & bill_delivery_id & "'")
        Dim Dt_out_stock As DataTable = cmd_excuteTeDataTable()
        Dim numbillout As String = Dt_out_stock.Rows(0)("bill_number").ToString
        Call Fuc_Print_product_delivery(numbillout)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The captions are reset on each opening so a "restricted" suffix from an earlier opening
        ' does not stay.
        btn_edit.Text = "2. แก้ไขข้อมูล"
        btn_delete.Text = "3. ลบออก"
        ' Permission "Chk_19" gates edit and delete. The print item is not touched here.
        If HasPermission("Chk_19") = True Then
            btn_edit.Enabled = True
            btn_delete.Enabled = True
        Else
            btn_edit.Enabled = False
            btn_delete.Enabled = False

            btn_edit.Text = "2. แก้ไขข้อมูล(จำกัดสิทธิ์)"
            btn_delete.Text = "3. ลบออก(จำกัดสิทธิ์)"
        End If
    End Sub
End Class
