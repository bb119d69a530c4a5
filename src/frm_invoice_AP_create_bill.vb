' Windows Forms editor that creates or edits an accounts-payable invoice header and its item
' lines, computes line totals, discount and VAT, and saves them to SQL Server. Project, house,
' supplier and PO ids sit in public fields; ShowName_project_home and calculate_date_due turn them
' into display text and a due date. Grid edits feed CalculateTotal, which fills every total box.
' Saving runs ValidateForm, then btn_Save picks insert or update by the button caption; both write
' the header and call Insert_into_detail in one transaction before committing, refreshing open
' list forms, printing and closing.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json
Public Class frm_invoice_AP_create_bill
    ''' <summary>
    ''' Column positions in DataGridView1_insert_invoice. Columns 0 and 1 have no constant: Load
    ''' reaches them as prdNumber - 2 and prdNumber - 1, and column 0 carries the po_item_id that
    ''' Insert_into_detail saves. Several methods use the raw numbers 5 to 9 instead of these names,
    ''' so moving a column means changing both.
    ''' </summary>
    Public Class GridColumnIndex
        Public Const prdNumber As Integer = 2
        Public Const prdName As Integer = 3
        Public Const prdUnit As Integer = 4
        Public Const Qty As Integer = 5
        Public Const UnitPrice As Integer = 6
        Public Const UnitPriceService As Integer = 7
        Public Const discountAmount As Integer = 8
        Public Const totaPrice As Integer = 9
    End Class
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix identify the running-number series. Bill_AutoNumber passes
    ''' docType and prefix to get the next number, and Insert_into passes all three to
    ''' UpdateBillRunning once the bill is saved.
    ''' </summary>
    Dim tbleName As String = "tbl_invoice_Header_ap"
    Dim docType As String = "ใบแจ้งหนี้จากเจ้าหนี้"
    Dim prefix As String = "APINV"

    ''' <summary>
    ''' The bill number and PO reference are read-only, so they are filled only through their
    ''' buttons: one generates a running number, the other opens the PO selection form.
    ''' </summary>
    Private Sub frm_invoice_AP_create_bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_bill_Number.ReadOnly = True
        txt_ref_po_number.ReadOnly = True
        With DataGridView1_insert_invoice
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' prdNumber - 2 is column 0, which is hidden and holds the PO item id; prdNumber - 1
            ' is column 1.
            .Columns(GridColumnIndex.prdNumber - 2).Visible = False
            .Columns(GridColumnIndex.prdNumber - 1).Width = 40
            .Columns(GridColumnIndex.prdName).Width = 350
        End With
    End Sub
#Region "Main Sub"
    ''' <summary>
    ''' Clears the public fields that the lookups and the save read, and restores the memo
    ''' placeholder. It then reruns ShowName_project_home, so the project and supplier boxes are
    ''' re-queried with the emptied ids.
    ''' </summary>
    Private Sub frm_Create_Request_Dealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        header_id = 0
        invoice_no_memo = "เก็บค่าเดิม"
        pj_id = ""
        h_id = ""
        supplier_id = ""
        ref_po_id = ""

        ShowName_project_home()
    End Sub
    Friend Sub ShowName_project_home()
        ' Single quotes in the ids are doubled so the quoted literal stays intact.
        ' cmd_excuteTeDataTable runs whatever is in the shared Sql variable, so Sql must be set
        ' immediately before each call.
        Sql = $"SELECT pj.PJ_Name,h.H_Name FROM TB_Project pj 
            INNER JOIN TB_Home h ON pj.PJ_ID=h.PJ_ID
            WHERE pj.PJ_ID='" & Replace(pj_id, "'", "''") & "' AND h.H_ID='" & Replace(h_id, "'", "''") & "'"
        Dim tableprj_home As DataTable = cmd_excuteTeDataTable()
        ' With no matching project/house pair the name box is emptied. Otherwise it shows the
        ' project and house names separated by two spaces.
        If tableprj_home.Rows.Count > 0 Then
            txt_pj_Name_home.Text = tableprj_home.Rows(0)("PJ_Name").ToString & "  " & tableprj_home.Rows(0)("H_Name").ToString
        Else
            txt_pj_Name_home.Text = ""
        End If

        Sql = $"SELECT 
	        DL_ID, DL_Name, DL_Phone, DL_Email,
	        DL_ad1, DL_ad2, DL_ad3, DL_ad4, DL_ad5, DL_ad6, DL_ad7, DL_Post_ID, 
	        DL_Taxid, DL_Credit, DL_CreditM, DL_BookName, DL_BookNumber
        FROM dbo.TB_Dealer WHERE DL_ID='" & Replace(supplier_id, "'", "''") & "'"
        Dim tablesupplier As DataTable = cmd_excuteTeDataTable()
        If tablesupplier.Rows.Count > 0 Then
            txt_supplier_number.Text = tablesupplier.Rows(0)("DL_ID").ToString
            txt_supplier_Name.Text = tablesupplier.Rows(0)("DL_Name").ToString
            txt_supplier_phone.Text = tablesupplier.Rows(0)("DL_Phone").ToString
            ' Address parts ad1 to ad7 and the postal code are joined with single spaces, so empty
            ' parts leave doubled spaces.
            txt_supplier_add.Text = (tablesupplier.Rows(0)("DL_ad1").ToString & " " & tablesupplier.Rows(0)("DL_ad2").ToString & " " & tablesupplier.Rows(0)("DL_ad3").ToString & " " & tablesupplier.Rows(0)("DL_ad4").ToString & " " & tablesupplier.Rows(0)("DL_ad5").ToString & " " & tablesupplier.Rows(0)("DL_ad6").ToString & " " & tablesupplier.Rows(0)("DL_ad7").ToString & " " & tablesupplier.Rows(0)("DL_Post_ID").ToString)
        Else
            txt_supplier_number.Text = ""
            txt_supplier_Name.Text = ""
            txt_supplier_phone.Text = ""
            txt_supplier_add.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Due date = invoice date + the supplier's DL_Credit days; for example, invoice day D with a
    ''' credit of 30 gives D + 30. Nothing changes when the supplier row is missing, and an empty or
    ''' non-numeric DL_Credit makes Convert.ToInt32 throw, which is caught and shown. Because
    ''' ValidateForm rejects a due date on or before the invoice date, a credit of 0 blocks saving
    ''' until the due date is changed.
    ''' </summary>
    Friend Sub calculate_date_due()
        Try
            Sql = $"SELECT DL_Credit FROM TB_Dealer WHERE DL_ID='" & Replace(supplier_id, "'", "''") & "'"
            Dim tableDL_credit As DataTable = cmd_excuteTeDataTable()
            If tableDL_credit.Rows.Count > 0 Then
                Dim invoiceDate As Date = Date.Parse(DateTimePicker1_invoice.Value)
                Dim daysToAdd As Integer = Convert.ToInt32(tableDL_credit.Rows(0)("DL_Credit").ToString)
                ' คำนวณวันที่ใหม่
                Dim resultDate As Date = invoiceDate.AddDays(daysToAdd)
                ' ใส่ผลลัพธ์ลงใน DateTimePicker2
                DateTimePicker2_due_date.Value = CDate(resultDate.ToString("yyyy-MM-dd"))
            End If
        Catch ex As Exception
            msg_confirm("ไม่สามารถคำนวนวันครบกำหนดชำระได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Every change of invoice date re-derives the due date, overwriting a due date entered by
    ''' hand.
    ''' </summary>
    Private Sub DateTimePicker1_invoice_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1_invoice.ValueChanged
        calculate_date_due()
    End Sub

    Private Sub txt_ref_po_number_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_ref_po_number.ButtonClick
        ' Opens the PO selection form modally.
        frm_invoice_AP_select_bill_PO.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks the running-number module for the next number without marking it used. The number is
    ''' recorded only after a committed insert, which is why btn_Save rechecks for duplicates before
    ''' inserting.
    ''' </summary>
    Private Sub Bill_AutoNumber()
        Dim RecID As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
        Txt_bill_Number.Text = RecID
    End Sub
    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        Call Bill_AutoNumber()
    End Sub

    ''' <summary>
    ''' Puts the form back into insert mode: the caption "บันทึกข้อมูล" is what btn_Save_Click tests
    ''' to choose Insert_into, so changing this text changes the save path. The grid is cleared
    ''' before CalculateTotal so every total becomes zero, and a fresh bill number is fetched last.
    ''' </summary>
    Friend Sub Clear_TextBox()
        Txt_bill_Number.Text = ""
        txt_pj_Name_home.Text = ""
        Txt_Remark.Text = ""
        Combo_create_by.Text = ""
        txt_ref_po_number.Text = ""
        txt_DL_invoice_no.Text = ""

        txt_discountAmount.Text = "0.00"
        DateTimePicker1_invoice.Value = Today
        DateTimePicker2_due_date.Value = Today
        txt_amount_due.Text = "0.00"
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        DataGridView1_insert_invoice.Rows.Clear()
        CalculateTotal()
        Call Bill_AutoNumber()
    End Sub
#End Region

#Region "Sub DataGridView"
    ''' <summary>
    ''' Reacts only to edits of quantity, unit price, service cost and discount (columns 5 to 8). A
    ''' value that does not parse as a number once commas are stripped is replaced by "0.00" with a
    ''' warning, e.g. "abc" typed as unit price. Parsed values are written back with two decimals
    ''' and grouping, so "1234.5" becomes "1,234.50". CalculateTotal then recomputes every row and
    ''' all the totals.
    ''' </summary>
    Private Sub DataGridView1_insertPO_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insert_invoice.CellEndEdit
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        If e.ColumnIndex = 5 OrElse e.ColumnIndex = 6 OrElse e.ColumnIndex = 7 OrElse e.ColumnIndex = 8 Then
            Try
                Dim row = dgv.Rows(e.RowIndex)

                ' read raw text
                Dim qtyText = row.Cells(5).Value?.ToString().Replace(",", "").Trim()
                ' The ?. operator turns an empty cell into Nothing, and TryParse fails on Nothing,
                ' so a cleared cell is also reset to 0.00 with a warning.
                Dim unitPriceText = row.Cells(6).Value?.ToString().Replace(",", "").Trim()
                Dim serviceText = row.Cells(7).Value?.ToString().Replace(",", "").Trim()
                Dim discountText = row.Cells(8).Value?.ToString().Replace(",", "").Trim()

                ' parse or zero
                Dim Qty As Double

                Dim unitPrice As Double
                If Not Double.TryParse(unitPriceText, unitPrice) Then
                    row.Cells(GridColumnIndex.UnitPrice).Value = "0.00"
                    unitPrice = 0
                    msg_confirm("กรุณาระบุค่าวัสดุ เป็นตัวเลข !", "แจ้งเตือน")
                End If

                Dim serviceCost As Double
                If Not Double.TryParse(serviceText, serviceCost) Then
                    row.Cells(GridColumnIndex.UnitPriceService).Value = "0.00"
                    serviceCost = 0
                    msg_confirm("กรุณาระบุค่าช่าง เป็นตัวเลข !", "แจ้งเตือน")
                End If

                Dim discountAmount As Double
                If Not Double.TryParse(discountText, discountAmount) Then
                    row.Cells(GridColumnIndex.discountAmount).Value = "0.00"
                    discountAmount = 0
                    msg_confirm("กรุณาระบุส่วนลด เป็นตัวเลข !", "แจ้งเตือน")
                End If

                ' calculations
                Dim totalItemPrice As Double = (Qty * unitPrice) + (Qty * serviceCost) - discountAmount

                ' write back formatted values
                row.Cells(GridColumnIndex.totaPrice).Value =
