' Drives the pipe receiving form's editing side. It loads an existing receipt's header and item
' rows from the database into the form controls and the grid. It handles row selection, deleting
' and renumbering rows, and recalculating line weights and money totals. It then validates and
' confirms the data before inserting or updating. Most edits to the grid or the discount or VAT
' controls end in CalculateTotal, which rebuilds the footer totals. Saving goes through
' ValidateReceiveBeforeSave, and then FormMode decides between Insert_into and Update_Table.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates

Partial Public Class frmPipeReceive
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the form from one receipt header joined to its supplier and switches the form into
    ''' edit mode. If no row matches, it warns the user and leaves the current form state untouched.
    ''' The Finally block restores the cursor on every path, including the early Exit Sub.
    ''' </summary>
    Friend Sub LoadReceiveForEdit(receiveID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor

            ' The query text is placed in the shared Sql field before cmd_excuteTeDataTable is
            ' called with no arguments, so this assignment must come first.
            Sql = "
                SELECT
                    rcv.*,
                    spl.supplier_code,
                    spl.supplier_name,
                    spl.supplier_contact,
                    spl.supplier_address,
                    spl.supplier_phone
                FROM tbl_pipe_receive_header rcv
                LEFT JOIN tbl_pipe_supplier spl ON rcv.supplier_id = spl.supplier_id
                WHERE rcv.receive_id = '" & receiveID.ToString() & "'
            "

            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows.Count = 0 Then
                msg_confirm("ไม่พบข้อมูลใบรับเข้าที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            Dim row = dt.Rows(0)
            EditID = receiveID
            FormMode = "Edit"
            ' EditID, FormMode and SupplierID are set before any controls are filled, so later
            ' save and validation code sees edit mode and the stored supplier. A null supplier
            ' gives 0, which ValidateReceiveHeader rejects.
            SupplierID = If(IsDBNull(row("supplier_id")), 0, CInt(row("supplier_id")))

            txt_receive_number.Text = row("receive_number").ToString()
            If Not IsDBNull(row("receive_date")) Then DateTime_receive_date.Value = CDate(row("receive_date"))
            Combo_receive_type.Text = row("receive_type").ToString()
            Combo_receive_status.Text = row("receive_status").ToString()

            txt_supplier_code.Text = row("supplier_code").ToString()
            txt_supplier_name.Text = row("supplier_name").ToString()
            txt_contact.Text = row("supplier_contact").ToString()
            txt_address.Text = row("supplier_address").ToString()
            txt_phone.Text = row("supplier_phone").ToString()

            txt_supplier_invoice_no.Text = row("supplier_invoice_no").ToString()
            If Not IsDBNull(row("supplier_invoice_date")) Then DateTime_supplier_invoice_date.Value = CDate(row("supplier_invoice_date"))
            txt_supplier_tax_invoice_no.Text = row("supplier_tax_invoice_no").ToString()
            If Not IsDBNull(row("supplier_tax_invoice_date")) Then DateTime_supplier_tax_invoice_date.Value = CDate(row("supplier_tax_invoice_date"))

            Combo_payment_type.Text = row("payment_type").ToString()
            txt_credit_days.Text = If(IsDBNull(row("credit_days")), "0", row("credit_days").ToString())
            If Not IsDBNull(row("due_date")) Then DateTime_due_date.Value = CDate(row("due_date"))
            Combo_payment_status.Text = row("payment_status").ToString()

            txt_reference_no.Text = row("reference_no").ToString()
            txt_receive_remark.Text = row("receive_remark").ToString()

            txt_discountAmount.Text = If(IsDBNull(row("discount_amount")), "0.00", M_gn.SafeToDoubleString(row("discount_amount"), "#,##0.00"))
            ' A true vat_type means the prices already include VAT, and a null value leaves the
            ' box unchecked. Setting Checked can fire the CheckedChanged handler and recalculate
            ' the totals early.
            chk_vatType_include.Checked = Not IsDBNull(row("vat_type")) AndAlso CBool(row("vat_type"))
            ' A null rate falls back to 7. Otherwise the stored decimal is trimmed of trailing
            ' zeros, so 7.00 shows as "7 %" and 7.50 shows as "7.5 %".
            txt_vat_percent.Text = If(IsDBNull(row("vat_percent")), "7", CDec(row("vat_percent")).ToString("0.##")) & " %"

            ApplyReceiveTypeState()
            ' The due date is applied again after ApplyReceiveTypeState, so the stored date is
            ' what stays on screen even if that call changes the date picker.
            If Not IsDBNull(row("due_date")) Then DateTime_due_date.Value = CDate(row("due_date"))
            UpdateReceiveContextMessage()
            ' Items are loaded before the footer. LoadReceiveItemsForEdit ends with
            ' CalculateTotal, which rewrites the total boxes, so whatever
            ' LoadReceiveFooterFromHeader sets afterwards is not overwritten by that
            ' recalculation.
            LoadReceiveItemsForEdit(receiveID)
            LoadReceiveFooterFromHeader(row)

            ' The confirm button shows the edit caption in red to signal that saving will update
            ' the existing receipt.
            btn_confirm.Text = "แก้ไขข้อมูล"
            btn_confirm.ForeColor = Color.Red
        Catch ex As Exception
            msg_confirm("โหลดข้อมูลใบรับเข้าผิดพลาด !: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the receipt's item rows in receive_item_id order, so the line numbers
    ''' follow insertion order.
    ''' </summary>
    Private Sub LoadReceiveItemsForEdit(receiveID As Integer)
        Sql = "
            SELECT
                itm.*,
                prd.pipe_code,
                prd.pipe_name,
                prd.pipe_size,
                prd.pipe_grade
            FROM tbl_pipe_receive_item itm
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            WHERE itm.receive_id = '" & receiveID.ToString() & "'
            ORDER BY itm.receive_item_id
        "

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' The grid is cleared first so reloading a receipt never duplicates rows.
        DataGridView1.Rows.Clear()

        Dim weightIndex As Integer
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim row = dt.Rows(i)
            weightIndex = DataGridView1.Rows.Add()
            With DataGridView1.Rows(weightIndex)
                .Height = 28
                ' The tag holds the pair (pipe_id, pipe_name). The CellClick handler reads it back
                ' into _id and _name for the context menu and the delete confirmation.
                .Tag = Tuple.Create(row("pipe_id").ToString(), row("pipe_name").ToString())
                .Cells(0).Value = "..."
                .Cells(1).Value = weightIndex + 1
                If Not IsDBNull(row("location_id")) Then .Cells(2).Value = CInt(row("location_id"))
                .Cells(3).Value = row("pipe_code").ToString()
                .Cells(4).Value = row("pipe_name").ToString()
                .Cells(5).Value = row("pipe_size").ToString()
                .Cells(6).Value = row("pipe_grade").ToString()
                .Cells(7).Value = M_gn.SafeToDoubleString(row("weight_std_kg"), "#,##0.00")
                .Cells(8).Value = M_gn.SafeToDoubleString(row("weight_actual_kg"), "#,##0.00")
                Dim lotQty As Decimal = GetValueDecimal(row("quantity"))
                If lotQty > 0 Then
                    ' The per-unit actual weight is kept in the cell's Tag so a later quantity
                    ' edit can scale it. For example, 250 kg over a quantity of 10 stores 25, and
                    ' changing the quantity to 4 then gives 100.00. A zero quantity stores no tag.
                    .Cells(8).Tag = GetValueDecimal(row("weight_actual_kg")) / lotQty
                End If
                .Cells(9).Value = M_gn.SafeToDoubleString(row("pipe_joints"), "#,##0.00")
                .Cells(10).Value = M_gn.SafeToDoubleString(row("pipe_broken"), "#,##0.00")
                .Cells(11).Value = M_gn.SafeToDoubleString(row("pipe_defective"), "#,##0.00")
                .Cells(12).Value = row("item_remark").ToString()
                .Cells(13).Value = M_gn.SafeToDoubleString(row("quantity"), "#,##0.00")
                .Cells(14).Value = M_gn.SafeToDoubleString(row("unit_cost"), "#,##0.00")
                .Cells(15).Value = M_gn.SafeToDoubleString(row("total_cost"), "#,##0.00")
            End With
        Next

        ' Renumbering and recalculating run after all rows are added. CalculateTotal replaces
        ' column 15 with quantity times unit cost, so a differing stored total_cost is not kept on
        ' screen.
        Rows_level()
        CalculateTotal()
    End Sub

    Private Sub Check_location_CheckedChanged(sender As Object, e As EventArgs) Handles Check_location.CheckedChanged
        ' Column 2 holds the location ID, and the checkbox only changes whether it is shown.
        DataGridView1.Columns(2).Visible = Check_location.Checked
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Suppressing the exception stops the grid from raising its default error for a cell value
        ' it cannot display or commit, such as a loaded location ID.
        e.ThrowException = False
    End Sub

    ' ฟังก์ชันคำนวณวันครบกำหนดชำระ (due_date)
    Private Function CalculateDueDate(invoiceDate As Date, creditDays As Integer) As Date
        ' Negative credit days are clamped to 0. So 30 gives the invoice date plus 30 days, and -5
        ' gives the invoice date itself.
        If creditDays < 0 Then creditDays = 0
        Return invoiceDate.AddDays(creditDays)
    End Function

    ''' <summary>
    ''' Adds an empty placeholder row showing "..." in column 0. It has no Tag and no pipe code, so
    ''' IsReceiveItemRow, delete_rows_entry and CellClick can tell it apart from a real item.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim rowIndex As Integer = dgv.Rows.Add()
        With dgv.Rows(rowIndex)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    ''' <summary>
    ''' With sorting turned off on every column, the row index order stays the line order that
    ''' Rows_level numbers.
    ''' </summary>
    Friend Sub DisableGridSort(dgv As DataGridView)
        For Each col As DataGridViewColumn In dgv.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' Any click on a real cell records the clicked row's pipe ID and name, or clears both for an
    ''' untagged row. The context menu opens at the mouse position only when the clicked column's
    ''' header text is "...".
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim data = CType(row.Tag, Tuple(Of String, String))
                    _id = data.Item1
                    _name = data.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                Dim headerText As String = .Columns(e.ColumnIndex).HeaderText
                If headerText = "..." Then
                    Dim menuPosition As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(menuPosition)
                End If
            End If
        End With
    End Sub

    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click
        ' Opens the product picker as a modal dialog. FormMode and SearchContext are set first so
        ' the picker knows which form and context it is serving.
        With frmPipeProduct_search_select
            .FormMode = "frmPipeReceive"
            .SearchContext = "PipeReceive"
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Renumbers column 1 from 1 in grid order and paints columns 9, 10, 11 and 13 pale green on
    ''' every row. It must run again after any row is added or removed.
    ''' </summary>
    Friend Sub Rows_level()
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(9).Style.BackColor = Color.PaleGreen
                .Rows(i).Cells(10).Style.BackColor = Color.PaleGreen
                .Rows(i).Cells(11).Style.BackColor = Color.PaleGreen
                .Rows(i).Cells(13).Style.BackColor = Color.PaleGreen
            Next
        End With
    End Sub

    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click
        With DataGridView1
            If Not .CurrentRow Is Nothing Then
                Dim ids As Integer = .CurrentRow.Index
                ' The confirmation shows _name from the last clicked row, which may differ from
                ' CurrentRow if the selection moved by keyboard.
                If confirm("คุณต้องการลบรายการ '" & _name & "' ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.Yes Then
                    .Rows.RemoveAt(ids)
                    Rows_level()
                    CalculateTotal()

                    ' When the last row is deleted, a placeholder row is put back so the grid is
                    ' never left empty.
                    If DataGridView1.Rows.Count = 0 Then addNew_row(DataGridView1)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Removes only the final row, and only when its pipe code in column 3 is empty, which trims a
    ''' trailing placeholder row.
    ''' </summary>
    Friend Sub delete_rows_entry()
        With DataGridView1
            If .Rows.Count > 0 Then
                Dim lastIndex = .Rows.Count - 1
                If .Rows(lastIndex).Cells(3).Value Is Nothing OrElse String.IsNullOrWhiteSpace(.Rows(lastIndex).Cells(3).Value.ToString()) Then .Rows.RemoveAt(lastIndex)
            End If
        End With
    End Sub

    Private Sub DataGridView1_insertPO_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        If e.RowIndex < 0 Then Exit Sub

        ' Changing the quantity or the standard weight rescales the actual weight before any money
        ' is recalculated.
        If e.ColumnIndex = 13 OrElse e.ColumnIndex = 7 Then
            RecalculateReceiveWeightActual(dgv.Rows(e.RowIndex))
        End If

        If e.ColumnIndex = 13 OrElse e.ColumnIndex = 14 Then
            Try
                Dim row As DataGridViewRow = dgv.Rows(e.RowIndex)
                ' Thousands separators are stripped before parsing, so "1,250.50" reads as 1250.5.
                ' An empty cell gives Nothing, which fails TryParse and is treated as invalid.
                Dim quantitystr As String = row.Cells(13).Value?.ToString().Replace(",", "").Trim()
                Dim pricestr As String = row.Cells(14).Value?.ToString().Replace(",", "").Trim()

                Dim price, quantity, discount As Double
                ' Price is checked before quantity, so if both are invalid the user sees two
                ' warnings in that order and both cells reset to 0.00.
                If Not Double.TryParse(pricestr, price) Then
                    row.Cells(14).Value = "0.00"
                    price = 0
                    msg_confirm("กรุณาระบุราคา เป็นตัวเลข !", "แจ้งเตือน")
                End If
                If Not Double.TryParse(quantitystr, quantity) Then
                    row.Cells(13).Value = "0.00"
                    quantity = 0
                    msg_confirm("กรุณาระบุจำนวน เป็นตัวเลข !", "แจ้งเตือน")
                End If
                ' For example, a quantity of 3 at a price of 100 gives 300.00 in column 15. Both
                ' inputs are then written back with two decimals.
                Dim total As Double = (quantity * price) - discount

                row.Cells(15).Value = FormatNumber(total, 2)

                row.Cells(13).Value = FormatNumber(quantity, 2)
                row.Cells(14).Value = FormatNumber(price, 2)

                CalculateTotal()
            Catch ex As Exception
                msg_confirm("เกิดข้อผิดพลาดขณะคำนวณ: " & ex.Message, "แจ้งเตือน")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the actual weight in column 8 as unit weight times quantity. Placeholder rows,
    ''' the grid's new row and non-item rows are skipped.
    ''' </summary>
    Private Sub RecalculateReceiveWeightActual(row As DataGridViewRow)
        If row Is Nothing OrElse row.IsNewRow OrElse Not IsReceiveItemRow(row) Then Exit Sub

        Dim unitWeight As Decimal = 0D
        If row.Cells(8).Tag IsNot Nothing Then
            Decimal.TryParse(row.Cells(8).Tag.ToString(), unitWeight)
        End If

        ' Without a positive per-unit tag from loading, the standard weight in column 7 is used.
        ' For example, 12.5 with a quantity of 2 gives "25.00".
        If unitWeight <= 0 Then unitWeight = GetGridDecimal(row, 7)
        Dim quantity As Decimal = GetGridDecimal(row, 13)
        row.Cells(8).Value = (unitWeight * quantity).ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Returns 0 for Nothing, DBNull or text that cannot be parsed, because TryParse leaves result
    ''' at 0. Commas are removed first, so "1,000" gives 1000.
    ''' </summary>
    Private Function GetValueDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim result As Decimal = 0
        Decimal.TryParse(value.ToString().Replace(",", "").Trim(), result)
        Return result
    End Function

    Private Sub txt_discount_TextChanged(sender As Object, e As EventArgs) Handles txt_discountAmount.TextChanged
        ' The Focused check limits this to user typing, so text set by code while the box lacks
        ' focus does not trigger it.
        If txt_discountAmount.Focused Then
            Dim input = txt_discountAmount.Text.Trim()
            If (Not (IsNumeric(input))) AndAlso input <> "" Then
                ' Resetting the text to 0 raises TextChanged again. That second pass is numeric
                ' and runs CalculateTotal. An empty box also recalculates, with a discount of 0.
                txt_discountAmount.Text = 0
            Else
                CalculateTotal()
            End If
        End If
    End Sub

    ' กำหนดให้ rate-change ก็ calculate ด้วย
    Private Sub chk_price_include_vat_CheckedChanged(sender As Object, e As EventArgs) Handles chk_vatType_include.CheckedChanged
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Normalises the rate when the box loses focus. "7.50" becomes "7.5 %", and any non-numeric
    ''' input becomes "0 %" before the totals are recalculated.
    ''' </summary>
    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) Handles txt_vat_percent.Leave
        Dim input As String = txt_vat_percent.Text.Replace("%", "").Trim()
        If IsNumeric(input) Then
            txt_vat_percent.Text = CDec(input).ToString("0.##") & " %"
        Else
            txt_vat_percent.Text = "0 %"
        End If
        CalculateTotal()
    End Sub

    Private Sub txt_vat_percent_MouseClick(sender As Object, e As MouseEventArgs) Handles txt_vat_percent.MouseClick
        txt_vat_percent.SelectAll()
    End Sub

    ''' <summary>
    ''' Together with the Leave handler, this strips the percent sign while the box is being edited
    ''' and adds it back on exit.
    ''' </summary>
    Private Sub txt_vat_percent_Enter(sender As Object, e As EventArgs) Handles txt_vat_percent.Enter
        ' ลบ % และเว้นวรรค เพื่อให้แก้ไขได้ง่าย
        txt_vat_percent.Text = txt_vat_percent.Text.Replace("%", "").Trim()
    End Sub

    ' คำนวณยอดเงิน (รวมทั้งหมด)
    Friend Sub CalculateTotal()
        ' Line totals are rebuilt for item rows only. The columns are then summed, the discount is
        ' taken off, and VAT is applied to the amount left after the discount. Any exception is
        ' shown as a warning and the boxes keep their old values.
        Try
            With DataGridView1
                Dim quantity As Double
                Dim total As Double
                Dim discount As Decimal


                For i As Integer = 0 To .Rows.Count - 1
                    If Not IsReceiveItemRow(.Rows(i)) Then Continue For

                    quantity = GetGridDecimal(.Rows(i), 13)
                    Dim unitCost As Double = GetGridDecimal(.Rows(i), 14)
                    Dim lineTotal As Double = quantity * unitCost

                    .Rows(i).Cells(15).Value = M_gn.SafeToDoubleString(lineTotal, "#,##0.00")
                Next
                quantity = M_listview.Sum_Column_DataGridView(DataGridView1, 13)
                total = M_listview.Sum_Column_DataGridView(DataGridView1, 15)
                txt_total_price.Text = M_gn.SafeToDoubleString(total, "#,##0.00")

                'เงื่อนไข VAT
                discount = GetValueDecimal(txt_discountAmount.Text) ' ใช้ GetValueDecimal เพื่อแปลงตัวเลข (ตัดเครื่องหมายคั่นหลักพัน)
                Dim strPercent As String = txt_vat_percent.Text.Replace("%", "").Trim()
                ' Val reads the leading number, so "7" and "7.5" work, while text that does not
                ' start with digits gives 0.
                Dim vatPercent As Decimal = Val(strPercent)

                Dim isPriceIncludeVat As Boolean = chk_vatType_include.Checked
                ' For example, a sum of 1,100 and a discount of 100 leave 1,000 after the
                ' discount. A discount larger than the sum gives a negative amount.
                Dim total_price_afterDiscount As Decimal = total - discount

                txt_total_priceNext.Text = FormatNumber(total_price_afterDiscount, 2)


                Dim vatAmount As Decimal = 0
                Dim netTotal As Decimal = 0
                Dim VatIncludeClude As Decimal = 0

                If isPriceIncludeVat Then
                    '1. รวม VAT แล้ว กรณี รวม VAT แล้ว: คำนวณ VAT คืนจากยอดรวม ให้มี ทศนิยม 2 ตำแหน่งนะ
                    VatIncludeClude = total_price_afterDiscount / (1 + (vatPercent / 100))
                    vatAmount = total_price_afterDiscount - VatIncludeClude
                    netTotal = total_price_afterDiscount
                Else
                    ' 2. ไม่รวม VAT กรณี ไม่รวม VAT: ยอดที่กรอกอยู่คือก่อน VAT ให้มี ทศนิยม 2 ตำแหน่งนะ
                    vatAmount = total_price_afterDiscount * (vatPercent / 100)
                    netTotal = total_price_afterDiscount + vatAmount
                End If


                ' แสดงผล
                txt_vatAmount.Text = FormatNumber(vatAmount, 2)         ' ยอด VAT
                txt_total_price_Grand.Text = FormatNumber(netTotal, 2)   ' ยอดรวมทั้งสิ้น

            End With
        Catch ex As Exception
            msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' Validation runs first and also recalculates the totals. A FormMode other than AddNew or
        ' Edit does nothing.
        If Not ValidateReceiveBeforeSave() Then Return
        If FormMode = "AddNew" Then
            ' New receipts are checked for a receive number already stored in the header table
            ' before the user is asked to confirm.
            If IsDuplicateValue("tbl_pipe_receive_header", "receive_number", txt_receive_number.Text.Trim()) Then
                msg_confirm("ข้อมูลซ้ำ(" & txt_receive_number.Text.Trim() & ") กรุณารันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
            Else
                If confirm(GetReceiveSaveContextMessage("เพิ่มข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then Return
                Insert_into()
            End If
        ElseIf FormMode = "Edit" Then
            If EditID <= 0 Then
                msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
            Else
                If confirm(GetReceiveSaveContextMessage("แก้ไขข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then Return
                Update_Table()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the confirmation text from the current combo values and supplier. For credit payment
    ''' it also lists the credit days and the due date formatted dd/MM/yyyy.
    ''' </summary>
    Private Function GetReceiveSaveContextMessage(actionText As String) As String
        Dim supplierText As String = If(SupplierID > 0, txt_supplier_code.Text.Trim() & " - " & txt_supplier_name.Text.Trim(), "ยังไม่ได้เลือกผู้จำหน่าย")
        Dim message As String = "คุณต้องการ" & actionText & " ใช่หรือไม่ ?" & vbCrLf & vbCrLf &
                                "บริบทการบันทึกครั้งนี้" & vbCrLf &
                                "- ประเภทการรับเข้า: " & Combo_receive_type.Text.Trim() & vbCrLf &
                                "- ประเภทการชำระเงิน: " & Combo_payment_type.Text.Trim() & vbCrLf &
                                "- สถานะเอกสาร: " & Combo_receive_status.Text.Trim() & vbCrLf &
                                "- ผู้จำหน่าย: " & supplierText

        If Combo_payment_type.Text = PaymentTypeCredit Then
            message &= vbCrLf & "- วันเครดิต: " & GetCreditDays().ToString() & " วัน" &
                       vbCrLf & "- วันครบกำหนดชำระ: " & DateTime_due_date.Value.ToString("dd/MM/yyyy") &
                       vbCrLf & "- สถานะการชำระ: " & Combo_payment_status.Text.Trim()
        Else
            message &= vbCrLf & "- สถานะการชำระ: " & Combo_payment_status.Text.Trim()
        End If

        Return message
    End Function

    ''' <summary>
    ''' Checks run in order and stop at the first failure: header, then items, then a numeric
    ''' discount. CalculateTotal runs last so the saved totals match the grid.
    ''' </summary>
    Private Function ValidateReceiveBeforeSave() As Boolean
        If Not ValidateReceiveHeader() Then Return False
        If Not ValidateReceiveItems() Then Return False
        If Not ValidateInputNumber(txt_discountAmount,
                                   "กรุณาระบุ ส่วนลด เป็นตัวเลข !",
                                   True) Then Return False

        CalculateTotal()
        Return True
    End Function

    Private Function ValidateReceiveHeader() As Boolean
        ' The receive type state and the due date are derived from the current inputs first, so
        ' the checks below see up-to-date values.
        ApplyReceiveTypeState()
        CalculateAndSetDueDate()

        If Not ValidateInputText(txt_receive_number, "กรุณารันเลขที่เอกสาร !", False) Then Return False

        ' Each failed check warns the user, switches to the tab that holds the control and focuses
        ' it, so the user lands on the field to fix.
        If String.IsNullOrWhiteSpace(Combo_receive_type.Text) Then
            msg_confirm("กรุณาเลือกประเภทการรับเข้า !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            Combo_receive_type.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(Combo_receive_status.Text) Then
            msg_confirm("กรุณาเลือกสถานะเอกสาร !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            Combo_receive_status.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(Combo_payment_type.Text) Then
            msg_confirm("กรุณาเลือกประเภทการชำระเงิน !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage3
            Combo_payment_type.Focus()
            Return False
        End If

        If SupplierID <= 0 OrElse txt_supplier_code.Text.Trim() = "" Then
            msg_confirm("กรุณาเลือกผู้จำหน่าย !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txt_supplier_code.Focus()
            Return False
        End If

        ' The supplier invoice number is required only for the purchase receive type.
        If Combo_receive_type.Text = "ซื้อสินค้า" AndAlso txt_supplier_invoice_no.Text.Trim() = "" Then
            msg_confirm("กรุณาระบุเลขที่ใบแจ้งหนี้ผู้จำหน่าย !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            txt_supplier_invoice_no.Focus()
            Return False
        End If

        If Combo_payment_type.Text = PaymentTypeCredit Then
            If GetCreditDays() <= 0 Then
                msg_confirm("กรุณาระบุจำนวนวันเครดิตมากกว่า 0 !", "แจ้งเตือน")
                XtraTabControl1.SelectedTabPage = XtraTabPage3
                txt_credit_days.Focus()
                Return False
            End If

            ' Only the date parts are compared, and the due date must be strictly later. A due
            ' date equal to the invoice date fails.
            If DateTime_due_date.Value.Date <= DateTime_supplier_invoice_date.Value.Date Then
                msg_confirm("วันครบกำหนดชำระ ต้องมากกว่าวันที่ใบแจ้งหนี้ !", "แจ้งเตือน")
                XtraTabControl1.SelectedTabPage = XtraTabPage3
                DateTime_due_date.Focus()
                Return False
            End If

            If String.IsNullOrWhiteSpace(Combo_payment_status.Text) Then
                msg_confirm("กรุณาเลือกสถานะการชำระ !", "แจ้งเตือน")
                XtraTabControl1.SelectedTabPage = XtraTabPage3
                Combo_payment_status.Focus()
                Return False
            End If
        End If

        Return True
    End Function

End Class
