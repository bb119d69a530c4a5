' Records a product delivery bill and the stock-out rows that go with it. The customer and the
' reference bill are chosen through modal dialogs, the bill number is built from a prefix in
' tbl_setting, and the delivered items sit in DataGridView1, where column 11 holds the quantity.
' btn_confirm_Click validates the header and rows and checks each location, coil and product total
' against tbl_product_stock. It then calls Insert_into or Update_Table, chosen by the button
' caption. Only after the header row is written does Insert_update_stock_product replace the
' bill's stock rows. The list form is then refreshed, the bill printed, and the form cleared and
' closed. Every query is placed in the shared Sql variable just before the helper that runs it.
Imports System.Data.SqlClient
Public Class frm_product_delivery
    ''' <summary>
    ''' rows_id, product_id and product_name are filled when a cell in the "..." column is clicked.
    ''' rows_id and product_id both take column 1. product_name only feeds the delete confirmation
    ''' text.
    ''' </summary>
    Dim rows_id As String
    Dim product_id As String
    Dim product_name As String
    Private Sub frm_product_delivery_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' These three boxes are read-only, so their values arrive only through their edit buttons,
        ' the dialogs or the auto number.
        txt_customer_code.ReadOnly = True
        txt_bill_number.ReadOnly = True
        txt_bill_number_RefereceNO.ReadOnly = True

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Column indexes are fixed across this form: 1 is the hidden product id, 2 the row
            ' number, 3 the location, 4 the coil number, 6 the product name, 9 the unit weight, 10
            ' the unit and 11 the quantity.
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 50
            .Columns(10).Width = 200
            .Columns(11).Width = 120

        End With
    End Sub
    ' ล้างข้อมูลใน TextBox
    Friend Sub Clear_TextBox()
        ' Clearing lbl_bill_delivery_id matters because the edit path refuses to save without it.
        ' The grid rows are not touched here.
        lbl_bill_delivery_id.Text = ""
        lbl_customer_id.Text = ""
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_add.Text = ""
        txt_bill_number.Text = ""
        DateTimePicker1.Value = Today
        txt_bill_number.Enabled = True
        txt_total_qty.Text = "0.00"
        txt_bill_remark.Text = ""
        txt_bill_number_RefereceNO.Text = ""
    End Sub
    Private Sub txt_customer_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_code.ButtonClick
        With frm_customer_select
            ' The caption is set on the dialog before it is shown, so it applies to this opening.
            .Lbl_Title.Text = "เลือกผู้รับสินค้า-ส่งสินค้า"
            .ShowDialog()
        End With
    End Sub
    Private Sub txt_bill_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_bill_number.ButtonClick
        genarate_Auto_number()
    End Sub
    Private Sub txt_bill_number_RefereceNO_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_bill_number_RefereceNO.ButtonClick
        With frm_select_bill_RefereceNO_processing
            .ShowDialog()
        End With
    End Sub
    ' auto number
    Friend Sub genarate_Auto_number()
        Try
            ' One settings row supplies both the bill prefix and the current server date as yyMM.
            ' Using the server date means every client builds the same prefix in the same month.
            Sql = "Select product_delivery_bill_number, format(Getdate(),'yyMM','EN') as yyMM, format(Getdate(),'MM','EN') as MM from tbl_setting"
            Dim DT As DataTable = cmd_excuteTeDataTable()

            Dim yyMM As String = DT.Rows(0).Item("yyMM")
            Dim MM As String = DT.Rows(0).Item("MM")
            ' The search prefix is the setting prefix, then yyMM, then a hyphen.
            Dim prefix As String = DT.Rows(0).Item("product_delivery_bill_number").ToString & yyMM & "-"

            ' Counting numbers that start with the prefix decides whether this is the first bill
            ' of the month. The prefix is compared through left() over its own length.
            Sql = "select count(bill_number) from tbl_product_delivery where left(bill_number, " & prefix.Length & ") = '" & Replace(prefix, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                ' TOP(1) with a descending sort takes the highest number under the prefix.
                ' Comparing them as strings works because the suffix is always three zero-padded
                ' digits.
                Sql = "select TOP(1) (bill_number) as Max_ID from tbl_product_delivery where left(bill_number, " & prefix.Length & ") = '" & Replace(prefix, "'", "''") & "' ORDER BY bill_number DESC"
                Dim DT_Max As DataTable = cmd_excuteTeDataTable()
                Dim Max As String = DT_Max.Rows(0).Item("Max_ID")
                ' The last three characters are read as a number, incremented and padded back to
                ' three digits. For example, a highest suffix of -041 gives -042.
                txt_bill_number.Text = DT.Rows(0).Item("product_delivery_bill_number").ToString & yyMM & "-" & (CInt(Max.Substring(Max.Length - 3)) + 1).ToString.PadLeft(3, "0")
            Else
                ' When no bill yet carries this prefix, numbering starts at 001.
                txt_bill_number.Text = DT.Rows(0).Item("product_delivery_bill_number").ToString & yyMM & "-" & "001"
            End If
        Catch ex As Exception
            ' On failure the bill number box keeps whatever it held before.
            msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    ''' <summary>
    ''' Empties the grid and leaves one blank row 28 pixels high. i holds the row count taken before
    ''' the add.
    ''' </summary>
    Friend Sub Clear_datagriview()
        With DataGridView1
            .Rows.Clear()
            Dim i As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(i).Height = 28
        End With
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                ' Only the column whose header text is "..." opens the menu, and it opens at the
                ' mouse pointer. Clicks on the header row raise an error that the empty Catch
                ' swallows.
                If .Columns.Item(e.ColumnIndex).HeaderText = "..." Then
                    ' The menu's delete asks about the product_name of the clicked row. It then
                    ' removes the current row.
                    rows_id = .Rows(e.RowIndex).Cells(1).Value
                    product_id = .Rows(e.RowIndex).Cells(1).Value
                    product_name = .Rows(e.RowIndex).Cells(6).Value
                    Dim p As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(p)
                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txt_material_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        With frm_product_select_slit_order
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_admaterial_processed_Click(sender As Object, e As EventArgs) Handles btn_admaterial_processed.Click
        With frm_product_select_delivery
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Delete is enabled only while the grid holds more than one row, so the menu can never
        ' empty it.
        If DataGridView1.Rows.Count > 1 Then
            btn_delete.Enabled = True

        Else
            btn_delete.Enabled = False
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Sum_total_DataGridView()
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        If confirm("ลบรายการ ( " & product_name & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' After a removal the row numbers in column 2 are rewritten from 1 upward, and the total
        ' is recomputed.
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
        For R As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(R).Cells(2).Value = R + 1
        Next

        Sum_total_DataGridView()
    End Sub
    Friend Sub Sum_total_DataGridView()
        With DataGridView1
            Try
                ' Each quantity is checked and rewritten in "#,##0.00" form, so 1234.5 becomes
                ' "1,234.50". The first non-numeric cell is selected and stops the method, leaving
                ' txt_total_qty unchanged.
                For i As Integer = 0 To .Rows.Count - 1
                    If IsNumeric(.Rows(i).Cells(11).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(11)
                        msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    .Rows(i).Cells(11).Value = CDbl(.Rows(i).Cells(11).Value).ToString("#,##0.00")

                Next
                Try
                    ' The column sum is computed only after every row has passed. Any error in the
                    ' sum is ignored and the old total stays.
                    Dim sum As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 11))
                    Dim fm As String = "###,###,##0.00"
                    txt_total_qty.Text = Format(sum, fm)
                Catch ex As Exception

                End Try
            Catch ex As Exception
                msg_confirm("การระบุข้อมูลไม่ถูกต้อง !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End With
    End Sub


    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' The checks run in a fixed order: bill number, then reference number, then customer id.
        ' Each failure shows a message and stops before any database work.
        If txt_bill_number.Text = "" Then
            msg_confirm("กรุณารันหมายเลขบิล !", "แจ้งเตือน")
            Exit Sub
        End If
        If txt_bill_number_RefereceNO.Text = "" Then
            msg_confirm("กรุณาเลือกเลขที่ใบอ้างอิง !", "แจ้งเตือน")
            Exit Sub
        End If
        If lbl_customer_id.Text = "" Then
            msg_confirm("ไม่พบข้อมูล lbl_customer_id !", "แจ้งเตือน")
            Exit Sub
        End If
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                If IsNumeric(.Rows(i).Cells(11).Value) = False Then
                    .CurrentCell = .Rows(i).Cells(11)
                    msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Any quantity below 1, including fractions such as 0.5, blocks the save.
                If CDbl(.Rows(i).Cells(11).Value) < 1 Then
                    .CurrentCell = .Rows(i).Cells(11)
                    msg_confirm("กรุณาระบุจำนวนมากกว่า 0 !", "แจ้งเตือน")
                    Exit Sub
                End If
            Next
        End With
        ' ตรวจสอบจำนวณสินค้าคงเหลือก่อนทำรายการจ่ายออก
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                Dim product_location As String = .Rows(i).Cells(3).Value
                Dim coil_number As String = .Rows(i).Cells(4).Value
                Dim product_id As String = .Rows(i).Cells(1).Value
                Dim quantity As Double = 0
                ' For example, two rows for the same coil, product and location with 30 and 25
                ' give 55. Against a balance of 50 the save is refused, and each of those rows
                ' repeats the same check.
                For j As Integer = 0 To .Rows.Count - 1
                    If CStr(.Rows(j).Cells(3).Value) = product_location AndAlso CStr(.Rows(j).Cells(4).Value) = coil_number AndAlso CStr(.Rows(j).Cells(1).Value) = product_id Then
                        quantity += CDbl(.Rows(j).Cells(11).Value)
                    End If
                Next

                ' The CTE sums quantity_balance over every stock row for a location, coil and
                ' product and rounds it to DECIMAL(10,2). The join with tbl_product keeps only
                ' products that exist there.
                Sql = String.Format("WITH total_balance AS (
                    SELECT
                        coil_number,
                        product_id,
                        product_location,
                        CAST(SUM(quantity_balance) AS DECIMAL(10, 2)) AS quantity_balance
                    FROM
                        dbo.tbl_product_stock
                    GROUP BY
                        coil_number,
                        product_id,
                        product_location)
                SELECT
                    STBL.product_location,
                    STBL.coil_number,
                    TP.product_id,
                    STBL.quantity_balance
                FROM
                    total_balance AS STBL
                INNER JOIN
                    dbo.tbl_product AS TP ON STBL.product_id = TP.product_id
                    WHERE STBL.product_location='" & Replace(product_location, "'", "''") & "' AND STBL.coil_number='" & Replace(coil_number, "'", "''") & "' AND TP.product_id='" & Replace(product_id, "'", "''") & "'")
                Dim DT_Stock As DataTable = cmd_excuteTeDataTable()
                ' Only the first result row is read. The value passes through ToString before it
                ' becomes a Double.
                Dim quantity_balance As Double = DT_Stock.Rows(0).Item("quantity_balance").ToString
                ' Rows for the same coil, product and location are summed and the sum is
                ' checked against the full balance.
                If quantity > quantity_balance Then
                    msg_confirm("จำนวนสินค้าคงเหลือไม่เพียงพอต่อการเบิก ! " & vbCrLf & vbCrLf & "จำนวนคงเหลือ " & quantity_balance & vbCrLf & vbCrLf & "กรุณาใส่จำนวนให้น้อยกว่าหรือเท่ากับจำนวนคงเหลือ", "แจ้งเตือน")
                    Exit Sub
                End If
            Next
        End With

        ' The button caption selects the mode. A caption that matches neither branch saves
        ' nothing.
        If btn_confirm.Text = "บันทึกข้อมูล" Then
            ' A new bill may not reuse a number already in tbl_product_delivery, even if generated
            ' earlier by another user.
            Sql = "select count (*) from tbl_product_delivery where bill_number='" & Replace(txt_bill_number.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("เลขบิลซ้ำ คุณไม่สามารถเพิ่มเลขบิลซ้ำกันได้ !", "แจ้งเตือน")
                Exit Sub
            Else
                If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If

                Insert_into()

            End If

        ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
            ' Editing identifies the header row by lbl_bill_delivery_id, so that label must have
            ' been filled when the bill was loaded.
            If lbl_bill_delivery_id.Text = "" Then
                msg_confirm("ไม่พบข้อมูล lbl_bill_delivery_id !", "แจ้งเตือน")
                Exit Sub
            Else
                If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If

                Update_Table()
            End If

        End If
    End Sub
    Private Sub Insert_into()
        Try
            Cursor.Current = Cursors.WaitCursor
            connect()
            Sql = "insert into tbl_product_delivery (bill_number,bill_refereceNo,bill_date,customer_id,bill_remark,bill_user) values(@bill_number,@bill_refereceNo,@bill_date,@customer_id,@bill_remark,@bill_user)"
            ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value selects
            ' Cn2. The same choice is repeated for every command in this form.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
            cmd.Parameters.AddWithValue("bill_refereceNo", txt_bill_number_RefereceNO.Text)
            cmd.Parameters.AddWithValue("bill_date", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("customer_id", lbl_customer_id.Text)
            cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
            cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)
            ' ExecuteNonQuery returns the number of affected rows, so 0 means no header row was
            ' written and nothing else runs.
            Dim i As Integer = cmd.ExecuteNonQuery()
            If i = 0 Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                ' This runs only after the header row is saved. An error inside it is shown
                ' there and passed on, so the success message and the print below are skipped.
                Insert_update_stock_product()
                ' The list form is refreshed only when it is open.
                If frm_product_delivery_list.Visible Then
                    frm_product_delivery_list.Get_Data_To_GridView1()
                End If

                msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                ' Printing uses the bill number still in the text box, so it must run before
                ' Clear_TextBox.
                Fuc_Print_product_delivery(txt_bill_number.Text)

                Clear_TextBox()
                Me.Close()
            End If
        Catch ex As Exception
            msg_confirm("บันทึกข้อมูลผิดพลาด ! (tbl_product_delivery)" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
    End Sub
    Private Sub Update_Table()
        Try
            Cursor.Current = Cursors.WaitCursor
            connect()
            ' bill_number is not in the SET list. The stock rows below are matched by the number
            ' in txt_bill_number, which stays the same.
            Sql = "Update tbl_product_delivery set bill_refereceNo=@bill_refereceNo,bill_date=@bill_date,customer_id=@customer_id,bill_remark=@bill_remark,bill_user=@bill_user Where bill_delivery_id=@bill_delivery_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("bill_delivery_id", lbl_bill_delivery_id.Text)
            cmd.Parameters.AddWithValue("bill_refereceNo", txt_bill_number_RefereceNO.Text)
            cmd.Parameters.AddWithValue("bill_date", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("customer_id", lbl_customer_id.Text)
            cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
            cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)
            Dim i As Integer = cmd.ExecuteNonQuery()
            If i = 0 Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                ' The same order as Insert_into follows: stock rows, list refresh, message, print,
                ' clear, close. It runs only when the update touched a row.
                Insert_update_stock_product()
                If frm_product_delivery_list.Visible Then
                    frm_product_delivery_list.Get_Data_To_GridView1()
                End If
                msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                Fuc_Print_product_delivery(txt_bill_number.Text)
                Clear_TextBox()
                Me.Close()
            End If
        Catch ex As Exception
            msg_confirm("แก้ไขข้อมูลผิดพลาด ! (tbl_product_delivery)" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
    End Sub
    Private Sub Insert_update_stock_product()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Existing stock rows for this bill are removed before the grid is written again, so
            ' an edit never adds to the old rows.
            Sql = "select count (*) from tbl_product_stock where bill_number='" & Replace(txt_bill_number.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then 'ถ้าแก้ไขรายการ Stock จะถูกลบออก แล้ว insert ใหม่
                Sql = "delete from tbl_product_stock where bill_number='" & Replace(txt_bill_number.Text, "'", "''") & "'"
                cmd_excuteNonquery()
            End If
            With DataGridView1
                connect()
                ' One stock row is written per grid row. Duplicate location, coil and product rows
                ' stay separate.
                For i As Integer = 0 To .Rows.Count - 1
                    Dim product_id As String = .Rows(i).Cells(1).Value
                    Dim product_location As String = .Rows(i).Cells(3).Value
                    Dim coil_number As String = .Rows(i).Cells(4).Value
                    Dim product_weight_unit_out As Double = .Rows(i).Cells(9).Value
                    Dim product_unit As String = .Rows(i).Cells(10).Value
                    Dim quantity_out As Double = .Rows(i).Cells(11).Value

                    Sql = "insert into tbl_product_stock (bill_number,product_date,status,coil_number,product_id,product_location,product_weight_unit_out,quantity_out,product_remark) values(@bill_number,@product_date,@status,@coil_number,@product_id,@product_location,@product_weight_unit_out,@quantity_out,@product_remark)"

                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
                    cmd.Parameters.AddWithValue("product_date", GetdateStart_datetime(DateTimePicker1.Value))
                    ' Every row is tagged "delivery" and stores the quantity as quantity_out. The
                    ' unit from column 10 goes into product_remark.
                    cmd.Parameters.AddWithValue("status", "delivery")
                    cmd.Parameters.AddWithValue("coil_number", coil_number)
                    cmd.Parameters.AddWithValue("product_id", product_id)
                    cmd.Parameters.AddWithValue("product_location", product_location)
                    cmd.Parameters.AddWithValue("product_weight_unit_out", product_weight_unit_out)
                    cmd.Parameters.AddWithValue("quantity_out", quantity_out)
                    cmd.Parameters.AddWithValue("product_remark", product_unit)
                    cmd.ExecuteNonQuery()
                Next
            End With
        Catch ex As Exception
            msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_product_stock)" & ex.Message, "แจ้งเตือน")
            ' After this message the exception also reaches the caller's Catch, which shows its
            ' own message.
            Throw
        End Try
    End Sub
End Class
