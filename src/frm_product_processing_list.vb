' Lists processing bills in a grid with one row per processed-stock line. Each row is joined to
' its order, its processed material item and the product stock totals for its bill. The list is
' filtered by a date range, a free-text search and a processed location, and a bold grey totals
' row is appended at the end. Every query is written into the shared Sql variable just before the
' helper that runs it, so each assignment must stay directly ahead of its call. Activation reloads
' the location list and the grid, while the search box, the search button and a location change
' made by the user reload only the grid. A row click records the hidden bill_order_id, and the
' context menu's edit, delete and print items act on that id; edit and delete are refused once the
' bill appears in delivery records.
Imports System.ComponentModel
Public Class frm_product_processing_list
    ''' <summary>
    ''' Set for the duration of the Activated reload so that an activation arriving during it
    ''' returns at once.
    ''' </summary>
    Dim activating As Boolean = False
    ''' <summary>
    ''' Order id of the row last clicked, read from hidden column 1 and used as the key by every
    ''' context menu item; it is Nothing for the totals row, which has no value in that column.
    ''' </summary>
    Dim bill_order_id As String
    Private Sub frm_product_create_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The default range covers the current month, from its first day to its last.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = GetLastDayOfMonth(Today())


        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .Columns(0).Width = 40
            ' Column 1 holds bill_order_id. It is hidden from view, but the click handler still
            ' reads it.
            .Columns(1).Visible = False
            .Columns(2).Width = 40
        End With


    End Sub
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown

        ' Right-click moves the current cell and the selection to the row under the pointer, so
        ' the menu opened by CellMouseClick matches the highlighted row; clicks on headers or on
        ' empty space leave the selection as it was.
        If e.Button = MouseButtons.Right Then
            Dim HT As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If HT.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(HT.RowIndex).Cells(HT.ColumnIndex)
                DataGridView1.Rows(HT.RowIndex).Selected = True
            End If
        End If
    End Sub
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        ' Resets the shared dialog instance for a new bill. The caption and colour are set on
        ' every open because btn_edit_Click overwrites them on the same instance with its red edit
        ' caption.
        With frm_product_processing
            .Clear_TextBox()
            .genarate_Auto_number()
            .Clear_datagriview()
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Activated also fires when the edit or create dialog closes, which refreshes the list. The
    ''' location choice is kept while that location is still listed.
    ''' </summary>
    Private Sub frm_product_create_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True


        ' The current choice is saved first because refilling the items can change the displayed
        ' text.
        Dim selLocation As String = Combo_location.Text
        Sql = "select Distinct processed_location from tbl_material_stock_processed  Order by processed_location ASC"
        cmd_excuteComboBoxAndListBox(Combo_location)
        ' The catch-all entry is appended after the stored locations, and it is the value that
        ' turns the location filter off in Get_Data_To_GridView1.
        Combo_location.Items.Add("ทั้งหมด")
        ' On the first activation the text is empty, and a location whose last processed row has
        ' gone is no longer listed; both cases fall back to the catch-all entry.
        If Not Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        Combo_location.Text = selLocation
        Get_Data_To_GridView1()


        activating = False
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' A change made while the combo lacks focus, such as one made by code, is ignored; the
        ' Activated handler loads the grid itself after setting the text.
        If Combo_location.Focused = True Then
            Get_Data_To_GridView1()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Character 13 is Enter. Marking the key handled stops the text box from processing it
        ' further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Friend so that other forms can refresh this list. Each call rebuilds the grid from scratch,
    ''' including the totals row.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim Dtb1 As DataTable
                Dim dtb1_Begin As String = GetdateStart(DateTimePicker1.Value)
                Dim dtb1_End As String = GetdateStart(DateTimePicker2.Value)
                ' The search text passes through real_escape_string before it is placed between
                ' the % wildcards below.
                Dim _Search As String = real_escape_string(Txt_Search.Text)
                Dim Filter_Search As String = String.Empty
                ' BETWEEN includes both end dates. The text matches as a substring of any listed
                ' column; an empty search gives '%%', which matches any non-NULL value, so that
                ' case drops only rows where every searched column is NULL.
                Filter_Search = String.Format("POR.bill_date Between '{0}' AND '{1}' 
                    AND (POR.bill_number Like '%{2}%'
                    OR POR.bill_refereceNo Like '%{2}%'
                    OR POR.bill_refereceNo_order Like '%{2}%'
                    OR bill_remark Like '%{2}%'
                    OR processed_code Like '%{2}%'
                    OR processed_name Like '%{2}%'
                    OR processed_spec Like '%{2}%'
                    OR coil_number Like '%{2}%')", dtb1_Begin, dtb1_End, _Search)

                ' The location condition is added only when a real location is chosen. Doubling
                ' quotes keeps a name such as A'B inside the literal as 'A''B'. Bills with no
                ' processed rows have a NULL location, so they drop out whenever a location is
                ' chosen.
                If Combo_location.Text <> "ทั้งหมด" Then
                    Filter_Search += $" AND MSTP.processed_location = '{Replace(Combo_location.Text, "'", "''")}'"
                End If

                ' Total_qty sums each bill's product stock over all its rows, regardless of the
                ' date filter. The left joins keep orders that have no processed or stock rows. A
                ' bill with several processed rows appears once per row, newest bill numbers first
                ' and coils ascending within a bill.
                Sql = $"WITH Total_qty AS (
                        SELECT
                            bill_number,
                            SUM(quantity_in) AS Total_quantity_in,
                            SUM(weight_balance) AS Total_weight_balance
                        FROM
                            dbo.tbl_product_stock
                        GROUP BY
                            bill_number
                    )
                    SELECT
                        POR.bill_order_id,
                        POR.bill_number,
                        POR.bill_refereceNo,
                        POR.bill_refereceNo_order,
                        POR.bill_date,
                        POR.bill_weight_befor,
                        POR.bill_remark,
                        POR.bill_user,
                        MSTP.coil_number,
                        MSTP.processed_id,
                        MSTP.processed_location,
                        MSTP.processed_tap_qty,
                        MSTP.processed_tap_qty_out,
                        MSTP.processed_tap_qty_balance,
                        MSTP.processed_weight_unit,
                        MSTP.quantity_in,
                        MSTP.quantity_balance,
                        MRP.processed_code,
                        MRP.processed_name,
                        MRP.processed_spec,
                        MRP.processed_size,
                        MRP.processed_width_mm,
                        Total_qty.Total_quantity_in,
                        Total_qty.Total_weight_balance
                    FROM
                        dbo.tbl_product_order AS POR
                    LEFT OUTER JOIN
                        dbo.tbl_material_stock_processed AS MSTP ON POR.bill_number = MSTP.bill_number
                    LEFT OUTER JOIN
                        dbo.tbl_material_raw_processed AS MRP ON MSTP.processed_id = MRP.processed_id
                    LEFT OUTER JOIN
                        Total_qty ON MSTP.bill_number = Total_qty.bill_number
                    WHERE {Filter_Search} ORDER BY POR.bill_number DESC, POR.bill_order_id DESC, MSTP.coil_number ASC, MSTP.processed_id ASC"

                ' Runs the query just placed in Sql.
                Dtb1 = cmd_excuteTeDataTable()
                ' Clears the previous results, the old totals row among them, so that grid row i
                ' lines up with data row i below.
                .Rows.Clear()
                If Dtb1.Rows.Count > 0 Then
                    For i As Integer = 0 To Dtb1.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' The order id goes into hidden column 1, where the click handler reads
                        ' it.
                        .Rows(i).Cells(1).Value = Dtb1.Rows(i).Item("bill_order_id").ToString
                        ' Running number starting at 1.
                        .Rows(i).Cells(2).Value = i + 1
                        .Rows(i).Cells(3).Value = Dtb1.Rows(i).Item("processed_location").ToString
                        .Rows(i).Cells(4).Value = Dtb1.Rows(i).Item("coil_number").ToString
                        ' The custom pattern gives a two-digit day, an abbreviated month name and
                        ' a two-digit year.
                        .Rows(i).Cells(5).Value = Format(Dtb1.Rows(i).Item("bill_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(6).Value = Dtb1.Rows(i).Item("bill_number").ToString
                        .Rows(i).Cells(7).Value = Dtb1.Rows(i).Item("bill_refereceNo_order").ToString
                        .Rows(i).Cells(8).Value = Dtb1.Rows(i).Item("bill_refereceNo").ToString
                        .Rows(i).Cells(9).Value = Dtb1.Rows(i).Item("processed_code").ToString
                        .Rows(i).Cells(10).Value = Dtb1.Rows(i).Item("processed_name").ToString
                        .Rows(i).Cells(11).Value = Dtb1.Rows(i).Item("processed_spec").ToString
                        .Rows(i).Cells(12).Value = Dtb1.Rows(i).Item("processed_size").ToString
                        ' A bill with no matching processed or stock rows makes these columns
                        ' NULL through the left joins, and they are shown as 0.
                        ' "#,##0" renders 12345.6 as "12,346".
                        .Rows(i).Cells(13).Value = If(IsDBNull(Dtb1.Rows(i).Item("processed_tap_qty_out")), 0, CDbl(Dtb1.Rows(i).Item("processed_tap_qty_out"))).ToString("#,##0")
                        .Rows(i).Cells(14).Value = If(IsDBNull(Dtb1.Rows(i).Item("Total_quantity_in")), 0, CDbl(Dtb1.Rows(i).Item("Total_quantity_in"))).ToString("#,##0")
                        .Rows(i).Cells(15).Value = If(IsDBNull(Dtb1.Rows(i).Item("Total_weight_balance")), 0, CDbl(Dtb1.Rows(i).Item("Total_weight_balance"))).ToString("#,##0")
                        .Rows(i).Cells(16).Value = Dtb1.Rows(i).Item("bill_remark").ToString
                        .Rows(i).Cells(17).Value = Dtb1.Rows(i).Item("bill_user").ToString

                        ' Location, bill number, taps out and total quantity in are drawn in blue.
                        .Rows(i).Cells(3).Style.ForeColor = System.Drawing.Color.Blue
                        .Rows(i).Cells(6).Style.ForeColor = System.Drawing.Color.Blue
                        .Rows(i).Cells(13).Style.ForeColor = System.Drawing.Color.Blue
                        .Rows(i).Cells(14).Style.ForeColor = System.Drawing.Color.Blue
                    Next

                End If

                Dim sum_1 As Double
                Dim sum_2 As Double
                Dim sum_3 As Double
                ' Taken from grid column 13 rather than from the data table. Tap counts belong to
                ' each processed row, so unlike the two bill totals below they are not
                ' de-duplicated.
                sum_1 = Sum_Column_DataGridView(DataGridView1, 13)
                ' Per-bill totals repeat on every row of a bill, so each bill is counted once.
                Dim Counted_Bills As New System.Collections.Generic.HashSet(Of String)
                ' Example: a bill with three coil rows, each showing Total_quantity_in 120, adds
                ' 120 to sum_2 once rather than 360.
                For Each r As DataRow In Dtb1.Rows
                    If Counted_Bills.Add(r.Item("bill_number").ToString) Then
                        sum_2 += If(IsDBNull(r.Item("Total_quantity_in")), 0, CDbl(r.Item("Total_quantity_in")))
                        sum_3 += If(IsDBNull(r.Item("Total_weight_balance")), 0, CDbl(r.Item("Total_weight_balance")))
                    End If
                Next
                ' Groups thousands and rounds to whole numbers: 1234567.8 becomes "1,234,568" and
                ' 0 becomes "0".
                Dim Style1 As String = "###,###,##0"
                ' The row count before Add equals the index of the row that Add creates.
                Dim Row_Index As Integer = .Rows.Count
                .Rows.Add()
                .Rows(Row_Index).Height = 25
                ' The label sits in column 12, just left of the three totals in columns 13 to 15.
                .Rows(Row_Index).Cells(12).Value = "ยอดรวม"
                .Rows(Row_Index).Cells(12).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Rows(Row_Index).Cells(13).Value = Format(sum_1, Style1)
                .Rows(Row_Index).Cells(14).Value = Format(sum_2, Style1)
                .Rows(Row_Index).Cells(15).Value = Format(sum_3, Style1)

                ' Bold is applied from column 1 onward and the grey background from column 0, so
                ' the whole row is shaded but column 0 keeps regular weight.
                For i As Integer = 1 To .Columns.Count - 1
                    .Rows(Row_Index).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
                For i As Integer = 0 To .Columns.Count - 1
                    .Rows(Row_Index).Cells(i).Style.BackColor = System.Drawing.Color.LightGray
                Next


            End With
        Catch ex As Exception
            ' A failure in the query or the fill is reported with the exception text. Because rows
            ' are cleared before filling, the grid can be left partly filled.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Runs after the Try block in both outcomes, so the wait cursor is always reset.
        Cursor.Current = Cursors.Default

    End Sub
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks carry index -1 and are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim row_count As Integer = .Rows.Count
                bill_order_id = ""
                ' For the totals row the value is Nothing, and VB's <> treats Nothing as equal to
                ' "", so no menu opens there.
                bill_order_id = .Rows(e.RowIndex).Cells(1).Value
                Dim contextMenuPosition As Point = New Point(MousePosition.X, MousePosition.Y)

                If e.Button = MouseButtons.Left Then
                    ' A left click opens the menu only in the column whose header text is "..."; a
                    ' right click opens it on any cell. The menu is placed at the pointer's screen
                    ' position.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        If bill_order_id <> "" Then
                            ContextMenuStrip1.Show(contextMenuPosition)
                        End If
                    End If

                ElseIf e.Button = MouseButtons.Right Then

                    If e.Button = MouseButtons.Right Then
                        If bill_order_id <> "" Then
                            ContextMenuStrip1.Show(contextMenuPosition)
                        End If
                    End If
                End If


            End With

        End If
    End Sub
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        ' Looks up the bill number for the clicked order id. The row must still exist, because an
        ' empty result makes Rows(0) throw.
        Sql = $"select * from tbl_product_order Where bill_order_id='" & Replace(bill_order_id, "'", "''") & "'"
        Dim Dtb1 As DataTable = cmd_excuteTeDataTable()
        Dim bill_number As String = Dtb1.Rows(0).Item("bill_number").ToString

        ' Any delivery whose bill_refereceNo equals this bill number blocks editing, and the
        ' message quotes the first matching delivery number.
        Sql = "select * from tbl_product_delivery where bill_refereceNo='" & Replace(bill_number, "'", "''") & "'"
        Dim Dtb2 As DataTable = cmd_excuteTeDataTable()
        If Dtb2.Rows.Count > 0 Then
            msg_confirm("ไม่สามารถแก้ไขข้อมูล (" & bill_number & ") ได้ ! " & vbNewLine & vbNewLine & "เนื่องจากได้ส่งออกจำนวนสินค้าแล้ว (" & Dtb2.Rows(0).Item("bill_number").ToString & ")", "แจ้งเตือน")
        Else
            Cursor.Current = Cursors.WaitCursor
            With frm_product_processing

                ' Header fields come from the first row of this join. When a bill has several
                ' processed rows, only the first returned fills the dialog.
                Sql = $"select POR.* ,
                    MSTP.*,
		            MRP.*
                    from tbl_product_order POR 
                    LEFT JOIN tbl_material_stock_processed MSTP ON POR.bill_number=MSTP.bill_number 
                    LEFT JOIN tbl_material_raw_processed MRP ON MSTP.processed_id=MRP.processed_id
                    Where POR.bill_order_id='" & Replace(bill_order_id, "'", "''") & "'"
                Dim Dtb1_Show As DataTable = cmd_excuteTeDataTable()
                .txt_coil_number.Text = Dtb1_Show.Rows(0).Item("coil_number").ToString
                .txt_processed_code.Text = Dtb1_Show.Rows(0).Item("processed_code").ToString
                .lbl_material_id.Text = Dtb1_Show.Rows(0).Item("material_id").ToString
                .lbl_processed_id.Text = Dtb1_Show.Rows(0).Item("processed_id").ToString
                .lbl_bill_order_id.Text = Dtb1_Show.Rows(0).Item("bill_order_id").ToString

                .txt_processed_weight_unit.Text = Dtb1_Show.Rows(0).Item("processed_weight_unit").ToString
                .txt_processed_tap_qty.Text = Dtb1_Show.Rows(0).Item("processed_tap_qty_out").ToString
                ' Shows the bill's weight before processing, with thousands grouping. CDbl needs a
                ' non-NULL value here.
                .txt_quantity_balance.Text = CDbl(Dtb1_Show.Rows(0).Item("bill_weight_befor")).ToString("#,##0")
                .txt_location_befor.Text = Dtb1_Show.Rows(0).Item("bill_location_befor").ToString
                .txt_bill_number.Text = Dtb1_Show.Rows(0).Item("bill_number").ToString
                .txt_RefereceNO_slit_number.Text = Dtb1_Show.Rows(0).Item("bill_refereceNo").ToString
                .txt_RefereceNO_order_number.Text = Dtb1_Show.Rows(0).Item("bill_refereceNo_order").ToString
                ' The bill number box is disabled in edit mode so the bill's key cannot be
                ' changed.
                .txt_bill_number.Enabled = False
                ' bill_date is converted to text and then implicitly back to a date for the
                ' picker.
                .DateTimePicker1.Value = Dtb1_Show.Rows(0).Item("bill_date").ToString
                .txt_name.Text = Dtb1_Show.Rows(0).Item("processed_name").ToString
                .txt_spec_mat.Text = Dtb1_Show.Rows(0).Item("processed_spec").ToString
                .txt_size.Text = Dtb1_Show.Rows(0).Item("processed_size").ToString
                .txt_width_mm.Text = Dtb1_Show.Rows(0).Item("processed_width_mm").ToString
                .txt_bill_remark.Text = Dtb1_Show.Rows(0).Item("bill_remark").ToString

                ' Loads the bill's product stock lines together with their product details, one
                ' dialog grid row per stock line.
                Sql = $"select POR.*,
	                PST.*,
	                TP.*
	                from tbl_product_order POR
	                LEFT JOIN tbl_product_stock PST ON POR.bill_number=PST.bill_number LEFT JOIN tbl_product TP ON PST.product_id=TP.product_id
                    Where POR.bill_order_id='" & Replace(bill_order_id, "'", "''") & "'"
                Dim Dtb4 As DataTable = cmd_excuteTeDataTable()

                With .DataGridView1
                    .Rows.Clear()
                    If Dtb4.Rows.Count > 0 Then
                        For i As Integer = 0 To Dtb4.Rows.Count - 1
                            .Rows.Add()
                            .Rows(i).Height = 28
                            .Rows(i).Cells(1).Value = Dtb4.Rows(i).Item("product_id").ToString
                            .Rows(i).Cells(2).Value = i + 1
                            .Rows(i).Cells(3).Value = Dtb4.Rows(i).Item("product_group").ToString
                            .Rows(i).Cells(4).Value = Dtb4.Rows(i).Item("product_code").ToString
                            .Rows(i).Cells(5).Value = Dtb4.Rows(i).Item("product_name").ToString
                            .Rows(i).Cells(6).Value = Dtb4.Rows(i).Item("product_unit").ToString
                            .Rows(i).Cells(7).Value = Dtb4.Rows(i).Item("product_size").ToString
                            .Rows(i).Cells(8).Value = Dtb4.Rows(i).Item("product_remark").ToString

                            ' Each row gets its own combo cell with the fixed choices S1 to S4,
                            ' preselected to the stored product_location.
                            Dim combo As New DataGridViewComboBoxCell
                            combo.FlatStyle = FlatStyle.System
                            combo.Items.AddRange({"S1", "S2", "S3", "S4"})
                            combo.Value = Dtb4.Rows(i).Item("product_location").ToString
                            .Item(9, i) = combo
                            .Rows(i).Cells(10).Value = Dtb4.Rows(i).Item("quantity_in").ToString
                            .Rows(i).Cells(11).Value = Dtb4.Rows(i).Item("product_weight_unit").ToString
                            ' Line weight is quantity times unit weight, for example 12 × 25.5 =
                            ' 306, shown as "306".
                            .Rows(i).Cells(12).Value = CDbl(Dtb4.Rows(i).Item("quantity_in") * Dtb4.Rows(i).Item("product_weight_unit")).ToString("#,##0")


                            .Rows(i).Cells(12).Style.ForeColor = System.Drawing.Color.Blue
                            .Rows(i).Cells(2).Style.BackColor = System.Drawing.Color.WhiteSmoke
                            .Rows(i).Cells(3).Style.BackColor = System.Drawing.Color.WhiteSmoke
                            .Rows(i).Cells(4).Style.BackColor = System.Drawing.Color.WhiteSmoke
                            .Rows(i).Cells(5).Style.BackColor = System.Drawing.Color.WhiteSmoke
                            .Rows(i).Cells(6).Style.BackColor = System.Drawing.Color.WhiteSmoke
                            .Rows(i).Cells(7).Style.BackColor = System.Drawing.Color.WhiteSmoke
                        Next
                    End If

                End With

                ' Sums the tap balance per processed item and location, filtered to this item. An
                ' item held at several locations returns several rows, and only Rows(0) is used
                ' below.
                Sql = $"WITH tap_qty_balance AS (
                    SELECT processed_id,
                           processed_location,
                           SUM(processed_tap_qty_balance) AS processed_tap_qty_balance
                    FROM tbl_material_stock_processed 
                    GROUP BY processed_id, processed_location)
                    SELECT * FROM tap_qty_balance 
                    Where processed_id='" & Replace(Dtb1_Show.Rows(0).Item("processed_id").ToString, "'", "''") & "'"

                Dim Dtb3 As DataTable = cmd_excuteTeDataTable()

                ' The balance is stored in the Tag of the tap quantity box for the dialog. The
                ' dialog's grid is then totalled, and the button switches to the red edit caption
                ' before the dialog opens modally.
                .txt_processed_tap_qty.Tag = Dtb3.Rows(0).Item("processed_tap_qty_balance").ToString
                .Sum_total_DataGridView()
                .btn_confirm.Text = "แก้ไขข้อมูล"
                .btn_confirm.ForeColor = Color.Red
                .ShowDialog()
            End With

        End If

    End Sub
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click

        ' Delete makes the same order lookup and delivery check as edit before anything is
        ' removed.
        Sql = $"select * from tbl_product_order Where bill_order_id='" & Replace(bill_order_id, "'", "''") & "'"
        Dim Dtb1 As DataTable = cmd_excuteTeDataTable()
        Dim bill_number As String = Dtb1.Rows(0).Item("bill_number").ToString

        Sql = "select * from tbl_product_delivery where bill_refereceNo='" & Replace(bill_number, "'", "''") & "'"
        Dim Dtb2 As DataTable = cmd_excuteTeDataTable()
        If Dtb2.Rows.Count > 0 Then
            msg_confirm("ไม่สามารถแก้ไขข้อมูล (" & bill_number & ") ได้ ! " & vbNewLine & vbNewLine & "เนื่องจากได้ส่งออกจำนวนสินค้าแล้ว (" & Dtb2.Rows(0).Item("bill_number").ToString & ")", "แจ้งเตือน")
        Else

            ' Answering no leaves every table unchanged.
            If confirm("คุณต้องการลบรายการ ( " & bill_number & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

            Cursor.Current = Cursors.WaitCursor
            ' Deletes by bill number, so every order row carrying that number goes, not only the
            ' clicked id. If nothing was deleted, an error is shown and the related stock rows are
            ' left as they are.
            Sql = "delete from tbl_product_order where bill_number='" & Replace(bill_number, "'", "''") & "'"
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูล (" & bill_number & ") ได้ !", "ผิดพลาด")
            Else
                ' The bill's processed stock rows and then its product stock rows are deleted as
                ' separate statements, each only when its count is above zero.
                Sql = "select count (*) from tbl_material_stock_processed where bill_number='" & Replace(bill_number, "'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    Sql = "delete from tbl_material_stock_processed where bill_number='" & Replace(bill_number, "'", "''") & "'"
                    cmd_excuteNonquery()
                End If
                Sql = "select count (*) from tbl_product_stock where bill_number='" & Replace(bill_number, "'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    Sql = "delete from tbl_product_stock where bill_number='" & Replace(bill_number, "'", "''") & "'"
                    cmd_excuteNonquery()
                End If
                ' The grid is reloaded before the success message appears.
                Get_Data_To_GridView1()
                msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            End If
        End If


    End Sub
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click

        ' Printing works from the bill number of the clicked order, which must still exist for
        ' Rows(0) to succeed.
        Sql = $"select * from tbl_product_order Where bill_order_id='" & Replace(bill_order_id, "'", "''") & "'"
        Dim Dtb1 As DataTable = cmd_excuteTeDataTable()
        Dim bill_number As String = Dtb1.Rows(0).Item("bill_number").ToString
        Fuc_Print_product_processing(bill_number)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Captions are reset on every opening so that a restricted suffix left by an earlier
        ' opening is removed when the permission now holds.
        btn_edit.Text = "2. แก้ไขข้อมูล"
        btn_delete.Text = "3. ลบออก"
        ' Permission "Chk_19" gates only edit and delete. The print item is not changed here.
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