FormatNumber(totalItemPrice, 2)
                row.Cells(GridColumnIndex.UnitPrice).Value =
FormatNumber(unitPrice, 2)
                row.Cells(GridColumnIndex.UnitPriceService).Value =
FormatNumber(serviceCost, 2)
                row.Cells(GridColumnIndex.discountAmount).Value =
FormatNumber(discountAmount, 2)

                ' refresh total
                CalculateTotal()

            Catch ex As Exception
                msg_confirm("เกิดข้อผิดพลาดขณะคำนวณ: " & ex.Message, "แจ้งเตือน")
            End Try
        End If
    End Sub
#End Region
#Region "Sub Total + Vat"
    ''' <summary>
    ''' Runs only while the user is typing in the box, so programmatic assignments such as
    ''' Clear_TextBox's "0.00" do not recalculate from here. Empty text is accepted as no discount.
    ''' Anything non-numeric is replaced by 0, which raises TextChanged again and then recalculates.
    ''' </summary>
    Private Sub txt_discount_TextChanged(sender As Object, e As EventArgs) Handles txt_discountAmount.TextChanged
        If txt_discountAmount.Focused Then
            Dim txtCase = txt_discountAmount.Text.Trim()
            If IsNumeric(txtCase) OrElse txtCase = "" Then
                CalculateTotal()
            Else
                txt_discountAmount.Text = 0
            End If
        End If
    End Sub
    Private Sub chk_price_include_vat_CheckedChanged(sender As Object, e As EventArgs) Handles chk_vatType_include.CheckedChanged
        CalculateTotal()
    End Sub
    ''' <summary>
    ''' Leave normalises the rate for display: "7.50" becomes "7.5 %" through the 0.## format, and
    ''' "abc" becomes "0 %". Enter strips the sign so the user edits the bare number. CalculateTotal
    ''' and both save methods remove "%" before parsing.
    ''' </summary>
    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) Handles txt_vat_percent.Leave
        Dim s = txt_vat_percent.Text.Replace("%", "").Trim()
        If IsNumeric(s) Then
            txt_vat_percent.Text = CDec(s).ToString("0.##") & " %"
        Else
            txt_vat_percent.Text = "0 %"
        End If
        CalculateTotal()
    End Sub

    Private Sub txt_vat_percent_Enter(sender As Object, e As EventArgs) Handles txt_vat_percent.Enter
        txt_vat_percent.Text = txt_vat_percent.Text.Replace("%", "").Trim()
    End Sub

    ''' <summary>
    ''' Recomputes each row's column 9 as qty × (unit price + service cost) − line discount; for
    ''' example, 2 × (100 + 50) − 20 = 280. It then sums column 9 into txt_total_price, subtracts
    ''' the header discount and applies VAT. Any conversion error stops the whole recalculation with
    ''' a message, leaving the boxes not yet reached unchanged.
    ''' </summary>
    Friend Sub CalculateTotal()
        Try
            Dim dgv As DataGridView = DataGridView1_insert_invoice
            ' 1) recalc each row
            For i = 0 To dgv.Rows.Count - 1

                ' CDbl turns an empty cell (Nothing) into 0 and reads the grouped strings the grid
                ' shows, such as "1,234.50".
                Dim Qty As Double = CDbl(dgv.Rows(i).Cells(5).Value)
                Dim unitPrice As Double = CDbl(dgv.Rows(i).Cells(6).Value)
                Dim totalServiceCustomer_perUnit As Double = CDbl(dgv.Rows(i).Cells(7).Value)

                'แยก ค่าวัสดุ + ค่าแรง
                Dim UnitPrice_Include_userLabor As Double = (Qty * unitPrice) + (Qty * totalServiceCustomer_perUnit)

                Dim itemDiscount As Double = CDbl(dgv.Rows(i).Cells(8).Value)
                Dim totalItemPrice As Double = UnitPrice_Include_userLabor - itemDiscount

                dgv.Rows(i).Cells(9).Value =
