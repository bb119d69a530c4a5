' Lists pipe billing headers in a grid, filtered by date range, an optional customer, a billing
' status and free text, and opens the entry, edit and print screens from it. The search runs when
' the form activates, on the search button, on Enter in the search box, on a status pick, on reset
' and after a customer is chosen. It builds one SQL batch that returns the billing rows first,
' then one subtotal row per month, then a grand total row. Each grid row's Tag holds billing_id,
' with 0 on summary rows, and GetSelectedID reads it to decide whether the action menu, edit and
' print may proceed.
Imports DevExpress.XtraEditors

Public Class frmPipeBilling_list
    ''' <summary>
    ''' Cell positions used when filling and styling rows. They must follow the order in which
    ''' SetupDataGridView adds columns. Letting users drag columns changes only DisplayIndex, not
    ''' Index, so these stay valid.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const BillingDate As Integer = 2
        Public Const BillingNumber As Integer = 3
        Public Const NextRefNumber As Integer = 4
        Public Const CustomerShortName As Integer = 5
        Public Const CustomerName As Integer = 6
        Public Const DueDate As Integer = 7
        Public Const DaysRemaining As Integer = 8
        Public Const TotalAmount As Integer = 9
        Public Const BillingStatus As Integer = 10
        Public Const CreatedBy As Integer = 11
        Public Const Remark As Integer = 12
    End Class

    ''' <summary>
    ''' Customer filter for the search. Zero means no customer filter. It is set by
    ''' get_data_customer and cleared by reset.
    ''' </summary>
    Friend CustomerID As Integer = 0

    Private Sub frmPipeBilling_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        SetupComboBox(Combo_billing_status, M_pipe_production_process.GetPipeBillingStatusDisplayItems(True))
        ' On a DropDownList combo, setting Text selects the matching item, so this picks the entry
        ' that the search treats as no status filter.
        Combo_billing_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        SetupDataGridView()
    End Sub

    Private Sub SetupComboBox(combo As ComboBox, items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Rebuilds all columns from scratch, so calling it again never duplicates columns. Until it
    ''' has run, Search_data_to_dataGridView1 does nothing.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            Dim buttonColumn As New DataGridViewButtonColumn()
            buttonColumn.HeaderText = "..."
            buttonColumn.Name = "ColumnAction"
            buttonColumn.Text = "..."
            buttonColumn.UseColumnTextForButtonValue = True
            buttonColumn.Width = 40
            .Columns.Add(buttonColumn)

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่วางบิล", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnBillingNo", "เลขที่ใบวางบิล", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnNextRef", "อ้างอิงใบเสร็จ", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnDueDate", "วันครบกำหนด", 95, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDaysRemaining", "วันคงเหลือ", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnNetTotal", "ยอดวางบิล", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะบิล", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' This covers the button column too; clicks on it still raise CellClick, which opens
            ' the action menu.
            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' With the default NotSet, a column inherits the grid's DisplayedCells auto sizing, so the
    ''' given width is only a starting value. Passing None, as the amount column does, keeps the
    ''' width fixed at 140.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment, Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim column As New DataGridViewTextBoxColumn()
        column.Name = name
        column.HeaderText = headerText
        column.AutoSizeMode = autoSizeMode
        column.Width = width
        column.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(column)
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    Private Sub frmPipeBilling_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Combo_billing_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_billing_status.SelectedIndexChanged
        ' The Focused check limits searches to user picks. Text set in code during load and reset
        ' also changes the index, and without the check it would query again; reset already
        ' searches on its own.
        If Combo_billing_status.Focused Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter; marking it handled stops the key from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_billing_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' The default form instance is reused across openings, so it is prepared with Clear_TextBox
    ''' and AddNew mode before each modal show. When the dialog closes this form activates again,
    ''' and the Activated handler refreshes the list.
    ''' </summary>
    Private Sub Create_bil()
        With My.Forms.frmPipeBilling
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_create_bil_Click(sender As Object, e As EventArgs) Handles btn_create_bil.Click
        Create_bil()
    End Sub

    Private Sub btn_create_bil2_Click(sender As Object, e As EventArgs) Handles btn_create_bil2.Click
        Create_bil()
    End Sub

    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        ' The FormMode value tells the customer search form which form opened it.
        With My.Forms.frmPipeCustomer_search_select
            .FormMode = "frmPipeBilling_list"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Looks up the customer by ID, with single quotes doubled inside the literal. If no row
    ''' matches, the current filter and name box stay as they were. On a match it stores the ID,
    ''' shows the name and reruns the search.
    ''' </summary>
    Friend Sub get_data_customer(ByVal CUS_ID As String)
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then Exit Sub
        CustomerID = CInt(dt.Rows(0)("customer_id"))

        txt_cus_name.Text = dt.Rows(0)("customer_name").ToString()

        Search_data_to_dataGridView1()
    End Sub

    Friend Sub Search_data_to_dataGridView1()
        ' Columns are created in Load; without them the positional cell writes below would fail.
        If DataGridView1.Columns.Count = 0 Then Exit Sub

        Dim SqlWhere As String = "WHERE bill.billing_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        If CustomerID > 0 Then SqlWhere &= " AND bill.customer_id = " & CustomerID.ToString()
        ' An empty status or the placeholder entry adds no status condition. Any other display
        ' text is mapped back to its stored code before comparing.
        If Combo_billing_status.Text.Trim() <> "" AndAlso Combo_billing_status.Text.Trim() <> "ทั้งหมด" Then
            SqlWhere &= " AND ISNULL(bill.billing_status, N'') = N'" & M_pipe_production_process.GetPipeBillingStatusCode(Combo_billing_status.Text).Replace("'", "''") & "'"
        End If

        ' Quotes are doubled once here, and the text then matches billing number, customer name,
        ' short name or remark as a substring.
        Dim SearchText As String = txt_search.Text.Trim().Replace("'", "''")
        If SearchText <> "" Then
            SqlWhere &= "
                AND (
                    bill.billing_number LIKE N'%" & SearchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & SearchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & SearchText & "%'
                    OR ISNULL(bill.billing_remark, N'') LIKE N'%" & SearchText & "%'
                )"
        End If

        ' base_data applies the filters once, and all three result sets read from it. Summary rows
        ' fill each column with an empty value so the UNION ALL shapes match. ORDER BY puts every
        ' billing row first, newest month and then highest billing_id first, then the month
        ' subtotals newest first, then the grand total. An aggregate without GROUP BY still yields
        ' one row, so the total row appears even when nothing matches. Its SUM is then NULL, which
        ' the formatting shows as 0.00. In the OUTER APPLY, receipt numbers from non-cancelled
        ' receipts are joined as ", R1, R2", and STUFF drops the first two characters to give "R1,
        ' R2".
        M_cd.Sql = "
            WITH base_data AS
            (
                SELECT
                    bill.billing_id,
                    bill.billing_number,
                    bill.billing_date,
                    FORMAT(bill.billing_date, 'dd MMM yy', 'TH') AS billing_date_th,
                    FORMAT(bill.due_date, 'dd MMM yy', 'TH') AS due_date_th,
                    CASE
                        WHEN bill.due_date IS NULL THEN NULL
                        ELSE DATEDIFF(DAY, CAST(GETDATE() AS DATE), CAST(bill.due_date AS DATE))
                    END AS days_remaining,
                    CONVERT(CHAR(6), bill.billing_date, 112) AS doc_month_key,
                    FORMAT(bill.billing_date, 'MMM yy', 'th-TH') AS doc_month_th,
                    CASE
                        WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                            THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
                        WHEN ISNULL(cus.customer_name, N'') <> N''
                            THEN ISNULL(cus.customer_name, N'')
                        ELSE ISNULL(cus.customer_short_name, N'')
                    END AS customer_display,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(bill.total_amount, 0) AS total_amount,
                    ISNULL(bill.billing_status, N'') AS billing_status,
                    ISNULL(bill.created_by, N'') AS created_by,
                    ISNULL(bill.billing_remark, N'') AS billing_remark,
                    ISNULL(next_ref.next_ref_number, N'') AS next_ref_number
                FROM tbl_pipe_billing_header bill
                LEFT JOIN tbl_pipe_customer cus ON bill.customer_id = cus.customer_id
                OUTER APPLY
                (
                    SELECT STUFF((
                        SELECT DISTINCT N', ' + rh.receipt_number
                        FROM tbl_pipe_receipt_item ri
                        INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
                        WHERE ri.billing_id = bill.billing_id
                          AND ISNULL(rh.receipt_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
                        FOR XML PATH(''), TYPE).value('.', 'NVARCHAR(MAX)'), 1, 2, N'') AS next_ref_number
                ) next_ref
                " & SqlWhere & "
            )
            SELECT
                0 AS sort_group, billing_id AS sort_id, doc_month_key,
                N'DETAIL' AS row_kind,
                billing_id, billing_number, billing_date_th, customer_display, customer_name, customer_short_name,
                due_date_th, days_remaining,
                total_amount, billing_status, created_by, billing_remark, next_ref_number
            FROM base_data
            UNION ALL
            SELECT
                1 AS sort_group, 0 AS sort_id, doc_month_key,
                N'MONTH' AS row_kind,
                0 AS billing_id, N'รวมเดือน ' + MAX(doc_month_th) AS billing_number, N'' AS billing_date_th,
                N'' AS customer_display, N'' AS customer_name, N'' AS customer_short_name,
                N'' AS due_date_th, NULL AS days_remaining,
                SUM(total_amount) AS total_amount, N'' AS billing_status, N'' AS created_by, N'' AS billing_remark, N'' AS next_ref_number
            FROM base_data
            GROUP BY doc_month_key
            UNION ALL
            SELECT
                2 AS sort_group, 0 AS sort_id, N'' AS doc_month_key,
                N'TOTAL' AS row_kind,
                0 AS billing_id, N'รวมทั้งหมด' AS billing_number, N'' AS billing_date_th,
                N'' AS customer_display, N'' AS customer_name, N'' AS customer_short_name,
                N'' AS due_date_th, NULL AS days_remaining,
                SUM(total_amount) AS total_amount, N'' AS billing_status, N'' AS created_by, N'' AS billing_remark, N'' AS next_ref_number
            FROM base_data
            ORDER BY sort_group, doc_month_key DESC, sort_id DESC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        DataGridView1.Rows.Clear()

        ' Row numbers use i + 1 over the whole result. Because billing rows come first, they are
        ' numbered 1 to n without gaps.
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            With DataGridView1.Rows(rowIndex)
                .Height = 28
                Dim rowKind As String = dt.Rows(i)("row_kind").ToString()
                ' Summary rows carry billing_id 0, so GetSelectedID treats them as no selection.
                .Tag = CInt(dt.Rows(i)("billing_id"))
                .Cells(GridColumnIndex.ActionButton).Value = If(rowKind = "DETAIL", "...", "")
                .Cells(GridColumnIndex.RowNo).Value = If(rowKind = "DETAIL", (i + 1).ToString(), "")
                .Cells(GridColumnIndex.BillingDate).Value = dt.Rows(i)("billing_date_th").ToString()
                .Cells(GridColumnIndex.BillingNumber).Value = dt.Rows(i)("billing_number").ToString()
                .Cells(GridColumnIndex.BillingNumber).Style.ForeColor = Color.Blue
                .Cells(GridColumnIndex.NextRefNumber).Value = dt.Rows(i)("next_ref_number").ToString()
                .Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString()
                .Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString()
                .Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString()
                .Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString()
                .Cells(GridColumnIndex.DueDate).Value = dt.Rows(i)("due_date_th").ToString()
                .Cells(GridColumnIndex.DaysRemaining).Value = FormatDaysRemaining(dt.Rows(i)("days_remaining"), dt.Rows(i)("billing_status").ToString())
                ' The raw day count is kept in the Tag beside the formatted text.
                .Cells(GridColumnIndex.DaysRemaining).Tag = dt.Rows(i)("days_remaining")
                .Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i)("total_amount"), "#,##0.00")
                .Cells(GridColumnIndex.BillingStatus).Value = M_pipe_production_process.GetPipeBillingStatusDisplay(dt.Rows(i)("billing_status").ToString())
                .Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString()
                .Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("billing_remark").ToString()
                If rowKind = "DETAIL" Then
                    ApplyStatusColor(DataGridView1.Rows(rowIndex))
                    ApplyDueDateWarning(DataGridView1.Rows(rowIndex), dt.Rows(i)("days_remaining"))
                Else
                    ' Summary rows skip status and due-date coloring; their status and days are
                    ' empty.
                    ApplySummaryRowStyle(DataGridView1.Rows(rowIndex), rowKind)
                End If
            End With
        Next
    End Sub

    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, rowKind As String)
        row.DefaultCellStyle.BackColor = If(rowKind = "TOTAL", Color.FromArgb(230, 230, 230), Color.FromArgb(245, 248, 255))
        row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        row.Cells(GridColumnIndex.BillingNumber).Style.ForeColor = Color.DarkBlue
    End Sub

    Private Sub ApplyStatusColor(row As DataGridViewRow)
        ' The cell holds display text, so it is mapped back to a status code here; this relies on
        ' that round trip matching. Unknown or empty codes fall to the red Else branch.
        Dim statusCode As String = M_pipe_production_process.GetPipeBillingStatusCode(row.Cells(GridColumnIndex.BillingStatus).Value.ToString())
        Select Case statusCode
            Case "PAID"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Green
                row.Cells(GridColumnIndex.NextRefNumber).Style.ForeColor = Color.Green
                row.Cells(GridColumnIndex.DaysRemaining).Style.ForeColor = Color.Green
            Case "BILLED"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Blue
            Case "PARTIAL_PAID"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.DarkOrange
                row.Cells(GridColumnIndex.NextRefNumber).Style.ForeColor = Color.DarkOrange
            Case "CANCELLED"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Red
        End Select
    End Sub

    ''' <summary>
    ''' A paid bill shows its paid text whatever the due date. Otherwise, for example, -5 shows as
    ''' overdue by 5 days, 0 as due today and 12 as 12 days left. NULL or non-numeric input shows as
    ''' empty.
    ''' </summary>
    Private Function FormatDaysRemaining(value As Object, billingStatus As String) As String
        If M_pipe_production_process.GetPipeBillingStatusCode(billingStatus) = "PAID" Then
            Return "ชำระครบแล้ว"
        End If

        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Dim result As Integer = 0
        If Not Integer.TryParse(value.ToString(), result) Then Return ""
        If result < 0 Then Return "เกิน " & Math.Abs(result).ToString() & " วัน"
        If result = 0 Then Return "ครบกำหนดวันนี้"
        Return "อีก " & result.ToString() & " วัน"
    End Function

    ''' <summary>
    ''' Only unpaid, uncancelled bills with a due date are highlighted. For example, -10 gives dark
    ''' red, -3 or 0 red, 2 orange, and 4 or more leaves the default colors.
    ''' </summary>
    Private Sub ApplyDueDateWarning(row As DataGridViewRow, value As Object)
        If value Is Nothing OrElse IsDBNull(value) Then Exit Sub

        Dim statusCode As String = M_pipe_production_process.GetPipeBillingStatusCode(row.Cells(GridColumnIndex.BillingStatus).Value.ToString())
        If statusCode = "PAID" OrElse statusCode = "CANCELLED" Then Exit Sub

        Dim days As Integer = 0
        If Not Integer.TryParse(value.ToString(), days) Then Exit Sub

        Dim warningColor As Color = Color.Empty

        Select Case days
            Case Is <= -7
                warningColor = Color.DarkRed
            Case -6 To -1
                warningColor = Color.Red
            Case 0
                warningColor = Color.Red
            Case 1 To 3
                warningColor = Color.Orange
            Case Else
                Exit Sub
        End Select

        For Each columnIndex As Integer In New Integer() {GridColumnIndex.DueDate, GridColumnIndex.DaysRemaining}
            With row.Cells(columnIndex).Style
                .ForeColor = warningColor
                ' SelectionForeColor keeps the warning color visible while the full row is
                ' selected.
                .SelectionForeColor = warningColor
                .Font = New Font(row.DataGridView.Font, FontStyle.Bold)
            End With
        Next
    End Sub

    Private Function FormatNumberValue(value As Object, formatText As String) As String
        ' NULL, and text that fails to parse (TryParse leaves the result at 0), both format as
        ' 0.00.
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D.ToString(formatText)

        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString(), result)
        Return result.ToString(formatText)
    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            ' The clicked cell is made current first, so GetSelectedID reads this row and not the
            ' earlier one. Summary rows give 0 and open no menu.
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If GetSelectedID() > 0 Then
                ContextMenuStrip1.Show(Cursor.Position)
            End If
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Cancelling here keeps the menu from opening by any route, such as a right-click, when no
        ' billing row is current.
        Dim hasSelectedRow As Boolean = GetSelectedID() > 0
        If Not hasSelectedRow Then
            e.Cancel = True
            Exit Sub
        End If

        M_permiss.ApplyPipeFactoryEditPermission(btn_edit, "3. แก้ไขข้อมูล")
        ' Reaching this line means a billing row is selected, so print is always enabled here.
        btn_print.Enabled = hasSelectedRow
    End Sub

    Private Function GetSelectedID() As Integer
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing Then Return 0

        Dim result As Integer = 0
        Integer.TryParse(DataGridView1.CurrentRow.Tag.ToString(), result)
        Return result
    End Function

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Dim selectedID As Integer = GetSelectedID()
        If selectedID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบวางบิลที่ต้องการแก้ไข", "แจ้งเตือน")
            Exit Sub
        End If

        With My.Forms.frmPipeBilling
            .FormMode = "Edit"
            .EditID = selectedID
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil.Click
        ' The ID is checked before asking Original or Copy, so the user isn't asked for a print
        ' that can't run.
        If GetSelectedID() <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบวางบิลก่อนพิมพ์", "แจ้งเตือน")
            Exit Sub
        End If

        Dim selectedOriginalCopy As String = SelectOriginalCopyText()
        If selectedOriginalCopy = "" Then Exit Sub

        M_pipe_preview_bill.Fuc_Print_preview_billing(GetSelectedID(), selectedOriginalCopy)
    End Sub

    ''' <summary>
    ''' Returns "Original" for Yes and "Copy" for No. Any other result returns an empty string,
    ''' which the caller takes as cancel.
    ''' </summary>
    Private Function SelectOriginalCopyText() As String
        Dim result As MsgBoxResult = MsgBox("เลือกประเภทเอกสารที่ต้องการพิมพ์" & vbCrLf & vbCrLf & _
               "Yes = Original" & vbCrLf & _
               "No = Copy" & vbCrLf & _
               "Cancel = ยกเลิก", _
               MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, _
               "เลือก Original / Copy")

        If result = MsgBoxResult.Yes Then
            Return "Original"
        ElseIf result = MsgBoxResult.No Then
            Return "Copy"
        End If

        Return ""
    End Function

    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click, btn_print_report2.Click
        M_pipe_preview_report.Fuc_Print_ReportPipeBilling_list()
    End Sub

End Class
