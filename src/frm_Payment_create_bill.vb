' Creates or edits a supplier payment bill. It fills supplier and bank details from TB_Dealer by
' `supplier_id`, lists the chosen invoices in `DataGridView1_payment`, and adds a total row
' through `CalculateTotal`. Saving then writes one `tbl_payment_header` row and one
' `tbl_payment_item` row per invoice. The caption of `btn_Save` picks the path: a new header taken
' from `SCOPE_IDENTITY`, or an update of the row named by `header_id`; both paths then rewrite the
' items. `CalculateTotal` must run before saving so that `total_Amount` is set, and `ValidateForm`
' must run before either write because it fills `Mybook_id`.
Imports System.Data.SqlClient

Public Class frm_Payment_create_bill
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' The bill number and supplier id are read-only, so they change only through their button
    ''' handlers or through `Show_supplierName` and `Clear_TextBox`.
    ''' </summary>
    Private Sub frm_GRN_Create_bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        Txt_bill_Number.ReadOnly = True
        txt_supplier_id.ReadOnly = True

        With DataGridView1_payment
            'ตารางหลัก รายการตาราง
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular) ' ฟอนต์หัวตาราง
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' จัดหัวตาราง
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill ' ขยายความกว้าง เท่ากับขนาดที่เห็น.
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True] ' ขึ้นบรรทัดใหม่อัตโนมัตเมื่อเนื้อหายาวเกินขนาดเซลล์

            ' Columns 0 to 2 stay hidden but carry the invoice id, pj_id and h_id, which
            ' `Insert_into_detail` reads by index. Column 7 holds the total label, column 8 the
            ' amount to pay and column 9 the item remark.
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 50

        End With

    End Sub
    ''' <summary>
    ''' These three values are passed to the bill number generator. After a successful insert they
    ''' go to `UpdateBillRunning` along with the number used.
    ''' </summary>
    Dim tbleName As String = "tbl_payment_header"
    Dim docType As String = "ใบชำระหนี้"
    Dim prefix As String = "PM"
    ''' <summary>
    ''' `payment_id` of the header being edited. `btn_Save_Click` refuses to update when it is zero
    ''' or less, and `FormClosing` sets it back to 0.
    ''' </summary>
    Public header_id As Integer
    Public pj_id As String
    Public h_id As String
    Public supplier_id As String
    Public ref_po_id As String
    Dim Mybook_id As String
    ''' <summary>
    ''' Holds the payment reference the record had before editing. `ValidateForm` skips the
    ''' duplicate lookup when the entered reference equals this value. `FormClosing` restores this
    ''' default.
    ''' </summary>
    Public payment_ref_memo As String = "เก็บค่าเดิม"
    ''' <summary>
    ''' Set by `CalculateTotal` and written as `total_amount` by both `Insert_into` and
    ''' `Update_Table`. If `CalculateTotal` has not run, the header gets whatever value is left in
    ''' it.
    ''' </summary>
    Dim total_Amount As Double
    ''' <summary>
    ''' Set by `Insert_into_detail` and read right after it, to decide whether the save goes on.
    ''' </summary>
    Dim detail_saved As Boolean
    ''' <summary>
    ''' Resets the shared fields and the controls so values from this bill do not carry over the
    ''' next time this form instance is shown. `Clear_TextBox` also puts the save button back into
    ''' insert mode and draws a new bill number.
    ''' </summary>
    Private Sub frm_Create_Request_Dealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        header_id = 0
        payment_ref_memo = "เก็บค่าเดิม"
        pj_id = ""
        h_id = ""
        ref_po_id = ""
        Mybook_id = ""
        Clear_TextBox()
    End Sub
    ''' <summary>
    ''' Looks up TB_Dealer by `supplier_id`, with single quotes doubled inside the literal. It fills
    ''' both the header boxes (`txt_supplier_id`, `txt_supplierName_show`) and the detail boxes.
    ''' When no row matches, only the four detail boxes are cleared and the header boxes keep their
    ''' previous text.
    ''' </summary>
    Friend Sub Show_supplierName()
        M_cd.Sql = String.Format("SELECT 
	        DL_ID, DL_Name, DL_Phone, DL_Email,
	        DL_ad1, DL_ad2, DL_ad3, DL_ad4, DL_ad5, DL_ad6, DL_ad7, DL_Post_ID, 
	        DL_Taxid, DL_Credit, DL_CreditM, DL_BookName, DL_BookNumber, DL_BankName
        FROM dbo.TB_Dealer WHERE DL_ID='" & Replace(supplier_id, "'", "''") & "'")
        Dim Data As DataTable
        Data = M_cd.cmd_excuteTeDataTable()
        If (Data.Rows.Count > 0) Then
            txt_supplier_id.Text = Data.Rows(0).Item("DL_ID").ToString
            txt_supplierName_show.Text = Data.Rows(0).Item("DL_Name").ToString

            txt_supplier_number.Text = Data.Rows(0).Item("DL_ID").ToString
            txt_supplier_Name.Text = Data.Rows(0).Item("DL_Name").ToString
            txt_supplier_phone.Text = Data.Rows(0).Item("DL_Phone").ToString
            ' The seven address parts and the post id are joined with single spaces, so empty
            ' parts leave runs of spaces. For example, ad1 "12", ad2 "Road", all others empty and
            ' post id "10110" give "12 Road      10110".
            txt_supplier_add.Text = Data.Rows(0).Item("DL_ad1").ToString & " " & Data.Rows(0).Item("DL_ad2").ToString & " " & Data.Rows(0).Item("DL_ad3").ToString & " " & Data.Rows(0).Item("DL_ad4").ToString & " " & Data.Rows(0).Item("DL_ad5").ToString & " " & Data.Rows(0).Item("DL_ad6").ToString & " " & Data.Rows(0).Item("DL_ad7").ToString & " " & Data.Rows(0).Item("DL_Post_ID").ToString
        Else
            txt_supplier_number.Text = ""
            txt_supplier_Name.Text = ""
            txt_supplier_phone.Text = ""
            txt_supplier_add.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Fills the supplier's bank name, account number and account name. `ValidateForm` requires
    ''' `txt_book_number`, so a supplier with no matching row or an empty DL_BookNumber blocks
    ''' saving until the number is typed in.
    ''' </summary>
    Friend Sub Show_supplierBookbank()
        M_cd.Sql = String.Format("SELECT 
	    DL_BookName, DL_BookNumber, DL_BankName
        FROM dbo.TB_Dealer WHERE DL_ID='" & Replace(supplier_id, "'", "''") & "'")
        Dim Data As DataTable
        Data = M_cd.cmd_excuteTeDataTable()
        If (Data.Rows.Count > 0) Then
            txt_bank_name.Text = Data.Rows(0).Item("DL_BankName").ToString
            txt_book_number.Text = Data.Rows(0).Item("DL_BookNumber").ToString
            txt_book_name.Text = Data.Rows(0).Item("DL_BookName").ToString

        Else
            txt_bank_name.Text = ""
            txt_book_number.Text = ""
            txt_supplier_phone.Text = ""
            txt_book_name.Text = ""

        End If

    End Sub
    Private Sub txt_supplier_id_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_supplier_id.ButtonClick
        ' Opens the invoice selection dialog modally; control returns here only after that dialog
        ' closes.
        frm_Payment_select_bill_invoice.ShowDialog()
    End Sub
    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        ' Draws a fresh bill number. This is the way to replace a number that `btn_Save_Click`
        ' reports as already used.
        Bill_AutoNumber()
    End Sub

    ''' <summary>
    ''' Returns the form to insert mode: `btn_Save_Click` compares the caption set here to choose
    ''' the insert path. Because it ends by drawing a new bill number, the bill number box is not
    ''' empty afterwards. `supplier_id` is cleared last, after the grid.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_bank_name.Text = ""
        txt_book_number.Text = ""
        txt_supplier_phone.Text = ""
        txt_book_name.Text = ""
        txt_supplier_number.Text = ""
        txt_supplier_Name.Text = ""
        txt_supplier_phone.Text = ""
        txt_supplier_add.Text = ""

        Txt_bill_Number.Text = ""
        txt_supplierName_show.Text = ""
        Txt_Remark.Text = ""
        Combo_create_by.Text = ""
        txt_supplier_id.Text = ""
        txt_payment_ref.Text = ""
        DateTimePicker1.Value = Today
        Me.btn_Save.Text = "บันทึกข้อมูล"

        btn_Save.ForeColor = Color.Blue

        DataGridView1_payment.Rows.Clear()
        Bill_AutoNumber()

        supplier_id = ""

    End Sub
    ''' <summary>
    ''' Rebuilds the total row. If the last row has an empty column 0, it is taken to be the
    ''' previous total row and removed first, so repeated calls do not stack totals. Column 8 is
    ''' then summed and a new read-only grey row is appended. For example, rows of 1500 and 250.5
    ''' produce a total row showing "1,750.50".
    ''' </summary>
    Friend Sub CalculateTotal()
        Try
            With DataGridView1_payment
                If .Rows.Count > 0 Then
                    Dim lastRowIndex = .Rows.Count - 1 ' แถวล่าสุด
                    Dim lastCellValue = .Rows(lastRowIndex).Cells(0).Value

                    ' Only the last row is checked, so an earlier total row is dropped only while
                    ' it is still the last row.
                    If lastCellValue Is Nothing OrElse String.IsNullOrWhiteSpace(lastCellValue.ToString()) Then
                        'The last row is empty, so remove it before calculating the total.
                        .Rows.RemoveAt(lastRowIndex)
                    End If
                End If

                Dim Total As Double = M_listview.Sum_Column_DataGridView(DataGridView1_payment, 8)

                ' เพิ่มแถว "ยอดรวม" ใน DataGridView
                Dim r As Integer = .Rows.Count
                ' The total row keeps column 0 empty, which is how `Insert_into_detail` skips it
                ' when saving items.
                .Rows.Add(1)
                .Rows(r).Height = 24
                .Rows(r).Cells(7).Value = "ยอดรวม"
                .Rows(r).Cells(7).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(r).Cells(8).Value = M_gn.SafeToDoubleString(Total, "#,##0.00")

                ' The same formatted value shown in the grid is what `total_Amount` receives and
                ' what the header stores.
                total_Amount = M_gn.SafeToDoubleString(Total, "#,##0.00")

                ' The loop starts at column 1, so column 0 of the total row keeps its default
                ' style; that column is hidden.
                For i As Integer = 1 To .Columns.Count - 1
                    .Rows(r).Cells(i).Style.BackColor = Color.LightGray
                    .Rows(r).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    .Rows(r).Cells(i).ReadOnly = True
                Next

            End With
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Asks the running-number generator for the next number for this document type and prefix. The
    ''' counter is advanced by `UpdateBillRunning` only after an insert succeeds, and
    ''' `btn_Save_Click` checks `payment_number` for a match before inserting.
    ''' </summary>
    Private Sub Bill_AutoNumber()
        Dim mododocumentType As String = docType
        Dim mododocumentPrefix As String = prefix

        Dim documentNumber As String = M_bill_running_number.GenerateNewBillNumber(mododocumentType, mododocumentPrefix)
        Txt_bill_Number.Text = documentNumber
    End Sub
    ''' <summary>
    ''' Checks the fields in order and stops at the first failure, showing one message and usually
    ''' moving focus to the field. As a side effect, it sets `Mybook_id` from the selected account
    ''' book name; both save paths write that value.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            M_cd.msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If
        If String.IsNullOrWhiteSpace(txt_supplier_id.Text) Then
            M_cd.msg_confirm("กรุณา เลือกเจ้าหนี้ !", "แจ้งเตือน")
            txt_supplier_id.Focus()
            Return False
        End If
        If String.IsNullOrWhiteSpace(txt_book_number.Text) Then
            M_cd.msg_confirm("กรุณาระบุเลขบัญชีของเจ้าหนี้ !", "แจ้งเตือน")
            txt_book_number.Focus()
            Return False
        End If
        ' `Rows.Count` includes the total row that `CalculateTotal` appends.
        If (DataGridView1_payment.Rows.Count = 0) Then
            M_cd.msg_confirm("กรุณา ไม่พบรายการ !", "แจ้งเตือน")
            Return False
        End If
        ' A bill whose status is the paid value must carry a payment reference. That reference
        ' must not already appear in `tbl_payment_header.payment_ref` unless it is the reference
        ' the bill already had.
        If Combo_status.Text = "ชำระแล้ว" Then
            If txt_payment_ref.Text = "" Then
                M_cd.msg_confirm("กรณีสถานะ ชำระแล้ว กรุณาระบุเลขอ้างอิงการชำระ !", "แจ้งเตือน")
                Return False
            Else
                If payment_ref_memo <> txt_payment_ref.Text Then
                    ' The lookup uses the cleaned text, while the header later stores the raw
                    ' `txt_payment_ref.Text`.
                    If M_program_config.check_value_intable(M_gn.CleanTextinput(txt_payment_ref.Text), "tbl_payment_header", "payment_ref") = True Then
                        M_cd.msg_confirm("เลขอ้างอิงการชำระนี้ คุณเคยมีการนำมาใช้กับใบชำระไปแล้ว !", "แจ้งเตือน")
                        Return False
                    End If
                End If
            End If
        End If
        If String.IsNullOrEmpty(Combo_MybookName.Text) Then
            M_cd.msg_confirm("กรุณาเลือสมุดบัญชีสำหรับจ่าย !", "แจ้งเตือน")
            Return False
        End If
        ' An empty result means the typed or selected book name matched nothing, so the save stops
        ' here before any write.
        Mybook_id = M_bill_document.Fuc_getMy_bookid(Combo_MybookName.Text)
        If String.IsNullOrEmpty(Mybook_id) Then
            M_cd.msg_confirm("(" & Combo_MybookName.Text & ") ไม่พบสมุดบัญชีนี้ในระบบ !", "แจ้งเตือน")
            Return False
        End If

        ' ผ่านการตรวจสอบ
        Return True
    End Function

    ''' <summary>
    ''' Counts headers that already use this `payment_number`, with single quotes doubled in the
    ''' literal. Any count above zero means the number is taken.
    ''' </summary>
    Private Function IsDuplicateBillNumber(ByVal billNumber As String) As Boolean
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_payment_header WHERE payment_number='" & Replace(billNumber, "'", "''") & "'"
        Dim count = M_cd.cmd_excuteScalar()
        Return count > 0
    End Function

    ''' <summary>
    ''' Validation runs first for both modes. The button caption then chooses insert or edit, and
    ''' any other caption does nothing.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateForm() Then Exit Sub

        If btn_Save.Text = "บันทึกข้อมูล" Then 'บันทึกข้อมูล
            ' กรณีบันทึก ให้เช็คว่า เลขซ้ำหรือไม่
            If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                M_cd.msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_Number.Focus()
            Else
                If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                Insert_into()
            End If

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If header_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Update_Table()

        End If
    End Sub

    ''' <summary>
    ''' Inserts the header and reads the new id in the same batch. It then writes the items,
    ''' deleting the header again if they fail. After a successful save it refreshes any open list
    ''' forms, advances the running number, opens the print preview, clears the form and closes it.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        ' ส่วนหัว
        M_cd.Sql =
        "insert into tbl_payment_header (
            payment_number,
            payment_date,
            payment_status,
            supplier_id,
            payment_method,
            total_amount,
            bank_name,
            book_name,
            book_number,
            payment_ref,
            remark,
            created_by,
            mybook_id
        ) values(
            @payment_number,
            @payment_date,
            @payment_status,
            @supplier_id,
            @payment_method,
            @total_amount,
            @bank_name,
            @book_name,
            @book_number,
            @payment_ref,
            @remark,
            @created_by,
            @mybook_id
        );
        SELECT SCOPE_IDENTITY();"
        ' An empty `Swicht_ConnectionString_Control` setting selects `M_cd.Cn`; any other value
        ' selects `M_cd.Cn2`. Every command in this form picks its connection the same way.
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@payment_number", Txt_bill_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("@payment_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@payment_status", Combo_status.Text)
        M_cd.cmd.Parameters.AddWithValue("@supplier_id", supplier_id)
        M_cd.cmd.Parameters.AddWithValue("@payment_method", Combo_payment_method.Text)
        M_cd.cmd.Parameters.AddWithValue("@total_amount", total_Amount)
        M_cd.cmd.Parameters.AddWithValue("@bank_name", txt_bank_name.Text)
        M_cd.cmd.Parameters.AddWithValue("@book_name", txt_book_name.Text)
        M_cd.cmd.Parameters.AddWithValue("@book_number", txt_book_number.Text)
        M_cd.cmd.Parameters.AddWithValue("@payment_ref", txt_payment_ref.Text)

        M_cd.cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@mybook_id", Mybook_id)


        ' `SCOPE_IDENTITY` comes back as a numeric such as 57, whose text parses as an Integer. A
        ' NULL arrives as `DBNull`, whose text is empty, so it fails the parse and the save stops.
        Dim Payment_id = M_cd.cmd.ExecuteScalar()
        If Payment_id Is Nothing OrElse Not Integer.TryParse(Payment_id.ToString(), Nothing) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' แปลงค่า Payment_id ให้เป็น Integer
        Dim Generated_Payment_id As Integer = Convert.ToInt32(Payment_id)

        Insert_into_detail(Generated_Payment_id)
        If Not detail_saved Then
            ' Items are deleted before the header, so no item row is left pointing at a removed
            ' header. This also removes any items inserted before the failure.
            M_cd.Sql = "delete from tbl_payment_item Where payment_id=@payment_id; delete from tbl_payment_header Where payment_id=@payment_id"
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            M_cd.cmd.Parameters.AddWithValue("@payment_id", Generated_Payment_id)
            M_cd.cmd.ExecuteNonQuery()
            Exit Sub
        End If

        If (frm_Payment_bill_list.Visible = True) Then
            frm_Payment_bill_list.Search_Data_To_DataGridView1()
        End If
        If (frm_invoice_AP_bill_list.Visible = True) Then
            frm_invoice_AP_bill_list.Search_Data_To_DataGridView1()
        End If
        M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")

        ' The running number is advanced only on this insert path, after the header and items are
        ' saved.
        M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)

        M_bill_document.Fuc_Print_Preview_bill_payment(CStr(Generated_Payment_id))

        Clear_TextBox()

        Me.Close()
    End Sub


    ''' <summary>
    ''' Updates the header named by `header_id`, stamps `updated_at`, and leaves `payment_number` as
    ''' it was. Zero affected rows means no header has that id. If the items then fail, the header
    ''' update stays in place and the form remains open.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        ' อัปเดตส่วนหัว
        M_cd.Sql =
        "UPDATE tbl_payment_header SET
            payment_date=@payment_date,
            payment_status=@payment_status,
            supplier_id=@supplier_id,
            payment_method=@payment_method,
            total_amount=@total_amount,
            bank_name=@bank_name,
            book_name=@book_name,
            book_number=@book_number,
            payment_ref=@payment_ref,
            remark=@remark,
            created_by=@created_by,
            mybook_id=@mybook_id,
            updated_at=CURRENT_TIMESTAMP
        WHERE payment_id=@payment_id"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@payment_id", header_id)

        M_cd.cmd.Parameters.AddWithValue("@payment_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@payment_status", Combo_status.Text)
        M_cd.cmd.Parameters.AddWithValue("@supplier_id", supplier_id)
        M_cd.cmd.Parameters.AddWithValue("@payment_method", Combo_payment_method.Text)
        M_cd.cmd.Parameters.AddWithValue("@total_amount", total_Amount)
        M_cd.cmd.Parameters.AddWithValue("@bank_name", txt_bank_name.Text)
        M_cd.cmd.Parameters.AddWithValue("@book_name", txt_book_name.Text)
        M_cd.cmd.Parameters.AddWithValue("@book_number", txt_book_number.Text)
        M_cd.cmd.Parameters.AddWithValue("@payment_ref", txt_payment_ref.Text)
        M_cd.cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@mybook_id", Mybook_id)


        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' `Insert_into_detail` first deletes the header's existing items, then writes the grid
            ' rows again.
            Insert_into_detail(header_id)
            If Not detail_saved Then Exit Sub
            If (frm_Payment_bill_list.Visible = True) Then
                frm_Payment_bill_list.Search_Data_To_DataGridView1()
            End If
            If (frm_invoice_AP_bill_list.Visible = True) Then
                frm_invoice_AP_bill_list.Search_Data_To_DataGridView1()
            End If
            M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")

            M_bill_document.Fuc_Print_Preview_bill_payment(CStr(header_id))

            Clear_TextBox()

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Replaces all items of one payment: existing rows for `payment_id` are deleted, then one row
    ''' is inserted per grid row with a non-empty column 0, which skips the total row.
    ''' `detail_saved` becomes True only if every insert completes. The delete runs outside the Try,
    ''' so old items are already gone when an insert fails.
    ''' </summary>
    Private Sub Insert_into_detail(payment_id As Integer)
        ' ลบด่าเก่าจะเข้าไปใหม่
        M_cd.Sql = "select count (*) from tbl_payment_item Where payment_id='" & payment_id & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.Sql = "delete from tbl_payment_item Where payment_id='" & payment_id & "'"
            M_cd.cmd_excuteNonquery()
        End If

        detail_saved = False
        Try
            M_cd.connect()

            With DataGridView1_payment

                For i As Integer = 0 To .Rows.Count - 1
                    Dim invoice_id = .Rows(i).Cells(0).Value?.ToString ' รหัสตัวแปร PK.
                    If Not String.IsNullOrEmpty(invoice_id) Then

                        ' These locals hide the form's public `pj_id` and `h_id`; the values come
                        ' from hidden columns 1 and 2 of the current row.
                        Dim pj_id = .Rows(i).Cells(1).Value?.ToString
                        Dim h_id = .Rows(i).Cells(2).Value?.ToString

                        ' `CDbl` converts the cell text using the current culture. An unset cell
                        ' (`Nothing`) becomes 0, while an empty or non-numeric string throws,
                        ' which the Catch below turns into a message with `detail_saved` still
                        ' False.
                        Dim paid_amount = CDbl(.Rows(i).Cells(8).Value) ' ยอดที่ต้องจ่าย

                        Dim add_on = .Rows(i).Cells(9).Value
                        ' An unset or whitespace-only remark in column 9 is stored as an empty
                        ' string.
                        Dim addon = If(add_on IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(add_on.ToString()), add_on.ToString(), "")

                        M_cd.Sql = "INSERT INTO tbl_payment_item (
                            payment_id,
                            invoice_id,
                            paid_amount,
                            pj_id,
                            h_id,
                            remark
                        ) VALUES (
                            @payment_id,
                            @invoice_id,
                            @paid_amount,
                            @pj_id,
                            @h_id,
                            @remark
                        )"

                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("@payment_id", payment_id)
                        M_cd.cmd.Parameters.AddWithValue("@invoice_id", invoice_id)
                        M_cd.cmd.Parameters.AddWithValue("@paid_amount", paid_amount)
                        M_cd.cmd.Parameters.AddWithValue("@pj_id", pj_id)
                        M_cd.cmd.Parameters.AddWithValue("@h_id", h_id)
                        M_cd.cmd.Parameters.AddWithValue("@remark", addon)

                        M_cd.cmd.ExecuteNonQuery()

                    End If
                Next

            End With
            ' Reached only after the loop finishes without an exception; callers read this flag
            ' right after the call.
            detail_saved = True
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
