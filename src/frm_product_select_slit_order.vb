''' <summary>
''' Lets the user pick one grouped stock entry of processed slit coil and hands it to one of two
''' other forms. Get_Data_To_GridView1 rebuilds the grid from a grouped stock query and ends it with
''' a bold grey total row. It runs when the form activates, when Enter is pressed in the search box,
''' when the search button is clicked or when the user picks a location. A click in the select
''' column, or a double-click on a row, records processed_id and coil_number in fields.
''' processed_select then re-reads that entry and, depending on the title label, adds it to
''' frm_order_ad's DataGridView2 or fills frm_product_processing's fields, then closes this form.
''' The loading_query flag is shared between the query method and the Activated handler to block a
''' nested refresh.
''' </summary>
Public Class frm_product_select_slit_order
    ''' <summary>
    ''' Set from hidden column 0 of the clicked row; an empty value means nothing selectable was
    ''' clicked, so processed_select is skipped.
    ''' </summary>
    Dim processed_id As String
    ''' <summary>
    ''' Set from column 3 only by CellClick; processed_select uses it together with processed_id to
    ''' find one grouped stock entry.
    ''' </summary>
    Dim coil_number As String ' เพิ่มตัวแปร coil_number
    ''' <summary>
    ''' Guard flag set for the whole run of Get_Data_To_GridView1 and read by the Activated handler.
    ''' </summary>
    Private loading_query As Boolean = False

    Private Sub frm_product_select_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The column indices here match the cells Get_Data_To_GridView1 fills: column 0 holds
        ' processed_id and column 5 the name, and both are hidden.
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 90
            .Columns(5).Visible = False

            .Columns(12).Width = 60

        End With

        ' cmd_excuteComboBoxAndListBox takes no query argument and is called right after the
        ' shared Sql is assigned, so this order of steps must be kept.
        Sql = "select Distinct processed_location from tbl_material_stock_processed " &
              " Order by processed_location ASC"
        cmd_excuteComboBoxAndListBox(Combo_location)
        ' The extra entry is appended after the database values and made the default;
        ' Get_Data_To_GridView1 compares against this exact text to skip the location filter.
        Combo_location.Items.Add("ทั้งหมด")
        Combo_location.Text = "ทั้งหมด"
    End Sub

    Private Sub frm_product_select_slit_order_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Because closing clears the product labels, the code that reopens this form must set them
        ' again; processed_select matches order rows against lbl_product_id.
        lbl_product_id.Text = ""
        lbl_product_name.Text = ""


    End Sub


    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        ' A right-click does not move the current cell by itself, so the hit test makes the cell
        ' under the pointer current and selects its row; clicks on headers or empty space are
        ' ignored.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The grid is queried again every time the window gets focus, except when a message box
    ''' shown during the query closes.
    ''' </summary>
    Private Sub frm_processed_raw_select_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If loading_query Then Exit Sub
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Only a change made while the box has focus refreshes the grid, so setting
        ' Combo_location.Text in Load does not run the query and the first load is left to the
        ' Activated handler.
        If Combo_location.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; marking the key handled keeps it from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()

        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        ' The flag is set before the Try and cleared after it, and the Catch does not rethrow, so
        ' the flag and the cursor are reset on both success and failure.
        loading_query = True
        Try
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            With DataGridView1
                ' กรองอักขระพิเศษในคำค้นหา
                Dim search_text As String = real_escape_string(Txt_Search.Text)
                ' The search text has passed through real_escape_string before it goes into the
                ' LIKE patterns; an empty box gives '%%', which matches any non-null value in the
                ' seven columns.
                Dim Sql_search As String = $"(processed_code Like '%{search_text}%' 
                    OR processed_name Like '%{search_text}%' 
                    OR processed_spec Like '%{search_text}%' 
                    OR processed_size Like '%{search_text}%'
                    OR processed_width_mm Like '%{search_text}%' 
                    OR processed_location Like '%{search_text}%' 
                    OR coil_number Like '%{search_text}%')"

                ' เพิ่มเงื่อนไขตามสถานที่เก็บ
                If Combo_location.Text <> "ทั้งหมด" Then
                    ' Each AND applies to the whole parenthesised OR group, so the location and
                    ' balance limits hold for every text match.
                    Sql_search += $" AND processed_location = '{real_escape_string(Combo_location.Text)}'"
                End If

                ' เพิ่มเงื่อนไขเพิ่มเติม
                Sql_search += " AND quantity_balance > 0"

                ' SQL Query ใหม่
                Sql = $"WITH MSTP AS (
        SELECT coil_number,
               processed_id,
               processed_location,
               SUM(processed_tap_qty_balance) AS processed_tap_qty_balance,
               SUM(quantity_in) AS quantity_in,
               SUM(quantity_out) AS quantity_out,
               SUM(quantity_balance) AS quantity_balance
        FROM tbl_material_stock_processed 
        GROUP BY coil_number,processed_id, processed_location)
        SELECT * FROM MSTP 
        INNER JOIN tbl_material_raw_processed MRP ON MSTP.processed_id = MRP.processed_id 
        WHERE {Sql_search} Order By processed_location,coil_number"

                ' The executor is called with no query argument, right after the shared Sql is set
                ' above.
                Dim Tb As DataTable = cmd_excuteTeDataTable()

                ' Clearing first keeps grid row i aligned with DataTable row i in the loop below.
                .Rows.Clear()

                ' เพิ่มข้อมูลลงใน DataGridView
                If Tb.Rows.Count > 0 Then


                    ' เพิ่มแถวใหม่ และกำหนดความสูงของแถว
                    For i As Integer = 0 To Tb.Rows.Count - 1

                        ' Add a new row
                        .Rows.Add()

                        .Rows(i).Height = 28

                        ' Assign values to cells
                        .Rows(i).Cells(0).Value = Tb.Rows(i)("processed_id").ToString()
                        ' Column 1 holds a 1-based running number, not a database value.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Tb.Rows(i)("processed_location").ToString()
                        .Rows(i).Cells(3).Value = Tb.Rows(i)("coil_number").ToString()
                        .Rows(i).Cells(4).Value = Tb.Rows(i)("processed_code").ToString()
                        .Rows(i).Cells(5).Value = Tb.Rows(i)("processed_name").ToString()
                        .Rows(i).Cells(6).Value = Tb.Rows(i)("processed_spec").ToString()
                        .Rows(i).Cells(7).Value = Tb.Rows(i)("processed_size").ToString()
                        .Rows(i).Cells(8).Value = Tb.Rows(i)("processed_width_mm").ToString()
                        ' Column 9 shows the tap quantity balance, column 10 the weight per unit
                        ' and column 11 the total balance, all formatted by FormatQuantity.
                        .Rows(i).Cells(9).Value = FormatQuantity(Tb.Rows(i)("processed_tap_qty_balance"))

                        Dim processed_tap_qty_balance As Double = Tb.Rows(i)("processed_tap_qty_balance")
                        ' Weight per unit is the balance divided by the tap quantity, e.g. 1,000 /
                        ' 4 shows "250"; a tap quantity of 0 shows "0" rather than dividing by
                        ' zero.
                        If processed_tap_qty_balance <> 0 Then
                            .Rows(i).Cells(10).Value = FormatQuantity(CDbl(Tb.Rows(i)("quantity_balance") / processed_tap_qty_balance))
                        Else
                            .Rows(i).Cells(10).Value = "0"
                        End If
                        .Rows(i).Cells(11).Value = FormatQuantity(Tb.Rows(i)("quantity_balance"))

                        ' กำหนดสีของข้อความ
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue ' สีของสถานที่เก็บ
                        .Rows(i).Cells(4).Style.ForeColor = Color.Blue ' สีของรหัสวัตถุดิบ
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue ' สีของน้ำหนักคงเหลือ
                    Next

                    ' คำนวณยอดรวม และเพิ่มแถวใหม่สำหรับแสดงยอดรวม
                    Dim Sum_Column As Double = Sum_Column_DataGridView(DataGridView1, 11)
                    Dim format_number As String = "###,###,##0"
                    ' Rows.Count before the Add is the index the new total row will get.
                    Dim lastRow As Integer = .Rows.Count
                    .Rows.Add()
                    .Rows(lastRow).Height = 25

                    ' แสดงยอดรวมในช่องที่ 12
                    .Rows(lastRow).Cells(10).Value = "ยอดรวม"
                    ' The label goes in column 10 so that it sits right-aligned just left of the
                    ' total in column 11.
                    .Rows(lastRow).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight ' จัดข้อความยอดรวมให้อยู่ทางขวา
                    .Rows(lastRow).Cells(11).Value = Format(Sum_Column, format_number)

                    ' จัดรูปแบบแถวสุดท้ายให้เป็นตัวหนา
                    For j As Integer = 1 To .Columns.Count - 1
                        ' j starts at 1, so hidden column 0 keeps the normal font.
                        If j = 12 Then
                            ' สำหรับคอลัมน์ "เลือก" ใส่ค่าว่างหรือเว้นไว้
                            .Rows(lastRow).Cells(j) = New DataGridViewTextBoxCell() : If .Rows(lastRow).Cells.Count > .Rows(lastRow).DataGridView.ColumnCount Then .Rows(lastRow).Cells.RemoveAt(j + 1)
                            .Rows(lastRow).Cells(j).Value = ""
                        End If
                        .Rows(lastRow).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold) ' ตัวหนา
                    Next

                    ' เปลี่ยนสีพื้นหลังของแถวยอดรวม
                    For k As Integer = 0 To .Columns.Count - 1
                        .Rows(lastRow).Cells(k).Style.BackColor = Color.LightGray ' สีพื้นหลังแถวรวม
                    Next

                End If
            End With

        Catch ex As Exception
            ' Any failure, including one raised by the query helper, lands here, and the grid may
            ' be left cleared or partly filled.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        loading_query = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Function FormatQuantity(value As Object) As String
        ' ตรวจสอบค่า NULL และค่า 0
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0.00" ' หากเป็น NULL หรือ 0 ให้คืนค่า "0.00"
        Else
            Return CDbl(value).ToString("#,##0") ' หากไม่ใช่ NULL แสดงเป็นจำนวนเต็มมีตัวคั่นหลักพัน
        End If
    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks have a row index of -1 and are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1 : Dim NumRow As Integer = .Rows.Count
                ' Both fields are read on every cell click, so a later double-click reuses the
                ' coil_number captured here; only a click in the column whose header matches the
                ' select caption calls processed_select.
                processed_id = ""
                coil_number = "" ' ล้างข้อมูล coil_number ก่อน
                processed_id = .Rows(e.RowIndex).Cells(0).Value
                coil_number = .Rows(e.RowIndex).Cells(3).Value ' เก็บ coil_number
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    ' The total row has no value in column 0; VB treats Nothing as equal to "", so
                    ' clicking that row never calls processed_select.
                    If processed_id <> "" Then
                        Call processed_select()
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1 : Dim NumRow As Integer = .Rows.Count
                ' Only processed_id is refreshed here; coil_number comes from the CellClick raised
                ' by the first click of the double-click.
                processed_id = ""
                processed_id = .Rows(e.RowIndex).Cells(0).Value

                If processed_id <> "" Then
                    Call processed_select()
                End If

            End With
        End If
    End Sub

    Private Sub processed_select()

        ' The title label picks the target: this exact text sends the entry to frm_order_ad's
        ' grid, and any other text sends it to frm_product_processing.
        If Lbl_Title.Text = "เลือกวัตถุดิบเหล็กSlit-ออกใบสั่งผลิต" Then
            Try
                Dim frm_order As frm_order_ad = My.Forms.frm_order_ad ' รูปแบบการเรียก frm ที่อยู่ใน project
                ' Check stock
                ' ใช้ SQL สำหรับตรวจสอบยอดคงเหลือของ processed_id และ coil_number ที่เลือก
                Sql = $"With MSTP As (
                SELECT coil_number,
                        material_id,
                       processed_id,
                       processed_location,
                       SUM(processed_tap_qty_balance) AS processed_tap_qty_balance,
                       SUM(quantity_in) AS quantity_in,
                       SUM(quantity_out) AS quantity_out,
                       SUM(quantity_balance) AS quantity_balance
                FROM tbl_material_stock_processed 
                GROUP BY material_id,coil_number,processed_id, processed_location)
                SELECT * FROM MSTP 
                INNER JOIN tbl_material_raw_processed MRP ON MSTP.processed_id = MRP.processed_id
                Where MSTP.processed_id='{real_escape_string(processed_id)}' AND MSTP.coil_number='{real_escape_string(coil_number)}'"

                ' Execute SQL and get the DataTable
                Dim DtSent As DataTable = cmd_excuteTeDataTable()
                ' The query reuses the grid's grouping, adds material_id, and keeps only the
                ' clicked processed_id and coil. If no row comes back, Rows(0) throws and the
                ' Catch shows the message. A summed balance below 1, e.g. 0.5, refuses the
                ' selection.
                If CDbl(DtSent.Rows(0)("quantity_balance")) < 1 Then
                    msg_confirm("ไม่พบน้ำหนักคงเหลือ !" & vbCrLf & "ไม่สามารถรับสั่งผลิตวัตถุดิบนี้ได้ ", "แจ้งเตือน")
                    Exit Sub
                End If

                ' เก็บค่าที่ต้องการ
                Dim temp_coil_number As String = DtSent.Rows(0)("coil_number").ToString()
                Dim temp_processed_spec As String = DtSent.Rows(0)("processed_spec").ToString()
                ' temp_processed_id is read from material_id and temp_material_id from
                ' processed_id; they go into cells 6 and 7 in that order, so the duplicate check
                ' compares cell 7 with the processed_id.
                Dim temp_processed_id As String = DtSent.Rows(0)("material_id").ToString()
                Dim temp_material_id As String = DtSent.Rows(0)("processed_id").ToString()
                Dim temp_processed_location As String = DtSent.Rows(0)("processed_location").ToString()

                ' Convert processed_tap_qty_balance to Double for calculation
                Dim adjustedQty As Double = DtSent.Rows(0)("processed_tap_qty_balance")

                ' Divide quantity_balance by adjustedQty and format the result
                Dim temp_quantity As String = If(adjustedQty <> 0, FormatQuantity(CDbl(DtSent.Rows(0)("quantity_balance") / adjustedQty)), "0")


                ' Initialize row index for adding new rows in DataGridView
                Dim rowIndex As Integer
                Dim foundMatchingSpec As Boolean = False
                With frm_order.DataGridView2
                    ' ตรวจสอบซ้ำใน DataGridView2 ทั้งหมด
                    For Each row As DataGridViewRow In .Rows
                        ' The first pass refuses the entry if any row of the same product (cell 0
                        ' equal to lbl_product_id) already has this coil in cell 4 and this
                        ' processed_id in cell 7.
                        If row.Cells(0).Value.ToString() = lbl_product_id.Text Then
                            If row.Cells(4).Value.ToString() = temp_coil_number AndAlso
                               row.Cells(7).Value.ToString() = temp_material_id Then
                                ' พบ spec ซ้ำ
                                msg_confirm("มีการเลือก Spec ( " & temp_processed_spec & " ) นี้แล้วในรายการสินค้าเดียวกันแล้ว",
                                            "แจ้งเตือน")
                                Exit Sub
                            End If
                        End If
                    Next
                    ' Track whether a matching spec is found
                    For Each row As DataGridViewRow In .Rows
                        If row.Cells(0).Value.ToString() = lbl_product_id.Text Then
                            ' Check if coil_number is still empty
                            If row.Cells(4).Value.ToString() = "" Then
                                row.Cells(4).Value = temp_coil_number
                                row.Cells(5).Value = temp_processed_spec
                                row.Cells(6).Value = temp_processed_id
                                row.Cells(7).Value = temp_material_id
                                row.Cells(8).Value = temp_processed_location
                                row.Cells(9).Value = adjustedQty

                                row.Cells(10).Value = temp_quantity '(quantity_tap)
                                ' Cell 11 is rebuilt from the rounded per-unit text: a balance of
                                ' 1,000 over 3 taps gives "333" and then 999, not 1,000. CDbl
                                ' parses that text, so its format has to stay parseable.
                                row.Cells(11).Value = (CDbl(temp_quantity) * adjustedQty).ToString("#,##0") ' Quantity

                                row.Cells(9).Style.ForeColor = Color.Blue
                                foundMatchingSpec = True ' Mark that we've found a matching spec
                                Exit For
                            Else
                                ' Add a new row
                                rowIndex = .Rows.Add()
                                .Rows(rowIndex).Height = 28

                                ' Assign values to cells
                                .Rows(rowIndex).Cells(0).Value = lbl_product_id.Text
                                .Rows(rowIndex).Cells(1).Value = rowIndex + 1
                                .Rows(rowIndex).Cells(2).Value = lbl_product_name.Text
                                .Rows(rowIndex).Cells(4).Value = temp_coil_number ' Log Number --> coil_number
                                .Rows(rowIndex).Cells(5).Value = temp_processed_spec ' Spec ( Processed Semi-Finished)
                                .Rows(rowIndex).Cells(6).Value = temp_processed_id
                                .Rows(rowIndex).Cells(7).Value = temp_material_id
                                .Rows(rowIndex).Cells(8).Value = temp_processed_location ' Location

                                .Rows(rowIndex).Cells(9).Value = adjustedQty

                                .Rows(rowIndex).Cells(10).Value = temp_quantity '--------(quantity_tap)
                                .Rows(rowIndex).Cells(11).Value = (CDbl(temp_quantity) * adjustedQty).ToString("#,##0")

                                .Rows(rowIndex).Cells(9).Style.ForeColor = Color.Blue ' Processed Weight/unit

                                foundMatchingSpec = True
                                Exit For
                            End If
                        End If
                    Next
                End With

                ' Call procedure to update level rows -level_rows_DataGridView2
                frm_order.level_rows_DataGridView2()
                ' This only drops the local reference. The form then closes, and FormClosing
                ' clears the product labels.
                frm_order = Nothing
                Me.Close()

            Catch ex As Exception
                ' Handle exception
                msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try
        Else
            ' The title is set to the production caption before the stock entry is loaded into
            ' frm_product_processing.
            Lbl_Title.Text = "เลือกวัตถุดิบเหล็กSlit - ผลิต"

            Try
                ' frm_product_processing is reached through its default form instance; its text
                ' boxes receive the entry's ids, code, name, spec, size, width and quantities.
                With frm_product_processing
                    ' Check stock
                    ' ใช้ SQL สำหรับตรวจสอบยอดคงเหลือของ processed_id และ coil_number ที่เลือก
                    Sql = $"WITH MSTP AS (
                    SELECT coil_number,
                            material_id,
                           processed_id,
                           processed_location,
                           SUM(processed_tap_qty_balance) AS processed_tap_qty_balance,
                           SUM(quantity_in) AS quantity_in,
                           SUM(quantity_out) AS quantity_out,
                           SUM(quantity_balance) AS quantity_balance
                    FROM tbl_material_stock_processed 
                    GROUP BY material_id,coil_number,processed_id, processed_location)
                    SELECT * FROM MSTP 
                    INNER JOIN tbl_material_raw_processed MRP ON MSTP.processed_id = MRP.processed_id
                    Where MSTP.processed_id='{real_escape_string(processed_id)}' AND MSTP.coil_number='{real_escape_string(coil_number)}'"

                    ' This is the same single-entry lookup and the same balance threshold of 1 as
                    ' in the order branch.
                    Dim DtSent As DataTable = cmd_excuteTeDataTable()
                    If CDbl(DtSent.Rows(0)("quantity_balance")) < 1 Then
                        msg_confirm("ไม่พบน้ำหนักคงเหลือ !" & vbCrLf & "ไม่สามารถแปรรูปวัตถุดิบนี้ได้ ", "แจ้งเตือน")
                        Exit Sub
                    End If
                    .lbl_material_id.Text = DtSent.Rows(0)("material_id").ToString()
                    .txt_coil_number.Text = DtSent.Rows(0)("coil_number").ToString() ' Coil number
                    .lbl_processed_id.Text = DtSent.Rows(0)("processed_id").ToString()
                    .txt_processed_code.Text = DtSent.Rows(0)("processed_code").ToString() ' Code  
                    .txt_name.Text = DtSent.Rows(0)("processed_name").ToString() ' Name วัตถุดิบ   
                    .txt_spec_mat.Text = DtSent.Rows(0)("processed_spec").ToString() ' Spec วัตถุดิบ 
                    .txt_size.Text = DtSent.Rows(0)("processed_size").ToString() ' Size   
                    .txt_width_mm.Text = DtSent.Rows(0)("processed_width_mm").ToString() ' Width  
                    ' Weight per unit uses the same balance / tap division as the grid, giving "0"
                    ' when the tap quantity is 0.
                    .txt_processed_weight_unit.Text = If(CDbl(DtSent.Rows(0)("processed_tap_qty_balance")) <> 0, (CDbl(DtSent.Rows(0)("quantity_balance") / DtSent.Rows(0)("processed_tap_qty_balance"))).ToString("#,##0"), "0")
                    .txt_processed_tap_qty.Text = CDbl(DtSent.Rows(0)("processed_tap_qty_balance")).ToString("#,##0") ' processed_tap_qty

                    ' Tag holds a second copy of the formatted tap quantity, next to the text
                    ' shown in the box.
                    .txt_processed_tap_qty.Tag = CDbl(DtSent.Rows(0)("processed_tap_qty_balance")).ToString("#,##0")
                    .txt_quantity_balance.Text = CDbl(DtSent.Rows(0)("quantity_balance")).ToString("#,##0")
                    .txt_location_befor.Text = DtSent.Rows(0)("processed_location").ToString()

                    '----------- *Note ตรวจสอบสถานะ สามารถแปรรูปวัตถุดิบซ้ำได้ จนกว่าสถานะจะเปลี่ยน

                    Sql = $"select MSTP.bill_number,
                    status,
                    coil_number,
                    POR.bill_refereceNo 
                    from tbl_material_stock_processed MSTP 
                    left join tbl_product_order POR ON MSTP.bill_number=POR.bill_refereceNo 
                    where status='received' 
                    AND POR.bill_refereceNo is null 
                    AND coil_number='{real_escape_string(DtSent.Rows(0)("coil_number").ToString())}' order by processed_date"
                    ' This query finds received stock bills for this coil that no
                    ' tbl_product_order row references yet (the left join finds no match), oldest
                    ' first, and takes the first of them.
                    Dim DtSent1 As DataTable = cmd_excuteTeDataTable()
                    If DtSent1.Rows.Count > 0 Then
                        .txt_RefereceNO_slit_number.Text = DtSent1.Rows(0)("bill_number").ToString()
                    Else
                        ' If none is unreferenced, the newest received bill for the coil is used
                        ' even though an order already refers to it.
                        Sql = $"select MSTP.bill_number,
                    status,
                    coil_number,
                    POR.bill_refereceNo 
                    from tbl_material_stock_processed MSTP 
                    left join tbl_product_order POR ON MSTP.bill_number=POR.bill_refereceNo 
                    where status='received' 
                    AND coil_number='{real_escape_string(DtSent.Rows(0)("coil_number").ToString())}' order by processed_date DESC"
                        ' If the coil has no received bill at all, Rows(0) throws and the Catch
                        ' reports it, after the earlier fields were already filled.
                        Dim DtSent2 As DataTable = cmd_excuteTeDataTable()
                        .txt_RefereceNO_slit_number.Text = DtSent2.Rows(0)("bill_number").ToString()
                    End If

                End With

                ' The form closes only when neither the balance check nor an exception has left
                ' the method early.
                Me.Close()
            Catch ex As Exception
                msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try
        End If

    End Sub

End Class
