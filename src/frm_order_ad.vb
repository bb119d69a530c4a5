' Builds and edits a production order: a header with customer, bill number, date, machine and
' remark, a product grid (DataGridView1) and a grid of slit coil rows (DataGridView2) tied to
' products by product id. Selection dialogs for customer, product and coil are opened from here,
' while the grid handlers keep row numbers and totals current and drop a product's coil rows when
' the product is removed. On confirm, the button caption picks insert or update. Either one writes
' the header, then replaces the product rows and then the slit rows inside one transaction, and
' commits only when the slit step sets save_success.
Imports System.Data.SqlClient
Imports System.ComponentModel
Public Class frm_order_ad
    Private rows_id As String
    ''' <summary>
    ''' Set by the "..." click handlers of both grids and read later by the delete, clear and
    ''' coil-selection actions, so those act on whichever row was clicked last.
    ''' </summary>
    Private product_id As String
    Private product_name As String
    ''' <summary>
    ''' Reset to False by btn_confirm_Click before each save. It is set True only at the end of the
    ''' slit insert, which runs last, so Insert_into and Update_Table commit only when every step
    ''' before it finished without an exception.
    ''' </summary>
    Private save_success As Boolean
    ''' <summary>
    ''' The transaction a save runs in, from the header write to the last slit row. Create_command
    ''' and the row inserts join it, so a failure anywhere rolls back the whole order.
    ''' </summary>
    Private tran As SqlTransaction

    ''' <summary>
    ''' Column indexes set here match the indexes read throughout the form. DataGridView1 keeps
    ''' product_id in column 1 and DataGridView2 keeps product_id, material_id and processed_id in
    ''' columns 0, 6 and 7, all hidden.
    ''' </summary>
    Private Sub frm_order_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The customer code and bill number are read-only, so they can be filled only through
        ' their buttons: the customer dialog and genarate_Auto_number.
        With txt_customer_code
            .ReadOnly = True
        End With
        With txt_bill_number
            .ReadOnly = True
        End With
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 40
        End With

        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Visible = False
            .Columns(1).Width = 30
            .Columns(2).Width = 90
            .Columns(3).Width = 30
            .Columns(6).Visible = False
            .Columns(7).Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Clears every field on close, so the next time the form is shown it opens empty.
    ''' </summary>
    Private Sub frm_order_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Clear_TextBox()
    End Sub

    Friend Sub Clear_TextBox()

        ' ในการระบุเลขบิลต่อไป จะต้องระบุใหม่เสมอ
        lbl_customer_id.Text = ""
        lbl_order_id.Text = ""
        Combo_machine.Text = ""
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_add.Text = ""
        txt_bill_number.Text = ""
        ' Puts the header back to the insert-ready state: no order id, today's date and zero
        ' totals.
        DateTimePicker1.Value = Today
        txt_bill_number.Enabled = True
        txt_total_qty.Text = "0.00"
        txt_total_qty_tab.Text = "0.00"
        txt_total_weight.Text = "0.00"
        txt_bill_remark.Text = ""
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
    End Sub

    Private Sub txt_customer_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_code.ButtonClick
        With frm_customer_select
            .Lbl_Title.Text = "เลือกลูกค้า-สั่งผลิต"
            .ShowDialog()
        End With
    End Sub
    Private Sub txt_bill_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_bill_number.ButtonClick
        genarate_Auto_number()
    End Sub
    Private Function Create_command(ByVal query As String) As SqlCommand
        connect()
        ' An empty setting selects Cn, any other value selects Cn2. The same choice is repeated
        ' wherever a SqlCommand is built directly. The command joins the save's transaction.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlCommand(query, Cn, tran)
        Else
            Return New SqlCommand(query, Cn2, tran)
        End If
    End Function

    ''' <summary>
    ''' The adapter runs the command, and its own transaction decides whether the read sees rows
    ''' written earlier in the same save.
    ''' </summary>
    Private Function Fill_command(ByVal command As SqlCommand) As DataTable
        Dim table As New DataTable()
        Using da As New SqlDataAdapter(command)
            da.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Builds the next bill number as the prefix from tbl_setting, then the server's yyMM, then "-"
    ''' and a three-digit counter that restarts for each new yyMM.
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try
            ' Both the prefix and yyMM come from the first row of tbl_setting, so the month
            ' follows the database server's clock and not the client's.
            Sql = "Select customer_order_bill_number, format(Getdate(),'yyMM','EN') as yyMM, format(Getdate(),'MM','EN') as MM from tbl_setting"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            Dim CYYMM As String = dt.Rows(0)("yyMM")
            ' Counts the orders whose number starts with prefix+yyMM+"-", which decides whether
            ' the counter starts at 001 or continues.
            Sql = "select count(order_number) from tbl_order_processing where left(order_number, len(@prefix)) = @prefix"
            cmd = Create_command(Sql)
            cmd.Parameters.AddWithValue("prefix", dt.Rows(0)("customer_order_bill_number").ToString & CYYMM & "-")
            If CInt(cmd.ExecuteScalar()) > 0 Then
                ' The sort is on the text, so the first row is the highest number only while every
                ' counter has the same width.
                Sql = "select TOP(1) (order_number) as Max_ID from tbl_order_processing where left(order_number, len(@prefix)) = @prefix ORDER BY order_number DESC"
                cmd = Create_command(Sql)
                cmd.Parameters.AddWithValue("prefix", dt.Rows(0)("customer_order_bill_number").ToString & CYYMM & "-")
                Dim dt3 As DataTable = Fill_command(cmd)
                Dim Max_ID As String = dt3.Rows(0)("Max_ID")
                ' Takes the last three characters of the highest number and adds one: "-007" gives
                ' "-008". After "-999", PadLeft leaves "1000" at four digits.
                txt_bill_number.Text = dt.Rows(0)("customer_order_bill_number").ToString & CYYMM & "-" & (CInt(Max_ID.Substring(Max_ID.Length - 3)) + 1).ToString().PadLeft(3, "0")
            Else
                txt_bill_number.Text = dt.Rows(0)("customer_order_bill_number").ToString & CYYMM & "-" & "001"
            End If
        Catch ex As Exception
            msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the product grid to a single blank row 28 pixels high, with an empty product id.
    ''' </summary>
    Friend Sub Clear_datagriview()
        With DataGridView1
            .Rows.Clear()
            Dim new_rows As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(new_rows).Height = 28
            .Rows(new_rows).Cells(1).Value = ""
        End With
    End Sub
    ''' <summary>
    ''' A click on the "..." column stores the row's product id (column 1) and the column-6 text as
    ''' product_name, then opens the product menu at the mouse. Errors, such as a click on the
    ''' header row where RowIndex is -1, are ignored without a message.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    rows_id = .Rows(e.RowIndex).Cells(1).Value
                    product_id = .Rows(e.RowIndex).Cells(1).Value
                    product_name = .Rows(e.RowIndex).Cells(6).Value
                    Dim p As Point = New Point(Windows.Forms.Control.MousePosition.X, Windows.Forms.Control.MousePosition.Y)
                    ContextMenuStrip1.Show(p)
                End If
            End With

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Both fields are cleared before the column test, so a click on any other column forgets the
    ''' row chosen earlier.
    ''' </summary>
    Private Sub DataGridView2_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Try
            With DataGridView2
                product_id = ""
                product_name = ""
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    product_id = .Rows(e.RowIndex).Cells(0).Value
                    product_name = .Rows(e.RowIndex).Cells(2).Value
                    ' A missing id, whether empty or Nothing, matches "", so the menu is not shown
                    ' for a coil row that has no product.
                    If product_id = "" Then
                        msg_confirm("ไม่พบ prouduct_id", "แจ้งเตือน")
                        Exit Sub
                    End If
                    Dim p As Point = New Point(Windows.Forms.Control.MousePosition.X, Windows.Forms.Control.MousePosition.Y)
                    ContextMenuStrip2.Show(p)
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btn_ad_prd_Click(sender As Object, e As EventArgs) Handles btn_ad_prd.Click
        With frm_product_select_order
            .Lbl_Title.Text = "เลือกสินค้า-สำหรับสั่งผลิต"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Passes the product from the last "..." click to the slit selection dialog, so coil rows are
    ''' chosen for that product.
    ''' </summary>
    Private Sub btn_ad_coil_number_Click(sender As Object, e As EventArgs) Handles btn_ad_coil_number.Click
        With frm_product_select_slit_order
            .Lbl_Title.Text = "เลือกวัตถุดิบเหล็กSlit-ออกใบสั่งผลิต"
            .lbl_product_id.Text = product_id
            .lbl_product_name.Text = product_name
            .ShowDialog()
        End With
    End Sub

    Private Sub txt_material_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        With frm_product_select_slit_order
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Delete is disabled when the grid has one row or none, so the menu can never empty the
    ''' product grid.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If DataGridView1.Rows.Count > 1 Then
            btn_delete_prd.Enabled = True
        Else
            btn_delete_prd.Enabled = False
        End If
    End Sub
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As CancelEventArgs)
        If DataGridView2.Rows.Count > 1 Then
            btn_clear_coil_number.Enabled = True
        Else
            btn_clear_coil_number.Enabled = False
        End If
    End Sub
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Sum_total_DataGridView()
    End Sub
    Private Sub DataGridView2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        Sum_total_DataGridView2()
    End Sub

    ''' <summary>
    ''' After confirmation, removes every coil row and leaves the product grid with one blank row.
    ''' </summary>
    Private Sub btn_clear_prd_Click(sender As Object, e As EventArgs) Handles btn_clear_prd.Click
        If confirm("ล้างรายการ ทั้งหมด ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        With DataGridView2
            .Rows.Clear()
        End With
        Clear_datagriview()

    End Sub
    ''' <summary>
    ''' Removes the current product row, then every coil row whose column 0 equals product_id from
    ''' the last "..." click, and renumbers and re-totals both grids.
    ''' </summary>
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete_prd.Click
        With DataGridView1
            If Not .CurrentRow Is Nothing Then
                If confirm("ลบรายการ ( " & product_name & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
                .Rows.RemoveAt(.CurrentRow.Index)
                level_rows_DataGridView1()
                'DataGridView2 ลบ ตามรายการที่คู่กับ DataGridView1 ที่ถูกลบออก
                For i As Integer = DataGridView2.Rows.Count - 1 To 0 Step -1
                    If DataGridView2.Rows(i).Cells(0).Value.ToString() = product_id Then
                        DataGridView2.Rows.RemoveAt(i)
                    End If
                Next i
                ' Renumbering DataGridView2 also recomputes its totals, so only the product total
                ' needs the separate call.
                level_rows_DataGridView2()
                Sum_total_DataGridView()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Blanks the coil columns of the current row but keeps its product id and row number. With
    ''' processed_id (column 7) empty, the save skips this row.
    ''' </summary>
    Private Sub btn_delete_coil_number_Click(sender As Object, e As EventArgs) Handles btn_clear_coil_number.Click
        If confirm("ล้างข้อมูลในรายการ ( " & product_name & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        With DataGridView2
            Dim row As DataGridViewRow = .CurrentRow
            If row IsNot Nothing Then
                row.Cells(4).Value = ""
                row.Cells(5).Value = ""
                row.Cells(6).Value = ""
                row.Cells(7).Value = ""
                row.Cells(8).Value = ""
                row.Cells(9).Value = "0.00"
                row.Cells(10).Value = "0.00"
                row.Cells(11).Value = "0.00"
            End If
        End With
    End Sub
    ''' <summary>
    ''' Removes the current coil row. The renumber call that follows also recomputes the quantity
    ''' and weight totals.
    ''' </summary>
    Private Sub btn_delete_coil_number_Click_1(sender As Object, e As EventArgs) Handles btn_delete_coil_number.Click
        With DataGridView2
            If Not .CurrentRow Is Nothing Then
                If confirm("ลบรายการ ( " & product_name & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
                .Rows.RemoveAt(.CurrentRow.Index)
                ' ปรับระดับของรายการใน DataGridView2
                level_rows_DataGridView2()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Writes 1..n into column 2 so the numbers stay in sequence after a delete.
    ''' </summary>
    Friend Sub level_rows_DataGridView1()
        With DataGridView1
            Dim rowsNum As Integer = .Rows.Count - 1
            For i = 0 To rowsNum
                .Rows(i).Cells(2).Value = i + 1
            Next
        End With
    End Sub
    ''' <summary>
    ''' Same numbering for column 1 of the coil grid, followed by a re-total because deletes change
    ''' the sums.
    ''' </summary>
    Friend Sub level_rows_DataGridView2()
        With DataGridView2
            Dim rowsNum As Integer = .Rows.Count - 1
            For i = 0 To rowsNum
                .Rows(i).Cells(1).Value = i + 1
            Next
        End With
        Sum_total_DataGridView2()
    End Sub

    ''' <summary>
    ''' Checks column 7 of every row, writes it back as "#,##0.00" (1234.5 becomes "1,234.50") and
    ''' then shows the column sum in txt_total_qty.
    ''' </summary>
    Friend Sub Sum_total_DataGridView()
        With DataGridView1
            Try
                For i As Integer = 0 To .Rows.Count - 1 Step +1
                    ' Stops at the first non-numeric quantity and moves the cursor there. Rows
                    ' before it are already reformatted, but the total keeps its old value.
                    If Not (IsNumeric(.Rows(i).Cells(7).Value)) Then
                        .CurrentCell = .Rows(i).Cells(7)
                        msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        .Rows(i).Cells(7).Value = CDbl(.Rows(i).Cells(7).Value).ToString("#,##0.00")
                    End If
                Next
                ' A failure while summing is ignored, so txt_total_qty keeps its previous text.
                Try
                    Dim total_pay1 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 7))
                    Dim Numberformat As String = "###,###,##0.00"
                    txt_total_qty.Text = Format(total_pay1, Numberformat)
                Catch ex As Exception

                End Try
            Catch ex As Exception
                msg_confirm("การระบุข้อมูลไม่ถูกต้อง !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Like Sum_total_DataGridView but for the coil grid: it checks column 9, sets column 11 to
    ''' column 9 times column 10, then totals column 9 into txt_total_qty_tab and column 11 into
    ''' txt_total_weight.
    ''' </summary>
    Friend Sub Sum_total_DataGridView2()

        With DataGridView2
            Try
                For i As Integer = 0 To .Rows.Count - 1 Step +1
                    If Not (IsNumeric(.Rows(i).Cells(9).Value)) Then
                        .CurrentCell = .Rows(i).Cells(9)
                        msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        .Rows(i).Cells(9).Value = CDbl(.Rows(i).Cells(9).Value).ToString("#,##0.00")
                        ' Column 10 is not checked first, so a non-numeric value there makes CDbl
                        ' throw into the outer Catch. Example: a quantity of 3 and a weight of
                        ' 12.5 give "37.50".
                        .Rows(i).Cells(11).Value = (CDbl(.Rows(i).Cells(9).Value) * (CDbl(.Rows(i).Cells(10).Value))).ToString("#,##0.00")
                    End If

                Next
                Try
                    Dim total_pay2 As Double = CDbl(Sum_Column_DataGridView(DataGridView2, 9))
                    Dim total_pay3 As Double = CDbl(Sum_Column_DataGridView(DataGridView2, 11))
                    Dim Numberformat As String = "###,###,##0.00"
                    txt_total_qty_tab.Text = Format(total_pay2, Numberformat)
                    txt_total_weight.Text = Format(total_pay3, Numberformat)
                Catch ex As Exception

                End Try
            Catch ex As Exception
                msg_confirm("การระบุข้อมูลไม่ถูกต้อง !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Checks the header, every product row and the first coil row, then saves by the button
    ''' caption: "บันทึกข้อมูล" inserts and "แก้ไขข้อมูล" updates. Any other caption saves nothing.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If txt_bill_number.Text = "" Then
            msg_confirm("กรุณารันหมายเลขบิล !", "แจ้งเตือน")
            Exit Sub
        End If
        If lbl_customer_id.Text = "" Then
            msg_confirm("ไม่พบข้อมูล customer ข้อมูลลูกค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Each product row needs a product id and a numeric quantity of at least 1. A value such
        ' as 0.5 is rejected too.
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1 Step +1
                If Not .Rows(i).IsNewRow Then
                    Dim product_id As String = .Rows(i).Cells(1).Value.ToString()
                    If String.IsNullOrEmpty(product_id) Then
                        msg_confirm("กรุณาเลือกรายการสินค้า !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not (IsNumeric(.Rows(i).Cells(7).Value)) Then
                        .CurrentCell = .Rows(i).Cells(7)
                        msg_confirm("กรุณาระบุจำนวนที่สั่งให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        If CDbl(.Rows(i).Cells(7).Value) < 1 Then
                            .CurrentCell = .Rows(i).Cells(7)
                            msg_confirm("กรุณาระบุจำนวนที่สั่งมากกว่า 0 !", "แจ้งเตือน")
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End With

        ' Only the first coil row must have a coil number. Later rows without processed_id are
        ' skipped when saving.
        If DataGridView2.Rows.Count > 0 Then
            With DataGridView2
                With .Rows(0)
                    If Not .IsNewRow Then
                        Dim mate_coil_number As String = .Cells(4).Value.ToString()
                        If String.IsNullOrEmpty(mate_coil_number) Then
                            msg_confirm("กรุณาเลือกรายการเหล็ก Slit (ในบันทัดแรก) !", "แจ้งเตือน")
                            Exit Sub
                        End If
                    End If
                End With
            End With
        Else
            msg_confirm("ไม่มีข้อมูลในตารางวัสถุดิบ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Cleared here so a success from an earlier save cannot carry over into this one.
        save_success = False
        If btn_confirm.Text = "บันทึกข้อมูล" Then
            ' An insert is refused when the bill number already exists, because the header is read
            ' back by order_number right after it is written.
            Sql = "select count (*) from tbl_order_processing where order_number=@order_number"
            cmd = Create_command(Sql)
            cmd.Parameters.AddWithValue("order_number", txt_bill_number.Text)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                msg_confirm("เลขบิลซ้ำ คุณไม่สามารถเพิ่มเลขบิลซ้ำกันได้ !", "แจ้งเตือน")
                Exit Sub
            End If
            If confirm("คุณต้องการบันทึกข้อมูล " & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call Insert_into()
        ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
            If lbl_order_id.Text = "" Then
                msg_confirm("ไม่พบ lbl_order_id !", "แจ้งเตือน")
                Exit Sub
            End If
            If confirm("คุณต้องการแก้ไขข้อมูล " & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call Update_Table()
        End If
    End Sub
    ''' <summary>
    ''' Starts the transaction on the header command's connection, stores it in tran for every later
    ''' command, inserts the header and reads its new order_id. It then writes the product and slit
    ''' rows and commits or rolls back as one unit.
    ''' </summary>
    Private Sub Insert_into()
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            connect()
            'order_processing
            Sql = "insert into tbl_order_processing (order_number,order_date,customer_id,order_remark,order_machine,order_user) values(@order_number,@order_date,@customer_id,@order_remark,@order_machine,@order_user)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            ' Begun before any write, so the header and every detail row share one transaction.
            tran = cmd.Connection.BeginTransaction()
            cmd.Transaction = tran
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("order_number", txt_bill_number.Text)
            cmd.Parameters.AddWithValue("order_date", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("customer_id", lbl_customer_id.Text)
            cmd.Parameters.AddWithValue("order_remark", txt_bill_remark.Text)
            cmd.Parameters.AddWithValue("order_machine", Combo_machine.Text)
            cmd.Parameters.AddWithValue("order_user", Frm_main.Lbl_User_Ful_Name.Text)
            If cmd.ExecuteNonQuery = 0 Then
                CloseConnect()
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
            'select order_id หลังจาก Insert_into ใน tbl_order_processing เสร็จแล้ว
            Sql = "select order_id from tbl_order_processing Where order_number=@order_number"
            cmd = Create_command(Sql)
            cmd.Parameters.AddWithValue("order_number", txt_bill_number.Text)
            Dim dt2 As DataTable = Fill_command(cmd)
            ' Rows(0) throws when nothing comes back. The Catch below shows the message, the
            ' details are not saved and the header insert is rolled back.
            lbl_order_id.Text = dt2.Rows(0)("order_id").ToString()
            ' Until this point lbl_order_id is empty on insert. Both detail methods depend on the
            ' value set here.
            If lbl_order_id.Text = "" Then
                CloseConnect()
                msg_confirm("order_id ไม่พร้อมสำหรับบันทึกรายการ สินค้าที่สั่ง และวัตถุดิบ !", "แจ้งเตือน")
                Exit Sub
            End If
            ' A product-row failure is rethrown into the Catch below. A slit-row failure is
            ' swallowed instead, and its only sign is save_success staying False.
            Call Insert_update_tbl_order_processing_prd()
            Call Insert_update_tbl_order_processing_slit()
            ' Closing the connection rolls back the header and the rows written so far.
            If save_success = True Then tran.Commit() Else CloseConnect()
            ' The order list is refreshed whether the save committed or not.
            If frm_order_lit.Visible = True Then
                frm_order_lit.Get_Data_To_GridView1()
            End If
            If save_success = True Then
                msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Else
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ ! ( " & txt_bill_number.Text & " )", "แจ้งเตือน")
                Exit Sub
            End If
            ' Only a committed order is printed. The form is then cleared and closed.
            Call Fuc_Print_order_form_customer(lbl_order_id.Text)
            Call Clear_TextBox()
            Me.Close()
        Catch ex As Exception
            CloseConnect()
            msg_confirm("บันทึกข้อมูลผิดพลาด ! (tbl_order_processing)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Works like Insert_into, but it updates the header by the existing order_id. The detail
    ''' methods then delete and rewrite that order's rows, and the order list is refreshed only
    ''' after a commit.
    ''' </summary>
    Private Sub Update_Table()
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            connect()
            Sql = "Update tbl_order_processing set order_date=@order_date,customer_id=@customer_id,order_remark=@order_remark,order_machine=@order_machine,order_user=@order_user Where order_id=@order_id"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            tran = cmd.Connection.BeginTransaction()
            cmd.Transaction = tran
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("order_id", lbl_order_id.Text)
            cmd.Parameters.AddWithValue("order_date", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("customer_id", lbl_customer_id.Text)
            cmd.Parameters.AddWithValue("order_remark", txt_bill_remark.Text)
            cmd.Parameters.AddWithValue("order_machine", Combo_machine.Text)
            cmd.Parameters.AddWithValue("order_user", Frm_main.Lbl_User_Ful_Name.Text)
            ' If no row matches order_id, the transaction is dropped before any detail row is
            ' touched.
            If cmd.ExecuteNonQuery() = 0 Then
                CloseConnect()
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
            Call Insert_update_tbl_order_processing_prd()
            Call Insert_update_tbl_order_processing_slit()
            If save_success = True Then
                tran.Commit()
                If frm_order_lit.Visible = True Then
                    frm_order_lit.Get_Data_To_GridView1()
                End If
                msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Else
                CloseConnect()
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ ! ( " & txt_bill_number.Text & " )", "แจ้งเตือน")
                Exit Sub
            End If
            Call Fuc_Print_order_form_customer(lbl_order_id.Text)
            Call Clear_TextBox()
            Me.Close()
        Catch ex As Exception
            CloseConnect()
            msg_confirm("แก้ไขข้อมูลผิดพลาด ! (tbl_order_processing)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes this order's existing product rows and inserts one row per line of DataGridView1,
    ''' all inside tran. On an edit this replaces the saved rows instead of adding to them.
    ''' </summary>
    Private Sub Insert_update_tbl_order_processing_prd()
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            'del order_processing_prd ที่มีอยู่แล้ว
            Sql = "select count (*) from tbl_order_processing_prd where order_id=@order_id"
            cmd = Create_command(Sql)
            cmd.Parameters.AddWithValue("order_id", lbl_order_id.Text)
            ' On a new order the count is zero, so no delete is run.
            If CInt(cmd.ExecuteScalar()) > 0 Then
                Sql = "delete from tbl_order_processing_prd where order_id=@order_id"
                cmd = Create_command(Sql)
                cmd.Parameters.AddWithValue("order_id", lbl_order_id.Text)
                cmd.ExecuteNonQuery()
            End If
            'order_processing_prd 
            With DataGridView1
                connect()

                For i As Integer = 0 To .Rows.Count - 1 Step 1

                    ' Every grid row is written, and the quantity text formatted by
                    ' Sum_total_DataGridView is converted to Double here.
                    Dim product_id As String = .Rows(i).Cells(1).Value
                    Dim order_prd_remark As String = .Rows(i).Cells(6).Value
                    Dim order_prd_qty As Double = .Rows(i).Cells(7).Value

                    Sql = "insert into tbl_order_processing_prd (order_id,product_id,order_prd_remark,order_prd_qty) values(@order_id,@product_id,@order_prd_remark,@order_prd_qty)"

                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlCommand(Sql, Cn2)
                    End If
                    cmd.Transaction = tran
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("order_id", lbl_order_id.Text)
                    cmd.Parameters.AddWithValue("product_id", product_id)
                    cmd.Parameters.AddWithValue("order_prd_remark", order_prd_remark)
                    cmd.Parameters.AddWithValue("order_prd_qty", order_prd_qty)
                    cmd.ExecuteNonQuery()

                Next
            End With
        Catch ex As Exception
            ' Rethrown after the message so the caller's Catch drops the transaction and stops
            ' before the slit step.
            msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_order_processing_prd)" & ex.Message, "แจ้งเตือน")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Replaces this order's slit rows in the same way and is the only place that sets save_success
    ''' True, once every row has been written.
    ''' </summary>
    Private Sub Insert_update_tbl_order_processing_slit()
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            'del order_processing_slit ที่มีอยู่แล้ว
            Sql = "select count (*) from tbl_order_processing_slit where order_id=@order_id"
            cmd = Create_command(Sql)
            cmd.Parameters.AddWithValue("order_id", lbl_order_id.Text)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                Sql = "delete from tbl_order_processing_slit where order_id=@order_id"
                cmd = Create_command(Sql)
                cmd.Parameters.AddWithValue("order_id", lbl_order_id.Text)
                cmd.ExecuteNonQuery()
            End If
            'order_processing_slit 
            With DataGridView2
                connect()

                For i As Integer = 0 To .Rows.Count - 1 Step 1

                    Dim material_id As String = .Rows(i).Cells(6).Value
                    Dim processed_id As String = .Rows(i).Cells(7).Value
                    Dim product_id As String = .Rows(i).Cells(0).Value
                    Dim coil_number As String = .Rows(i).Cells(4).Value
                    Dim coil_location As String = .Rows(i).Cells(8).Value
                    Dim mate_qty_processed As Double = .Rows(i).Cells(9).Value
                    Dim mate_weigh_processed As Double = .Rows(i).Cells(10).Value

                    ' Skips rows with no processed_id, such as rows emptied by
                    ' btn_delete_coil_number_Click, so those rows are not saved.
                    If Not String.IsNullOrEmpty(processed_id) Then
                        Sql = "insert into tbl_order_processing_slit (order_id,order_material_id,order_processed_id,product_id,order_coil_number,order_location,order_quantity_tab,order_weight_tab) values(@order_id,@order_material_id,@order_processed_id,@product_id,@order_coil_number,@order_location,@order_quantity_tab,@order_weight_tab)"

                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlCommand(Sql, Cn2)
                        End If
                        cmd.Transaction = tran
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("order_id", lbl_order_id.Text)
                        cmd.Parameters.AddWithValue("order_material_id", material_id)
                        cmd.Parameters.AddWithValue("order_processed_id", processed_id)
                        cmd.Parameters.AddWithValue("product_id", product_id)
                        cmd.Parameters.AddWithValue("order_coil_number", coil_number)
                        cmd.Parameters.AddWithValue("order_location", coil_location)
                        cmd.Parameters.AddWithValue("order_quantity_tab", mate_qty_processed)
                        cmd.Parameters.AddWithValue("order_weight_tab", mate_weigh_processed)
                        cmd.ExecuteNonQuery()
                    End If
                Next
            End With
            save_success = True
        Catch ex As Exception
            msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_order_processing_slit)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
