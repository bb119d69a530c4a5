''' <summary>
''' Lets the user pick stock lots, each a summed balance per coil, product and location, and pass
''' them to frm_product_delivery. Get_Data_To_GridView1 runs on load and on every search. It fills
''' DataGridView1 from a summed-stock query filtered by the search text and the location combo, then
''' adds a grey total row at the bottom. The user ticks column 11 and types a quantity in column 10.
''' btn_confirm_Click checks every ticked row before adding any, appends the rows to
''' frm_product_delivery.DataGridView1, removes that grid's blank rows, has it recompute its totals
''' and closes this form. Each query works by setting the shared M_cd.Sql first and then calling an
''' M_cd execute method.
''' </summary>
Public Class frm_product_select_delivery
    Private Sub frm_product_select_delivery_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' จัดตำแหน่งใน Cell
            .SelectionMode = DataGridViewSelectionMode.CellSelect

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 is hidden but still holds product_id, which the confirm step reads for
            ' duplicate checks and for looking the lot up again.
            .Columns(0).Visible = False ' product_id
            .Columns(1).Width = 40
            .Columns(11).Width = 80
        End With

        ' The combo is filled with the distinct stock locations sorted ascending, so each location
        ' appears only once.
        M_cd.Sql = "select Distinct product_location from tbl_product_stock  Order by product_location ASC" '//เรียง ASC = น้อยไปมาก
        M_cd.cmd_excuteComboBoxAndListBox(Combo_location)
        ' "ทั้งหมด" is added after the location list, so it sits at the end. Making it the default
        ' text means the first load has no location filter, because Get_Data_To_GridView1 skips
        ' the filter for this value.
        Combo_location.Items.Add("ทั้งหมด")
        Combo_location.Text = "ทั้งหมด"


        ' Loading must come after the combo is set up, because the query reads
        ' Combo_location.Text.
        Call Get_Data_To_GridView1()
    End Sub

    '######################### DataGridView1  ###############################################################
    Private Sub DataGridView1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' On a right click the cell under the pointer becomes the current cell and its row is
        ' selected. Clicks on headers or on empty grid space leave the selection as it was.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Step 1: HitTest()
            ' ===========================================================================================
            Dim hit_test As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)

            ' Step 2: CurrentCell, Rows().Selected
            ' ===========================================================================================
            If hit_test.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hit_test.RowIndex).Cells(hit_test.ColumnIndex)
                DataGridView1.Rows(hit_test.RowIndex).Selected = True
            End If
        End If
    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Reloads only while the combo has focus, so changes made in code, such as setting the
        ' default text during load, don't start a query.
        If Combo_location.Focused = True Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Marking the key as handled keeps the Enter key out of the textbox, and the search
            ' runs in its place.
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Rebuilds the whole grid from the database, using the search text as a substring match across
    ''' five columns and the combo as an exact location filter.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()


        Try
            Cursor.Current = Cursors.WaitCursor
            ' ====================== SELECT Command To Open Table ===========================
            Dim G = (DataGridView1)

            ' The search text is escaped once and then placed into all five LIKE patterns. For
            ' example, "A1" gives product_code Like '%A1%' OR product_name Like '%A1%' and so on.
            Dim x As String = M_gn.real_escape_string(Txt_Search.Text)
            Dim Where_qr As String = $"(product_code Like '%{x}%' OR product_name Like '%{x}%' OR product_group Like '%{x}%' OR product_size Like '%{x}%' OR coil_number Like '%{x}%')"

            If Combo_location.Text <> "ทั้งหมด" Then
                ' Single quotes in the location are doubled so the value stays inside its SQL
                ' literal. For example, location W2 adds AND product_location = 'W2'.
                Where_qr &= $" AND product_location = '{Replace(Combo_location.Text, "'", "''")}'"
            End If

            ' The CTE sums all stock movements per coil, product and location, so each grid row is
            ' one lot's balance, and the weight balance is cast to two decimals. Joining
            ' tbl_product supplies the name, group, code, size and unit columns that the WHERE
            ' clause filters on.
            M_cd.Sql = $"with total_balance as (select coil_number,product_id, product_location, 
                    SUM(quantity_in)as quantity_in, 
                    SUM(quantity_out)as quantity_out, 
                    SUM(quantity_balance)as quantity_balance,
					CAST(SUM(weight_balance) AS DECIMAL(10, 2)) AS total_weight_balance
                    from tbl_product_stock 
                    GROUP BY coil_number,product_id, product_location)
                    select STBL.*,TP.*
                    from  total_balance  STBL
					INNER JOIN tbl_product TP ON STBL.product_id=TP.product_id 
                    WHERE {Where_qr} Order By product_location,coil_number"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            With G

                ' The grid is cleared first so that repeated searches replace the rows instead of
                ' stacking them, and so that row index r matches dt row r in the loop.
                .Rows.Clear() ' ================= *****

                If dt.Rows.Count > 0 Then
                    For r = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 28

                        .Rows(r).Cells(0).Value = dt.Rows(r)("product_id").ToString
                        ' Column 1 is a one-based running number, not a database value.
                        .Rows(r).Cells(1).Value = r + 1
                        .Rows(r).Cells(2).Value = dt.Rows(r)("product_location").ToString
                        .Rows(r).Cells(3).Value = dt.Rows(r)("coil_number").ToString
                        .Rows(r).Cells(4).Value = dt.Rows(r)("product_group").ToString
                        .Rows(r).Cells(5).Value = dt.Rows(r)("product_code").ToString
                        .Rows(r).Cells(6).Value = dt.Rows(r)("product_name").ToString
                        .Rows(r).Cells(7).Value = dt.Rows(r)("product_unit").ToString
                        .Rows(r).Cells(8).Value = dt.Rows(r)("product_size").ToString
                        ' Column 9 shows the balance with two decimals, for example 1500 becomes
                        ' "1,500.00".
                        .Rows(r).Cells(9).Value = FormatQuantity(dt.Rows(r)("quantity_balance"))
                        ' Column 10 starts at "0.00" as the quantity to take. The confirm step
                        ' rejects zero, so the user must type a value for each ticked row.
                        .Rows(r).Cells(10).Value = "0.00"


                        .Rows(r).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(5).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(9).Style.ForeColor = Color.Blue

                    Next

                    ' The column 9 sum is taken before the total row is added, so the total is not
                    ' counted in itself. The sum is then formatted with no decimals, for example
                    ' 1234.25 shows as "1,234".
                    Dim Sum_total As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 9)
                    Dim Formate_currency = "###,###,##0"
                    Dim rc = .Rows.Count
                    '===================================================================
                    .Rows.Add()
                    ' rc was read before Rows.Add, so it is the index of the new total row.
                    .Rows(rc).Height = 25
                    .Rows(rc).Cells(8).Value = "ยอดรวม"
                    .Rows(rc).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Rows(rc).Cells(9).Value = Format(Sum_total, Formate_currency)

                    For c = 1 To .Columns.Count - 1
                        If c = 11 Then
                            ' Column 11 of the total row is replaced with a text cell so the row
                            ' shows no checkbox. The confirm loops then skip this row: its cell is
                            ' not a checkbox cell and its value "" is not a Boolean.
                            .Rows(rc).Cells(c) = New DataGridViewTextBoxCell() : If .Rows(rc).Cells.Count > .Rows(rc).DataGridView.ColumnCount Then .Rows(rc).Cells.RemoveAt(c + 1)
                            .Rows(rc).Cells(c).Value = ""
                        End If
                        .Rows(rc).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                    ' Every cell, hidden column 0 included, gets the grey back colour that marks
                    ' the total row.
                    For c = 0 To .Columns.Count - 1
                        .Rows(rc).Cells(c).Style.BackColor = Color.LightGray
                    Next
                End If

            End With
        Catch ex As Exception
            ' Any failure in the query or in filling the grid is shown in a message. If the query
            ' returns no rows, the grid stays empty with no total row.
            Call M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' The cursor is reset after the Try block, so it happens both after success and after an
        ' error.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns "0.00" for DBNull or zero. Any other value gets thousands separators and two
    ''' decimals, for example 2500.5 becomes "2,500.50".
    ''' </summary>
    Private Function FormatQuantity(ByVal value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0.00"
        Else
            Return CDbl(value).ToString("#,##0.00")
        End If
    End Function

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' Confirming takes three passes: count the ticked rows, check every ticked row, then
        ' transfer them. Any failed check exits before a single row is added.
        Dim checked_item As Integer = 0

        '===============================================เลือกรายการ DGV ที่ต้องการ แล้วกดยืนยัน===============================================
        With DataGridView1
            ' CBool of an untouched checkbox value gives False, so only ticked rows are counted.
            For r = 0 To .Rows.Count - 1
                ' Check if the cell is a DataGridViewCheckBoxCell
                If TypeOf .Rows(r).Cells(11) Is DataGridViewCheckBoxCell Then
                    ' Check if the cell value is checked (True)
                    Dim isChecked As Boolean = CBool(.Rows(r).Cells(11).Value)

                    If isChecked Then 'ตรวจสอบค่าของ Column CheckBox
                        checked_item += 1
                    End If
                End If
            Next
        End With

        ' With nothing ticked, the user is warned and the form stays open.
        If checked_item = 0 Then
            Call M_cd.msg_confirm("กรุณาเลือก CheckBox อย่างน้อยหนึ่งรายการ!", "แจ้งเตือน")
            Exit Sub
        End If

        '===Loop For เพื่อตรวจสอบความถูกต้องของข้อมูล==============================================================================
        With DataGridView1
            For r = 0 To .Rows.Count - 1
                ' The value must actually be a Boolean, so checkbox cells never toggled, and the
                ' total row's text cell, are skipped.
                If Not IsDBNull(.Rows(r).Cells(11).Value) AndAlso TypeOf .Rows(r).Cells(11).Value Is Boolean AndAlso CBool(.Rows(r).Cells(11).Value) Then

                    Dim Quantity_out_input As Object = .Rows(r).Cells(10).Value
                    ' Each failed check moves the current cell to column 10 of the bad row so the
                    ' user can see which entry to correct.
                    If Not IsNumeric(Quantity_out_input) Then
                        .CurrentCell = .Rows(r).Cells(10)
                        M_cd.msg_confirm("กรุณาระบุจำนวนที่เป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    Dim Qty_out As Double = CDbl(Quantity_out_input)
                    ' The balance is read back from the formatted text that Get_Data_To_GridView1
                    ' wrote into column 9.
                    Dim qty_balance As Double = CDbl(.Rows(r).Cells(9).Value)

                    If Qty_out <= 0 Then
                        .CurrentCell = .Rows(r).Cells(10)
                        M_cd.msg_confirm("จำนวนที่กรอกต้องมากกว่า 0 !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    ' Example: with a balance of 1,500.00, typing 1600 is rejected and typing 1500
                    ' is accepted.
                    If Qty_out > qty_balance Then
                        .CurrentCell = .Rows(r).Cells(10)
                        M_cd.msg_confirm("จำนวนที่กรอกเกินจำนวนคงเหลือ กรุณาใส่จำนวนให้น้อยกว่าหรือเท่ากับจำนวนคงเหลือ !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    ' ================ check ค่าซ้ำ ===========================================
                    Dim product_id_input As String = .Rows(r).Cells(0).Value
                    Dim product_name_input As String = .Rows(r).Cells(6).Value
                    ' A product already in the delivery grid's column 1 is refused even when it
                    ' comes from another coil or location, because only product_id is compared.
                    With frm_product_delivery.DataGridView1
                        For r2 = 0 To .Rows.Count - 1
                            If .Rows(r2).Cells(1).Value = product_id_input Then
                                M_cd.msg_confirm("รายการ (" & product_name_input & ") คุณได้เลือกใว้แล้ว !", "แจ้งเตือน")
                                Exit Sub
                            End If
                        Next
                    End With
                    ' Only earlier rows are scanned, so when one product is ticked twice, the
                    ' second row raises the message.
                    For r3 = 0 To r - 1
                        If TypeOf .Rows(r3).Cells(11).Value Is Boolean AndAlso CBool(.Rows(r3).Cells(11).Value) AndAlso Convert.ToString(.Rows(r3).Cells(0).Value) = product_id_input Then
                            .CurrentCell = .Rows(r).Cells(10)
                            M_cd.msg_confirm("รายการ (" & product_name_input & ") คุณได้เลือกใว้แล้ว !", "แจ้งเตือน")
                            Exit Sub
                        End If
                    Next
                End If
            Next
        End With

        '===Loop For เพิ่มรายการลง frm_product_delivery======================================================================================
        With DataGridView1
            ' Only rows that passed every check above reach this pass, in the grid's top-to-bottom
            ' order.
            For r = 0 To .Rows.Count - 1
                If Not IsDBNull(.Rows(r).Cells(11).Value) AndAlso TypeOf .Rows(r).Cells(11).Value Is Boolean AndAlso CBool(.Rows(r).Cells(11).Value) Then
                    Dim product_location_input As String = .Rows(r).Cells(2).Value
                    ' The quantity typed in column 10 is converted to Double and later placed in
                    ' the delivery grid's column 11.
                    Dim approval_out_input As Double = .Rows(r).Cells(10).Value
                    Dim product_id As String = .Rows(r).Cells(0).Value
                    Dim coil_number As String = .Rows(r).Cells(3).Value

                    With frm_product_delivery.DataGridView1
                        ' The lot is queried again by location, coil and product to get its
                        ' product details and its current weight and quantity balances.
                        M_cd.Sql = $"WITH total_balance AS (
                        SELECT
                            coil_number,
                            product_id,
                            product_location,
                            SUM(quantity_in) AS quantity_in,
                            SUM(quantity_out) AS quantity_out,
                            SUM(quantity_balance) AS quantity_balance,
                            CAST(SUM(weight_balance) AS DECIMAL(10, 2)) AS total_weight_balance
                        FROM
                            dbo.tbl_product_stock
                        GROUP BY
                            coil_number,
                            product_id,
                            product_location
                    )
                    SELECT
                        STBL.coil_number,
                        STBL.product_id,
                        STBL.product_location,
                        STBL.quantity_in,
                        STBL.quantity_out,
                        STBL.quantity_balance,
                        STBL.total_weight_balance,
                        TP.product_code,
                        TP.product_name,
                        TP.product_group,
                        TP.product_size,
                        TP.product_unit
                    FROM
                        total_balance AS STBL
                    INNER JOIN
                        dbo.tbl_product AS TP ON STBL.product_id = TP.product_id
                    WHERE STBL.product_location='{Replace(product_location_input, "'", "''")}' AND STBL.coil_number='{Replace(coil_number, "'", "''")}' AND STBL.product_id='{Replace(product_id, "'", "''")}'"
                        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                        Dim Product_group_input As String = dt.Rows(0)("product_group").ToString
                        Dim Product_code_input As String = dt.Rows(0)("product_code").ToString
                        Dim Product_name_input As String = dt.Rows(0)("product_name").ToString
                        Dim Product_unit_input As String = dt.Rows(0)("product_unit").ToString
                        Dim Product_size_input As String = dt.Rows(0)("product_size").ToString
                        ' Weight per unit is the summed weight balance divided by the quantity
                        ' balance. For example, 250.00 / 10 gives 25, shown as "25".
                        Dim Price_per_weight As Double = dt.Rows(0)("total_weight_balance") / dt.Rows(0)("quantity_balance")
                        ' Rows.Add returns the new row's index, and that index plus one becomes
                        ' the running number in column 2.
                        Dim r2 As Integer = .Rows.Add
                        .Rows(r2).Height = 28
                        .Rows(r2).Cells(1).Value = product_id
                        .Rows(r2).Cells(2).Value = r2 + 1
                        .Rows(r2).Cells(3).Value = product_location_input
                        .Rows(r2).Cells(4).Value = coil_number
                        .Rows(r2).Cells(5).Value = Product_code_input
                        .Rows(r2).Cells(6).Value = Product_name_input
                        .Rows(r2).Cells(7).Value = Product_unit_input
                        .Rows(r2).Cells(8).Value = Product_size_input
                        .Rows(r2).Cells(9).Value = Price_per_weight.ToString("#,##0")
                        ' Column 10 of the delivery row is left blank, and the chosen quantity
                        ' goes into column 11.
                        .Rows(r2).Cells(10).Value = ""
                        .Rows(r2).Cells(11).Value = approval_out_input

                        ' Columns 2 to 9 are given a WhiteSmoke back colour.
                        .Rows(r2).Cells(2).Style.BackColor = Color.WhiteSmoke
                        .Rows(r2).Cells(3).Style.BackColor = Color.WhiteSmoke
                        .Rows(r2).Cells(4).Style.BackColor = Color.WhiteSmoke
                        .Rows(r2).Cells(5).Style.BackColor = Color.WhiteSmoke
                        .Rows(r2).Cells(6).Style.BackColor = Color.WhiteSmoke
                        .Rows(r2).Cells(7).Style.BackColor = Color.WhiteSmoke
                        .Rows(r2).Cells(8).Style.BackColor = Color.WhiteSmoke
                        .Rows(r2).Cells(9).Style.BackColor = Color.WhiteSmoke
                    End With
                End If
            Next
        End With

        '===Loop for ลบ row ใน DGV1 ที่ค่าว่าง ของ frm_product_delivery ======
        With frm_product_delivery.DataGridView1
            ' The loop runs backwards so that removing a row doesn't shift rows not yet visited.
            ' Rows with an empty column 1 (product_id) are removed.
            For r = .Rows.Count - 1 To 0 Step -1
                Dim Value3 As Object = .Rows(r).Cells(1).Value
                If IsDBNull(Value3) OrElse Convert.ToString(Value3) = "" Then
                    .Rows.RemoveAt(r)  'ลบ row  
                End If
            Next
        End With


        '===================================================================================
        Call frm_product_delivery.Sum_total_DataGridView() ' คำนวณค่าทุกแถวใน datagridview1

        ' The form closes only after the delivery grid has been filled and its totals recomputed.
        Call Me.Close()
    End Sub
End Class
