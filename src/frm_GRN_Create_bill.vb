' Creates or edits one goods-received header and its item rows. The save button's caption sets the
' mode: with the save caption, btn_Save_Click validates, checks the bill number is unused and
' calls Insert_into; with the edit caption, it calls Update_Table for header_id. Both paths then
' pass the grid to Insert_into_detail, which deletes and rewrites the items, and read detail_saved
' to decide whether to finish. CalculateTotal keeps one summary row at the bottom of the grid, and
' the item writer skips that row because its first cell is empty. The public fields are reset when
' the form closes.
Imports System.Data.SqlClient

Public Class frm_GRN_Create_bill
    Private MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix go together to the running-number module, both when a number is
    ''' generated and when it is recorded, so they must stay in step.
    ''' </summary>
    Private tbleName As String = "tbl_GRN_Header"
    Private docType As String = "ใบรับเข้า"
    Private prefix As String = "GRN"
    ''' <summary>
    ''' Set by Insert_into_detail: False at the start of every item write, and True only after every
    ''' grid row was inserted without an exception.
    ''' </summary>
    Private detail_saved As Boolean = False
    Public header_id As Integer
    Public division_id As String
    Public supplier_id As String
    Public ref_po_id As String
    Public delivery_no_memo As String = "เก็บค่าเดิม"

    Private Sub frm_GRN_Create_bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Both boxes are read-only. The bill number comes only from Bill_AutoNumber, through the
        ' box's button or Clear_TextBox, and the PO number only from code.
        Txt_bill_Number.ReadOnly = True
        txt_ref_po_number.ReadOnly = True
        With DataGridView1_insertGRN
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter ' จัดกลาง หัวคอลัมน์
            'อัตโนมัติ(กว้างเท่ากัน)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True ' ตัดข้อความถ้ายาวเกิน cell
            '_______________ปรับขนาดเเถว_______________
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(3).Width = 400


            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).Visible = False

        End With
    End Sub
    ''' <summary>
    ''' Resets the public fields on every close, so values set for one bill do not carry into the
    ''' next opening of the form.
    ''' </summary>
    Private Sub frm_Create_Request_Dealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        header_id = 0
        delivery_no_memo = "เก็บค่าเดิม"

        division_id = ""
        supplier_id = ""
        ref_po_id = ""
    End Sub
    Friend Sub ShowName_suppiler()
        ' Loads one supplier by supplier_id, sending a null id as an empty string. When no row
        ' matches, the four supplier boxes are cleared rather than left with old text.
        M_cd.Sql = String.Format("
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
        WHERE supplier_id=@supplier_id")

        M_cd.connect()
        ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn and any other value
        ' selects M_cd.Cn2. Every query in this form uses the same rule.
        M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@supplier_id", If(supplier_id, ""))
        Dim dt As New DataTable()
        Using da As New SqlDataAdapter(M_cd.cmd)
            da.Fill(dt)
        End Using
        If dt.Rows.Count > 0 Then
            txt_supplier_number.Text = dt.Rows(0)("supplier_code").ToString()
            txt_supplier_Name.Text = dt.Rows(0)("supplier_name").ToString()
            txt_supplier_phone.Text = dt.Rows(0)("supplier_phone").ToString()
            ' Address and tax id share one box, joined by a single space: an address "12 Main Rd"
            ' with tax id "999" shows as "12 Main Rd 999".
            txt_supplier_add.Text = dt.Rows(0)("supplier_add").ToString() & " " & dt.Rows(0)("supplier_taxid").ToString()
        Else
            txt_supplier_number.Text = ""
            txt_supplier_Name.Text = ""
            txt_supplier_phone.Text = ""
            txt_supplier_add.Text = ""
        End If
    End Sub

    Private Sub txt_ref_po_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_ref_po_number.ButtonClick
        ' Opens the PO picker modally, so this form waits until the picker closes.
        With frm_GRN_select_bill_PO
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        Bill_AutoNumber()
    End Sub
    ''' <summary>
    ''' Returns the form to insert mode by resetting the inputs and the save caption, empties the
    ''' grid including its sum row, then draws a fresh bill number.
    ''' </summary>
    Friend Sub Clear_TextBox()
        Txt_bill_Number.Text = ""
        txt_division_name.Text = ""
        Txt_Remark.Text = ""
        Combo_received_by.Text = ""
        txt_ref_po_number.Text = ""
        txt_dl_delivery_note.Text = ""

        DateTimePicker1.Value = Today

        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        DataGridView1_insertGRN.Rows.Clear()

        Bill_AutoNumber()
    End Sub
    Private Sub DataGridView1_insertGRN_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insertGRN.CellEndEdit
        CalculateTotal()
    End Sub
    ''' <summary>
    ''' Rebuilds the summary row after each cell edit. The last row is dropped if its first cell is
    ''' empty, which is always true of the previous sum row because it never sets cell 0. Columns 5
    ''' and 6 are then summed over the remaining rows, and a new row is appended with the totals.
    ''' </summary>
    Friend Sub CalculateTotal()
        Try
            ' ลบแถวว่าง
            With DataGridView1_insertGRN
                If .Rows.Count > 0 Then
                    Dim lastRow As Integer = .Rows.Count - 1
                    Dim firstCellValue = .Rows(lastRow).Cells(0).Value

                    If firstCellValue Is Nothing OrElse String.IsNullOrWhiteSpace(firstCellValue.ToString()) Then
                        .Rows.RemoveAt(lastRow)
                    End If
                End If
                ' The sums are taken before the new sum row is added, so they do not include the
                ' old totals.
                Dim Sum_Qty As Double = M_listview.Sum_Column_DataGridView(DataGridView1_insertGRN, 5)
                Dim Sum_Toatal As Double = M_listview.Sum_Column_DataGridView(DataGridView1_insertGRN, 6)


                Dim sumRowIndex As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(sumRowIndex).Height = 25
                .Rows(sumRowIndex).Cells(4).Value = "ยอดรวม"
                ' Totals are stored as text with three decimals, so 1234.5 becomes "1,234.500".
                .Rows(sumRowIndex).Cells(5).Value = Sum_Qty.ToString("#,##0.000")
                .Rows(sumRowIndex).Cells(6).Value = Sum_Toatal.ToString("#,##0.000")


                ' The loop starts at 1 because column 0 is hidden. The cells are made read-only so
                ' the totals cannot be typed over.
                For i As Integer = 1 To .Columns.Count - 1
                    .Rows(sumRowIndex).Cells(i).Style.BackColor = Color.LightGray
                    .Rows(sumRowIndex).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    .Rows(sumRowIndex).Cells(i).ReadOnly = True
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถคำนวนผลรวมได้ กรุณาระบุจำนวนให้ถูกต้อง !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Only GenerateNewBillNumber is called here. Marking the number as used happens in
    ''' Insert_into, after the header row exists.
    ''' </summary>
    Private Sub Bill_AutoNumber()
        Dim newBillNumber As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
        Txt_bill_Number.Text = newBillNumber
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing the matching box where there is
    ''' one. division_id is a public field, not a control.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            M_cd.msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_ref_po_number.Text) Then
            M_cd.msg_confirm("กรุณา เลือกเลขที่ใบสั่งซื้อ !", "แจ้งเตือน")
            txt_ref_po_number.Focus()
            Return False
        End If
        If DataGridView1_insertGRN.Rows.Count = 0 Then
            M_cd.msg_confirm("กรุณา ไม่พบรายการสินค้าวัสดุ !", "แจ้งเตือน")
            Return False
        End If
        If String.IsNullOrWhiteSpace(division_id) Then
            M_cd.msg_confirm(" ไม่พบ division_id !", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Counts the headers that already hold this grn_number. The scalar result is compared with 0
    ''' through late binding.
    ''' </summary>
    Private Function IsDuplicateBillNumber(billNumber As String) As Boolean
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_GRN_Header WHERE grn_number=@grn_number"
        M_cd.connect()
        M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@grn_number", If(billNumber, ""))
        Return M_cd.cmd.ExecuteScalar() > 0
    End Function
    ''' <summary>
    ''' After validation, the caption decides the path: the save caption inserts a new bill once the
    ''' duplicate check passes, and the edit caption updates header_id. Any other caption does
    ''' nothing.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateForm() Then Exit Sub
        If btn_Save.Text = "บันทึกข้อมูล" Then
            If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                M_cd.msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_Number.Focus()
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Insert_into()

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If header_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Update_Table()
        End If
    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        ' The insert and SCOPE_IDENTITY run as one batch, so ExecuteScalar returns the grn_id
        ' created by this insert.
        M_cd.Sql = "insert into tbl_GRN_Header (
            grn_number,
            grn_date,
            po_id,
            division_id,
            delivery_no,
            received_by,
            created_by,
            grn_remark    
        ) values(
            @grn_number,
            @grn_date,
            @po_id,
            @division_id,
            @delivery_no,
            @received_by,
            @created_by,
            @grn_remark    
        );
        SELECT SCOPE_IDENTITY();"
        M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@grn_number", Txt_bill_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("@grn_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@po_id", ref_po_id)
        M_cd.cmd.Parameters.AddWithValue("@division_id", division_id)
        M_cd.cmd.Parameters.AddWithValue("@delivery_no", txt_dl_delivery_note.Text)
        M_cd.cmd.Parameters.AddWithValue("@received_by", Combo_received_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_created_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@grn_remark", Txt_Remark.Text)
        '========================================
        Dim insertedId = M_cd.cmd.ExecuteScalar()
        ' If no identity is produced, the scalar is DBNull, whose text is not a number, so
        ' TryParse fails and the failure message shows. The 0 argument only receives the parsed
        ' value.
        If insertedId Is Nothing OrElse Not Integer.TryParse(insertedId.ToString(), 0) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Dim Last_GRN_header_id As Integer = Convert.ToInt32(insertedId)
            Insert_into_detail(Last_GRN_header_id)
            If Not detail_saved Then
                ' The header already holds this number, so it is used up. The form switches to
                ' editing that header, and saving again rewrites its items.
                M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)
                header_id = Last_GRN_header_id
                btn_Save.Text = "แก้ไขข้อมูล"
                btn_Save.ForeColor = Color.Red
                Exit Sub
            End If
            ' The list form is refreshed only when it is open, so the new bill appears there
            ' without reopening it.
            If frm_GRN_bill_list.Visible Then
                frm_GRN_bill_list.Search_Data_To_DataGridView1()
            End If
            M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            ' On this path the running number is recorded only after both the header and the items
            ' are saved.
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)
            M_bil.Fuc_Print_Preview_bill_GRN(CStr(Last_GRN_header_id))
            ' Clear_TextBox draws another number just before the form closes.
            Clear_TextBox()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' grn_number is not in the SET list, so editing keeps the bill number the header was created
    ''' with.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "UPDATE tbl_GRN_Header SET
            grn_date=@grn_date,
            po_id=@po_id,
            division_id=@division_id,
            delivery_no=@delivery_no,
            received_by=@received_by,
            created_by=@created_by,
            grn_remark=@grn_remark,
            updated_at=CURRENT_TIMESTAMP
        WHERE grn_id = @grn_id"
        M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@grn_id", header_id)
        M_cd.cmd.Parameters.AddWithValue("@grn_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@po_id", ref_po_id)
        M_cd.cmd.Parameters.AddWithValue("@division_id", division_id)
        M_cd.cmd.Parameters.AddWithValue("@delivery_no", txt_dl_delivery_note.Text)
        M_cd.cmd.Parameters.AddWithValue("@received_by", Combo_received_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_created_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@grn_remark", Txt_Remark.Text)

        ' Zero affected rows means no header has grn_id equal to header_id, and nothing else is
        ' written.
        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Items are replaced, not merged, because Insert_into_detail first deletes the existing
        ' rows for this header.
        Insert_into_detail(header_id)
        If Not detail_saved Then Exit Sub
        If frm_GRN_bill_list.Visible Then
            frm_GRN_bill_list.Search_Data_To_DataGridView1()
        End If

        M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")

        M_bil.Fuc_Print_Preview_bill_GRN(CStr(header_id))

        Clear_TextBox()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Replaces all item rows of one header with the item rows in the grid.
    ''' </summary>
    Private Sub Insert_into_detail(grn_id As Integer)
        'ลบข้อมูลในตาราง detail ก่อน เพื่อไม่ซ้ำ
        M_cd.Sql = "select count (*) from tbl_GRN_Item Where grn_id='" & grn_id & "'"
        ' The delete runs before the Try block and before detail_saved is reset, using M_cd's own
        ' scalar and non-query helpers on M_cd.Sql.
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_GRN_Item Where grn_id='" & grn_id & "'"
            M_cd.cmd_excuteNonquery()
        End If

        detail_saved = False
        Try
            M_cd.connect()
            With DataGridView1_insertGRN

                For i As Integer = 0 To .Rows.Count - 1
                    Dim item_id As String = .Rows(i).Cells(0).Value?.ToString()
                    ' Rows with no item id are skipped, and this includes the sum row built by
                    ' CalculateTotal.
                    If String.IsNullOrEmpty(item_id) Then Continue For
                    Dim item_code As String = .Rows(i).Cells(2).Value?.ToString()
                    ' Cells convert implicitly to Double. A Nothing cell gives 0, and text that is
                    ' not a number throws, which ends the loop in the Catch.
                    Dim qty_ordered As Double = .Rows(i).Cells(5).Value
                    Dim qty_received As Double = .Rows(i).Cells(6).Value
                    Dim unit_price As Double = .Rows(i).Cells(7).Value
                    Dim unit_service_cost As Double = .Rows(i).Cells(8).Value
                    Dim discount_amount As Double = .Rows(i).Cells(9).Value

                    M_cd.Sql = "INSERT INTO tbl_GRN_item (
                            grn_id,
                            item_id,
                            item_code,
                            qty_ordered,
                            qty_received,
                            unit_price,
                            unit_service_cost,
                            discount_amount
                        ) VALUES (
                            @grn_id,
                            @item_id,
                            @item_code,
                            @qty_ordered,
                            @qty_received,
                            @unit_price,
                            @unit_service_cost,
                            @discount_amount
                        )"
                    M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("@grn_id", grn_id)
                    M_cd.cmd.Parameters.AddWithValue("@item_id", item_id)
                    M_cd.cmd.Parameters.AddWithValue("@item_code", item_code)
                    M_cd.cmd.Parameters.AddWithValue("@qty_ordered", qty_ordered)
                    M_cd.cmd.Parameters.AddWithValue("@qty_received", qty_received)
                    M_cd.cmd.Parameters.AddWithValue("@unit_price", unit_price)
                    M_cd.cmd.Parameters.AddWithValue("@unit_service_cost", unit_service_cost)
                    M_cd.cmd.Parameters.AddWithValue("@discount_amount", discount_amount)

                    ' Each row is a separate command with no transaction, so rows written before a
                    ' failure stay in the table until the next save deletes them.
                    M_cd.cmd.ExecuteNonQuery()
                Next
            End With
            detail_saved = True
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


End Class
