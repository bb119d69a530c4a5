''' <summary>
''' Builds and saves a cash expense voucher: header fields (bill number, project, supplier, date,
''' remark, paying book) plus a grid of line items. Grid edits pass through CellEndEdit into
''' CalculateTotal, which keeps each line total and the footer totals in step. Saving runs
''' ValidateForm first, which also resolves Mybook_id. The Save button caption then picks one path:
''' insert a new header and its lines, or update the header given by header_id and replace its
''' lines. Insert_into_detail writes the lines in one transaction and reports the outcome through
''' detailSaved, which both save paths check straight after the call. The Public fields header_id,
''' h_id and ref_number are only read here, except that Clear_TextBox blanks ref_number.
''' </summary>
Public Class frm_cash_expense_create
    Private MaxID As Integer = 0
    ''' <summary>
    ''' Passed to UpdateBillRunning only after a header insert succeeds, so a failed save does not
    ''' use up a running number.
    ''' </summary>
    Private tbleName As String = "tbl_cash_expense_header"
    ''' <summary>
    ''' docType and prefix go to both GenerateNewBillNumber and UpdateBillRunning, so the number
    ''' proposed and the number recorded come from the same sequence.
    ''' </summary>
    Private docType As String = "ใบจ่ายเงินสด"
    Private prefix As String = "CP"
    ''' <summary>
    ''' expense_id of the header being edited; the edit branch of btn_Save_Click refuses to run
    ''' while it is zero or negative.
    ''' </summary>
    Public header_id As Integer
    Public h_id As String
    ''' <summary>
    ''' Filled by ValidateForm from the book name combo and read by Insert_into and Update_Table, so
    ''' validation must run before either save.
    ''' </summary>
    Private Mybook_id As String
    Public ref_number As String
    ''' <summary>
    ''' Outcome of the latest Insert_into_detail call: set False at the start of each call and True
    ''' only after its commit.
    ''' </summary>
    Private detailSaved As Boolean
    ''' <summary>
    ''' Only proposes a number; it is recorded as used later in Insert_into, and
    ''' IsDuplicateBillNumber checks it again just before the insert.
    ''' </summary>
    Private Sub Bill_AutoNumber()
        Dim newBillNumber As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
        Txt_bill_Number.Text = newBillNumber
    End Sub
    Private Sub frm_cash_expense_create_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' These three boxes are filled only through their buttons: the auto number and the two
        ' selection dialogs.
        Txt_bill_Number.ReadOnly = True
        txt_pj_id.ReadOnly = True
        txt_suplier_id.ReadOnly = True

        ' The grid needs eight columns: 0 add button, 1 delete button, 2 row number, 3
        ' description, 4 unit, 5 quantity, 6 unit price, 7 line total.
        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 50
            .Columns(3).Width = 400

            ' Sorting is turned off so the row order stays in step with the numbers in column 2
            ' and with the indexes used by add and delete.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

    End Sub

    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        Bill_AutoNumber()
    End Sub

    Private Sub txt_pj_no_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_pj_id.ButtonClick
        frm_cash_select_project_home.ShowDialog()
    End Sub

    Private Sub txt_dl_no_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_suplier_id.ButtonClick
        frm_cash_select_suplier.ShowDialog()
    End Sub

    ''' <summary>
    ''' Looks up the supplier whose code is in txt_suplier_id and shows its name and address; quotes
    ''' in the code are doubled before it is joined into the SQL text.
    ''' </summary>
    Friend Sub Show_supplierAdd()
        M_cd.Sql = String.Format("SELECT 
         DL_ID, DL_Name, DL_Phone, DL_Email,
         DL_ad1, DL_ad2, DL_ad3, DL_ad4, DL_ad5, DL_ad6, DL_ad7, DL_Post_ID, 
         DL_Taxid, DL_Credit, DL_CreditM, DL_BookName, DL_BookNumber, DL_BankName
        FROM dbo.TB_Dealer WHERE DL_ID='" & txt_suplier_id.Text.Replace("'", "''") & "'")
        Dim dtdl As DataTable = M_cd.cmd_excuteTeDataTable()
        If dtdl.Rows.Count > 0 Then
            txt_dl_name.Text = dtdl.Rows(0)("DL_Name").ToString()
            'ที่อยู่ (ต่อบรรทัดเดียว)
            txt_dl_add.Text = dtdl.Rows(0)("DL_ad1").ToString() & " " & dtdl.Rows(0)("DL_ad2").ToString() & " " &
                                dtdl.Rows(0)("DL_ad3").ToString() & " " & dtdl.Rows(0)("DL_ad4").ToString() & " " &
                                dtdl.Rows(0)("DL_ad5").ToString() & " " & dtdl.Rows(0)("DL_ad6").ToString() & " " &
                                dtdl.Rows(0)("DL_ad7").ToString() & " " & dtdl.Rows(0)("DL_Post_ID").ToString()
        Else
            ' With no matching supplier both fields are blanked, and the code itself is left as it
            ' is.
            txt_dl_name.Text = ""
            txt_dl_add.Text = ""
        End If

    End Sub
    Friend Sub Show_supplierBookbank()

    End Sub

    ''' <summary>
    ''' Returns the form to a fresh new-voucher state: empty fields, today's date, the save caption,
    ''' one blank grid row and a new bill number. header_id and h_id are not reset here.
    ''' </summary>
    Friend Sub Clear_TextBox()

        Mybook_id = ""
        ref_number = ""

        Txt_bill_Number.Text = ""
        txt_pj_id.Text = ""
        txt_suplier_id.Text = ""

        Txt_PjName_hName.Text = ""
        txt_dl_name.Text = ""
        txt_dl_add.Text = ""
        Txt_Remark.Text = ""

        DateTimePicker1.Value = Today
        ' This caption is compared word for word in btn_Save_Click to choose the insert path, so
        ' the two must stay identical.
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        clear_gridview()
        Bill_AutoNumber()

    End Sub

    ' === GridView Controls ===
    Private Sub clear_gridview()

        With DataGridView1
            .Rows.Clear()
            .Rows.Add(1)
            .Rows(0).Height = 30
            .Rows(0).Cells(0).Value = "+"
            .Rows(0).Cells(1).Value = "-"
            .Rows(0).Cells(2).Value = "1"
            .Rows(0).Cells(3).Value = ""
            .Rows(0).Cells(4).Value = ""
            .Rows(0).Cells(5).Value = "1"
            .Rows(0).Cells(6).Value = "0.00"
            .Rows(0).Cells(7).Value = "0.00"
        End With

        CalculateTotal()

    End Sub

    ''' <summary>
    ''' Always appends at the end, whichever row was clicked. i is the row count before the add, so
    ''' with 3 rows the new row gets index 3 and number "4".
    ''' </summary>
    Private Sub add_row()
        Dim i As Integer = DataGridView1.Rows.Count

        DataGridView1.Rows.Add(1)

        With DataGridView1.Rows(i)

            .Height = 30
            .Cells(0).Value = "+"
            .Cells(1).Value = "-"
            .Cells(2).Value = (i + 1).ToString()
            .Cells(3).Value = ""
            .Cells(4).Value = ""
            .Cells(5).Value = "1"
            .Cells(6).Value = "0.00"
            .Cells(7).Value = "0.00"

        End With
    End Sub

    ''' <summary>
    ''' Out-of-range indexes are ignored, and the last remaining row is never removed, so the grid
    ''' always keeps at least one line.
    ''' </summary>
    Private Sub delete_row(ByVal rowIndex As Integer)
        If rowIndex >= 0 AndAlso rowIndex < DataGridView1.Rows.Count Then
            If DataGridView1.Rows.Count > 1 Then
                DataGridView1.Rows.RemoveAt(rowIndex)
                reorder_rows()
                CalculateTotal()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renumbers column 2 from 1 upward after a delete. For example, deleting row 2 of 4 turns the
    ''' numbers 1,3,4 back into 1,2,3.
    ''' </summary>
    Private Sub reorder_rows()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(2).Value = (i + 1).ToString()
        Next
    End Sub

    ''' <summary>
    ''' The grid reuses its editing TextBox, so the filter is removed first and then added back only
    ''' for quantity and unit price; without the removal it would be attached more than once or stay
    ''' on other columns.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim tb As TextBox = TryCast(e.Control, TextBox)
        RemoveHandler tb.KeyPress, AddressOf Amount_KeyPress
        With DataGridView1
            If .CurrentCell.ColumnIndex = 5 OrElse .CurrentCell.ColumnIndex = 6 Then
                AddHandler tb.KeyPress, AddressOf Amount_KeyPress
            End If
        End With
    End Sub

    ''' <summary>
    ''' Allows digits, '.' and backspace (ChrW(8)) only. More than one dot can still be typed;
    ''' CellEndEdit then turns a value that does not parse into 0.00.
    ''' </summary>
    Private Sub Amount_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> ChrW(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        ' Quantity is shown with no decimals and unit price with two, using current-culture
        ' grouping. For example, 1234.5 typed as a price becomes "1,234.50".
        If e.ColumnIndex = 5 OrElse e.ColumnIndex = 6 Then
            Dim cell As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            Dim input As String = cell.Value?.ToString()

            Dim number As Decimal
            If Decimal.TryParse(input, number) Then

                If e.ColumnIndex = 5 Then
                    cell.Value = number.ToString("N0")
                Else
                    cell.Value = number.ToString("N2")
                End If

            Else
                ' An empty or unparsable entry becomes "0.00" in either column, so a cleared
                ' quantity also shows two decimals.
                cell.Value = "0.00"
            End If
            CalculateTotal()

        End If

    End Sub

    ''' <summary>
    ''' Recomputes every line total as quantity times unit price, then sums the quantity and
    ''' line-total columns into the footer. For example, quantity "2" and price "1,250.00" give a
    ''' line total of "2,500.00". A value that cannot be converted raises an error that is shown as
    ''' a message, which can leave the totals only partly updated.
    ''' </summary>
    Friend Sub CalculateTotal()
        Try

            With DataGridView1
                For i As Integer = 0 To .Rows.Count - 1
                    Dim quantity As Double = CDbl(.Rows(i).Cells(5).Value)
                    Dim unitPrice As Double = CDbl(.Rows(i).Cells(6).Value)
                    Dim rowTotal As Double = quantity * unitPrice
                    .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(rowTotal, "#,##0.00")
                Next

                ' The amount is summed from column 7 just rewritten by the loop, so this must come
                ' after it.
                Dim totalQuantity As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 5))
                Dim totalAmount As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 7))

                txt_total_tqy.Text = totalQuantity.ToString("#,##0")
                txt_total_amount.Text = M_gn.SafeToDoubleString(totalAmount, "#,##0.00")
            End With

        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Clicks on the header row come with a row index of -1 and are ignored.
        If e.RowIndex < 0 Then Return

        If e.ColumnIndex = 0 Then

            add_row()

        ElseIf e.ColumnIndex = 1 Then

            delete_row(e.RowIndex)

        End If

    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure with a message. Every grid row needs a
    ''' description, a unit, and a quantity and price above zero. On success Mybook_id has been set
    ''' as a side effect.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            M_cd.msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_pj_id.Text) Then
            M_cd.msg_confirm("กรุณา เลือกโครงการและตัวบ้าน !", "แจ้งเตือน")
            txt_pj_id.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_suplier_id.Text) Then
            M_cd.msg_confirm("กรุณา เลือกผู้จำหน่าย !", "แจ้งเตือน")
            txt_suplier_id.Focus()
            Return False
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For

            Dim desc As String = Convert.ToString(row.Cells(3).Value).Trim()
            Dim unit_id As String = Convert.ToString(row.Cells(4).Value).Trim()
            ' Val reads only the leading number, so a grouped value such as "1,500" is read as 1.
            ' That still passes the greater-than-zero test.
            Dim quantity As Double = Val(row.Cells(5).Value)
            Dim unit_price As Double = Val(row.Cells(6).Value)

            If String.IsNullOrEmpty(desc) Then
                M_cd.msg_confirm("กรุณากรอกรายการ ให้ครบทุกแถว", "แจ้งเตือน")
                Return False
            End If

            If String.IsNullOrEmpty(unit_id) Then
                M_cd.msg_confirm("กรุณากรอกหน่วยนับ ให้ครบทุกแถว", "แจ้งเตือน")
                Return False
            End If

            If quantity <= 0 Then
                M_cd.msg_confirm("จำนวนต้องมากกว่า 0", "แจ้งเตือน")
                Return False
            End If

            If unit_price <= 0 Then
                M_cd.msg_confirm("ราคาต่อหน่วยต้องมากกว่า 0", "แจ้งเตือน")
                Return False
            End If

        Next

        If String.IsNullOrEmpty(Combo_MybookName.Text) Then
            M_cd.msg_confirm("กรุณาเลือสมุดบัญชีสำหรับจ่าย !", "แจ้งเตือน")
            Return False
        End If

        ' A book name with no matching id leaves Mybook_id empty, and the next check rejects it.
        Mybook_id = M_bill_document.Fuc_getMy_bookid(Combo_MybookName.Text)

        If String.IsNullOrEmpty(Mybook_id) Then
            M_cd.msg_confirm("(" & Combo_MybookName.Text & ") ไม่พบสมุดบัญชีนี้ในระบบ !", "แจ้งเตือน")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Counts headers that already use this expense_number; any count above zero means the number
    ''' is taken.
    ''' </summary>
    Private Function IsDuplicateBillNumber(ByVal billNumber As String) As Boolean

        M_cd.Sql = "SELECT COUNT(*) FROM tbl_cash_expense_header WHERE expense_number='" & billNumber.Replace("'", "''") & "'"

        Return M_cd.cmd_excuteScalar() > 0

    End Function

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateForm() Then Return

        ' The caption chooses the path. Any caption other than these two does nothing after
        ' validation.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                M_cd.msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_Number.Focus()
                Return
            Else
                If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
                Insert_into()
            End If
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If header_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Return
            End If
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Return
            End If
            Update_Table()
        End If

    End Sub

    ''' <summary>
    ''' Inserts the header and reads back its new identity, then writes the lines. After success it
    ''' refreshes the open list forms, records the running number, opens the print preview, resets
    ''' the form and closes it.
    ''' </summary>
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "insert into tbl_cash_expense_header (
            expense_number,
            expense_date,
            supplier_id,
            pj_id,
            h_id,
            total_amount,
            remark,
            created_by,
            mybook_id,
            ref_number
        ) values(
            @expense_number,
            @expense_date,
            @supplier_id,
            @pj_id,
            @h_id,
            @total_amount,
            @remark,
            @created_by,
            @mybook_id,
            @ref_number
        );
        SELECT SCOPE_IDENTITY();"

        ' An empty connection setting selects Cn, otherwise Cn2. Every statement here uses the
        ' same test, so header and lines go to the same database.
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))

        M_cd.cmd.Parameters.Clear()

        M_cd.cmd.Parameters.AddWithValue("@expense_number", Txt_bill_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("@expense_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@supplier_id", txt_suplier_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@pj_id", txt_pj_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@h_id", h_id)
        ' The total is taken from the footer text, so it relies on CalculateTotal having run; CDbl
        ' accepts the group separators it adds.
        M_cd.cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_amount.Text))
        M_cd.cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@mybook_id", Mybook_id)
        M_cd.cmd.Parameters.AddWithValue("@ref_number", ref_number)

        Dim result = M_cd.cmd.ExecuteScalar()

        ' SCOPE_IDENTITY comes back as a number whose text form, such as "57", parses. A NULL
        ' result comes back as DBNull, whose text is empty, so it fails the parse and stops the
        ' save.
        If result Is Nothing OrElse Not Integer.TryParse(result.ToString(), 0) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return
        End If

        Dim expenseID As Integer = Convert.ToInt32(result)

        Insert_into_detail(expenseID)
        If Not detailSaved Then
            ' The new header is removed again, so no voucher is left without its lines.
            M_cd.connect()
            M_cd.cmd = New SqlClient.SqlCommand("delete from tbl_cash_expense_header where expense_id=@expense_id", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            M_cd.cmd.Parameters.AddWithValue("@expense_id", expenseID)
            M_cd.cmd.ExecuteNonQuery()
            Return
        End If

        If frm_cash_expense_bill.Visible Then frm_cash_expense_bill.Search_Data_To_DataGridView1()
        If frm_cash_create_from_billClaim.Visible Then frm_cash_create_from_billClaim.Get_Data_To_GridView1()

        M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")

        ' Recorded only after header and lines are both saved.
        M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)

        M_bill_document.Fuc_Print_Preview_cash_expense(expenseID)

        Clear_TextBox()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Updates every header field except the bill number and lets the server stamp updated_at, then
    ''' replaces the lines. The header UPDATE runs outside the detail transaction, so if the lines
    ''' fail the header keeps its new values and the method returns without the success message.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "UPDATE tbl_cash_expense_header SET
            expense_date=@expense_date,
            supplier_id=@supplier_id,
            pj_id=@pj_id,
            h_id=@h_id,
            total_amount=@total_amount,             
            remark=@remark, 
            created_by=@created_by,
            mybook_id=@mybook_id,
            ref_number=@ref_number,
            updated_at=CURRENT_TIMESTAMP
        WHERE expense_id=@expense_id"

        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@expense_id", header_id)
        M_cd.cmd.Parameters.AddWithValue("@expense_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@supplier_id", txt_suplier_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@pj_id", txt_pj_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@h_id", h_id)
        M_cd.cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_amount.Text))
        M_cd.cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@mybook_id", Mybook_id)
        M_cd.cmd.Parameters.AddWithValue("@ref_number", ref_number)

        Dim Result As Integer = M_cd.cmd.ExecuteNonQuery()

        ' Zero affected rows means no header has this expense_id.
        If Result = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return
        End If
        Insert_into_detail(header_id)
        If Not detailSaved Then Return

        If frm_cash_expense_bill.Visible Then frm_cash_expense_bill.Search_Data_To_DataGridView1()

        M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")

        M_bill_document.Fuc_Print_Preview_cash_expense(header_id)

        Clear_TextBox()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces all lines of a voucher: inside one transaction it deletes any existing lines, then
    ''' inserts one line for each grid row with a non-blank description. Line totals are not stored;
    ''' only quantity and unit price are.
    ''' </summary>
    Private Sub Insert_into_detail(ByVal expense_id As Integer)

        ' The check for existing lines runs through the shared helper before the transaction
        ' starts; it only decides whether the delete is issued.
        M_cd.Sql = "select count (*) from tbl_cash_expense_detail Where expense_id='" & expense_id & "'"
        Dim hasOldRows As Boolean = M_cd.cmd_excuteScalar() > 0
        ' Reset before any work, so an early failure leaves the flag False for the caller.
        detailSaved = False
        Dim tran As SqlClient.SqlTransaction = Nothing

        Try
            M_cd.connect()
            Dim conn = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            tran = conn.BeginTransaction()
            If hasOldRows Then
                M_cd.Sql = "delete from tbl_cash_expense_detail Where expense_id='" & expense_id & "'"
                ' Commands on a connection with a pending transaction must be given that
                ' transaction, so each command here is created with tran.
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, conn, tran)
                M_cd.cmd.ExecuteNonQuery()
            End If

            With DataGridView1

                For i As Integer = 0 To .Rows.Count - 1
                    Dim description As String = Convert.ToString(.Rows(i).Cells(3).Value).Trim()

                    If Not String.IsNullOrEmpty(description) Then
                        Dim unit_id As String = Convert.ToString(.Rows(i).Cells(4).Value).Trim()
                        ' CDbl reads the grouped strings that CellEndEdit wrote, such as "1,500",
                        ' as 1500.
                        Dim quantity As Double = CDbl(.Rows(i).Cells(5).Value)
                        Dim unit_price As Double = CDbl(.Rows(i).Cells(6).Value)

                        M_cd.Sql = "INSERT INTO tbl_cash_expense_detail (
                            expense_id,
                            description,
                            unit,
                            quantity,
                            unit_price
                        ) VALUES (
                            @expense_id,
                            @description,
                            @unit,
                            @quantity,
                            @unit_price
                        )"

                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, conn, tran)
                        M_cd.cmd.Parameters.Clear()

                        M_cd.cmd.Parameters.AddWithValue("@expense_id", expense_id)
                        M_cd.cmd.Parameters.AddWithValue("@description", description)
                        M_cd.cmd.Parameters.AddWithValue("@unit", unit_id)
                        M_cd.cmd.Parameters.AddWithValue("@quantity", quantity)
                        M_cd.cmd.Parameters.AddWithValue("@unit_price", unit_price)
                        M_cd.cmd.ExecuteNonQuery()

                    End If

                Next
            End With

            ' The flag is set only after the commit, so a failed commit leaves it False.
            tran.Commit()
            detailSaved = True

        Catch ex As Exception

            ' A failure here rolls back the detail changes, shows a message and leaves detailSaved
            ' False for the caller.
            If tran IsNot Nothing Then
                Try
                    ' A failed rollback is swallowed so that the original error still reaches the
                    ' message below.
                    tran.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")

        End Try

    End Sub
End Class