M_gn.SafeToDoubleString(totalItemPrice, "#,##0.00")
            Next

            ' 2) sum up all grand
            Dim sumuBefore As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1_insert_invoice, 5)
            ' The column 9 sum, taken before the header discount, is what the header discount is
            ' subtracted from.
            Dim sumuPrice As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1_insert_invoice, 9)
            txt_total_price.Text =
M_gn.SafeToDoubleString(sumuPrice, "#,##0.00")

            '-----------------------------------------------------------------
            ' 1) wrap txt_discount in Decimal
            Dim discountAmount =
    New Decimal(Val(txt_discountAmount.Text.Replace(",", "")))

            ' 2) parse percent text into “7” then into Decimal
            Dim pctRaw =
    txt_vat_percent.Text.Replace("%", "").Trim()
            ' Val reads only the leading number, so a rate that does not start with a digit gives
            ' 0 and means no VAT.
            Dim rawPct = Val(pctRaw)            ' → 7
            Dim percentVAT = New Decimal(rawPct) ' → 7D

            Dim isIncludeVAT As Boolean =
    chk_vatType_include.Checked

            ' price after discount
            Dim priceDiscount As Decimal =
    sumuPrice - discountAmount

            Dim VAT_Price As Decimal = 0D
            Dim priceTotalWithVAT As Decimal = 0D

            ' With VAT included, the grid prices already contain VAT, so the net is extracted. At
            ' 7% with a discounted sum of 1,070, the net is 1,070 / 1.07 = 1,000, VAT 70 and grand
            ' total 1,070. With VAT excluded, the same 1,070 stays as the net, VAT is 74.90 and
            ' the grand total is 1,144.90.
            If isIncludeVAT Then
                ' 4) now correct pure price
                priceDiscount = priceDiscount /
        (1D + (percentVAT / 100D))
                VAT_Price = priceDiscount * (percentVAT / 100D)
                priceTotalWithVAT = priceDiscount + VAT_Price
            Else
                VAT_Price = priceDiscount * (percentVAT / 100D)
                priceTotalWithVAT = priceDiscount + VAT_Price
            End If


            ' 6) display
            txt_total_priceNext.Text =
    FormatNumber(priceDiscount, 2)
            txt_vatAmount.Text =
    FormatNumber(VAT_Price, 2)
            txt_total_price_Grand.Text =
    FormatNumber(priceTotalWithVAT, 2)

            ' Amount due always mirrors the grand total, and ValidateForm later requires it to be
            ' numeric.
            txt_amount_due.Text =
