' Sets up and maintains the header of a pipe receiving document. The load handler fills the combo
' boxes and the grid's location column, then applies default values, and in edit mode loads a
' saved document. The receive type decides the payment type. The payment type then decides payment
' status, whether credit days can be edited, and the due date. So change handlers run
' ApplyReceiveTypeState or ApplyPaymentTypeState first, then CalculateAndSetDueDate, then
' UpdateReceiveContextMessage. SupplierID is shared state: a value above zero means a supplier is
' loaded, which changes the context message and how a payment-type change is handled.
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmPipeReceive
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPipeReceive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        txt_receive_number.ReadOnly = True
        txt_supplier_code.ReadOnly = True

        Check_location.BringToFront()           '<-- เพื่อให้คลิกได้ 

        XtraTabControl1.SelectedTabPage = XtraTabPage1

        ' set ค่าเริ่มต้นของฟอร์ม
        SetupReceiveHeaderControls()
        ' Defaults must run after SetupReceiveHeaderControls, because
        ' SetReceiveHeaderDefaultValues assigns combo texts only when the item lists are already
        ' filled.
        SetReceiveHeaderDefaultValues()
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' ----------------------------------------------------
            'ก้อนนี้ จะรองรับ การ ทำ multiline คือปรับ เซลให้สามารใส่ ข้ความเยอะๆ ได้
            ' ----------------------------------------------------
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' ปรับก้นาดความกว้าง
            .Columns(0).Width = 40
            .Columns(1).Width = 40     ' No (ลำดับ)
            ' Visibility is read from the checkbox as it stands now, before the checkbox is forced
            ' on at the end of this handler.
            .Columns(2).Visible = Check_location.Checked
            .Columns(3).Width = 90     ' Product
            .Columns(4).Width = 300    ' detail product

            .Columns(5).Visible = False    'ซ่อน สินค้า id
            .Columns(6).Visible = False    'ซ่อน ชื่อหน่วย
            .Columns(7).Visible = False    'ซ่อน size
            .Columns(12).Width = 110
            DisableGridSort(DataGridView1)

        End With

        ' The saved document is loaded only after the grid and defaults are set up, so its values
        ' replace the defaults rather than being overwritten by them.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadReceiveForEdit(EditID)
        End If

        Check_location.Checked = True                                                               ' เพื่อให้สามารถ เช็กลงไปที่ DataGridView1
    End Sub

    '------------------------------------เคลียร์ค่าทั้งหมด-----------------------------------------------------'
    Private Sub frmPipeReceive_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing resets every header field and the grid, and also issues a fresh preview number
        ' and recomputes totals.
        Call Clear_TextBox()
    End Sub

    ''' <summary>
    ''' Fields are blanked first; SetReceiveHeaderDefaultValues then reapplies receive type, status,
    ''' VAT and payment state, so credit days and the due date are recomputed from the cleared
    ''' values.
    ''' </summary>
    Friend Sub Clear_TextBox()
        ' Zero means no supplier is selected; GetReceiveContextMessage and the payment-type
        ' handler both test for it.
        SupplierID = 0
        DateTime_receive_date.Value = Today
        DateTime_supplier_invoice_date.Value = Today
        DateTime_supplier_tax_invoice_date.Value = Today
        DateTime_due_date.Value = Today

        txt_supplier_code.Text = ""
        txt_supplier_name.Text = ""
        txt_contact.Text = ""
        txt_address.Text = ""
        txt_phone.Text = ""
        txt_supplier_invoice_no.Text = ""
        txt_supplier_tax_invoice_no.Text = ""
        txt_reference_no.Text = ""

        txt_receive_remark.Text = ""
        txt_credit_days.Text = "0"
        SetReceiveHeaderDefaultValues()

        DataGridView1.Rows.Clear()
        If DataGridView1.Rows.Count = 0 Then addNew_row(DataGridView1)

        Check_location.Checked = False

        Run_bil_number()
        UpdateReceiveContextMessage()
        CalculateTotal()
    End Sub
    '------------------------------------เคลียร์ค่า-----------------------------------------------------------'

    '--------------------------------------- ประกาศค่า ----------------------------------------------------'
    Private Sub SetupReceiveHeaderControls()
        ' ประเภทการรับเข้า
        SetupComboBox(Combo_receive_type,
                      "รับจากการผลิต",
                      "ปรับเพิ่มจำนวน",
                      "ซื้อสินค้า",
                      "รับคืนจากลูกค้า")

        ' สถานะการรับเข้า
        SetupComboBox(Combo_receive_status, "รอรับเข้า", "รับเข้าแล้ว", "ยกเลิก")
        ' Owner-draw mode is what makes Combo_receive_status_DrawItem run, so each status in the
        ' drop-down list is painted in its own colour.
        Combo_receive_status.DrawMode = DrawMode.OwnerDrawFixed

        ' ประเภทการชำระเงิน
        SetupComboBox(Combo_payment_type,
                      PaymentTypeNotRelated,
                      PaymentTypeCash,
                      PaymentTypeCredit)

        ' สถานะการชำระเงิน
        SetupComboBox(Combo_payment_status,
                      PaymentStatusNotRequired,
                      PaymentStatusUnpaid,
                      PaymentStatusPaid)

        ' โหลดคอลัมน์ Location แบบ ComboBox ใน DataGridView
        LoadReceiveLocationColumn()
    End Sub

    ''' <summary>
    ''' With DropDownList style, assigning Text in code selects the matching item, which is how the
    ''' default and state methods pick values.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, ParamArray items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub LoadReceiveLocationColumn()
        ' The display name is the warehouse name, a slash, then the location name, so warehouse A
        ' with location R1 shows as "A / R1". A location with no warehouse or a blank warehouse
        ' name shows just its location name, and the LEFT JOIN keeps such locations in the list.
        M_cd.Sql = "
            SELECT
                lct.location_id,
                CASE
                    WHEN wh.warehouse_name IS NULL OR wh.warehouse_name = '' THEN lct.location_name
                    ELSE wh.warehouse_name + N' / ' + lct.location_name
                END AS storage_name
            FROM tbl_pipe_location lct
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            ORDER BY storage_name
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Column 2 must be a combo-box column for this binding; if it is not, the query result is
        ' discarded and the column stays unbound.
        Dim colLocation = TryCast(DataGridView1.Columns(2), DataGridViewComboBoxColumn)
        If colLocation Is Nothing Then Return

        ' Cells store location_id while displaying storage_name.
        colLocation.DataSource = dt
        colLocation.DisplayMember = "storage_name"
        colLocation.ValueMember = "location_id"
    End Sub

    '------------------------------------ ตั้งค่า ส่วนหัวในการ บันทึก มาตรฐาน เดิม -------------------------------- '
    Private Sub SetReceiveHeaderDefaultValues()
        ' The item-count guard leaves the combos untouched if this is called before their lists
        ' are filled.
        If Combo_receive_type.Items.Count > 0 Then
            Combo_receive_type.Text = "รับจากการผลิต"
        End If

        If Combo_receive_status.Items.Count > 0 Then
            Combo_receive_status.Text = "รับเข้าแล้ว"
        End If
        ApplyReceiveStatusVisualState()

        ' VAT
        M_chktable.ApplyDefaultVatSetting(chk_vatType_include, txt_vat_percent)

        ' Receive type settles the payment type and status first, the due date is then computed
        ' from that payment type, and the message is built last from the final values.
        ApplyReceiveTypeState()
        CalculateAndSetDueDate()
        UpdateReceiveContextMessage()
    End Sub
    '------------------------------------------------------------------------------------------------------'

    '------------------------------------- Context Message ------------------------------------------------'
    Private Sub UpdateReceiveContextMessage()
        txt_ContextMessage.Text = GetReceiveContextMessage()
    End Sub

    Private Function GetReceiveContextMessage() As String
        ' Shows code and name only when a supplier is loaded; otherwise a placeholder saying no
        ' supplier has been chosen.
        Dim supplierText As String = If(SupplierID > 0,
            txt_supplier_code.Text.Trim() & " - " & txt_supplier_name.Text.Trim(),
            "ยังไม่ได้เลือกผู้จำหน่าย")

        Dim msg As String =
            "บริบทการทำงานของใบรับเข้า" & vbCrLf &
            "- ประเภทการรับเข้า: " & Combo_receive_type.Text.Trim() & vbCrLf &
            "- ประเภทการชำระเงิน: " & Combo_payment_type.Text.Trim() & vbCrLf &
            "- สถานะเอกสาร: " & Combo_receive_status.Text.Trim() & vbCrLf &
            "- ผู้จำหน่าย: " & supplierText & vbCrLf &
            "- วันที่รับเข้า: " & DateTime_receive_date.Value.ToString("dd/MM/yyyy")

        ' Only credit payment adds the credit days, invoice date and due date; every other payment
        ' type shows a fixed zero credit days.
        If Combo_payment_type.Text = PaymentTypeCredit Then
            msg &= vbCrLf &
                   "- วันเครดิต: " & GetCreditDays().ToString() & " วัน" & vbCrLf &
                   "- วันที่ใบแจ้งหนี้: " & DateTime_supplier_invoice_date.Value.ToString("dd/MM/yyyy") & vbCrLf &
                   "- วันครบกำหนดชำระ: " & DateTime_due_date.Value.ToString("dd/MM/yyyy") & vbCrLf &
                   "- สถานะการชำระ: " & Combo_payment_status.Text.Trim()
        Else
            msg &= vbCrLf & "- วันเครดิต: 0 วัน" & vbCrLf &
                   "- สถานะการชำระ: " & Combo_payment_status.Text.Trim()
        End If

        Return msg
    End Function

    Private Function IsFinancialReceiveType() As Boolean
        ' Only the purchase receive type counts as financial; every other receive type forces the
        ' payment type to not-related.
        Return Combo_receive_type.Text = "ซื้อสินค้า"
    End Function

    Private Sub ApplyReceiveTypeState()
        Dim isFinancial As Boolean = IsFinancialReceiveType()

        ' The payment type can be changed only for purchases. A purchase whose payment is blank or
        ' not-related defaults to cash, and a non-purchase is forced to not-related.
        Combo_payment_type.Enabled = isFinancial
        If isFinancial Then
            If Combo_payment_type.Text = PaymentTypeNotRelated OrElse String.IsNullOrWhiteSpace(Combo_payment_type.Text) Then
                Combo_payment_type.Text = PaymentTypeCash
            End If
        Else
            Combo_payment_type.Text = PaymentTypeNotRelated
        End If

        ApplyPaymentTypeState()
    End Sub

    Private Sub ApplyPaymentTypeState()
        ' Not-related zeroes credit days and locks status to not-required. Credit unlocks status
        ' and turns a blank, paid or not-required status into unpaid, while an unpaid status stays
        ' as it is. Any other type (cash) zeroes credit days and locks status to paid.
        Dim isNotRelated As Boolean = Combo_payment_type.Text = PaymentTypeNotRelated
        Dim isCredit As Boolean = Combo_payment_type.Text = PaymentTypeCredit

        ' Credit days and the due date can be edited only for credit payment.
        txt_credit_days.ReadOnly = Not isCredit
        DateTime_due_date.Enabled = isCredit

        If isNotRelated Then
            txt_credit_days.Text = "0"
            Combo_payment_status.Text = PaymentStatusNotRequired
            Combo_payment_status.Enabled = False
        ElseIf isCredit Then
            Combo_payment_status.Enabled = True
            If String.IsNullOrWhiteSpace(Combo_payment_status.Text) OrElse Combo_payment_status.Text = PaymentStatusPaid OrElse Combo_payment_status.Text = PaymentStatusNotRequired Then
                Combo_payment_status.Text = PaymentStatusUnpaid
            End If
        Else
            txt_credit_days.Text = "0"
            Combo_payment_status.Text = PaymentStatusPaid
            Combo_payment_status.Enabled = False
        End If
    End Sub

    Private Sub CalculateAndSetDueDate()
        Dim creditDays As Integer = GetCreditDays()
        ' Non-credit payment always gets a due date equal to the invoice date. For example, credit
        ' with 30 days passes 30 to CalculateDueDate, while cash passes 0.
        If Combo_payment_type.Text <> PaymentTypeCredit Then
            creditDays = 0
            ' When the box is read-only, this write's TextChanged returns at once, so it does not
            ' re-enter this method.
            txt_credit_days.Text = "0"
        End If

        DateTime_due_date.Value = CalculateDueDate(DateTime_supplier_invoice_date.Value.Date, creditDays)
    End Sub

    Private Function GetCreditDays() As Integer
        Dim creditDays As Integer = 0
        ' Blank, non-numeric or negative input all count as 0: "abc" gives 0, " 45 " gives 45,
        ' "-5" gives 0.
        If Not Integer.TryParse(txt_credit_days.Text.Trim(), creditDays) Then creditDays = 0
        If creditDays < 0 Then creditDays = 0
        Return creditDays
    End Function

    Private Sub Combo_payment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment_type.SelectedIndexChanged
        ' A non-purchase receipt cannot keep any payment type but not-related. The text is reset
        ' and the handler returns, and the reset raises this event again, which then passes the
        ' check.
        If Not IsFinancialReceiveType() AndAlso Combo_payment_type.Text <> PaymentTypeNotRelated Then
            Combo_payment_type.Text = PaymentTypeNotRelated
            Return
        End If

        ApplyPaymentTypeState()
        ' With a supplier loaded, the supplier row is re-read so its credit_day replaces the
        ' credit-days box before the due date and message are recomputed. Without a supplier, only
        ' the due date and message are refreshed.
        If SupplierID > 0 Then
            get_data_supplier(SupplierID)
        Else
            CalculateAndSetDueDate()
            UpdateReceiveContextMessage()
        End If
    End Sub

    Private Sub Combo_receive_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_receive_type.SelectedIndexChanged
        ApplyReceiveTypeState()
        CalculateAndSetDueDate()
        UpdateReceiveContextMessage()
    End Sub

    Private Sub Combo_receive_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_receive_status.SelectedIndexChanged
        ApplyReceiveStatusVisualState()
        UpdateReceiveContextMessage()
    End Sub

    Private Sub Combo_receive_status_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Combo_receive_status.DrawItem
        ' A negative index means there is no item to paint.
        If e.Index < 0 Then Return

        e.DrawBackground()

        ' Each list item uses the same colour the closed box shows for that status, so the two
        ' always match.
        Dim statusText As String = Combo_receive_status.Items(e.Index).ToString()
        Dim textColor As Color = GetReceiveStatusColorForCombo(statusText)

        Using brush As New SolidBrush(textColor)
            e.Graphics.DrawString(statusText, e.Font, brush, e.Bounds)
        End Using

        e.DrawFocusRectangle()
    End Sub

    Private Sub ApplyReceiveStatusVisualState()
        Dim statusText As String = Combo_receive_status.Text.Trim()

        Combo_receive_status.ForeColor = GetReceiveStatusColorForCombo(statusText)
        receiveStatusToolTip.SetToolTip(Combo_receive_status, GetReceiveStatusToolTipText(statusText))
    End Sub

    Private Function GetReceiveStatusColorForCombo(statusText As String) As Color
        ' Anything other than received or cancelled, including blank, falls to red and the pending
        ' tooltip.
        Select Case statusText.Trim()
            Case "รับเข้าแล้ว"
                Return Color.Green
            Case "ยกเลิก"
                Return Color.Gray
            Case Else
                Return Color.Red
        End Select
    End Function

    Private Function GetReceiveStatusToolTipText(statusText As String) As String
        Select Case statusText.Trim()
            Case "รับเข้าแล้ว"
                Return "สถานะรับเข้าแล้ว: เมื่อบันทึกเอกสาร ระบบจะนำจำนวนและน้ำหนักของรายการสินค้าเข้าสต็อก"
            Case "ยกเลิก"
                Return "สถานะยกเลิก: เอกสารนี้ไม่ควรนำจำนวนสินค้าเข้าสต็อก"
            Case Else
                Return "สถานะรอรับเข้า: เอกสารยังไม่ทำให้จำนวนสินค้าเข้าสต็อก"
        End Select
    End Function

    Private Sub Combo_payment_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment_status.SelectedIndexChanged
        UpdateReceiveContextMessage()
    End Sub

    Private Sub DateTime_receive_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_receive_date.ValueChanged
        UpdateReceiveContextMessage()
    End Sub

    Private Sub DateTime_supplier_invoice_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_supplier_invoice_date.ValueChanged
        CalculateAndSetDueDate()
        UpdateReceiveContextMessage()
    End Sub

    Private Sub DateTime_due_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_due_date.ValueChanged
        UpdateReceiveContextMessage()
    End Sub

    Private Sub txt_credit_days_TextChanged(sender As Object, e As EventArgs) Handles txt_credit_days.TextChanged
        ' A read-only box cannot be typed into, so the recompute is skipped. For credit, each
        ' keystroke recomputes the due date through GetCreditDays, so partial input such as "-"
        ' counts as 0 days.
        If txt_credit_days.ReadOnly Then Return
        CalculateAndSetDueDate()
        UpdateReceiveContextMessage()
    End Sub

    Private Sub txt_credit_days_Leave(sender As Object, e As EventArgs) Handles txt_credit_days.Leave
        ' On leaving, the text is normalised to the parsed value, so " 030" becomes "30" and "x"
        ' becomes "0".
        txt_credit_days.Text = GetCreditDays().ToString()
        CalculateAndSetDueDate()
        UpdateReceiveContextMessage()
    End Sub
    '------------------------------------------------------------------------------------------------------'

    '--------------------------------------------------------- ใบเสร็จที่--------------------------------------
    Private Sub txt_bil_number_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_receive_number.ButtonClick
        ' In edit mode the saved document number is kept; the button previews a new number only
        ' for new documents.
        If FormMode = "Edit" AndAlso EditID > 0 Then Return
        Run_bil_number()
    End Sub

    'หมายเลข Job Number
    Private Sub Run_bil_number()
        ' Autonums
        Me.txt_receive_number.Text = PreviewPipeDocNo("tbl_pipe_receive_header", "receive_number", "PRC", "MONTH")
    End Sub
    ''' <summary>
    ''' A non-integer ID or one with no matching row leaves every field unchanged.
    ''' </summary>
    Friend Sub get_data_supplier(SPL_ID As String)       'แสดงขอมูล supplier
        Dim supplierKey As Integer
        If Not Integer.TryParse(SPL_ID, supplierKey) Then
            Exit Sub
        End If
        M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_supplier Where supplier_id='" & supplierKey.ToString() & "'")
        Dim dt_spl As DataTable = M_cd.cmd_excuteTeDataTable      'เรียก code
        If dt_spl.Rows.Count = 0 Then
            Exit Sub
        End If

        SupplierID = dt_spl.Rows(0).Item("supplier_id").ToString()
        txt_supplier_code.Text = dt_spl.Rows(0).Item("supplier_code").ToString()
        txt_supplier_name.Text = dt_spl.Rows(0).Item("supplier_name").ToString()
        txt_contact.Text = dt_spl.Rows(0).Item("supplier_contact").ToString()
        txt_address.Text = dt_spl.Rows(0).Item("supplier_address").ToString()
        txt_phone.Text = dt_spl.Rows(0).Item("supplier_phone").ToString()
        ' A NULL credit_day becomes "0". This replaces any hand-typed credit days, and
        ' ApplyPaymentTypeState then zeroes it again unless the payment type is credit.
        txt_credit_days.Text = If(IsDBNull(dt_spl.Rows(0).Item("credit_day")), "0", dt_spl.Rows(0).Item("credit_day").ToString())

        ApplyPaymentTypeState()
        CalculateAndSetDueDate()
        UpdateReceiveContextMessage()
    End Sub

    Private Sub txt_code_supplier_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_supplier_code.ButtonClick
        With frmPipeSuppiler_search_select
            ' FormMode is set to this form's name before the search dialog is shown modally.
            .FormMode = "frmPipeReceive"
            .ShowDialog()
        End With
    End Sub
End Class
