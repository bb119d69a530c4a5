' Builds and saves a cash income receipt made of a header (bill number, date, creator, remark,
' total) and a grid of description and amount lines whose sum is kept in the total box. A save
' click validates the form. When the save button shows the insert caption it creates a new header
' and its lines. When it shows the edit caption and header_id is set, it updates that header and
' replaces its lines. Both paths write the lines through Insert_into_detail in one transaction and
' read the shared detailSaved flag before refreshing the bill list, printing and closing. All
' database work goes through the shared M_cd command, on Cn or Cn2 as chosen by a settings value.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.XtraBars
Public Class frm_cash_income_create
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' Table name, document type and prefix are passed together to M_bill_running_number, both to
    ''' generate a number and, after a successful insert, to record it as used.
    ''' </summary>
    Dim tbleName As String = "tbl_cash_income_header"
    Dim docType As String = "ใบรับงบเงินสด"
    Dim prefix As String = "CR"
    ''' <summary>
    ''' Set by Insert_into_detail, and True only after its transaction commits; both save paths read
    ''' it right after that call to decide whether to go on.
    ''' </summary>
    Dim detailSaved As Boolean = False
    ''' <summary>
    ''' Id of the header being edited, which must be above zero for the edit path in btn_Save_Click;
    ''' nothing in this class assigns it.
    ''' </summary>
    Public header_id As Integer
    Private Sub Bill_AutoNumber()
        ' The number is only shown here; it is passed to UpdateBillRunning only in Insert_into,
        ' after the header and its lines are saved.
        Dim CodeRun = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
        Txt_bill_Number.Text = CodeRun
    End Sub

    Private Sub frm_create_cash_daily_budget_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The bill number can only be filled through the field's button, which calls
        ' Bill_AutoNumber.
        Txt_bill_Number.ReadOnly = True
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 to 2 are the add, delete and row-number columns; column 3 holds the
            ' description and column 4 the amount, and the other handlers address them by these
            ' indexes.
            .Columns(0).Width = 40 '+
            .Columns(1).Width = 40 '-
            .Columns(2).Width = 40 '#
            .Columns(4).Width = 120
            ' Sorting is turned off so the row order keeps matching the numbers written in column
            ' 2.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub
    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        Call Bill_AutoNumber()
    End Sub
    ''' <summary>
    ''' Puts the form back into new-receipt mode: the save caption returns to the insert caption,
    ''' the grid shrinks to one default line and a new bill number is fetched.
    ''' </summary>
    Friend Sub Clear_TextBox()
        Txt_bill_Number.Text = ""
        Txt_Remark.Text = ""
        DateTimePicker1.Value = Today()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        clear_gridview()
        Bill_AutoNumber()
    End Sub
    Private Sub clear_gridview()
        With DataGridView1
            ' The grid restarts with exactly one line, prefilled with a default description and a
            ' zero amount.
            .Rows.Clear()
            .Rows.Add(1)
            .Rows(0).Height = 30
            .Rows(0).Cells(0).Value = "+"
            .Rows(0).Cells(1).Value = "-"
            .Rows(0).Cells(2).Value = "1"
            .Rows(0).Cells(3).Value = "รับงบประจำวัน"
            .Rows(0).Cells(4).Value = "0.00"
        End With
        CalculateTotal()
    End Sub
    Private Sub add_row()
        ' Rows.Count before the add is the index the new row gets, e.g. with 3 rows present the
        ' new row is index 3 and is numbered 4.
        Dim newIndex As Integer = DataGridView1.Rows.Count
        DataGridView1.Rows.Add(1)
        With DataGridView1.Rows(newIndex)
            .Height = 30
            .Cells(0).Value = "+"
            .Cells(1).Value = "-"
            .Cells(2).Value = (newIndex + 1).ToString()
            .Cells(3).Value = ""
            .Cells(4).Value = "0.00"
        End With
    End Sub
    ''' <summary>
    ''' Out-of-range indexes are ignored and the last remaining row is never removed, so the grid
    ''' keeps at least one line; after a removal the rows are renumbered and the total recomputed.
    ''' </summary>
    Private Sub delete_row(rowIndex As Integer)
        If rowIndex >= 0 AndAlso rowIndex < DataGridView1.Rows.Count Then
            If DataGridView1.Rows.Count > 1 Then
                DataGridView1.Rows.RemoveAt(rowIndex)
                reorder_rows()
                CalculateTotal()
            End If
        End If
    End Sub
    Private Sub reorder_rows()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(2).Value = (i + 1).ToString()
        Next
    End Sub
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The editing TextBox is reused across cells, so the key filter is first detached and then
        ' attached only for the amount column; otherwise it would stay on description cells or be
        ' attached more than once.
        Dim tb = TryCast(e.Control, TextBox)
        RemoveHandler tb.KeyPress, AddressOf Amount_KeyPress
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            AddHandler tb.KeyPress, AddressOf Amount_KeyPress
        End If
    End Sub
    Private Sub Amount_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Only digits, the dot and Backspace get through; any other key is swallowed.
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' After an amount edit the text is parsed and rewritten in N2 form under the current
        ' culture, e.g. 1500 becomes 1,500.00. Text that does not parse, including an empty cell,
        ' becomes 0.00, and the total is then refreshed.
        If e.ColumnIndex = 4 Then
            With DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
                Dim strValue As String = .Value?.ToString()
                Dim number As Decimal = 0
                If Decimal.TryParse(strValue, number) Then
                    .Value = number.ToString("N2")
                Else
                    .Value = "0.00"
                End If
            End With
            Call CalculateTotal()
        End If
    End Sub
    ''' <summary>
    ''' Sums column 4 through M_listview and writes it with thousands separators into the total box,
    ''' which both save paths read back with CDbl. A failure is shown as a message, not thrown.
    ''' </summary>
    Friend Sub CalculateTotal()
        Try
            With DataGridView1
                Dim datagridview_total As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 4)
                txt_total_amount.Text = M_gn.SafeToDoubleString(datagridview_total, "#,##0.00")
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Clicks on the header row are ignored; column 0 appends a line and column 1 deletes the
        ' clicked line.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            Call add_row()
        ElseIf e.ColumnIndex = 1 Then
            Call delete_row(e.RowIndex)
        End If
    End Sub
    ''' <summary>
    ''' Shows a warning and returns False at the first problem: an empty bill number, or any non-new
    ''' row with a blank description or an amount not above zero.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            M_cd.msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If
        Dim item As String
        Dim total As Double
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For
            item = Convert.ToString(row.Cells(3).Value).Trim()
            total = Val(row.Cells(4).Value)
            If String.IsNullOrEmpty(item) Then
                M_cd.msg_confirm("กรุณากรอกรายการ ให้ครบทุกแถว", "แจ้งเตือน")
                Return False
            End If
            If total <= 0 Then
                M_cd.msg_confirm("ยอดรับต้องมากกว่า 0", "แจ้งเตือน")
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Counts headers that already carry the number; a count above zero means it is taken. The
    ''' query uses the same connection switch as the saves.
    ''' </summary>
    Private Function IsDuplicateBillNumber(billNumber As String) As Boolean
        M_cd.connect()
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_cash_income_header WHERE income_number=@income_number"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@income_number", billNumber)
        Return M_cd.cmd.ExecuteScalar() > 0
    End Function
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateForm() Then Return
        ' The save caption selects the mode. The insert caption, set by Clear_TextBox, adds a new
        ' receipt after a duplicate check. The edit caption updates the header named by header_id.
        ' Any other caption does nothing.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                M_cd.msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_Number.Focus()
                Return
            End If
            Dim confirm = M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
            If confirm = MsgBoxResult.No Then Return
            Call Insert_into()
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If header_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Return
            End If
            Dim confirm = M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
            If confirm = MsgBoxResult.No Then Return
            Call Update_Table()
        End If
    End Sub
    ''' <summary>
    ''' Inserts the header and reads its new identity with SCOPE_IDENTITY in the same batch, then
    ''' writes the lines under that id.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "insert into tbl_cash_income_header (
            income_number,
            income_date,
            total_amount,
            created_by,
            remark
        ) values(
            @income_number,
            @income_date,
            @total_amount,
            @created_by,
            @remark
        );
        SELECT SCOPE_IDENTITY();"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@income_number", Txt_bill_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("@income_date", M_gn.GetdateStart(DateTimePicker1.Value))
        ' The total comes from the formatted total box, not from a fresh sum, so it reflects the
        ' last CalculateTotal run.
        M_cd.cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_amount.Text))
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        Dim result = M_cd.cmd.ExecuteScalar()
        ' A missing or non-integer identity counts as a failed insert, and no lines are written.
        If result Is Nothing OrElse Not Integer.TryParse(result.ToString, 0) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim getid As Integer = Convert.ToInt32(result)
        Call Insert_into_detail(getid)
        If Not detailSaved Then
            ' The new header is removed again, so no receipt is left without its lines.
            M_cd.connect()
            M_cd.cmd = New SqlClient.SqlCommand("delete from tbl_cash_income_header where income_id=@income_id", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            M_cd.cmd.Parameters.AddWithValue("@income_id", getid)
            M_cd.cmd.ExecuteNonQuery()
            Exit Sub
        End If
        ' Reached only once the lines are saved: the open bill list is refreshed, the running
        ' number is recorded, the receipt is previewed, and the form is reset and closed.
        If frm_cash_income_bill.Visible Then frm_cash_income_bill.Search_Data_To_DataGridView1()
        M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)
        M_bill_document.Fuc_Print_Preview_cash_income(getid)
        Call Clear_TextBox()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Updates every header field except the bill number and stamps updated_at. Zero affected rows
    ''' means no header had that id, and the lines are then left alone.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "UPDATE tbl_cash_income_header SET
            income_date=@income_date,
            total_amount=@total_amount,
            created_by=@created_by,
            remark=@remark,
            updated_at=CURRENT_TIMESTAMP
        WHERE income_id=@income_id"
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@income_id", header_id)
        M_cd.cmd.Parameters.AddWithValue("@income_date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("@total_amount", CDbl(txt_total_amount.Text))
        M_cd.cmd.Parameters.AddWithValue("@created_by", Combo_create_by.Text)
        M_cd.cmd.Parameters.AddWithValue("@remark", Txt_Remark.Text)
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        Call Insert_into_detail(header_id)
        ' When the line transaction fails, the form stays open with its input.
        If Not detailSaved Then Exit Sub
        If frm_cash_income_bill.Visible Then frm_cash_income_bill.Search_Data_To_DataGridView1()
        M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
        M_bill_document.Fuc_Print_Preview_cash_income(header_id)
        Call Clear_TextBox()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Replaces all lines of one header: old lines are deleted and each grid row with a description
    ''' is inserted, all in one transaction, and detailSaved reports the outcome.
    ''' </summary>
    Private Sub Insert_into_detail(income_id As Integer) ' Detail
        detailSaved = False
        ' The count of existing lines is read before the transaction begins and only decides
        ' whether the delete runs.
        M_cd.Sql = "select count (*) from tbl_cash_income_detail Where income_id='" & income_id & "'"
        Dim hasOldRows As Boolean = M_cd.cmd_excuteScalar() > 0
        Dim tran As SqlClient.SqlTransaction = Nothing
        Try
            M_cd.connect()
            Dim conn = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            tran = conn.BeginTransaction()
            If hasOldRows Then
                M_cd.Sql = "delete from tbl_cash_income_detail Where income_id='" & income_id & "'"
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, conn, tran)
                M_cd.cmd.ExecuteNonQuery()
            End If
            With DataGridView1
                For i As Integer = 0 To .Rows.Count - 1
                    Dim item = .Rows(i).Cells(3).Value
                    Dim description As String = If(item IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(item.ToString), item.ToString, "")
                    ' Rows with a blank description are skipped, as is a row whose description
                    ' equals the total label. The amount is converted by CDbl from the formatted
                    ' cell text, e.g. "1,500.00" becomes 1500 under a culture that groups with
                    ' commas.
                    If String.IsNullOrEmpty(description) Then Continue For
                    If description = "ยอดรวม" Then Continue For
                    Dim amount As Double = CDbl(.Rows(i).Cells(4).Value)
                    M_cd.Sql = "INSERT INTO tbl_cash_income_detail (
                            income_id,
                            amount,
                            description
                        ) VALUES (
                            @income_id,
                            @amount,
                            @description
                        )"
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, conn, tran)
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("@income_id", income_id)
                    M_cd.cmd.Parameters.AddWithValue("@amount", amount)
                    M_cd.cmd.Parameters.AddWithValue("@description", description)
                    M_cd.cmd.ExecuteNonQuery()
                Next
            End With
            tran.Commit()
            ' Set only after Commit returns, so callers see False for any failure in the delete,
            ' an insert or the commit.
            detailSaved = True
        Catch ex As Exception
            ' The delete and the inserts are rolled back together, so the saved lines stay as they were.
            If tran IsNot Nothing Then
                ' A failing rollback is swallowed so the message for the original error is still
                ' shown.
                Try
                    tran.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