FormatNumber(priceTotalWithVAT, 2)


        Catch ex As Exception
            msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

#End Region

#Region "Sub Insert / Update"
    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing the control at fault where there
    ''' is one. Bill number, PO reference and supplier invoice number must be non-blank, the due
    ''' date must fall strictly after the invoice date, amount due must be numeric and the grid must
    ''' have rows. A grid row without a po_item_id still counts here, though Insert_into_detail
    ''' skips it.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_ref_po_number.Text) Then
            msg_confirm("กรุณา เลือกเลขที่ใบสั่งซื้อ !", "แจ้งเตือน")
            txt_ref_po_number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_DL_invoice_no.Text) Then
            msg_confirm("กรุณาระบุเลขอ้างอิงใบแจ้งหนี้จากผู้จำหน่าย !", "แจ้งเตือน")
            txt_DL_invoice_no.Focus()
            Return False
        End If

        If DateTimePicker2_due_date.Value.Date <= DateTimePicker1_invoice.Value.Date Then
            msg_confirm("วันกำหนดชำระ ไม่ควรเป็นวันที่น้อยกว่าหรือวันเดียวกันกับวันแจ้งหนี้ !", "แจ้งเตือน")
            DateTimePicker2_due_date.Focus()
            Return False
        End If

        If Not IsNumeric(txt_amount_due.Text) Then
            msg_confirm("กรุณาระบุราคาจากผู้จำหน่ายให้เป็นตัวเลข !", "แจ้งเตือน")
            txt_amount_due.Focus()
            Return False
        End If

        If DataGridView1_insert_invoice.Rows.Count = 0 Then
            msg_confirm("กรุณา ไม่พบรายการสินค้าวัสดุ !", "แจ้งเตือน")
            Return False
        End If

        ' When the force_invoice_no setting is on, the supplier invoice number must also be unique
        ' in tbl_invoice_Header_ap.invoice_no. The lookup is skipped when the text equals
        ' invoice_no_memo, whose default is a fixed placeholder that is restored on close.
        If AppConfig.IsEnabled("force_invoice_no") Then
            If String.IsNullOrWhiteSpace(txt_DL_invoice_no.Text) Then
                msg_confirm("กรุณาระบุเลขอ้างอิง ใบแจ้งหนี้จากผู้จำหน่าย !", "แจ้งเตือน")
                txt_DL_invoice_no.Focus()
                Return False
            End If
            If invoice_no_memo = txt_DL_invoice_no.Text Then

            Else
                If check_value_intable(M_gn.CleanTextinput(txt_DL_invoice_no.Text), "tbl_invoice_Header_ap", "invoice_no") Then
                    msg_confirm("ซ้ำ ใบแจ้งหนี้จากเจ้าหนี้ นี้มีอยู่แล้ว !", "แจ้งเตือน")
                    Return False
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Counts headers that already use this bill number. Any count above zero means the number was
    ''' taken, for example by another save after Bill_AutoNumber ran.
    ''' </summary>
    Private Function IsDuplicateBillNumber(billNumber As String) As Boolean
        Sql = "SELECT COUNT(*) FROM tbl_invoice_Header_ap WHERE invoice_number='" & Replace(billNumber, "'", "''") & "'"
        Return cmd_excuteScalar() > 0
    End Function
    ''' <summary>
    ''' Form state read by the lookups and by both save paths. header_id selects the row to update
    ''' and must be above zero in edit mode. pj_id, h_id and ref_po_id are written to the header as
    ''' they stand. FormClosing resets all of them.
    ''' </summary>
    Public header_id As Integer
    Public pj_id As String
    Public h_id As String
    Public supplier_id As String
    Public ref_po_id As String
    Public invoice_no_memo As String = "เก็บค่าเดิม"
    ''' <summary>
    ''' The Save button caption chooses the mode. "บันทึกข้อมูล" inserts after a duplicate
    ''' bill-number check, and "แก้ไขข้อมูล" updates the header that header_id points to. Any other
    ''' caption does nothing. Each path asks for confirmation first.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateForm() Then Return

        Select Case btn_Save.Text
            Case "บันทึกข้อมูล"
                ' ตรวจสอบซ้ำก่อน insert
                If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                    msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                    Txt_bill_Number.Focus()
                    Return
                End If
                If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
                Insert_into()

            Case "แก้ไขข้อมูล" ' ไม่ dependent กับ Bill_number
                If header_id <= 0 Then
                    msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                    Return
                End If
                If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
                Update_Table()
        End Select
    End Sub

    ''' <summary>
    ''' Inserts the header and reads the new invoice_id from SCOPE_IDENTITY in the same batch, then
    ''' writes the items on the same transaction before committing. A database error closes the
    ''' connection and rethrows to the caller. An id that cannot be read closes the connection and
    ''' only warns. In neither case is anything committed.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()

        Sql = "insert into tbl_invoice_Header_ap (
            invoice_number,
            invoice_date,
            created_by,
            pj_id,
            h_id,
            po_id,
            supplier_id,
            invoice_no,
            amount_due,
            due_date,
            remark,
            discount_amount,
            vat_type,
            vat_percent,
            vat_amount,
            total_amount
        ) values(
            @invoice_number,
            @invoice_date,
            @created_by,
            @pj_id,
            @h_id,
            @po_id,
            @supplier_id,
            @invoice_no,
            @amount_due,
            @due_date,
            @remark,
            @discount_amount,
            @vat_type,
            @vat_percent,
            @vat_amount,
            @total_amount
        );
        SELECT SCOPE_IDENTITY();"

        ' An empty Swicht_ConnectionString_Control setting selects Cn, and anything else selects
        ' Cn2. The transaction and the item inserts use whichever connection this command gets.
        cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@invoice_number", Txt_bill_Number.Text)
        cmd.Parameters.AddWithValue("@invoice_date", M_gn.GetdateStart(DateTimePicker1_invoice.Value))
        cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        cmd.Parameters.AddWithValue("@pj_id", pj_id)
        cmd.Parameters.AddWithValue("@h_id", h_id)
        cmd.Parameters.AddWithValue("@po_id", ref_po_id)
        cmd.Parameters.AddWithValue("@supplier_id", txt_supplier_number.Text)
        cmd.Parameters.AddWithValue("@invoice_no", txt_DL_invoice_no.Text)
        ' Amount due, VAT amount and grand total are parsed from the grouped text that
        ' CalculateTotal wrote.
        cmd.Parameters.AddWithValue("@amount_due", CDbl(txt_amount_due.Text))
        cmd.Parameters.AddWithValue("@due_date", M_gn.GetdateStart(DateTimePicker2_due_date.Value))
        cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("@discount_amount", If(txt_discountAmount.Text.Trim() = "", 0.0, CDbl(txt_discountAmount.Text)))
        cmd.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        Dim s = txt_vat_percent.Text.Replace("%", "").Trim()
        Dim vat_percent As Double = CDbl(s)
        cmd.Parameters.AddWithValue("@vat_percent", vat_percent)
        cmd.Parameters.AddWithValue("@vat_amount", CDbl(txt_vatAmount.Text))
        cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_price_Grand.Text))
        ' The header and its items are written in one transaction; closing the connection on a
        ' failure rolls back all of them.
        Dim tran As SqlClient.SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran

        Dim scalarResult As Object
        Try
            scalarResult = cmd.ExecuteScalar()
        Catch ex As Exception
            CloseConnect()
            Throw
        End Try
        Dim newId As Integer
        ' SCOPE_IDENTITY comes back as a decimal object, so its text is parsed. Nothing means the
        ' batch returned no identity.
        If scalarResult Is Nothing OrElse Not Integer.TryParse(scalarResult.ToString(), newId) Then
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' เก็บรหัส header ของบิลที่เพิ่ง insert
            newId = Convert.ToInt32(scalarResult)
            ' On failure Insert_into_detail has already closed the connection and shown the error,
            ' so this only stops.
            If Not Insert_into_detail(newId, tran) Then Exit Sub
            tran.Commit()

            ' Open list forms are re-queried only after the commit, so they show the saved bill.
            If frm_invoice_AP_bill_list.Visible = True Then
                'รีเฟรชหน้าแรก เมื่อบันทึกเสร็จ
                With frm_invoice_AP_bill_list
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If frm_invoice_AP_check_bill_PO.Visible Then
                With frm_invoice_AP_check_bill_PO
                    .Search_Data_To_DataGridView1()
                End With
            End If

            msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            ' The running number advances only here, after a committed insert. Update_Table leaves
            ' it alone because its UPDATE does not include invoice_number.
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)
            Fuc_Print_Preview_bill_invoice_AP(newId)
            ' Clear_TextBox fetches another bill number before the form closes.
            Clear_TextBox()
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Updates the header where invoice_id = header_id, leaves invoice_number as it is, and stamps
    ''' updated_at on the server. Zero affected rows means no header has that id: the connection is
    ''' closed and a warning shown, and the items are not touched. Otherwise the item set is
    ''' replaced and the transaction committed.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "UPDATE tbl_invoice_Header_ap SET
            invoice_date = @invoice_date,
            created_by = @created_by,
            pj_id = @pj_id,
            h_id = @h_id,
            po_id = @po_id,
            supplier_id = @supplier_id,
            invoice_no = @invoice_no,
            amount_due = @amount_due,
            due_date = @due_date,
            remark = @remark,
            discount_amount = @discount_amount,
            vat_type = @vat_type,
            vat_percent = @vat_percent,
            vat_amount = @vat_amount,
            total_amount = @total_amount,
            updated_at=CURRENT_TIMESTAMP
            WHERE invoice_id = @invoice_id"

        cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@invoice_id", header_id)
        cmd.Parameters.AddWithValue("@invoice_date", M_gn.GetdateStart(DateTimePicker1_invoice.Value))
        cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        cmd.Parameters.AddWithValue("@pj_id", pj_id)
        cmd.Parameters.AddWithValue("@h_id", h_id)
        cmd.Parameters.AddWithValue("@po_id", ref_po_id)
        cmd.Parameters.AddWithValue("@supplier_id", txt_supplier_number.Text)
        cmd.Parameters.AddWithValue("@invoice_no", txt_DL_invoice_no.Text)
        cmd.Parameters.AddWithValue("@amount_due", CDbl(txt_amount_due.Text))
        cmd.Parameters.AddWithValue("@due_date", M_gn.GetdateStart(DateTimePicker2_due_date.Value))
        cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("@discount_amount", If(txt_discountAmount.Text.Trim() = "", 0.0, CDbl(txt_discountAmount.Text)))
        cmd.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        Dim s = txt_vat_percent.Text.Replace("%", "").Trim()
        Dim vat_percent As Double = CDbl(s)
        cmd.Parameters.AddWithValue("@vat_percent", vat_percent)
        cmd.Parameters.AddWithValue("@vat_amount", CDbl(txt_vatAmount.Text))
        cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_price_Grand.Text))
        ' As in Insert_into, the header and its items share one transaction.
        Dim tran As SqlClient.SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        Dim affected As Integer
        Try
            affected = cmd.ExecuteNonQuery()
        Catch ex As Exception
            CloseConnect()
            Throw
        End Try
        If (affected = 0) Then
            CloseConnect()
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            If Not Insert_into_detail(header_id, tran) Then Exit Sub
            tran.Commit()

            If frm_invoice_AP_bill_list.Visible = True Then
                'รีเฟรชหน้าแรก เมื่อบันทึกเสร็จ
                With frm_invoice_AP_bill_list
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If frm_invoice_AP_check_bill_PO.Visible Then
                With frm_invoice_AP_check_bill_PO
                    .Search_Data_To_DataGridView1()
                End With
            End If

            msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
            Fuc_Print_Preview_bill_invoice_AP(header_id)
            Clear_TextBox()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the whole item set for the header. Existing rows for this invoice_id are deleted,
    ''' then one row is inserted for each grid row that has a po_item_id. Row totals from column 9
    ''' are not stored, only quantity, prices and discount. Every statement joins the caller's
    ''' transaction tran. An exception closes the connection, which rolls back the header and the
    ''' old rows too, is shown here, and returns False so the caller stops before refreshing,
    ''' printing and closing.
    ''' </summary>
    Private Function Insert_into_detail(invoice_id As Integer, tran As SqlClient.SqlTransaction) As Boolean
        Try
            ' The delete runs only when rows exist. Both statements run on tran, so the delete is
            ' undone if a later insert fails.
            Sql = "select count (*) from tbl_invoice_item_ap Where invoice_id='" & invoice_id & "'"
            If New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteScalar() > 0 Then
                Sql = "delete from tbl_invoice_item_ap Where invoice_id='" & invoice_id & "'"
                Call New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            End If

            connect()
            With DataGridView1_insert_invoice

                For Row As Integer = 0 To .Rows.Count - 1
                    Dim r = .Rows(Row)

                    ' Column 0, hidden in Load, holds the PO item id. Rows without it, such as a
                    ' blank new row, are not saved.
                    Dim po_item_id = .Rows(Row).Cells(0).Value?.ToString()
                    If String.IsNullOrEmpty(po_item_id) Then
                        Continue For ' ข้ามแถวที่ไม่มีรหัส หรือเป็นแถวว่าง
                    End If

                    Dim product_id = .Rows(Row).Cells(2).Value?.ToString()
                    Dim quantity = CDbl(.Rows(Row).Cells(5).Value)
                    Dim unit_price = CDbl(.Rows(Row).Cells(6).Value)
                    Dim unit_service_cost = CDbl(.Rows(Row).Cells(7).Value)
                    Dim discount_amount = CDbl(.Rows(Row).Cells(8).Value)

                    Sql = "INSERT INTO tbl_invoice_item_ap (
                        invoice_id,
                        po_item_id,
                        product_id,
                        quantity,
                        unit_price,
                        unit_service_cost,
                        discount_amount
                    ) VALUES (
                        @invoice_id,
                        @po_item_id,
                        @product_id,
                        @quantity,
                        @unit_price,
                        @unit_service_cost,
                        @discount_amount
                    )"
                    ' Each row gets a new command on tran's connection, and this replaces the
                    ' form-level cmd.
                    cmd = New SqlClient.SqlCommand(Sql, tran.Connection, tran)
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@invoice_id", invoice_id)
                    cmd.Parameters.AddWithValue("@po_item_id", po_item_id)
                    cmd.Parameters.AddWithValue("@product_id", product_id)
                    cmd.Parameters.AddWithValue("@quantity", quantity)
                    cmd.Parameters.AddWithValue("@unit_price", unit_price)
                    cmd.Parameters.AddWithValue("@unit_service_cost", unit_service_cost)
                    cmd.Parameters.AddWithValue("@discount_amount", discount_amount)
                    cmd.ExecuteNonQuery()
                Next
            End With
        Catch ex As Exception
            CloseConnect()
            msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")
            Return False
        End Try

        Return True
    End Function
#End Region


End Class
