' Lets the user build a purchase order: a header and a grid of item lines. It computes line and
' document totals with VAT and writes them to tbl_PO_Header and tbl_PO_item. Other forms fill the
' public fields (pj_id, h_id, supplier_id, ref_mr_id, header_id) and call ShowName_project_home to
' load the project, home and dealer names. Each grid edit, VAT change or discount change ends in
' CalculateTotal, which also keeps a blank trailing row through adnew_row. Saving first validates,
' then writes the header, then replaces all item rows; the save button's caption picks insert or
' update.
Imports System.ComponentModel
Imports System.Linq
Imports DevExpress.Skins
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Filtering.Templates
Imports Microsoft.VisualBasic.ApplicationServices

Public Class frm_PO_Create_bill


    ''' <summary>
    ''' Makes the bill number and dealer id boxes read-only so they are filled by their button
    ''' handlers rather than typed. It styles the grid, then runs CalculateTotal so the totals and
    ''' the blank trailing row exist before the first edit.
    ''' </summary>
    Private Sub frm_PO_Create_bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_bill_Number.ReadOnly = True
        Txt_Bil_DL_ID.ReadOnly = True

        With DataGridView1_insertPO
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill ' ขยายเต็มตาราง
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True  ' เปิด wrap text

            ' Column 0 holds the material id that marks a row as a real item. It is hidden, but
            ' ValidateForm, Insert_into_detail, adnew_row and the cell-click menu all test it.
            .Columns(0).Visible = False  ' Column0
            .Columns(1).Width = 40
        End With
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Resets the public fields to their starting values so the next opening of the form does not
    ''' carry over the previous ids. It then reloads the name boxes with those empty ids, and
    ''' Clear_TextBox empties the remaining controls and draws a fresh number.
    ''' </summary>
    Private Sub frm_Create_Request_Dealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        header_id = 0
        quotaion_number_memo = "เก็บค่าเดิม"
        pj_id = ""
        h_id = ""
        supplier_id = ""
        ref_mr_id = ""
        Mybook_id = ""
        ShowName_project_home()
        Clear_TextBox()
    End Sub


    ''' <summary>
    ''' Builds a command from whatever SQL text is currently in M_cd.Sql, so callers must set
    ''' M_cd.Sql first. The connection is Cn when the Swicht_ConnectionString_Control setting is
    ''' empty and Cn2 otherwise, taken after M_cd.connect() has run.
    ''' </summary>
    Private Function Create_Command() As SqlClient.SqlCommand
        M_cd.connect()
        Return New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
    End Function

    ''' <summary>
    ''' Fills the header boxes from the ids other forms placed in pj_id, h_id and supplier_id. A
    ''' Nothing id is sent as an empty string so each parameter has a value. When a lookup returns
    ''' no row, the related boxes are blanked rather than keeping old text. Only the first returned
    ''' row is used.
    ''' </summary>
    Friend Sub ShowName_project_home()
        M_cd.Sql = "SELECT pj.PJ_Name,h.H_Name FROM TB_Project pj 
            INNER JOIN TB_Home h ON pj.PJ_ID=h.PJ_ID
            WHERE pj.PJ_ID=@pj_id AND h.H_ID=@h_id"
        Dim xBill As New DataTable
        Using cmd As SqlClient.SqlCommand = Create_Command()
            cmd.Parameters.AddWithValue("@pj_id", If(pj_id, ""))
            cmd.Parameters.AddWithValue("@h_id", If(h_id, ""))
            Using da As New SqlClient.SqlDataAdapter(cmd)
                da.Fill(xBill)
            End Using
        End Using
        If xBill.Rows.Count > 0 Then
            ' Project and home names share one box, joined by two spaces, giving "PJ_Name
            ' H_Name".
            txt_pj_Name_home.Text = xBill.Rows(0)("PJ_Name").ToString & "  " & xBill.Rows(0)("H_Name").ToString
        Else
            txt_pj_Name_home.Text = ""
        End If

        '=====================================================================================
        M_cd.Sql = "SELECT 
	        DL_ID, DL_Name, DL_Phone, DL_Email,
	        DL_ad1, DL_ad2, DL_ad3, DL_ad4, DL_ad5, DL_ad6, DL_ad7, DL_Post_ID, 
	        DL_Taxid, DL_Credit, DL_CreditM, DL_BookName, DL_BookNumber
        FROM dbo.TB_Dealer WHERE DL_ID=@dl_id"
        Dim xDealer As New DataTable
        Using cmd As SqlClient.SqlCommand = Create_Command()
            cmd.Parameters.AddWithValue("@dl_id", If(supplier_id, ""))
            Using da As New SqlClient.SqlDataAdapter(cmd)
                da.Fill(xDealer)
            End Using
        End Using

        If xDealer.Rows.Count > 0 Then

            ' The dealer id goes into Txt_Bil_DL_ID, which ValidateForm checks, and into
            ' txt_supplier_number, whose text is what Insert_into and Update_Table save as
            ' po_supplier_id.
            Txt_Bil_DL_ID.Text = xDealer.Rows(0)("DL_ID").ToString
            txt_dl_Name.Text = xDealer.Rows(0)("DL_Name").ToString

            txt_supplier_number.Text = xDealer.Rows(0)("DL_ID").ToString
            txt_supplier_Name.Text = xDealer.Rows(0)("DL_Name").ToString
            txt_supplier_phone.Text = xDealer.Rows(0)("DL_Phone").ToString

            ' The seven address parts and the postcode are joined with single spaces. A DBNull
            ' part turns into an empty string, so missing parts leave doubled spaces rather than
            ' being skipped.
            txt_supplier_add.Text = xDealer.Rows(0)("DL_ad1").ToString & " " &
                                 xDealer.Rows(0)("DL_ad2").ToString & " " &
                                 xDealer.Rows(0)("DL_ad3").ToString & " " &
                                 xDealer.Rows(0)("DL_ad4").ToString & " " &
                                 xDealer.Rows(0)("DL_ad5").ToString & " " &
                                 xDealer.Rows(0)("DL_ad6").ToString & " " &
                                 xDealer.Rows(0)("DL_ad7").ToString & " " &
                                 xDealer.Rows(0)("DL_Post_ID").ToString
        Else
            txt_supplier_number.Text = ""
            txt_supplier_Name.Text = ""
            txt_supplier_phone.Text = ""
            txt_supplier_add.Text = ""
        End If
        '=====================================================================================

    End Sub

    ''' <summary>
    ''' Refreshes the dealer list before showing it modally. This handler reads nothing back after
    ''' ShowDialog returns.
    ''' </summary>
    Private Sub Txt_Bil_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_DL_ID.ButtonClick
        With frm_Dealer_Select
            .Text = "เลือกเจ้าหนี้เพื่ออกใบสั่งซื้อ"
            .Search_Data()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Draws a new number on demand, for example after btn_Save_Click reports that the current
    ''' number is already used.
    ''' </summary>
    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        Bill_AutoNumber()
    End Sub

    Dim MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix feed the running-number helpers. docType and prefix pick the
    ''' series when a number is generated, and all three are passed with the used number after a
    ''' successful insert.
    ''' </summary>
    Dim tbleName As String = "tbl_PO_Header"
    Dim docType As String = "ใบสั่งซื้อ"
    Dim prefix As String = "PO"


    ''' <summary>
    ''' header_id is the po_id of the header being edited. Update requires it to be above zero, and
    ''' it is reset to 0 on close.
    ''' </summary>
    Public header_id As Integer
    ''' <summary>
    ''' pj_id, h_id and ref_mr_id are written unchanged into the header. supplier_id only drives the
    ''' dealer lookup in ShowName_project_home.
    ''' </summary>
    Public pj_id As String
    Public h_id As String
    Public supplier_id As String
    Public ref_mr_id As String
    Public quotaion_number_memo As String = "เก็บค่าเดิม"
    ''' <summary>
    ''' Mybook_id is resolved from the book name by ValidateForm for cash payments and cleared for
    ''' other payments. It is current only right after a validation that passed.
    ''' </summary>
    Dim Mybook_id As String
    ''' <summary>
    ''' detail_saved reports whether the last Insert_into_detail call completed its whole loop. Both
    ''' save paths test it right after that call.
    ''' </summary>
    Dim detail_saved As Boolean


    ''' <summary>
    ''' Returns the form to insert mode. The save caption set here is the text btn_Save_Click tests,
    ''' so edit mode needs another caption set by other code. Rows.Clear leaves the grid with no
    ''' rows until CalculateTotal or adnew_row adds the blank one. A new number is drawn last.
    ''' </summary>
    Friend Sub Clear_TextBox()
        Txt_bill_Number.Text = ""
        txt_pj_Name_home.Text = ""
        Txt_Remark.Text = ""
        Combo_EM_Name.Text = ""
        Txt_Bil_DL_ID.Text = ""
        txt_dl_quotaion_number.Text = ""
        txt_dl_Name.Text = ""

        txt_discountAmount.Text = "0.00"

        DateTimePicker1.Value = Today
        DateTimePicker2_delivery.Value = Today

        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        DataGridView1_insertPO.Rows.Clear()

        Bill_AutoNumber()
    End Sub

    '=================================================================
    '====== CALC
    Private Sub DataGridView1_insertPO_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insertPO.CellEndEdit
        ' Recomputes one row after any of the four numeric columns is edited. Thousands commas are
        ' stripped before parsing, so "1,250.50" parses as 1250.5. The line total is qty ×
        ' (material price + service price) minus the row discount, for example 3 × (100 + 20) − 10
        ' = 350.00.
        Dim grid = DirectCast(sender, DataGridView)
        If e.ColumnIndex = GridColumnIndex.Qty OrElse
           e.ColumnIndex = GridColumnIndex.UnitPrice OrElse
           e.ColumnIndex = GridColumnIndex.UnitPriceService OrElse
           e.ColumnIndex = GridColumnIndex.discountAmount Then
            Try
                Dim row = grid.Rows(e.RowIndex)

                ' The ?. operator keeps an empty cell from throwing. The string stays Nothing,
                ' TryParse fails, and the cell takes the reset-to-zero path below.
                Dim qtyStr As String = row.Cells(GridColumnIndex.Qty).Value?.ToString().Replace(",", "").Trim()
                Dim priceStr As String = row.Cells(GridColumnIndex.UnitPrice).Value?.ToString().Replace(",", "").Trim()
                Dim priceStr_Service As String = row.Cells(GridColumnIndex.UnitPriceService).Value?.ToString().Replace(",", "").Trim()
                Dim DisStr As String = row.Cells(GridColumnIndex.discountAmount).Value?.ToString().Replace(",", "").Trim()

                ' Each failing field resets its own cell to "0.00" and shows its own warning. A
                ' row with several bad cells therefore shows several messages, in the order price,
                ' service, discount, quantity.
                Dim price As Double
                If Not Double.TryParse(priceStr, price) Then
                    row.Cells(GridColumnIndex.UnitPrice).Value = "0.00"
                    price = 0
                    M_cd.msg_confirm("กรุณาระบุค่าวัสดุ เป็นตัวเลข !", "แจ้งเตือน")
                End If

                Dim priceService As Double
                If Not Double.TryParse(priceStr_Service, priceService) Then
                    row.Cells(GridColumnIndex.UnitPriceService).Value = "0.00"
                    priceService = 0
                    M_cd.msg_confirm("กรุณาระบุค่าช่าง เป็นตัวเลข !", "แจ้งเตือน")
                End If

                Dim DisAmount As Double
                If Not Double.TryParse(DisStr, DisAmount) Then
                    row.Cells(GridColumnIndex.discountAmount).Value = "0.00"
                    DisAmount = 0
                    M_cd.msg_confirm("กรุณาระบุส่วนลด เป็นตัวเลข !", "แจ้งเตือน")
                End If


                Dim qty As Double
                If Not Double.TryParse(qtyStr, qty) Then
                    row.Cells(GridColumnIndex.Qty).Value = "0.00"
                    qty = 0
                    M_cd.msg_confirm("กรุณาระบุจำนวน เป็นตัวเลข !", "แจ้งเตือน")
                End If
                Dim total As Double = qty * price + qty * priceService - DisAmount


                ' The values are written back with thousands separators and two decimals.
                ' CalculateTotal later reads these same texts back with CDbl.
                row.Cells(GridColumnIndex.totaPrice).Value = FormatNumber(total, 2)
                row.Cells(GridColumnIndex.UnitPrice).Value = FormatNumber(price, 2)
                row.Cells(GridColumnIndex.UnitPriceService).Value = FormatNumber(priceService, 2)
                row.Cells(GridColumnIndex.discountAmount).Value = FormatNumber(DisAmount, 2)

                ' CalculateTotal recomputes every row again, then the document totals.
                CalculateTotal() ' อัพเดตยอดรวม

            Catch ex As Exception
                M_cd.msg_confirm("เกิดข้อผิดพลาดขณะคำนวณ: " & ex.Message, "แจ้งเตือน")
            End Try
        End If
    End Sub

    Private Sub txt_discount_TextChanged(sender As Object, e As EventArgs) Handles txt_discountAmount.TextChanged
        ' Runs only while the box has focus, so text set by code, such as "0.00" in Clear_TextBox,
        ' does not start a recalculation. Non-numeric input is replaced by "0". That change raises
        ' this handler again while the box is still focused, and the second pass recalculates.
        If txt_discountAmount.Focused Then
            Dim input As String = txt_discountAmount.Text.Trim()

            If IsNumeric(input) OrElse input = "" Then
                CalculateTotal()
            Else
                txt_discountAmount.Text = 0.0
            End If
        End If
    End Sub

    Private Sub chk_price_include_vat_CheckedChanged(sender As Object, e As EventArgs) Handles chk_vatType_include.CheckedChanged
        CalculateTotal()
    End Sub

    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) _
    Handles txt_vat_percent.Leave
        ' Normalises the VAT box when focus leaves. For example "7.5" becomes "7.5 %", "7.00"
        ' becomes "7 %" through the 0.## format, and non-numeric text becomes "0 %". The Enter
        ' handler removes the suffix again so the user edits the bare number.
        Dim percentStr As String = txt_vat_percent.Text.Replace("%", "").Trim()

        If IsNumeric(percentStr) Then
            txt_vat_percent.Text = CDec(percentStr).ToString("0.##") & " %"
        Else
            txt_vat_percent.Text = "0 %"
        End If

        CalculateTotal()
    End Sub

    Private Sub txt_vat_percent_Enter(sender As Object, e As EventArgs) _
    Handles txt_vat_percent.Enter
        txt_vat_percent.Text = txt_vat_percent.Text.Replace("%", "").Trim()
    End Sub

    ''' <summary>
    ''' Recomputes every line total, then the document figures: the subtotal of line totals, minus
    ''' the header discount, then VAT either taken out of that amount or added to it. The blank
    ''' trailing row has Nothing cells, which CDbl turns into 0, so it adds 0.00. A conversion error
    ''' stops the method with a message before the summary boxes and adnew_row are reached.
    ''' </summary>
    Friend Sub CalculateTotal()
        Try
            With DataGridView1_insertPO
                For row As Integer = 0 To .Rows.Count - 1
                    Dim qty As Double = CDbl(.Rows(row).Cells(GridColumnIndex.Qty).Value)
                    Dim unitPriceNumber As Double = CDbl(.Rows(row).Cells(GridColumnIndex.UnitPrice).Value)
                    Dim unitPriceNumber_Service As Double = CDbl(.Rows(row).Cells(GridColumnIndex.UnitPriceService).Value)

                    Dim granTotal = qty * unitPriceNumber + qty * unitPriceNumber_Service
                    Dim rowDiscountAmount As Double = CDbl(.Rows(row).Cells(GridColumnIndex.discountAmount).Value)
                    Dim total As Double = granTotal - rowDiscountAmount

                    ' Line totals are formatted with the "#,##0.00" pattern before being summed
                    ' below.
                    .Rows(row).Cells(GridColumnIndex.totaPrice).Value = M_gn.SafeToDoubleString(total, "#,##0.00")
                Next

                ' sumQty and subTotal are summed over the quantity and total columns that the loop
                ' has just written.
                Dim sumQty As Double = M_listview.Sum_Column_DataGridView(DataGridView1_insertPO, GridColumnIndex.Qty)
                Dim subTotal As Double = M_listview.Sum_Column_DataGridView(DataGridView1_insertPO, GridColumnIndex.totaPrice)
                txt_total_price.Text = M_gn.SafeToDoubleString(subTotal, "#,##0.00")

                ' Commas are stripped because Val stops at the first character it cannot read, so
                ' "1,500.00" would give 1. After stripping it gives 1500, and an empty box gives
                ' 0.
                Dim discountAmount As Decimal = Val(txt_discountAmount.Text.Replace(",", ""))

                Dim vatPercentStr As String = txt_vat_percent.Text.Replace("%", "").Trim()
                Dim vatPercent As Decimal = Val(vatPercentStr)
                Dim priceIncludeVAT As Boolean = chk_vatType_include.Checked

                ' The header discount is applied after the per-row discounts already contained in
                ' subTotal, so both reduce the amount.
                Dim total_priceNext As Decimal = subTotal - discountAmount
                Dim vatAmount As Decimal = 0
                Dim total_priceAndVat As Decimal = 0

                ' When VAT is included, the discounted amount is treated as the gross and split:
                ' 1,070.00 at 7% gives net 1,000.00, VAT 70.00 and grand 1,070.00. When VAT is
                ' excluded, it is added on top: net 1,070.00, VAT 74.90, grand 1,144.90.
                If priceIncludeVAT Then
                    total_priceNext = total_priceNext / (1 + (vatPercent / 100))
                    vatAmount = total_priceNext * (vatPercent / 100)
                    total_priceAndVat = total_priceNext + vatAmount
                Else
                    vatAmount = total_priceNext * (vatPercent / 100)
                    total_priceAndVat = total_priceNext + vatAmount
                End If

                ' These boxes hold formatted text that Insert_into and Update_Table read back with
                ' CDbl for vat_amount and total_amount. The saved totals are therefore those from
                ' the last run of this method.
                txt_total_qty.Text = FormatNumber(sumQty, 2)
                txt_total_priceNext.Text = FormatNumber(total_priceNext, 2)
                txt_vatAmount.Text = FormatNumber(vatAmount, 2)
                txt_total_price_Grand.Text = FormatNumber(total_priceAndVat, 2)
            End With
            adnew_row()
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


    Private Sub Bill_AutoNumber()
        ' Asks M_bill_running_number for the next number in the PO series. UpdateBillRunning is
        ' called only after a successful insert, and the duplicate check in btn_Save_Click is what
        ' rejects a number already saved.
        Dim nextBillNumber As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
        Txt_bill_Number.Text = nextBillNumber
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, each with its own message. It
    ''' also has a side effect: for cash payment it sets Mybook_id from the chosen book name, and
    ''' for any other payment it clears it. Insert_into and Update_Table depend on it having run
    ''' first.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            M_cd.msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(Txt_Bil_DL_ID.Text) Then
            M_cd.msg_confirm("กรุณา เลือกผู้จำหน่าย !", "แจ้งเตือน")
            Txt_Bil_DL_ID.Focus()
            Return False
        End If

        ' Delivery must fall strictly after the order date, so a delivery on the same day as the
        ' order fails and the next day passes.
        If DateTimePicker2_delivery.Value.Date <= DateTimePicker1.Value.Date Then
            M_cd.msg_confirm("วันที่ส่งสินค้า ไม่ควรเป็นวันเดียวกันกับวันสั่งซื้อ !", "แจ้งเตือน")
            DateTimePicker2_delivery.Focus()
            Return False
        End If

        ' An approver name is required only when the status is the approved one.
        If combo_Status.Text = "อนุมัติ" Then
            If String.IsNullOrEmpty(combo_approved_by.Text) Then
                M_cd.msg_confirm("กรุณา เลือกชื่อผู้อนุมัติ !", "แจ้งเตือน")
                combo_approved_by.Focus()
                Return False
            End If
        End If

        ' A row counts as an item only when its hidden column 0 has a value, so a grid with just
        ' the blank trailing row fails this check.
        If Not DataGridView1_insertPO.Rows.Cast(Of DataGridViewRow)().Any(Function(r) Not String.IsNullOrEmpty(r.Cells(0).Value?.ToString())) Then
            M_cd.msg_confirm("กรุณา ไม่พบรายการสินค้าวัสดุ !", "แจ้งเตือน")
            Return False
        End If

        ' ref_mr_id is not set by any control on this form; it comes from the public field.
        If String.IsNullOrEmpty(ref_mr_id) Then
            M_cd.msg_confirm("ระบบไม่พบเลขที่ใบเบิกวัสดุ !", "แจ้งเตือน")
            Return False
        End If

        Dim payment_Type As String = Combo_payment.Text
        If String.IsNullOrEmpty(payment_Type) Then
            M_cd.msg_confirm("กรุณาเลือกการชำระ !", "แจ้งเตือน")
            Return False
        End If

        ' For cash payment, a book must be chosen and must resolve to a non-empty id through
        ' Fuc_getMy_bookid.
        If payment_Type = "เงินสด" Then
            If String.IsNullOrEmpty(Combo_MybookName.Text) Then
                M_cd.msg_confirm("กรุณาเลือสมุดบัญชีสำหรับจ่าย !", "แจ้งเตือน")
                Return False
            End If
            Mybook_id = M_bill_document.Fuc_getMy_bookid(Combo_MybookName.Text)
            If String.IsNullOrEmpty(Mybook_id) Then
                M_cd.msg_confirm("(" & Combo_MybookName.Text & ") ไม่พบสมุดบัญชีนี้ในระบบ !", "แจ้งเตือน")
                Return False
            End If
        Else
            Mybook_id = ""
        End If

        Return True ' ✅ ผ่านทุกเงื่อนไข
    End Function

    ''' <summary>
    ''' Shows the book panel only for cash payment, matching the cash-only book check in
    ''' ValidateForm.
    ''' </summary>
    Private Sub Combo_payment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment.SelectedIndexChanged
        Dim xSellal As String = Combo_payment.Text

        Select Case xSellal
            Case "เงินสด"
                PanelControl_bookName.Visible = True
            Case Else
                PanelControl_bookName.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Any count above zero means a header already uses the number. A Nothing number is sent as an
    ''' empty string.
    ''' </summary>
    Private Function IsDuplicateBillNumber(billNumber As String) As Boolean
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_PO_Header WHERE po_number=@po_number"
        Using cmd As SqlClient.SqlCommand = Create_Command()
            cmd.Parameters.AddWithValue("@po_number", If(billNumber, ""))
            Return cmd.ExecuteScalar() > 0
        End Using
    End Function


    ''' <summary>
    ''' Validation always runs first, so Mybook_id is current before either write. The save button's
    ''' caption picks the path: the save caption inserts after a duplicate-number check, and the
    ''' edit caption updates the header named by header_id. The confirmation prompt comes last on
    ''' each path, so answering no writes nothing. Any other caption does nothing after validation.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateForm() Then Exit Sub

        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' เช็ค ตรวจสอบการซ้ำของ เสขบิล
            If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                M_cd.msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_Number.Focus()
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            Insert_into()

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            ' An edit without a loaded header id is refused before the confirmation prompt
            ' appears.
            If header_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            Update_Table()
        End If
    End Sub


    ''' <summary>
    ''' Inserts the header and reads the new po_id back through SCOPE_IDENTITY in the same batch,
    ''' then writes the items. If the item write fails, the header and any items already written for
    ''' it are deleted and the form stays open with its data. Only after both writes succeed does it
    ''' refresh open list forms, record the running number, show the print preview, then clear and
    ''' close the form.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "insert into tbl_PO_Header (
            po_number,
            po_date,
            po_supplier_id,
            po_status,
            po_emName,
            po_remark,
            quotaion_number,
            delivery_date,
            approved_date,
            approved_by,
            pj_id,
            h_id,
            ref_mr_id,
            type_payment,
            mybook_id,
            discount_type,
            discount_amount,
            vat_percent,
            vat_type,
            vat_amount,
            total_amount
        ) values(
            @po_number,
            @po_date,
            @po_supplier_id,
            @po_status,
            @po_emName,
            @po_remark,
            @quotaion_number,
            @delivery_date,
            @approved_date,
            @approved_by,
            @pj_id,
            @h_id,
            @ref_mr_id,
            @type_payment,
            @mybook_id,
            @discount_type,
            @discount_amount,
            @vat_percent,
            @vat_type,
            @vat_amount,
            @total_amount
        );
        SELECT SCOPE_IDENTITY();"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@po_number", Txt_bill_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("@po_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@po_supplier_id", txt_supplier_number.Text)
        M_cd.cmd.Parameters.AddWithValue("@po_status", combo_Status.Text)
        M_cd.cmd.Parameters.AddWithValue("@po_emName", Combo_EM_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("@po_remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("@quotaion_number", txt_dl_quotaion_number.Text)

        M_cd.cmd.Parameters.AddWithValue("@delivery_date", M_gn.GetdateStart(DateTimePicker2_delivery.Value))
        ' The approved date is saved from its picker whatever the status is.
        M_cd.cmd.Parameters.AddWithValue("@approved_date", M_gn.GetdateStart(DateTimePicker3_approved_date.Value))

        M_cd.cmd.Parameters.AddWithValue("@approved_by", combo_approved_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@pj_id", pj_id)
        M_cd.cmd.Parameters.AddWithValue("@h_id", h_id)
        M_cd.cmd.Parameters.AddWithValue("@ref_mr_id", ref_mr_id)

        M_cd.cmd.Parameters.AddWithValue("@type_payment", Combo_payment.Text)
        M_cd.cmd.Parameters.AddWithValue("@mybook_id", Mybook_id)

        '---------------------------------------------------------------------
        M_cd.cmd.Parameters.AddWithValue("@discount_type", "Amount")
        ' This text box starts at "0.00", and its TextChanged handler resets non-numeric input. An
        ' empty box is saved as 0.
        M_cd.cmd.Parameters.AddWithValue("@discount_amount", CDbl(If(txt_discountAmount.Text.Trim() = "", "0", txt_discountAmount.Text)))

        ' After its Leave handler the VAT box holds text like "7 %", so the suffix is removed
        ' before CDbl.
        Dim vatPercentStr As String = txt_vat_percent.Text.Replace("%", "").Trim()
        M_cd.cmd.Parameters.AddWithValue("@vat_percent", CDbl(vatPercentStr))

        ' vat_type stores the include-VAT checkbox as a boolean, true when prices already contain
        ' VAT.
        M_cd.cmd.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        ' The saved VAT and grand total are the formatted texts CalculateTotal wrote, so they
        ' match the screen to two decimals.
        M_cd.cmd.Parameters.AddWithValue("@vat_amount", CDbl(txt_vatAmount.Text))
        M_cd.cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_price_Grand.Text))
        '---------------------------------------------------------------------

        Dim result = M_cd.cmd.ExecuteScalar()
        Dim headerId As Integer
        Dim parsed As Integer

        ' SCOPE_IDENTITY comes back as a decimal whose text is a whole number, which TryParse
        ' accepts. A missing or unreadable id leaves no header to attach items to, so the save
        ' stops here.
        If result Is Nothing OrElse Not Integer.TryParse(result.ToString(), parsed) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            headerId = Convert.ToInt32(result)
            Insert_into_detail(headerId)
            If Not detail_saved Then
                ' Both deletes run in one command, items first and then the header, which removes
                ' the partially saved order.
                M_cd.Sql = "delete from tbl_PO_item Where po_id=@po_id; delete from tbl_PO_Header Where po_id=@po_id"
                Using cmd As SqlClient.SqlCommand = Create_Command()
                    cmd.Parameters.AddWithValue("@po_id", headerId)
                    cmd.ExecuteNonQuery()
                End Using
                Exit Sub
            End If

            ' List forms are refreshed only if they are currently shown.
            If frm_PO_bill_list.Visible Then
                frm_PO_bill_list.Search_Data_To_DataGridView1()
            End If

            If frm_PO_check_prd_mr.Visible Then
                frm_PO_check_prd_mr.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")

            '======= เก็บค่า Running
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)

            '======= พิมพ์ทันที
            M_bill_document.Fuc_Print_Preview_bill_PO(headerId)
            ' Clear_TextBox resets the form to insert mode with a fresh number before it closes;
            ' the FormClosing handler then runs its own resets as well.
            Clear_TextBox()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Overwrites every header field except po_number for the row whose po_id equals header_id, and
    ''' sets po_updated_at on the server. If no row is affected, no such header exists and the
    ''' method stops before touching items. The items are then fully replaced by Insert_into_detail.
    ''' Unlike Insert_into, a failed item write leaves the updated header in place and only stops.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "UPDATE tbl_PO_Header SET
            po_date = @po_date,
            po_supplier_id = @po_supplier_id,
            po_status = @po_status,
            po_emName = @po_emName,
            po_remark = @po_remark,
            quotaion_number=@quotaion_number,
            delivery_date = @delivery_date,
            approved_date = @approved_date,
            approved_by = @approved_by,
            pj_id = @pj_id,
            h_id = @h_id,
            ref_mr_id = @ref_mr_id,
            type_payment = @type_payment,
            mybook_id = @mybook_id,
            discount_type = @discount_type,
            discount_amount = @discount_amount,
            vat_percent = @vat_percent,
            vat_type = @vat_type,  
            vat_amount = @vat_amount,
            total_amount = @total_amount,
            po_updated_at=CURRENT_TIMESTAMP
        WHERE po_id = @po_id"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        ' po_number is not in the SET list, so the bill number box has no effect on an update.
        M_cd.cmd.Parameters.AddWithValue("@po_id", header_id)
        M_cd.cmd.Parameters.AddWithValue("@po_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@po_supplier_id", txt_supplier_number.Text)
        M_cd.cmd.Parameters.AddWithValue("@po_status", combo_Status.Text)
        M_cd.cmd.Parameters.AddWithValue("@po_emName", Combo_EM_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("@po_remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("@quotaion_number", txt_dl_quotaion_number.Text)
        M_cd.cmd.Parameters.AddWithValue("@delivery_date", M_gn.GetdateStart(DateTimePicker2_delivery.Value))
        M_cd.cmd.Parameters.AddWithValue("@approved_date", M_gn.GetdateStart(DateTimePicker3_approved_date.Value))
        M_cd.cmd.Parameters.AddWithValue("@approved_by", combo_approved_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@pj_id", pj_id)
        M_cd.cmd.Parameters.AddWithValue("@h_id", h_id)
        M_cd.cmd.Parameters.AddWithValue("@ref_mr_id", ref_mr_id)

        M_cd.cmd.Parameters.AddWithValue("@type_payment", Combo_payment.Text)
        M_cd.cmd.Parameters.AddWithValue("@mybook_id", Mybook_id)

        '---------------------------------------------------------------------
        M_cd.cmd.Parameters.AddWithValue("@discount_type", "Amount")
        M_cd.cmd.Parameters.AddWithValue("@discount_amount", CDbl(If(txt_discountAmount.Text.Trim() = "", "0", txt_discountAmount.Text)))

        Dim vatPercentStr As String = txt_vat_percent.Text.Replace("%", "").Trim()
        M_cd.cmd.Parameters.AddWithValue("@vat_percent", CDbl(vatPercentStr))

        M_cd.cmd.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        M_cd.cmd.Parameters.AddWithValue("@vat_amount", CDbl(txt_vatAmount.Text))
        M_cd.cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_price_Grand.Text))
        '---------------------------------------------------------------------
        '===============================================================

        Dim k As Integer = M_cd.cmd.ExecuteNonQuery()
        If k = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else

            Insert_into_detail(header_id)
            If Not detail_saved Then Exit Sub
            If frm_PO_bill_list.Visible Then
                frm_PO_bill_list.Search_Data_To_DataGridView1()
            End If

            If frm_PO_check_prd_mr.Visible Then
                frm_PO_check_prd_mr.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
            ' Unlike an insert, an update records no running number before the preview.
            M_bill_document.Fuc_Print_Preview_bill_PO(header_id)
            Clear_TextBox()
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' Replaces all item rows of the given po_id. Existing rows are deleted first, then one row is
    ''' inserted for each grid row whose hidden column 0 holds a material id, which skips the blank
    ''' trailing row. detail_saved turns true only after the whole loop. An exception on any row
    ''' shows a message and leaves it false, and rows inserted before the failure stay in the table.
    ''' </summary>
    Private Sub Insert_into_detail(po_id As Integer)
        ' The count query only decides whether the delete needs to run.
        M_cd.Sql = "select count (*) from tbl_PO_item Where po_id='" & po_id & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.Sql = "delete from tbl_PO_item Where po_id='" & po_id & "'"
            M_cd.cmd_excuteNonquery()
        End If


        detail_saved = False
        Try
            M_cd.connect()
            With DataGridView1_insertPO
                For row As Integer = 0 To .Rows.Count - 1
                    Dim r = .Rows(row)
                    Dim material_id As String = .Rows(row).Cells(0).Value?.ToString()
                    If Not String.IsNullOrEmpty(material_id) Then
                        Dim product_id As String = .Rows(row).Cells(3).Value?.ToString() ' รหัสสินคึา
                        ' Quantity and prices are read by position 6 to 9, the same positions as
                        ' GridColumnIndex.Qty to discountAmount, and product_id by position 3
                        ' (prdNumber). The cells hold formatted text such as "1,250.00", which VB
                        ' converts to Double on assignment.
                        Dim quantity As Double = .Rows(row).Cells(6).Value
                        Dim unit_price As Double = .Rows(row).Cells(7).Value
                        Dim unit_service_cost As Double = .Rows(row).Cells(8).Value
                        Dim discount_amount As Double = .Rows(row).Cells(9).Value

                        M_cd.Sql = "INSERT INTO tbl_PO_item (
                        material_id,
                        po_id,
                        product_id,
                        quantity,
                        unit_price,
                        unit_service_cost,
                        discount_amount
                    ) VALUES (
                        @material_id,
                        @po_id,
                        @product_id,
                        @quantity,
                        @unit_price,
                        @unit_service_cost,
                        @discount_amount
                    )"
                        ' Each row gets its own command. The per-row discount is stored but the
                        ' line total is not, so it must be recomputed from these columns when read
                        ' back.
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("@material_id", material_id)
                        M_cd.cmd.Parameters.AddWithValue("@po_id", po_id)
                        M_cd.cmd.Parameters.AddWithValue("@product_id", product_id)
                        M_cd.cmd.Parameters.AddWithValue("@quantity", quantity)
                        M_cd.cmd.Parameters.AddWithValue("@unit_price", unit_price)
                        M_cd.cmd.Parameters.AddWithValue("@unit_service_cost", unit_service_cost)
                        M_cd.cmd.Parameters.AddWithValue("@discount_amount", discount_amount)
                        M_cd.cmd.ExecuteNonQuery()
                    End If

                Next
            End With
            detail_saved = True

        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a cell in the column whose header text is "..." opens the context menu at the mouse
    ''' position. Delete is enabled only when the clicked row has a material id, so the blank
    ''' trailing row cannot be deleted from the menu.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insertPO.CellClick
        With DataGridView1_insertPO
            Dim start_time As String = ""
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                start_time = .Rows(e.RowIndex).Cells(0).Value
                Dim columnName As String = .Columns(e.ColumnIndex).HeaderText
                If columnName = "..." Then
                    ContextMenuStrip1.Show()
                    ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
                    If Not String.IsNullOrEmpty(start_time) Then
                        Btn_Delete.Enabled = True
                    Else
                        Btn_Delete.Enabled = False
                    End If
                End If
            End If
        End With
    End Sub

    Private Sub Btn_Open_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_ad.Click
        ' Opens the material picker modally. This handler adds no rows itself after the dialog
        ' closes.
        Cursor.Current = Cursors.WaitCursor

        With frm_PR_select_prd_fromMR
            .Text = "เลือกรายการวัสดุสำหรับสั่งซื้อ"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Deletes the current row after confirmation, then renumbers column 2 from 1 upward so the
    ''' sequence stays unbroken: deleting row 2 of 1, 2, 3 leaves 1, 2. CalculateTotal then
    ''' refreshes the totals and replaces the blank trailing row.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        With DataGridView1_insertPO
            If .CurrentRow Is Nothing Then Return ' ป้องกัน error หากยังไม่ได้คลิกเลือกแถว

            Dim rowIndex As Integer = .CurrentRow.Index
            Dim prName As String = .Rows(rowIndex).Cells(GridColumnIndex.prdName).Value?.ToString()

            If M_cd.confirm("คุณต้องการลบรายการ '" & prName & "' ใช่หรือไม่ ?", "ยืนยัน") = vbYes Then
                .Rows.RemoveAt(rowIndex)

                For i As Integer = 0 To .Rows.Count - 1
                    .Rows(i).Cells(2).Value = i + 1
                Next
                CalculateTotal()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Removes the last row if its column 0 is empty, then appends a new blank row, so repeated
    ''' calls do not pile up blank rows at the bottom. The new row is 25 pixels high and every cell
    ''' except column 0 is read-only, so only column 0 can be typed into on it.
    ''' </summary>
    Friend Sub adnew_row()
        Try
            With DataGridView1_insertPO
                ' ลบแถวว่างสุดท้ายถ้าไม่มีค่า
                If .Rows.Count > 0 Then
                    Dim lastRowIndex As Integer = .Rows.Count - 1
                    If .Rows(lastRowIndex).Cells(0).Value Is Nothing OrElse String.IsNullOrWhiteSpace(.Rows(lastRowIndex).Cells(0).Value.ToString()) Then
                        .Rows.RemoveAt(lastRowIndex)
                    End If
                End If

                ' เพิ่มแถวใหม่ แล้วกำหนดความสูง
                Dim rowIndex As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(rowIndex).Height = 25

                ' กำหนดให้ทุกช่อง ReadOnly ยกเว้น Column0
                For i As Integer = 1 To .Columns.Count - 1
                    .Rows(rowIndex).Cells(i).ReadOnly = True
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("adnew_row !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Column positions used by the edit handler, CalculateTotal and the delete prompt.
    ''' Insert_into_detail uses the same positions as literal numbers, so moving a grid column means
    ''' changing both places.
    ''' </summary>
    Public Class GridColumnIndex
        Public Const prdNumber As Integer = 3
        Public Const prdName As Integer = 4
        Public Const prdUnit As Integer = 5
        Public Const Qty As Integer = 6
        Public Const UnitPrice As Integer = 7
        Public Const UnitPriceService As Integer = 8
        Public Const discountAmount As Integer = 9
        Public Const totaPrice As Integer = 10
    End Class
End Class
