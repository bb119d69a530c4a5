' Handles the order's item grid: removing rows, recalculating line and footer totals, working out
' how much of each item must still be produced, and flagging rows whose pipe suits a different
' production process than the one chosen in the header. Edits to the quantity, unit value and
' discount columns flow into CalculateRowTotal and then CalculateTotal, which fills the subtotal,
' after-discount, VAT and grand-total boxes. Process and stock figures are looked up in the
' database by the pipe ID that each row carries in its Tag tuple; rows without one get 0 and skip
' the queries. Cells hold formatted text, so reads go through GetGridText and GetGridDecimal,
' which trim the text and drop thousands separators. Saving commits any pending cell edit and
' validates before inserting or updating according to FormMode.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

Partial Public Class frmPipeCustomerOrder
    Inherits DevExpress.XtraEditors.XtraForm

    '-------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------

    Private Sub btn_delete_item_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_delete_item.Click
        '-------------------------------------------------------------------------------
        If IsDownstreamEditLocked() Then
            ' Deletion is refused before any grid work when IsDownstreamEditLocked reports the
            ' order as locked.
            M_cd.msg_confirm("ออเดอร์นี้ถูกนำไปใช้ต่อแล้ว ไม่สามารถลบรายการสินค้าได้", "แจ้งเตือน")
            Return
        End If

        With DataGridView1
            ' With no current row there is nothing to delete, and CurrentRow.Index below would
            ' fail.
            If .CurrentRow Is Nothing Then
                Exit Sub
            End If

            Dim rowIndex As Integer
            ' The index is captured before the prompt so that the row confirmed is the row
            ' removed.
            rowIndex = .CurrentRow.Index
            '-------------------------------------------------------------------------------

            Select Case M_cd.confirm("คุณต้องการลบรายการ '" & _name & "' ใช่หรือไม่ ?", "ยืนยัน")

                Case MsgBoxResult.Yes
                    ' After removal the rows are renumbered by Rows_level, totals are
                    ' recalculated, and in AddNew mode the header is wiped if no items remain;
                    ' CalculateTotal runs before the header clear, which then overwrites the
                    ' totals with zero text.
                    .Rows.RemoveAt(rowIndex)
                    '-------------------------------------------------------------------------------
                    Rows_level()
                    CalculateTotal()
                    ClearNewOrderHeaderIfNoItems()
                    '-------------------------------------------------------------------------------
                    If DataGridView1.Rows.Count = 0 Then
                        ' A fresh blank row is added so the grid is never left without an entry
                        ' line.
                        addNew_row(DataGridView1)
                    End If

            End Select

        End With
    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub ClearNewOrderHeaderIfNoItems()
        ' Only a new, unsaved order has its header reset; in Edit mode the loaded customer and
        ' terms are kept even with no items.
        If FormMode <> "AddNew" Then
            Return
        End If

        ' CountOrderItems must be 0; one remaining item keeps everything entered so far.
        If CountOrderItems() > 0 Then
            Return
        End If

        CustomerID = 0
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_order_contact.Text = ""
        txt_delivery_address.Text = ""
        txt_customer_order_phone.Text = ""
        txt_customer_reference_no.Text = ""
        txt_order_remark.Text = ""
        txt_credit_days.Text = "0"
        ' These totals are written as text directly; txt_discountAmount's TextChanged handler
        ' recalculates only while that box has focus, so this assignment does not start a
        ' recalculation.
        txt_discountAmount.Text = "0.00"
        txt_total_price.Text = "0.00"
        txt_total_priceNext.Text = "0.00"
        txt_vatAmount.Text = "0.00"
        txt_total_price_Grand.Text = "0.00"

        ' The default payment values are applied only when the combos have been filled, since
        ' setting Text on an empty combo would select nothing.
        If Combo_payment_type.Items.Count > 0 Then
            Combo_payment_type.Text = PaymentTypeCash
        End If

        If Combo_payment_status.Items.Count > 0 Then
            Combo_payment_status.Text = PaymentStatusUnpaid
        End If

        ResetRequiredDateSelection()
        ' The due date is reset to the order date before ApplyPaymentTypeState runs, so the
        ' payment-type rules start from that baseline, and UpdateContextMessage then reflects the
        ' cleared header.
        DateTime_due_date.Value = DateTime_customer_order_date.Value
        ApplyPaymentTypeState()
        UpdateContextMessage()
    End Sub
    ''' <summary>
    ''' Removes at most one row: the last one, and only if its column-2 cell is null or whitespace,
    ''' so a trailing blank entry line is dropped while filled rows stay.
    ''' </summary>
    Friend Sub delete_rows_entry()
        '-------------------------------------------------------------------------------
        With DataGridView1

            If .Rows.Count > 0 Then
                ' Column 2 is the cell that IsItemRow also treats as the marker of a filled row.
                Const cell_index As Integer = 2
                Dim row_index As Integer
                row_index = .Rows.Count - 1
                '-----------------
                If .Rows(row_index).Cells(cell_index).Value Is Nothing OrElse String.IsNullOrWhiteSpace(.Rows(row_index).Cells(cell_index).Value.ToString) Then
                    .Rows.RemoveAt(row_index)
                End If
                '-----------------
            End If

        End With
        '-------------------------------------------------------------------------------
    End Sub


    '-------------------------------------------------------------------------------
    Private Sub DataGridView1_insertPO_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' A negative row index means the header row, which has no cells to recalculate.
        If e.RowIndex < 0 Then
            Return
        End If

        ' Quantity (column 8) changes the amount still to be produced, so the required column is
        ' refreshed before the row total is recomputed.
        If e.ColumnIndex = 8 Then
            ApplyProductionRequiredForRow(DataGridView1.Rows(e.RowIndex))
        End If
        ' The empty branch ignores every column except 8, 10 and 11; only those three feed the
        ' line total in column 12.
        If e.ColumnIndex <> 8 AndAlso e.ColumnIndex <> 10 AndAlso e.ColumnIndex <> 11 Then
        Else
            CalculateRowTotal(DataGridView1.Rows(e.RowIndex))
            ' CalculateTotal reruns CalculateRowTotal on every row, so all rows are reformatted,
            ' not only the edited one.
            CalculateTotal()
        End If
    End Sub

    '-------------------------------------------------------------------------------
    Private Function GetRowPipeID(ByVal row As DataGridViewRow) As Integer
        If row.Tag IsNot Nothing Then
            ' The pipe ID is Item1 of a Tuple(Of String, String) in the row Tag; any other Tag
            ' type, or text that fails to parse, yields 0.
            Dim tagValue = TryCast(row.Tag, Tuple(Of String, String))
            If tagValue IsNot Nothing Then
                Dim pipeIdText = tagValue.Item1
                Dim pipeID As Integer = 0
                Integer.TryParse(pipeIdText, pipeID)
                Return pipeID
            End If
        End If

        ' Callers treat 0 as "no pipe" and skip their database lookups.
        Return 0
    End Function

    Private Function GetGridText(ByVal row As DataGridViewRow, ByVal cellIndex As Integer) As String
        ' Out-of-range indexes, null rows and null or DBNull values all read as an empty string,
        ' so callers never need their own null checks.
        If row Is Nothing OrElse cellIndex < 0 OrElse cellIndex >= row.Cells.Count Then
            Return ""
        End If

        Dim value = row.Cells(cellIndex).Value
        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If

        Return value.ToString().Trim()
    End Function

    Private Function GetGridDecimal(ByVal row As DataGridViewRow, ByVal cellIndex As Integer) As Decimal
        Dim value As Decimal = 0
        ' Commas are stripped because cells hold text formatted as "#,##0.00"; for example
        ' "1,250.50" parses to 1250.50, and unparseable text gives 0.
        Decimal.TryParse(GetGridText(row, cellIndex).Replace(",", ""), value)
        Return value
    End Function

    Private Function IsItemRow(ByVal row As DataGridViewRow) As Boolean
        ' The grid's new-row placeholder is never counted as an item, even after the user has
        ' typed into it.
        If row Is Nothing OrElse row.IsNewRow Then
            Return False
        End If

        ' A row with a Tag counts as an item even if its column-2 text is blank; otherwise a
        ' non-empty column 2 is required.
        If row.Tag IsNot Nothing Then
            Return True
        End If

        Return GetGridText(row, 2) <> ""
    End Function

    Private Sub ApplyProductionProcessWarningToRows()
        For Each row As DataGridViewRow In DataGridView1.Rows
            ApplyProductionProcessWarningToRow(row)
        Next
    End Sub

    Private Sub ApplyProductionProcessWarningToRow(ByVal row As DataGridViewRow)
        If Not IsItemRow(row) Then
            Return
        End If

        ' The recommended process is looked up only so it can be named in the warning;
        ' IsProductionProcessMismatchRow performs its own lookup.
        Dim recommendedProcess = GetProductionProcessForPipe(GetRowPipeID(row))
        Dim hasMismatch = IsProductionProcessMismatchRow(row)

        For Each cell As DataGridViewCell In row.Cells
            ' Every cell goes red on a mismatch and returns to the grid default otherwise, so
            ' clearing a mismatch also clears the colouring.
            cell.Style.ForeColor = If(hasMismatch, Color.Red, DataGridView1.DefaultCellStyle.ForeColor)
        Next

        Dim warningMessage = ""
        If hasMismatch Then
            Dim orderProcess = Combo_production_process.Text.Trim()
            ' The second line of the warning depends on M_chktable.GetPipeAllowProcessMismatch,
            ' which decides which of the two texts is shown.
            warningMessage = "รายการนี้เหมาะกับกระบวนการ " & recommendedProcess & " แต่หัวบิลเลือก " & orderProcess & vbCrLf &
                             (If(M_chktable.GetPipeAllowProcessMismatch(), "ระบบตั้งค่าให้บันทึกข้ามกระบวนการได้ แต่ควรตรวจสอบก่อนนำไปออกใบตัด/ใบรีด", "ระบบตั้งค่าไม่ให้บันทึกข้ามกระบวนการ กรุณาเปลี่ยนกระบวนการหรือเปลี่ยนรายการสินค้า"))
        End If

        ' These tooltips replace whatever ApplyStockBalanceTooltip last put on columns 2 and 3,
        ' and the reverse is true as well; whichever runs last decides the text.
        row.Cells(2).ToolTipText = warningMessage
        row.Cells(3).ToolTipText = warningMessage
    End Sub

    Private Function IsProductionProcessMismatchRow(ByVal row As DataGridViewRow) As Boolean
        If Not IsItemRow(row) Then
            Return False
        End If

        Dim orderProcess = Combo_production_process.Text.Trim()
        ' A ready-for-sale header never conflicts with any item, because nothing is produced for
        ' it.
        If IsReadySaleProcess(orderProcess) Then
            Return False
        End If

        Dim recommendedProcess = GetProductionProcessForPipe(GetRowPipeID(row))
        ' Both sides are normalised before comparing, and an empty value on either side counts as
        ' no mismatch; for example a header of "ROLL" against a pipe whose transform group name
        ' contains "CUT" is a mismatch.
        Return orderProcess <> "" AndAlso recommendedProcess <> "" AndAlso NormalizeProductionProcessName(orderProcess) <> NormalizeProductionProcessName(recommendedProcess)
    End Function

    Private Function HasProductionProcessMismatchRows() As Boolean
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Returns on the first mismatching row found, without scanning the rest.
            If IsProductionProcessMismatchRow(row) Then
                Return True
            End If
        Next

        Return False
    End Function

    Private Function GetProductionProcessMismatchConfirmMessage() As String
        Dim mismatchCount As Integer = 0
        Dim examples As New List(Of String)
        ' The row number shown counts only item rows, so blank or placeholder rows do not shift
        ' the numbering.
        Dim itemRowIndex As Integer = 0

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Continue For
            End If

            itemRowIndex += 1
            If Not IsProductionProcessMismatchRow(row) Then
                Continue For
            End If

            mismatchCount += 1
            ' At most five rows are listed; with 8 mismatches, five appear and the line below adds
            ' a remainder of 3.
            If examples.Count < 5 Then
                examples.Add("- แถว " & itemRowIndex.ToString() & ": " & GetGridText(row, 2) & " " & GetGridText(row, 3) & " เหมาะกับ " & GetProductionProcessForPipe(GetRowPipeID(row)))
            End If
        Next

        Dim message = "พบรายการสินค้าที่ไม่ตรงกับกระบวนการหัวบิล จำนวน " & mismatchCount.ToString("#,##0") & " รายการ" & vbCrLf &
                      "หัวบิลเลือก: " & Combo_production_process.Text.Trim() & vbCrLf & vbCrLf &
                      String.Join(vbCrLf, examples.ToArray())

        If mismatchCount > examples.Count Then
            message &= vbCrLf & "- และรายการอื่นอีก " & (mismatchCount - examples.Count).ToString("#,##0") & " รายการ"
        End If

        message &= vbCrLf & vbCrLf & "ระบบไม่แนะนำให้ทำแบบนี้ เพราะอาจนำออเดอร์ไปเลือกผิดใบตัด/ใบรีด"

        Return message
    End Function

    Private Function GetProductionProcessForPipe(ByVal pipeID As Integer) As String
        If pipeID <= 0 Then
            Return ""
        End If

        ' The earliest active transform (lowest transform_id) whose output is this pipe decides
        ' the process; a null is_active counts as active.
        M_cd.Sql = "
            SELECT TOP(1)
                ISNULL(process_group_code, N'') AS process_group_code,
                ISNULL(process_group_name, N'') AS process_group_name
            FROM tbl_pipe_product_transform
            WHERE output_pipe_id = " & pipeID & "
              AND ISNULL(is_active, 1) = 1
            ORDER BY transform_id
        "
        ' The query text is placed in M_cd.Sql and the rows are read back through
        ' cmd_excuteTeDataTable.
        Dim transformDT As DataTable = M_cd.cmd_excuteTeDataTable

        If transformDT.Rows.Count > 0 Then
            ' A non-empty group name wins over the group code and is normalised into one of the
            ' standard process names.
            Dim processGroupName = transformDT.Rows(0)("process_group_name").ToString().Trim()
            If processGroupName <> "" Then
                Return NormalizeProductionProcessName(processGroupName)
            End If

            ' Only when the name is blank does the code decide; a code other than ROLL or CUT
            ' drops through to the pipe-type lookup below.
            Dim processGroupCode = transformDT.Rows(0)("process_group_code").ToString().Trim().ToUpper()
            If processGroupCode = "ROLL" Then
                Return ProductionProcessRoll
            End If
            If processGroupCode = "CUT" Then
                Return ProductionProcessCut
            End If
        End If

        ' As a fallback, the pipe's type code is used: ROLL maps to roll, RAW or CUT map to cut,
        ' and anything else, including a missing product, gives an empty string.
        M_cd.Sql = "
            SELECT TOP(1) UPPER(ISNULL(typ.type_code, N'')) AS type_code
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
            WHERE prd.pipe_id = " & pipeID & "
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        If dt.Rows.Count = 0 Then
            Return ""
        End If

        Dim pipeTypeCode = dt.Rows(0)("type_code").ToString().Trim().ToUpper()
        If pipeTypeCode = "ROLL" Then
            Return ProductionProcessRoll
        ElseIf pipeTypeCode = "RAW" OrElse pipeTypeCode = "CUT" Then
            Return ProductionProcessCut
        End If

        Return ""
    End Function

    Private Function NormalizeProductionProcessName(ByVal processName As String) As String
        Dim trimmedProcessName = If(processName, "").Trim()
        ' Ready-sale is tested first, then roll, then cut, so a name matching more than one
        ' keyword takes the earliest; for example "CUT ROLL" becomes the roll process.
        If IsReadySaleProcess(trimmedProcessName) Then
            Return ProductionProcessReadySale
        End If
        If trimmedProcessName.Contains("รีด") OrElse trimmedProcessName.ToUpper().Contains("ROLL") Then
            Return ProductionProcessRoll
        End If
        If trimmedProcessName.Contains("ตัด") OrElse trimmedProcessName.ToUpper().Contains("CUT") Then
            Return ProductionProcessCut
        End If

        ' Unrecognised names come back trimmed but otherwise unchanged, so comparisons between two
        ' unknown processes are exact text matches.
        Return trimmedProcessName
    End Function

    Private Function IsReadySaleProcessSelected() As Boolean
        Return IsReadySaleProcess(Combo_production_process.Text)
    End Function

    Private Function IsReadySaleProcess(ByVal processText As String) As Boolean
        Dim value As String = If(processText, "").Trim()
        Dim normalizedValue As String = value.ToUpper()

        ' Matching is by substring, so any header text containing READY, SALE or NO_PRODUCTION in
        ' any letter case counts as ready-for-sale.
        Return value = ProductionProcessReadySale OrElse
               value.Contains("พร้อมขาย") OrElse
               value.Contains("ไม่ต้องผลิต") OrElse
               normalizedValue.Contains("READY") OrElse
               normalizedValue.Contains("SALE") OrElse
               normalizedValue.Contains("NO_PRODUCTION")
    End Function

    Friend Sub ApplyProductionRequiredForRow(ByVal row As DataGridViewRow)
        If Not IsItemRow(row) Then
            Return
        End If

        ' The quantity is read as currently typed, before CalculateRowTotal rounds and reformats
        ' it.
        Dim quantity As Decimal = GetGridDecimal(row, 8)
        Dim stockQuantity As Decimal = GetCurrentStockQuantity(GetRowPipeID(row))
        ' With a ready-for-sale header nothing needs producing; otherwise the order quantity minus
        ' total stock, floored at 0, is used; for example 120 ordered with 50 in stock gives 70,
        ' and 30 ordered with 50 in stock gives 0.
        Dim requiredQuantity As Decimal = If(IsReadySaleProcessSelected(), 0D, quantity - stockQuantity)

        If requiredQuantity < 0 Then
            requiredQuantity = 0
        End If

        row.Cells(9).Value = requiredQuantity.ToString("#,##0")
        ' The stock figure already fetched is passed on, so the tooltip does not query the stock
        ' table a second time.
        ApplyStockBalanceTooltip(row, stockQuantity)
    End Sub

    Private Sub ApplyStockBalanceTooltip(ByVal row As DataGridViewRow)
        If Not IsItemRow(row) Then
            Return
        End If

        ' This overload fetches the stock itself, for callers that have not already looked it up.
        ApplyStockBalanceTooltip(row, GetCurrentStockQuantity(GetRowPipeID(row)))
    End Sub

    Private Sub ApplyStockBalanceTooltip(ByVal row As DataGridViewRow, ByVal stockQuantity As Decimal)
        If Not IsItemRow(row) Then
            Return
        End If

        ' Column 9 is read after ApplyProductionRequiredForRow has written it, so the tooltip
        ' shows the freshly computed required quantity.
        Dim stockTooltip = "ยอดคงเหลือปัจจุบัน: " & stockQuantity.ToString("#,##0") & vbCrLf &
                           "จำนวนที่ลูกค้าสั่ง: " & GetGridDecimal(row, 8).ToString("#,##0") & vbCrLf &
                           "จำนวนที่ต้องผลิตเพิ่ม: " & GetGridDecimal(row, 9).ToString("#,##0")
        row.Cells(8).ToolTipText = stockTooltip
        row.Cells(9).ToolTipText = stockTooltip
        row.Cells(2).ToolTipText = stockTooltip
        row.Cells(3).ToolTipText = stockTooltip
    End Sub

    Private Function GetCurrentStockQuantity(ByVal pipeID As Integer) As Decimal
        If pipeID <= 0 Then
            Return 0
        End If

        ' The balance is summed over every stock row for the pipe, and ISNULL turns "no rows" into
        ' 0.
        M_cd.Sql = "
            SELECT ISNULL(SUM(quantity_balance), 0) AS quantity_balance
            FROM tbl_pipe_stock_balance
            WHERE pipe_id = " & pipeID & "
        "
        Dim stockObj As Object = M_cd.cmd_excuteScalar
        Dim stockQuantity As Decimal = 0
        If stockObj IsNot Nothing AndAlso Not IsDBNull(stockObj) Then
            Decimal.TryParse(stockObj.ToString(), stockQuantity)
        End If

        ' A negative total is shown as 0, so the required quantity never exceeds the ordered
        ' quantity.
        If stockQuantity < 0 Then
            stockQuantity = 0
        End If

        Return stockQuantity
    End Function

    Private Function GetGridBoolean(ByVal row As DataGridViewRow, ByVal cellIndex As Integer) As Boolean
        If row Is Nothing OrElse cellIndex < 0 OrElse cellIndex >= row.Cells.Count Then
            Return False
        End If

        Dim value = row.Cells(cellIndex).Value
        If value Is Nothing OrElse IsDBNull(value) Then
            Return False
        End If

        ' A real Boolean cell value is returned directly; only other value types fall through to
        ' the text rules.
        If TypeOf value Is Boolean Then
            Return CBool(value)
        End If

        Dim textValue = GetGridText(row, cellIndex).ToLower()
        ' Text is lowercased first, so "Yes", "Y" and "TRUE" all read as true.
        If textValue = "true" OrElse textValue = "yes" OrElse textValue = "ใช่" OrElse textValue = "y" Then
            Return True
        End If
        If textValue = "false" OrElse textValue = "no" OrElse textValue = "ไม่" OrElse textValue = "n" Then
            Return False
        End If

        Dim numberValue As Decimal = 0
        ' Numeric text is true only when positive: "2" is true, while "0" and "-1" are false;
        ' anything else unrecognised is false.
        If Decimal.TryParse(textValue.Replace(",", ""), numberValue) Then
            Return numberValue > 0
        End If

        Return False
    End Function

    '-------------------------------------------------------------------------------
    Private Sub CalculateRowTotal(ByVal row As DataGridViewRow)
        If Not IsItemRow(row) Then
            Return
        End If

        Dim quantity As Decimal = GetGridDecimal(row, 8)
        ' Quantity is rounded half away from zero, so 2.5 becomes 3 and 2.4 becomes 2, and
        ' negatives are then clamped to 0.
        quantity = Decimal.Round(quantity, 0, MidpointRounding.AwayFromZero)
        Dim meter As Decimal = GetGridDecimal(row, 10)
        Dim discount As Decimal = GetGridDecimal(row, 11)

        If quantity < 0 Then quantity = 0
        If meter < 0 Then meter = 0
        If discount < 0 Then discount = 0

        ' Values are written back as formatted text, which is why every read strips commas.
        row.Cells(8).Value = quantity.ToString("#,##0")
        row.Cells(10).Value = meter.ToString("#,##0.00")
        row.Cells(11).Value = discount.ToString("#,##0.00")
        ' The line total is quantity times the column-10 value minus the line discount, with no
        ' floor; for example 3 × 12.50 − 5 = 32.50, while 1 × 10 − 20 gives −10.00, which still
        ' counts in the sum.
        row.Cells(12).Value = ((quantity * meter) - discount).ToString("#,##0.00")
    End Sub

    Friend Sub CalculateTotal()
        Try
            For Each row As DataGridViewRow In DataGridView1.Rows
                CalculateRowTotal(row)
            Next

            ' Column 12 is summed over item rows only; the header discount is then taken off and
            ' the result floored at 0.
            Dim grandTotal As Decimal = SumGridDecimal(12)
            Dim discount As Decimal = GetDiscountAmount()
            Dim beforeVat As Decimal = grandTotal - discount
            If beforeVat < 0 Then
                beforeVat = 0
            End If

            Dim vatPercent As Decimal = GetVatPercent()
            Dim vatAmount As Decimal = 0
            Dim finalTotal As Decimal = 0

            ' Inclusive VAT pulls the tax out of the amount: 107 at 7% gives a base of 100, VAT 7
            ' and a grand total of 107. Exclusive VAT adds it: 100 at 7% gives VAT 7 and a grand
            ' total of 107.
            If chk_vatType_include.Checked Then
                ' A VAT percent of −100 makes this divisor zero; the resulting exception is
                ' handled by the Catch below.
                Dim baseAmount As Decimal = beforeVat / (1 + (vatPercent / 100))
                vatAmount = beforeVat - baseAmount
                finalTotal = beforeVat
            Else
                vatAmount = beforeVat * (vatPercent / 100)
                finalTotal = beforeVat + vatAmount
            End If

            txt_total_price.Text = grandTotal.ToString("#,##0.00")
            txt_total_priceNext.Text = beforeVat.ToString("#,##0.00")
            txt_vatAmount.Text = vatAmount.ToString("#,##0.00")
            txt_total_price_Grand.Text = finalTotal.ToString("#,##0.00")

        Catch ex As Exception
            ' Any failure during the recalculation is reported through M_cd.msg_confirm together
            ' with the exception message, and the footer boxes keep their previous text.
            M_cd.msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Function SumGridDecimal(ByVal cellIndex As Integer) As Decimal
        Dim total As Decimal = 0

        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then
                total += GetGridDecimal(row, cellIndex)
            End If
        Next

        Return total
    End Function

    Private Sub txt_discount_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_discountAmount.TextChanged
        ' Recalculation happens only while the user is typing in the box, so code that sets the
        ' discount text does not trigger it.
        If txt_discountAmount.Focused Then
            CalculateTotal()
        End If
    End Sub
    Private Sub chk_price_include_vat_CheckedChanged(sender As Object, e As EventArgs) Handles chk_vatType_include.CheckedChanged
        CalculateTotal()

    End Sub

    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) Handles txt_vat_percent.Leave
        ' Leaving the box normalises its text, for example "7" to "7 %" and "7.555" to "7.56 %";
        ' text that cannot be parsed becomes "0 %".
        Dim vatText As String = txt_vat_percent.Text.Replace("%", "").Trim()
        Dim vatNumber As Decimal = 0
        Decimal.TryParse(vatText, vatNumber)
        txt_vat_percent.Text = vatNumber.ToString("0.##") & " %"

        CalculateTotal()

    End Sub

    Private Sub txt_vat_percent_MouseClick(sender As Object, e As MouseEventArgs) Handles txt_vat_percent.MouseClick
        ' Selecting all the text on click lets a new rate be typed straight over the old one.
        txt_vat_percent.SelectAll()

    End Sub

    Private Sub txt_vat_percent_Enter(sender As Object, e As EventArgs) Handles txt_vat_percent.Enter
        ' The "%" suffix is removed while editing and added back on Leave.
        txt_vat_percent.Text = txt_vat_percent.Text.Replace("%", "").Trim()

    End Sub
    '-------------------------------------------------------------------------------
    Private Function GetVatPercent() As Decimal
        Dim vat As Decimal = 0
        ' The "%" is stripped here too, so the rate parses whether or not the box currently shows
        ' the suffix.
        Decimal.TryParse(txt_vat_percent.Text.Replace("%", "").Trim(), vat)
        Return vat
    End Function

    Private Function GetDiscountAmount() As Decimal
        Dim discount As Decimal = 0
        Decimal.TryParse(txt_discountAmount.Text.Replace(",", "").Trim(), discount)
        Return discount
    End Function

    Private Function GetFooterAmount(ByVal textBox As TextBox) As Decimal
        Dim value As Decimal = 0
        Decimal.TryParse(textBox.Text.Replace(",", "").Trim(), value)
        Return value
    End Function
    '-------------------------------------------------------------------------------
    Private Sub btn_confirm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_confirm.Click
        ' A value still being edited in a cell is committed first, so validation and totals see
        ' what the user typed.
        CommitOrderGridEdit()

        If Not ValidateOrderBeforeSave() Then
            Return
        End If

        If FormMode = "AddNew" Then
            ' A duplicate order number stops the save before any confirmation; edits skip this
            ' check because the number already belongs to the record.
            Select Case M_pipe_global.IsDuplicateValue("tbl_pipe_customer_order_header", "customer_order_number", txt_customer_order_number.Text.Trim())
                Case True
                    M_cd.msg_confirm("ข้อมูลซ้ำ(" & txt_customer_order_number.Text.Trim() & ") กรุณารันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                    Exit Sub
            End Select

            If M_cd.confirm(GetOrderSaveContextMessage("เพิ่มข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Insert_into()

        ElseIf FormMode = "Edit" Then

            ' An edit without a positive EditID has no record to update and stops before
            ' prompting.
            If EditID <= 0 Then
                M_cd.msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm(GetOrderSaveContextMessage("แก้ไขข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            Update_Table()

        End If
    End Sub

    Private Sub CommitOrderGridEdit()
        ' CommitEdit pushes a dirty cell's value into the grid, and EndEdit then leaves edit mode.
        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
        DataGridView1.EndEdit()
    End Sub

    Private Function GetOrderSaveContextMessage(ByVal actionText As String) As String
        ' The summary is built from the header controls as currently shown; the grand total is
        ' their displayed text, not a fresh calculation.
        Return "คุณต้องการ" & actionText & " ใช่หรือไม่ ?" & vbCrLf & vbCrLf &
               "บริบทการบันทึกครั้งนี้" & vbCrLf &
               "- ลูกค้า: " & txt_customer_code.Text.Trim() & " - " & txt_customer_name.Text.Trim() & vbCrLf &
               "- สถานะออเดอร์: " & Combo_order_status.Text.Trim() & vbCrLf &
               "- กระบวนการ: " & Combo_production_process.Text.Trim() & vbCrLf &
               "- วันที่ต้องการรับสินค้า: " & DateTime_required_date.Value.ToString("dd/MM/yyyy") & vbCrLf &
               "- ประเภทการชำระเงิน: " & Combo_payment_type.Text.Trim() & vbCrLf &
               "- จำนวนรายการ: " & CountOrderItems().ToString("#,##0") & " รายการ" & vbCrLf &
               "- ยอดสุทธิ: " & txt_total_price_Grand.Text
    End Function
End Class
