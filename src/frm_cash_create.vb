' Creates and edits one cash-payment bill: a header with supplier, division, bill number and
' totals, plus item lines typed into DataGridView1_insert_cash. Grid edits and changes to the
' discount, VAT and withholding boxes all feed CalculateTotal, which rewrites the line totals and
' the summary text boxes. Saving reads those summary boxes back as numbers, so the totals stored
' are the ones last shown. btn_Save_Click chooses insert or update from the save button's caption.
' Insert_into and Update_Table write the header first, then Insert_into_detail replaces all item
' lines in one transaction and reports failure through the detailSaveFailed field.
Imports System.ComponentModel

Public Class frm_cash_create

    ' ประกาศตัวแปร Form Load -----------------------------------
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix go unchanged to GenerateNewBillNumber and UpdateBillRunning, so
    ''' changing any of them changes which running-number series this form draws from and advances.
    ''' </summary>
    Private tbleName As String = "tbl_cash_Header" ' ชื่อเอกสาร
    Private docType As String = "ใบชำระเงินสด" ' ใส่ เต็ม หรือ สั้น
    Private prefix As String = "CASH" ' ใส่ ตัวที่เก็บไว้ในฐานข้อมูล

    ' สร้างตัวแปรสำหรับรับ-ส่งค่าระหว่างฟอร์ม
    Public header_id As Integer
    Public division_id As String
    ''' <summary>
    ''' division_id and supplier_id are saved directly into the header, so they must hold database
    ''' ids, not display text; ShowName_suppiler looks up the supplier by supplier_id.
    ''' </summary>
    Public supplier_id As String

    ''' <summary>
    ''' Fixed grid positions for the item columns. Columns 0 to 3 are used by number elsewhere: 0 is
    ''' the "..." button cell, 1 the hidden category id, 2 the hidden item id, 3 the row sequence
    ''' number.
    ''' </summary>
    Public Class GridColumnIndex
        Public Const prdNumber As Integer = 4
        Public Const prdName As Integer = 5
        Public Const remark As Integer = 6
        Public Const prdUnit As Integer = 7
        Public Const Qty As Integer = 8
        Public Const UnitPrice As Integer = 9
        Public Const discountAmount As Integer = 10
        Public Const totaPrice As Integer = 11
    End Class

    Dim itemid As String
    ''' <summary>
    ''' Set by Insert_into_detail, which is a Sub and returns nothing, and read by its callers right
    ''' after each call to decide whether to stop.
    ''' </summary>
    Private detailSaveFailed As Boolean
    Private Sub frm_cash_create_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        With Txt_bill_Number
            .ReadOnly = True
        End With

        With txt_suppiler_code
            .ReadOnly = True
        End With

        With txt_suppiler_name
            .ReadOnly = True
        End With

        With txt_division_name
            .ReadOnly = True
        End With

        With DataGridView1_insert_cash

            .Font = New Font("Tahoma", 10, FontStyle.Regular) ' ตั้งค่าฟอนต์สำหรับเซลล์ในกริด
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular) 'ตั้งค่าฟอนต์สำหรับ Header
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill ' ให้คอลัมน์ปรับขนาดอัตโนมัติ
            .SelectionMode = DataGridViewSelectionMode.CellSelect ' เปลี่ยนโหมดการเลือกเป็นเลือกเซลล์เดียว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True ' กำหนดให้เนื้อหาในเซลล์สามารถขึ้นบรรทัดใหม่ได้
            ' Columns 1 and 2 hold the category and item ids that Insert_into_detail saves, so
            ' they are hidden but must stay in the grid; column 5 is prdName.
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(5).Width = 400

        End With

    End Sub
    ''' <summary>
    ''' Each time the form is activated with an empty grid, one placeholder row is added, so the
    ''' user always has a "..." cell to click for the item menu.
    ''' </summary>
    Private Sub frm_cash_create_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If DataGridView1_insert_cash.Rows.Count = 0 Then
            addNew_row(DataGridView1_insert_cash)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the public ids and the form here means the next open starts as a new bill.
    ''' Clear_TextBox also empties the grid and draws a fresh bill number.
    ''' </summary>
    Private Sub frm_Create_Request_Dealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' เคลียร์สถานะ Update Form
        header_id = 0
        division_id = ""
        supplier_id = ""
        chk_withholding.Checked = False

        ' เรียกใช้ฟังก์ชันล้างค่าใน TextBox
        Clear_TextBox()

    End Sub


    ' สร้างปุ่ม และ เรียกใช้ฟอร์ม เลือก รายชื่อ ผู้จำหน่าย
    Private Sub txt_suppiler_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suppiler_code.ButtonClick
        ' The dialog is modal. This handler does nothing with a result, so anything the dialog
        ' selects reaches this form through code that is not in this handler.
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ชำระเงินสด"

            .ShowDialog()
        End With
    End Sub

    ' สร้างปุ่ม และ เรียกใช้ฟอร์ม เลือก แผนก
    Private Sub txt_division_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_division_name.ButtonClick
        With frm_division_select
            .Lbl_Title.Text = "เลือกฝ่าย/แผนก-ชำระเงินสด"
            .ShowDialog()
        End With
    End Sub

    ' แสดงข้อมูล ชื้อผู้จำหน่าย
    Friend Sub ShowName_suppiler()

        ' The query reads the supplier_id field, so that field must be set before this is called;
        ' quotes are doubled before the id is placed in the SQL text.
        Dim dt As DataTable

        Sql = $"
        SELECT  
            supplier_id, 
            supplier_date, 
            supplier_code, 
            supplier_name, 
            supplier_add, 
            supplier_phone, 
            supplier_taxid, 
            supplier_remark
        FROM dbo.tbl_supplier 
        WHERE supplier_id='{Replace(supplier_id, "'", "''")}'"

        ' The query text is put in the shared Sql variable first, because cmd_excuteTeDataTable is
        ' called with no arguments.
        dt = cmd_excuteTeDataTable()

        ' Only the first matching row is used. When there is no match, every supplier box is
        ' emptied, so the form never shows an earlier supplier's details.
        If dt.Rows.Count > 0 Then

            txt_supplier_code_show.Text = dt.Rows(0)("supplier_code").ToString
            txt_suppiler_code.Text = dt.Rows(0)("supplier_code").ToString

            txt_suppiler_name.Text = dt.Rows(0)("supplier_name").ToString
            txt_supplier_name_show.Text = dt.Rows(0)("supplier_name").ToString

            txt_supplier_phone.Text = dt.Rows(0)("supplier_phone").ToString
            ' The address box shows the address and the tax id joined by one space, for example
            ' "12 Main Rd 0105551234567".
            txt_supplier_add.Text = dt.Rows(0)("supplier_add").ToString & " " & dt.Rows(0)("supplier_taxid").ToString

        Else
            txt_supplier_code_show.Text = ""
            txt_suppiler_code.Text = ""
            txt_supplier_name_show.Text = ""
            txt_suppiler_name.Text = ""
            txt_supplier_phone.Text = ""
            txt_supplier_add.Text = ""

        End If

    End Sub

    ' ฟังชั้นเพิ่มแถว
    Private Sub addNew_row(ByRef dgv As DataGridView)
        ' Rows.Add with no arguments returns the index of the new row, and that index is used to
        ' style only this row.
        Dim rowIndex As Integer = dgv.Rows.Add

        With dgv.Rows(rowIndex)
            .Height = 28
            ' The "..." text marks the button cell. A row with no category id in cell 1 is skipped
            ' on save and is the row delete_rows_entry removes.
            .Cells(0).Value = "..."
        End With

    End Sub

    ''' <summary>
    ''' Any click on a data cell records that row's item id in itemid; the menu opens only when the
    ''' clicked column's header is "...".
    ''' </summary>
    Private Sub DataGridView1_insert_cash_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insert_cash.CellClick

        With DataGridView1_insert_cash

            ' ตรวจสอบว่าได้คลิกที่คอลัมน์ปุ่มหรือไม่
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then

                itemid = ""
                itemid = .Rows(e.RowIndex).Cells(2).Value
                ' ตรวจสอบว่าเซลล์ที่คลิกเป็นปุ่มหรือไม่
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects, so the menu appears under the pointer.
                    Dim position As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(position)
                End If

            End If

        End With

    End Sub

    ''' <summary>
    ''' Delete is enabled only when the last clicked row had an item id in cell 2, so an empty
    ''' placeholder row cannot be deleted from the menu.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_delete.Enabled = True
        If String.IsNullOrEmpty(itemid) Then
            btn_delete.Enabled = False
        End If
    End Sub

    Private Sub btn_ad_Click(sender As Object, e As EventArgs) Handles btn_ad.Click
        ' The category-and-item picker opens modally; the rows it picks are added to the grid by
        ' code outside this handler.
        With frm_PR_category_item_select
            .Lbl_Title.Text = "เลือกหมวดหมู่และรายการ-ชำระเงินสด"
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' The row removed is CurrentRow, which a cell click sets to the clicked row, so the
    ''' confirmation names the same row the menu was opened from.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click

        With DataGridView1_insert_cash

            ' ตรวจสอบว่า Current Row ไม่ใช่ Row ที่สร้างใหม่ (New Row Placeholder)
            If .CurrentRow Is Nothing Then
                Return
            End If

            ' The index is captured before RemoveAt so the name shown in the confirmation comes
            ' from the row that will be removed.
            Dim selectedRowIndex As Integer = .CurrentRow.Index

            ' ยืนยันการลบ
            If confirm("คุณต้องการลบรายการ '" + .Rows(selectedRowIndex).Cells(GridColumnIndex.prdName).Value?.ToString + "' ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.Yes Then

                ' After a removal the rows shift up, so Rows_level renumbers them and
                ' CalculateTotal rebuilds the sums without the removed line.
                .Rows.RemoveAt(selectedRowIndex)

                Rows_level()

                CalculateTotal()

                ' A placeholder row is added back when the last row is deleted, keeping the "..."
                ' menu reachable.
                If DataGridView1_insert_cash.Rows.Count = 0 Then
                    addNew_row(DataGridView1_insert_cash)
                End If

            End If

        End With


    End Sub

    ''' <summary>
    ''' Writes a 1-based sequence into column 3; with three rows the cells become 1, 2, 3, and after
    ''' deleting the middle row they become 1, 2.
    ''' </summary>
    Friend Sub Rows_level()
        With DataGridView1_insert_cash
            For Idx As Integer = 0 To .Rows.Count - 1
                .Rows(Idx).Cells(3).Value = Idx + 1
            Next Idx
        End With
    End Sub

    ''' <summary>
    ''' Removes the last row only when its category id in cell 1 is Nothing or its cell 0 is blank,
    ''' which is how an unused placeholder row looks; filled rows are kept.
    ''' </summary>
    Friend Sub delete_rows_entry()
        With DataGridView1_insert_cash
            If .Rows.Count > 0 Then
                Dim lastRow As Integer = .Rows.Count - 1

                Dim lastValue = .Rows(lastRow).Cells(1).Value

                If lastValue Is Nothing OrElse String.IsNullOrWhiteSpace(.Rows(lastRow).Cells(0).Value.ToString) Then
                    .Rows.RemoveAt(lastRow)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' The number is only displayed here; UpdateBillRunning receives it from Insert_into after the
    ''' header and lines are saved.
    ''' </summary>
    Private Sub Bill_AutoNumber()
        Dim NewBillNr As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
        Txt_bill_Number.Text = NewBillNr
    End Sub

    ''' <summary>
    ''' The button on the bill-number box lets the user request a new number, for example after
    ''' IsDuplicateBillNumber rejects the current one.
    ''' </summary>
    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        Call Bill_AutoNumber()
    End Sub

    ' ฟังก์ชั่น ล้างค่าใน TextBox
    Friend Sub Clear_TextBox()

        ' เคลียร์ TextBox
        txt_supplier_code_show.Text = ""
        ' Clears both the shown copies and the read-only copies of the supplier code and name, the
        ' same boxes ShowName_suppiler fills.
        txt_suppiler_code.Text = ""

        txt_supplier_name_show.Text = ""
        txt_suppiler_name.Text = ""

        txt_supplier_phone.Text = ""

        txt_supplier_add.Text = ""

        Txt_bill_Number.Text = ""
        txt_division_name.Text = ""

        Txt_Remark.Text = ""
        Combo_create_by.Text = ""

        txt_discountAmount.Text = "0.00"
        ' The discount and withholding boxes are reset to the same display formats their Leave
        ' handlers produce, so Val and Replace in CalculateTotal read 0 from them.
        txt_withholding_percent.Text = "0 %"

        M_chktable.ApplyDefaultVatSetting(chk_vatType_include, txt_vat_percent)

        ' Today has no time part; Insert_into also passes the picker value through
        ' M_gn.GetdateStart before storing it.
        DateTimePicker1_cash.Value = Today

        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        ' The grid is emptied before CalculateTotal so the summary boxes go back to zero; the
        ' Activated handler then adds a new placeholder row.
        DataGridView1_insert_cash.Rows.Clear()
        CalculateTotal()

        ' A fresh number is drawn on every clear, so each new bill begins with a generated number
        ' and never with the previous one.
        Call Bill_AutoNumber()

    End Sub

    ' ฟังก์ชั่น - Rows_entry - ตรวจสอบความผิดพลาด และ คำนวณ
    Private Sub DataGridView1_insert_cash_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insert_cash.CellEndEdit
        ' Runs after the user leaves a cell; only the Qty, UnitPrice and discount columns trigger
        ' checks and a recalculation, so editing the name or remark does nothing here.
        Dim dgv = DirectCast(sender, DataGridView)

        ' คำนวณเฉพาะเมื่อผู้ใช้แก้ไขค่าในคอลัมน์ Qty (index 8), UnitPrice (index 9), หรือ discountAmount (index 10)
        If e.ColumnIndex = GridColumnIndex.Qty OrElse e.ColumnIndex = GridColumnIndex.UnitPrice OrElse e.ColumnIndex = GridColumnIndex.discountAmount Then

            Try
                Dim row = dgv.Rows(e.RowIndex)

                ' อ่านค่าแบบ String ก่อน แล้วแปลงอย่างปลอดภัย
                Dim qtyStr = row.Cells(GridColumnIndex.Qty).Value?.ToString().Replace(",", "").Trim()
                ' Commas are removed before parsing so a value shown as "1,250.00" is read as
                ' 1250. A Nothing cell gives a Nothing string, which fails TryParse and is reset
                ' to zero.
                Dim unitPriceStr = row.Cells(GridColumnIndex.UnitPrice).Value?.ToString().Replace(",", "").Trim()
                Dim discountStr = row.Cells(GridColumnIndex.discountAmount).Value?.ToString().Replace(",", "").Trim()

                Dim quantity As Double
                ' Each bad field is reset to zero on its own with its own message, so one bad
                ' entry does not clear the other two.
                If Not Double.TryParse(qtyStr, quantity) Then
                    row.Cells(GridColumnIndex.Qty).Value = "0"
                    quantity = 0
                    msg_confirm("กรุณาระบุจำนวน เป็นตัวเลข !", "แจ้งเตือน")
                End If

                Dim unitPrice As Double
                If Not Double.TryParse(unitPriceStr, unitPrice) Then
                    row.Cells(GridColumnIndex.UnitPrice).Value = "0.00"
                    unitPrice = 0
                    msg_confirm("กรุณาระบุค่าวัสดุ เป็นตัวเลข !", "แจ้งเตือน")
                End If

                Dim discount As Double
                If Not Double.TryParse(discountStr, discount) Then
                    row.Cells(GridColumnIndex.discountAmount).Value = "0.00"
                    discount = 0
                    msg_confirm("กรุณาระบุส่วนลด เป็นตัวเลข !", "แจ้งเตือน")
                End If

                ' คำนวณ totaPrice = (qty * unit_price) - discount
                Dim baseTotal As Double = quantity * unitPrice
                ' Example: Qty 3, unit price 1,250.50, discount 50 gives 3 × 1250.50 − 50 =
                ' 3701.50, shown as "3,701.50". The discount is a per-line amount, not a
                ' percentage.
                Dim totalPrice As Double = baseTotal - discount
                ' Unit price and discount are written back with two decimals and thousands
                ' separators, so the grid always shows the formatted form.
                row.Cells(GridColumnIndex.totaPrice).Value = FormatNumber(totalPrice, 2)
                row.Cells(GridColumnIndex.UnitPrice).Value = FormatNumber(unitPrice, 2)
                row.Cells(GridColumnIndex.discountAmount).Value = FormatNumber(discount, 2)

                ' เรียกคำนวณรวม
                CalculateTotal()

            Catch ex As Exception
                msg_confirm("เกิดข้อผิดพลาดขณะคำนวณ: " & ex.Message, "แจ้งเตือน")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' The Focused check ignores changes made by code, such as Clear_TextBox writing "0.00", and
    ''' reacts only to typing.
    ''' </summary>
    Private Sub txt_discount_TextChanged(sender As Object, e As EventArgs) Handles txt_discountAmount.TextChanged

        If txt_discountAmount.Focused Then

            Dim input As String = txt_discountAmount.Text.Trim()

            ' ตรวจสอบว่า input เป็นตัวเลขหรือไม่
            If IsNumeric(input) OrElse input = "" Then
                ' An empty box is allowed and counts as 0, because CalculateTotal reads the box
                ' with Val.
                CalculateTotal()
            Else
                txt_discountAmount.Text = 0.00
            End If

        End If

    End Sub

    ''' <summary>
    ''' Switching between VAT-included and VAT-added pricing changes both the VAT split and the
    ''' withholding base, so everything is recalculated.
    ''' </summary>
    Private Sub chk_price_include_vat_CheckedChanged(sender As Object, e As EventArgs) Handles chk_vatType_include.CheckedChanged
        CalculateTotal()
    End Sub

    Private Sub txt_withholding_percent_MouseClick(sender As Object, e As MouseEventArgs) Handles txt_withholding_percent.MouseClick
        txt_withholding_percent.SelectAll()
    End Sub

    Private Sub chk_withholding_CheckedChanged(sender As Object, e As EventArgs) Handles chk_withholding.CheckedChanged
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' The "%" suffix is removed when the box is entered so the user edits a plain number; the
    ''' Leave handler puts it back.
    ''' </summary>
    Private Sub txt_vat_percent_Enter(sender As Object, e As EventArgs) Handles txt_vat_percent.Enter
        txt_vat_percent.Text = txt_vat_percent.Text.Replace("%", "").Trim()
    End Sub

    Private Sub txt_withholding_percent_Enter(sender As Object, e As EventArgs) Handles txt_withholding_percent.Enter
        txt_withholding_percent.Text = txt_withholding_percent.Text.Replace("%", "").Trim()
    End Sub

    ''' <summary>
    ''' Example: "7.50" becomes "7.5 %" and "12" becomes "12 %"; anything that is not numeric
    ''' becomes "0 %". The recalculation follows so the totals use the new rate.
    ''' </summary>
    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) Handles txt_vat_percent.Leave
        Dim valueStr As String = txt_vat_percent.Text.Replace("%", "").Trim()

        ' IsNumeric is checked first so CDec never throws on what the user typed.
        If IsNumeric(valueStr) Then
            txt_vat_percent.Text = CDec(valueStr).ToString("0.##") & " %"
        Else
            txt_vat_percent.Text = "0 %"
        End If

        CalculateTotal()
    End Sub

    Private Sub txt_vat_percent_MouseClick(sender As Object, e As MouseEventArgs) Handles txt_vat_percent.MouseClick
        txt_vat_percent.SelectAll() ' เลือกข้อความทั้งหมด
    End Sub

    Private Sub txt_withholding_percent_Leave(sender As Object, e As EventArgs) Handles txt_withholding_percent.Leave
        Dim valueStr As String = txt_withholding_percent.Text.Replace("%", "").Trim()

        If IsNumeric(valueStr) Then
            txt_withholding_percent.Text = CDec(valueStr).ToString("0.##") & " %"
        Else
            txt_withholding_percent.Text = "0 %"
        End If

        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Central recalculation used by every edit handler. It rebuilds each line total, sums them,
    ''' takes off the bill discount, then works out withholding and VAT from that amount. Any
    ''' conversion error is caught and shown, leaving the boxes as they were before the failing
    ''' step.
    ''' </summary>
    Friend Sub CalculateTotal()

        ' CDbl converts Nothing to 0, so an empty placeholder row adds 0; a non-numeric string in
        ' any row throws and goes to the Catch.
        Try
            With DataGridView1_insert_cash

                ' คำนวณ Grid
                For RowIdx As Integer = 0 To .Rows.Count - 1
                    ' Line totals are rebuilt with the same quantity × price − discount rule as
                    ' CellEndEdit, so rows filled by code without going through a cell edit also
                    ' get totals.
                    Dim quantity As Double = CDbl(.Rows(RowIdx).Cells(GridColumnIndex.Qty).Value)
                    Dim unitPrice As Double = CDbl(.Rows(RowIdx).Cells(GridColumnIndex.UnitPrice).Value)
                    Dim baseTotal As Double = quantity * unitPrice
                    Dim discount As Double = CDbl(.Rows(RowIdx).Cells(GridColumnIndex.discountAmount).Value)

                    Dim totalPrice As Double = baseTotal - discount

                    ' Written with thousands separators, for example "3,701.50", before the column
                    ' is summed below.
                    .Rows(RowIdx).Cells(GridColumnIndex.totaPrice).Value = M_gn.SafeToDoubleString(totalPrice, "#,##0.00")

                Next

                ' ราคารวมสินค้าทั้งหมด
                Dim subTotal As Double = CDbl(Sum_Column_DataGridView(DataGridView1_insert_cash, GridColumnIndex.Qty))
                ' ราคารวมหลังหักส่วนลด
                Dim totalAfterDiscount As Double = CDbl(Sum_Column_DataGridView(DataGridView1_insert_cash, GridColumnIndex.totaPrice))


                ' แสดงค่าหลักใน TextBox
                txt_total_price.Text = M_gn.SafeToDoubleString(totalAfterDiscount, "#,##0.00")


                ' ส่วนลดท้ายบิล
                Dim discounAmount As Decimal = Val(txt_discountAmount.Text.Replace(",", ""))

                ' ดึงเปอร์เซ็นต์ภาษี และเช็คมูลค่า
                Dim vatPercentStr As String = txt_vat_percent.Text.Replace("%", "").Trim()
                ' Val stops at the first character it cannot read, which is why "%" and "," are
                ' stripped first; "7 %" gives 7, but unstripped "1,000" would give 1.
                Dim vatPercentValue As Decimal = Val(vatPercentStr)
                Dim vatincluded As Boolean = chk_vatType_include.Checked

                ' Example: line totals 1,100.00 and bill discount 30 give 1,070.00. This amount is
                ' the base for both withholding and VAT below.
                Dim totalPriceNext As Decimal = totalAfterDiscount - discounAmount
                txt_total_priceNext.Text = FormatNumber(totalPriceNext, 2)

                ' ดึงเปอร์เซ็นต์ภาษีหัก ณ ที่จ่าย และเช็คมูลค่า
                Dim withholdingPercentStr = txt_withholding_percent.Text.Replace("%", "").Trim()
                ' The percentage is read even when withholding is off; it is used only inside the
                ' If below.
                Dim withholdingPercent = CDec(Val(withholdingPercentStr))
                Dim withholdingChecked = chk_withholding.Checked

                ' คำนวณภาษีหัก ณ ที่จ่าย
                Dim withholdingAmount As Decimal = 0D
                ' With withholding off, the amount after withholding equals the total after the
                ' bill discount, and the withholding amount stays 0.
                Dim totalAfterWithholding = totalPriceNext

                If withholdingChecked Then
                    ' Withholding is taken from the amount without VAT. Example with VAT included
                    ' at 7% and 3% withholding: 1070 / 1.07 = 1000, withholding 30, after
                    ' withholding 1040. With VAT not included, the base is 1070 itself.
                    Dim withholdingBase As Decimal = If(vatincluded, totalPriceNext / (1 + (vatPercentValue / 100)), totalPriceNext)
                    withholdingAmount = withholdingBase * (withholdingPercent / 100)
                    totalAfterWithholding = totalPriceNext - withholdingAmount
                End If
                ' แสดงเปนตัวเลข
                txt_withholding_amount.Text = FormatNumber(withholdingAmount, 2)
                txt_total_after_withholding.Text = FormatNumber(totalAfterWithholding, 2)

                ' The VAT result does not change the withholding figures above; the
                ' after-withholding box is based on the total after discount, not on the grand
                ' total.
                Dim vatAmount As Decimal = 0D
                Dim totalWithVat As Decimal = 0D

                If vatincluded Then
                    ' ราคาสินค้า "รวม VAT แล้ว" → ต้องแยกภาษีออก
                    ' ภาษี = ยอด / (1 + VAT%) * VAT%
                    Dim basePrice As Decimal = totalPriceNext / (1 + (vatPercentValue / 100))
                    ' Example: 1070 with 7% included gives a base of 1000 and VAT of 70; the grand
                    ' total stays 1070.
                    vatAmount = totalPriceNext - basePrice
                    totalWithVat = totalPriceNext ' เพราะยอดนี้รวมภาษีอยู่แล้ว
                Else
                    ' ราคาสินค้า "ยังไม่รวม VAT" → เพิ่ม VAT เข้าไป
                    vatAmount = totalPriceNext * (vatPercentValue / 100)
                    ' Example: 1000 with 7% added gives VAT of 70 and a grand total of 1070.
                    totalWithVat = totalPriceNext + vatAmount
                End If

                ' แสดงเป็นตัวเลข
                txt_vatAmount.Text = FormatNumber(vatAmount, 2)
                txt_total_price_Grand.Text = FormatNumber(totalWithVat, 2)

            End With
        Catch ex As Exception
            ' The summary boxes may be left part-filled; the save methods read them back with
            ' CDbl.
            msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

    ''' <summary>
    ''' Checks fields in display order and stops at the first failure, moving focus to the box at
    ''' fault so the user sees which field is missing.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_suppiler_code.Text) Then
            msg_confirm("กรุณา เลือกผู้จำหน่าย !", "แจ้งเตือน")
            txt_suppiler_code.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_division_name.Text) Then
            msg_confirm("กรุณา เลือกแผนก !", "แจ้งเตือน")
            txt_division_name.Focus()
            Return False
        End If

        ' This only catches an empty grid; rows are checked one by one below.
        If DataGridView1_insert_cash.Rows.Count = 0 Then
            msg_confirm("กรุณา ไม่พบรายการสินค้าวัสดุ !", "แจ้งเตือน")
            Return False
        End If

        ' เช็คว่า ไม่เป็นค่าว่าง และ ต้องเป็นตัวเลข
        For Each dgvRow As DataGridViewRow In DataGridView1_insert_cash.Rows

            ' ข้ามแถวว่างที่เป็น "แถว new row" โดยอัตโนมัติ
            If dgvRow.IsNewRow Then
                ' IsNewRow is true only for the grid's built-in new-row line, which does not exist
                ' when the grid does not allow user-added rows.
                Continue For
            End If

            ' The flag, despite its name, marks a row with the text "รวม" in any cell; such rows
            ' are skipped with no numeric check.
            Dim hasEmptyCell As Boolean = False
            For Each cell As DataGridViewCell In dgvRow.Cells
                If cell.Value IsNot Nothing AndAlso cell.Value.ToString().Trim().Contains("รวม") Then
                    hasEmptyCell = True
                    Exit For
                End If
            Next

            ' ถ้าเป็นแถวที่มีคำว่า "รวม" ให้ข้ามตรวจเลย
            If hasEmptyCell Then
                Continue For
            End If

            ' ตรวจสอบจำนวนและราคาเป็นตัวเลข
            Dim qtyStr = dgvRow.Cells(GridColumnIndex.Qty).Value?.ToString()
            ' A Nothing or empty cell fails Double.TryParse, so every row that is not skipped
            ' needs all three numbers, and a row with only a name blocks the save.
            Dim unitPriceStr = dgvRow.Cells(GridColumnIndex.UnitPrice).Value?.ToString()
            Dim discountStr = dgvRow.Cells(GridColumnIndex.discountAmount).Value?.ToString()

            Dim checkNum As Double = 0
            ' OrElse stops at the first failed parse; checkNum is reused because only success
            ' matters, not the value.
            If Not Double.TryParse(qtyStr, checkNum) OrElse
           Not Double.TryParse(unitPriceStr, checkNum) OrElse
           Not Double.TryParse(discountStr, checkNum) Then
                msg_confirm("จำนวนและราคาไม่ถูกต้อง", "แจ้งเตือน")
                Return False
            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' Returns True when the number already exists in the header table; quotes are doubled before
    ''' the number goes into the SQL text.
    ''' </summary>
    Private Function IsDuplicateBillNumber(ByVal billNumber As String) As Boolean
        Sql = "SELECT COUNT(*) FROM tbl_cash_Header WHERE cash_number='" & Replace(billNumber, "'", "''") & "'"

        Dim result = cmd_excuteScalar()
        ' The scalar is compared directly with 0, so it must be a numeric count.
        Return result > 0 ' True = Duplicate, False = OK
    End Function

    ''' <summary>
    ''' Order matters: validation first, then the duplicate check only for new bills, then user
    ''' confirmation, then the write.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        If Not ValidateForm() Then Exit Sub

        ' The caption sets the mode. Clear_TextBox restores the insert caption, so the edit
        ' caption has to be set by the code that loads an existing bill.
        If btn_Save.Text = "บันทึกข้อมูล" Then

            ' Only new bills are checked for a duplicate number; an update keeps its number
            ' because Update_Table never changes cash_number.
            If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_Number.Focus()
                Exit Sub
            End If

            If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            Call Insert_into()

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then

            ' Blocks an update when the edit caption is shown but no header id was given, since
            ' the WHERE clause would then match no row.
            If header_id <= 0 Then
                msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Exit Sub
            End If

            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' No duplicate check here, because Update_Table does not change cash_number.
            Call Update_Table()

        End If

    End Sub

    ' ฟังก์ชั่น บันทึก-เพิ่มข้อมูล
    Private Sub Insert_into()
        With Me

            ' Cursor.Current shows the wait cursor while the inserts run on the UI thread.
            Cursor.Current = Cursors.WaitCursor
            connect()

            Sql = "insert into tbl_cash_Header (
            cash_number,
            cash_date,
            created_by,
            division_id,
            supplier_id,
            remark,
            discount_amount,
            vat_type,
            vat_percent,
            vat_amount,
            total_amount,
            withholding_percen,
            withholding_amount,
            total_after_withholding
        ) values(
            @cash_number,
            @cash_date,
            @created_by,
            @division_id,
            @supplier_id,
            @remark,
            @discount_amount,
            @vat_type,
            @vat_percent,
            @vat_amount,
            @total_amount,
            @withholding_percen,
            @withholding_amount,
            @total_after_withholding
        );
        SELECT SCOPE_IDENTITY();"
            ' The setting chooses between connection Cn and Cn2; the same choice is repeated in
            ' every command in this form so all writes go to one database.
            cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@cash_number", .Txt_bill_Number.Text)
            cmd.Parameters.AddWithValue("@cash_date", M_gn.GetdateStart(.DateTimePicker1_cash.Value))
            cmd.Parameters.AddWithValue("@created_by", .Combo_create_by.Text)
            cmd.Parameters.AddWithValue("@division_id", .division_id)
            cmd.Parameters.AddWithValue("@supplier_id", .supplier_id)
            cmd.Parameters.AddWithValue("@remark", .Txt_Remark.Text)
            ' An empty discount box is stored as 0; other values go through CDbl, which throws on
            ' text that is not a number.
            cmd.Parameters.AddWithValue("@discount_amount", CDbl(If(String.IsNullOrWhiteSpace(.txt_discountAmount.Text), "0", .txt_discountAmount.Text)))
            cmd.Parameters.AddWithValue("@vat_type", .chk_vatType_include.Checked)

            Dim vatPercentStr As String = .txt_vat_percent.Text.Replace("%", "").Trim()
            ' The VAT box holds a value like "7 %", so the suffix is removed before CDbl. The
            ' stored VAT and totals are read from the displayed boxes, so CalculateTotal must have
            ' run with the current data.
            cmd.Parameters.AddWithValue("@vat_percent", CDbl(vatPercentStr))
            cmd.Parameters.AddWithValue("@vat_amount", CDbl(.txt_vatAmount.Text))
            cmd.Parameters.AddWithValue("@total_amount", CDbl(.txt_total_price_Grand.Text))

            ' บันทึก ภาษีหัก ณ ที่จ่าย
            If .chk_withholding.Checked Then
                ' With withholding off, 0 is stored as the percentage, while the amount comes from
                ' the box CalculateTotal set to 0.00.
                Dim withholdingPercentStr As String = .txt_withholding_percent.Text.Replace("%", "").Trim()
                cmd.Parameters.AddWithValue("@withholding_percen", CDbl(withholdingPercentStr))
            Else
                cmd.Parameters.AddWithValue("@withholding_percen", 0)
            End If
            cmd.Parameters.AddWithValue("@withholding_amount", CDbl(.txt_withholding_amount.Text))
            cmd.Parameters.AddWithValue("@total_after_withholding", CDbl(.txt_total_after_withholding.Text))

            ' The command ends with SELECT SCOPE_IDENTITY(), so ExecuteScalar returns the identity
            ' of the header just inserted.
            Dim result = cmd.ExecuteScalar()

            ' A missing or non-integer result is treated as a failed insert, and no lines are
            ' written.
            If result Is Nothing OrElse Not Integer.TryParse(result.ToString(), 0) Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Else

                ' แปลง ใบชำระเงิน,
                Dim cash_id As Integer = Convert.ToInt32(result)


                ' บันทึก รายการชำระเงิน,
                Call Insert_into_detail(cash_id)
                ' The header is saved outside the lines' transaction, so a failed line save is
                ' undone by deleting the header here; the form stays open with its data.
                If detailSaveFailed Then
                    ' The new header is removed again, so no bill is left without its lines.
                    connect()
                    cmd = New SqlClient.SqlCommand("delete from tbl_cash_Header where cash_id=@cash_id", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
                    cmd.Parameters.AddWithValue("@cash_id", cash_id)
                    cmd.ExecuteNonQuery()
                    Exit Sub
                End If


                ' The bill list is refreshed only while it is shown, so it lists the new bill
                ' without a manual search.
                If frm_cash_bill_list.Visible Then
                    frm_cash_bill_list.Search_Data_To_DataGridView1()
                End If

                ' The running number is passed to UpdateBillRunning only after the header and
                ' lines have both been saved.
                msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")


                ' อัปเดท บิลรัน
                UpdateBillRunning(tbleName, docType, prefix, .Txt_bill_Number.Text)

                ' แสดงเตือนพิมพ์เอสาร
                Fuc_Print_Preview_bill_cash(cash_id)

                ' Clear_TextBox draws a fresh bill number before Close, and the FormClosing
                ' handler clears the form again.
                .Clear_TextBox()
                .Close()

            End If

        End With
    End Sub

    ''' <summary>
    ''' Updates the header in place by header_id; cash_number is not in the SET list, so the bill
    ''' number never changes. Lines are replaced afterwards by Insert_into_detail.
    ''' </summary>
    Private Sub Update_Table()

        ' Cursor.Current shows the wait cursor while the update and the line replacement run.
        Cursor.Current = Cursors.WaitCursor
        connect()

        Sql = "UPDATE tbl_cash_Header SET
            cash_date = @cash_date,
            created_by = @created_by,
            division_id = @division_id,
            supplier_id = @supplier_id,
            remark = @remark,
            discount_amount = @discount_amount,
            vat_type = @vat_type,
            vat_percent = @vat_percent,
            vat_amount = @vat_amount,
            total_amount = @total_amount,
            updated_at=CURRENT_TIMESTAMP,
            withholding_percen=@withholding_percen,
            withholding_amount=@withholding_amount,
            total_after_withholding=@total_after_withholding
            WHERE cash_id = @cash_id"
        cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))


        cmd.Parameters.Clear()
        ' header_id has already been checked above zero in btn_Save_Click.
        cmd.Parameters.AddWithValue("@cash_id", header_id)
        cmd.Parameters.AddWithValue("@cash_date", M_gn.GetdateStart(DateTimePicker1_cash.Value))
        cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        cmd.Parameters.AddWithValue("@division_id", division_id)
        cmd.Parameters.AddWithValue("@supplier_id", supplier_id)
        cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("@discount_amount", CDbl(If(String.IsNullOrWhiteSpace(txt_discountAmount.Text), "0", txt_discountAmount.Text)))
        cmd.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)

        Dim vatPercentStr As String = txt_vat_percent.Text.Replace("%", "").Trim()

        cmd.Parameters.AddWithValue("@vat_percent", CDbl(vatPercentStr))
        cmd.Parameters.AddWithValue("@vat_amount", CDbl(txt_vatAmount.Text))
        cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_price_Grand.Text))

        ' บันทึก ภาษีหัก ณ ที่จ่าย
        If chk_withholding.Checked Then
            Dim withholdingPercentStr As String = txt_withholding_percent.Text.Replace("%", "").Trim()
            cmd.Parameters.AddWithValue("@withholding_percen", CDbl(withholdingPercentStr))
        Else
            cmd.Parameters.AddWithValue("@withholding_percen", 0)
        End If
        cmd.Parameters.AddWithValue("@withholding_amount", CDbl(txt_withholding_amount.Text))
        cmd.Parameters.AddWithValue("@total_after_withholding", CDbl(txt_total_after_withholding.Text))

        ' Zero rows affected means no header has this id, so the lines are not touched.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else

            ' Runs only after the header update succeeded; the line delete and reinsert share
            ' their own transaction.
            Call Insert_into_detail(header_id)
            ' The header update is not rolled back here; the form stays open so the user can save
            ' again.
            If detailSaveFailed Then Exit Sub

            If frm_cash_bill_list.Visible Then
                frm_cash_bill_list.Search_Data_To_DataGridView1()
            End If

            msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")

            ' แสดงเตือนพิมพ์เอสาร
            Fuc_Print_Preview_bill_cash(header_id)

            Clear_TextBox()
            Close()

        End If

    End Sub

    ''' <summary>
    ''' Replaces all lines of a bill: it deletes the existing tbl_cash_item rows for cash_id, then
    ''' inserts one row per grid row that has a category id. Used for both new and edited bills, so
    ''' the grid is always the full list of lines.
    ''' </summary>
    Private Sub Insert_into_detail(ByVal cash_id As Integer)
        ' Reset at the start so a failure from an earlier save does not stop the caller.
        detailSaveFailed = False

        ' The count runs before the transaction starts, only to decide whether a delete is needed;
        ' cash_id is an Integer, so it is written into the SQL text directly.
        Sql = "select count (*) from tbl_cash_item Where cash_id='" & cash_id & "'"
        Dim result = cmd_excuteScalar()
        Dim tran As SqlClient.SqlTransaction = Nothing

        ' The Try wraps the delete and the whole loop in one transaction, so an exception at any
        ' row rolls them all back and the saved lines stay as they were.
        Try
            Call connect()
            Dim conn = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
            ' The delete and every insert are given this transaction, so all of them are committed
            ' or rolled back together.
            tran = conn.BeginTransaction()

            ' With no existing lines the delete is skipped; a new bill has none.
            If result > 0 Then

                Sql = "delete from tbl_cash_item Where cash_id='" & cash_id & "'"
                cmd = New SqlClient.SqlCommand(Sql, conn, tran)
                cmd.ExecuteNonQuery()

            End If
            With DataGridView1_insert_cash

                ' บันทึก รายละเอียดสินค้า
                For Idx As Integer = 0 To .Rows.Count - 1

                    ' ถ้าไม่มี หมวดหมู่ ให้ข้าม
                    Dim categoryID As String = .Rows(Idx).Cells(1).Value?.ToString

                    ' Rows with no category id, such as the "..." placeholder, are not saved and
                    ' do not fail the save.
                    If String.IsNullOrEmpty(categoryID) Then
                        Continue For
                    End If

                    Dim itemCode As String = .Rows(Idx).Cells(2).Value?.ToString



                    ' CDbl throws on text that is not a number, which sends control to the Catch
                    ' and rolls back every line already inserted in this call.
                    Dim Qty As Double = CDbl(.Rows(Idx).Cells(GridColumnIndex.Qty).Value) ' จำนวน 
                    Dim Price As Double = CDbl(.Rows(Idx).Cells(GridColumnIndex.UnitPrice).Value) ' ราคา
                    Dim discount As Double = CDbl(.Rows(Idx).Cells(GridColumnIndex.discountAmount).Value)


                    Dim Remark As String = .Rows(Idx).Cells(GridColumnIndex.remark).Value?.ToString

                    Sql = "INSERT INTO tbl_cash_item (
                        cash_id,
                        category_id,
                        item_id,
                        quantity,
                        unit_price,
                        unit_discount,
                        remark
                    ) VALUES (
                        @cash_id,
                        @category_id,
                        @item_id,
                        @quantity,
                        @unit_price,
                        @unit_discount,
                        @remark
                    )"

                    ' Each row gets a new command bound to the same connection and transaction;
                    ' the parameters are added fresh for every row.
                    cmd = New SqlClient.SqlCommand(Sql, conn, tran)
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@cash_id", cash_id)
                    cmd.Parameters.AddWithValue("@category_id", categoryID)
                    cmd.Parameters.AddWithValue("@item_id", itemCode)
                    cmd.Parameters.AddWithValue("@quantity", Qty)
                    cmd.Parameters.AddWithValue("@unit_price", Price)
                    cmd.Parameters.AddWithValue("@unit_discount", discount)
                    cmd.Parameters.AddWithValue("@remark", Remark)
                    cmd.ExecuteNonQuery()

                Next

            End With
            ' Commit happens only after every row is inserted; until then the old lines are still
            ' in place for other readers.
            tran.Commit()

        Catch ex As Exception
            ' A rollback error is ignored so the original error message still reaches the user.
            If tran IsNot Nothing Then
                Try
                    tran.Rollback()
                Catch
                End Try
            End If
            ' Callers read this flag: Insert_into deletes the new header, Update_Table stops
            ' before refreshing and closing.
            detailSaveFailed = True
            msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

End Class
