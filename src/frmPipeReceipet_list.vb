''' <summary>
''' Lists pipe receipts in a grid, filtered by a receipt-date range, an optional customer, a status
''' and a free-text keyword, and opens the receipt form to add a receipt or edit the selected one.
''' Activation, the search button, Enter in the search box, a user status change, reset and a
''' customer pick all call Search_data_to_dataGridView1, which runs LoadSearchResults under a wait
''' cursor. LoadSearchResults runs one SQL query that returns detail rows, per-month subtotal rows
''' and a grand-total row, each marked by row_kind, and writes them into the grid by fixed column
''' index. Each grid row's Tag holds its receipt_id, which is 0 on summary rows. GetSelectedID reads
''' that Tag back for the action menu, edit, print and layout actions.
''' </summary>
Public Class frmPipeReceipet_list

    ''' <summary>
    ''' Customer filter used by LoadSearchResults. 0 means no customer filter. get_data_customer
    ''' sets it and reset clears it back to 0.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' Cell positions used to read and write row cells. They must match the order in which
    ''' SetupDataGridView adds columns. Users can drag columns to a new place, but that only changes
    ''' DisplayIndex, not Index, so these numbers stay valid.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ReceiptDate As Integer = 2
        Public Const ReceiptNumber As Integer = 3
        Public Const BillingNumber As Integer = 4
        Public Const CustomerShortName As Integer = 5
        Public Const CustomerName As Integer = 6
        Public Const PaymentMethod As Integer = 7
        Public Const PaymentDate As Integer = 8
        Public Const PaymentReference As Integer = 9
        Public Const ReceivedAmount As Integer = 10
        Public Const ReceiptStatus As Integer = 11
        Public Const CreatedBy As Integer = 12
        Public Const Remark As Integer = 13
    End Class

    Private Sub frmPipeReceipet_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of the current month to the last day of the
        ' next month, so receipts dated up to a month ahead are included.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))
        ' DropDownList style means setting Text only takes effect when the text matches one of the
        ' loaded items. LoadSearchResults treats the text ทั้งหมด as "no status filter".
        SetupComboBox(Combo_receipt_status, M_pipe_production_process.GetPipeReceiptStatusDisplayItems(True))
        Combo_receipt_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        ' Columns are built last. Until they exist, Search_data_to_dataGridView1 returns without
        ' querying.
        SetupDataGridView()
    End Sub

    Private Sub SetupComboBox(combo As ComboBox, items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupDataGridView()
        With DataGridView1
            ' Clearing first makes rebuilding the grid repeatable without adding duplicate
            ' columns.
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            ' The button column sits at index 0 (ActionButton). Because
            ' UseColumnTextForButtonValue is set, the button shows the column's Text whatever
            ' value a cell holds.
            Dim _BtnAction As New DataGridViewButtonColumn With {
                .HeaderText = "...",
                .Name = "ColumnAction",
                .Text = "...",
                .UseColumnTextForButtonValue = True,
                .Width = 40
            }
            .Columns.Add(_BtnAction)

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่ใบเสร็จ", 95, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnReceiptNo", "เลขที่ใบเสร็จ", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnBillingNo", "อ้างอิงวางบิล", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPaymentMethod", "ช่องทาง", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPaymentDate", "วันที่ชำระ", 95, DataGridViewContentAlignment.MiddleCenter)
            ' The reference and amount columns use AutoSizeMode None, so they keep their given
            ' width. Every other column is NotSet and follows the grid's DisplayedCells mode.
            AddTextColumn("ColumnPaymentReference", "อ้างอิงการชำระ", 160, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnReceivedAmount", "ยอดรับชำระ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะ", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' Every column, including the button column, is read-only. Clicks are handled in
            ' DataGridView1_CellClick rather than by editing.
            For Each Col As DataGridViewColumn In .Columns
                Col.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' Adds one text column at the end of the grid, so call order decides its index. The default
    ''' NotSet means the column inherits the grid-level auto-size mode.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment, Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim Column As New DataGridViewTextBoxColumn With {
            .Name = name,
            .HeaderText = headerText,
            .AutoSizeMode = autoSizeMode,
            .Width = width
        }
        Column.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(Column)
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    Private Sub frmPipeReceipet_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires every time the form regains focus, for example after a modal receipt or
        ' customer dialog closes. That is how the list refreshes after an edit.
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Combo_receipt_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_receipt_status.SelectedIndexChanged
        ' The Focused check limits searching to choices the user makes. When Load or reset set
        ' Text in code, the combo is not focused, so no extra query runs; reset then searches by
        ' itself.
        If Combo_receipt_status.Focused Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter (character 13) is marked handled, which stops it reaching the text box, and then
        ' runs the search.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' Clears all filters except the date range, which keeps its current values.
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_receipt_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Create_bil()
        With frmPipeReceipet
            ' The shared default instance of frmPipeReceipet is reused, so its fields are cleared
            ' before the mode is set. When the modal dialog closes, this form's Activated handler
            ' reloads the list.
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
        With frmPipeCustomer_search_select
            ' FormMode tells the customer picker which form opened it.
            .FormMode = "frmPipeReceipet_list"
            .ShowDialog()
        End With
    End Sub

    Friend Sub get_data_customer(ByVal CUS_ID As String)
        ' Any single quote in CUS_ID is doubled so the id stays inside the SQL string literal.
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim DtCustomer As DataTable = M_cd.cmd_excuteTeDataTable
        ' When no customer matches, CustomerID and the displayed name keep their old values and no
        ' search runs.
        If DtCustomer.Rows.Count = 0 Then
            Return
        End If

        CustomerID = CInt(DtCustomer.Rows(0)("customer_id"))
        txt_cus_name.Text = DtCustomer.Rows(0)("customer_name").ToString
        Search_data_to_dataGridView1()
    End Sub

    Friend Sub Search_data_to_dataGridView1()
        If DataGridView1.Columns.Count = 0 Then
            Return
        End If

        ' The previous cursor state is saved so the Finally block can restore it, even if the
        ' query throws.
        Dim PrevCursor As Cursor = Cursor.Current
        Dim PrevWaitCursor As Boolean = UseWaitCursor

        Try
            UseWaitCursor = True
            Cursor.Current = Cursors.WaitCursor
            LoadSearchResults()
        Finally
            UseWaitCursor = PrevWaitCursor
            Cursor.Current = PrevCursor
        End Try
    End Sub

    Private Sub LoadSearchResults()
        ' Both picker values go through GetdateStart, and BETWEEN includes both ends of the range.
        Dim WhereQuery As String = "WHERE rh.receipt_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        ' The customer id is an Integer, so it is added to the SQL as a number without quotes.
        If CustomerID > 0 Then
            WhereQuery += " AND rh.customer_id = " & CustomerID.ToString
        End If

        If Combo_receipt_status.Text.Trim <> "" AndAlso Combo_receipt_status.Text.Trim <> "ทั้งหมด" Then
            ' The selected display text is turned back into a status code. ISNULL makes a NULL
            ' status compare as an empty string.
            WhereQuery += " AND ISNULL(rh.receipt_status, N'') = N'" & M_pipe_production_process.GetPipeReceiptStatusCode(Combo_receipt_status.Text).Replace("'", "''") & "'"
        End If

        ' The keyword has single quotes doubled and is matched as a substring against six receipt
        ' and customer columns. ISNULL lets rows with NULL columns still match on the others.
        Dim SearchKeyword As String = txt_search.Text.Trim.Replace("'", "''")
        If SearchKeyword <> "" Then
            WhereQuery += "
                AND (
                    rh.receipt_number LIKE N'%" & SearchKeyword & "%'
                    OR ISNULL(rh.billing_number, N'') LIKE N'%" & SearchKeyword & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & SearchKeyword & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & SearchKeyword & "%'
                    OR ISNULL(rh.payment_reference, N'') LIKE N'%" & SearchKeyword & "%'
                    OR ISNULL(rh.receipt_remark, N'') LIKE N'%" & SearchKeyword & "%'
                )"
        End If

        ' UNION ALL stacks three parts: detail rows (sort_group 0), one subtotal per yyyymm month
        ' key (sort_group 1) and one grand total (sort_group 2). The ORDER BY puts all detail rows
        ' first, newest month first and higher receipt_id first within a month. All month
        ' subtotals follow, newest first, and the total comes last. The grand total has no GROUP
        ' BY, so it still returns one row when nothing matches, with a NULL sum. The month part
        ' returns no rows in that case.
        M_cd.Sql = "
            WITH base_data AS
            (
                SELECT
                    rh.receipt_id,
                    rh.receipt_number,
                    rh.receipt_date,
                    FORMAT(rh.receipt_date, 'dd MMM yy', 'TH') AS receipt_date_th,
                    CONVERT(CHAR(6), rh.receipt_date, 112) AS doc_month_key,
                    FORMAT(rh.receipt_date, 'MMM yy', 'th-TH') AS doc_month_th,
                    ISNULL(rh.billing_number, N'') AS billing_number,
                    CASE
                        WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                            THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
                        WHEN ISNULL(cus.customer_name, N'') <> N''
                            THEN ISNULL(cus.customer_name, N'')
                        ELSE ISNULL(cus.customer_short_name, N'')
                    END AS customer_display,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(rh.payment_method, N'') AS payment_method,
                    FORMAT(rh.payment_date, 'dd MMM yy', 'TH') AS payment_date_th,
                    ISNULL(rh.payment_reference, N'') AS payment_reference,
                    ISNULL(rh.received_amount, 0) AS received_amount,
                    ISNULL(rh.receipt_status, N'') AS receipt_status,
                    ISNULL(rh.created_by, N'') AS created_by,
                    ISNULL(rh.receipt_remark, N'') AS receipt_remark
                FROM tbl_pipe_receipt_header rh
                LEFT JOIN tbl_pipe_customer cus ON rh.customer_id = cus.customer_id
                " & WhereQuery & "
            )
            SELECT
                0 AS sort_group, receipt_id AS sort_id, doc_month_key,
                N'DETAIL' AS row_kind,
                receipt_id, receipt_number, receipt_date_th, billing_number, customer_display, customer_short_name, customer_name,
                payment_method, payment_date_th, payment_reference, received_amount, receipt_status, created_by, receipt_remark
            FROM base_data
            UNION ALL
            SELECT
                1 AS sort_group, 0 AS sort_id, doc_month_key,
                N'MONTH' AS row_kind,
                0 AS receipt_id, N'รวมเดือน ' + MAX(doc_month_th) AS receipt_number, N'' AS receipt_date_th,
                N'' AS billing_number, N'' AS customer_display, N'' AS customer_short_name, N'' AS customer_name,
                N'' AS payment_method, N'' AS payment_date_th, N'' AS payment_reference, SUM(received_amount) AS received_amount,
                N'' AS receipt_status, N'' AS created_by, N'' AS receipt_remark
            FROM base_data
            GROUP BY doc_month_key
            UNION ALL
            SELECT
                2 AS sort_group, 0 AS sort_id, N'' AS doc_month_key,
                N'TOTAL' AS row_kind,
                0 AS receipt_id, N'รวมทั้งหมด' AS receipt_number, N'' AS receipt_date_th,
                N'' AS billing_number, N'' AS customer_display, N'' AS customer_short_name, N'' AS customer_name,
                N'' AS payment_method, N'' AS payment_date_th, N'' AS payment_reference, SUM(received_amount) AS received_amount,
                N'' AS receipt_status, N'' AS created_by, N'' AS receipt_remark
            FROM base_data
            ORDER BY sort_group, doc_month_key DESC, sort_id DESC
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Rows are cleared just before refilling, so a failing query leaves the previous results
        ' on screen.
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            ' Rows are added one by one and cells are set by GridColumnIndex, so the grid is never
            ' data-bound to dt.
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
            Dim RowKind As String = dt.Rows(i)("row_kind").ToString()

            row.Height = 28
            ' receipt_id is 0 on MONTH and TOTAL rows. That makes GetSelectedID return 0 for them,
            ' which blocks the action menu, edit and print.
            row.Tag = CInt(dt.Rows(i)("receipt_id"))

            row.Cells(GridColumnIndex.ActionButton).Value = If(RowKind = "DETAIL", "...", "")
            ' Detail rows come first in dt, so i + 1 numbers them 1 to n with no gaps. Summary
            ' rows get no number.
            row.Cells(GridColumnIndex.RowNo).Value = If(RowKind = "DETAIL", (i + 1).ToString(), "")
            row.Cells(GridColumnIndex.ReceiptDate).Value = dt.Rows(i)("receipt_date_th").ToString()
            row.Cells(GridColumnIndex.ReceiptNumber).Value = dt.Rows(i)("receipt_number").ToString()
            row.Cells(GridColumnIndex.ReceiptNumber).Style.ForeColor = Color.Blue
            row.Cells(GridColumnIndex.BillingNumber).Value = dt.Rows(i)("billing_number").ToString()
            row.Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString()
            row.Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString()
            row.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString()
            row.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString()
            row.Cells(GridColumnIndex.PaymentMethod).Value = dt.Rows(i)("payment_method").ToString()
            row.Cells(GridColumnIndex.PaymentDate).Value = dt.Rows(i)("payment_date_th").ToString()
            row.Cells(GridColumnIndex.PaymentReference).Value = dt.Rows(i)("payment_reference").ToString()
            row.Cells(GridColumnIndex.PaymentReference).ToolTipText = dt.Rows(i)("payment_reference").ToString()
            ' The amount is formatted as text. For example, 1234.5 becomes "1,234.50", and the
            ' NULL sum on an empty total row becomes "0.00".
            row.Cells(GridColumnIndex.ReceivedAmount).Value = FormatNumberValue(dt.Rows(i)("received_amount"), "#,##0.00")
            ' The cell holds display text. ApplyStatusColor maps it back to a code to pick the
            ' colour.
            row.Cells(GridColumnIndex.ReceiptStatus).Value = M_pipe_production_process.GetPipeReceiptStatusDisplay(dt.Rows(i)("receipt_status").ToString())
            row.Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString()
            row.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("receipt_remark").ToString()

            If RowKind = "DETAIL" Then
                ApplyStatusColor(row)
            Else
                ApplySummaryRowStyle(row, RowKind)
            End If
        Next
    End Sub

    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, rowKind As String)
        ' The TOTAL row is light grey and MONTH rows are a pale blue. Both are drawn in bold,
        ' built from the grid's current font.
        row.DefaultCellStyle.BackColor = If(rowKind = "TOTAL", Color.FromArgb(230, 230, 230), Color.FromArgb(245, 248, 255))
        row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        row.Cells(GridColumnIndex.ReceiptNumber).Style.ForeColor = Color.DarkBlue
    End Sub

    Private Sub ApplyStatusColor(row As DataGridViewRow)
        ' RECEIVED shows green and CANCELLED shows grey. Any other code, including an empty
        ' status, shows red.
        Select Case M_pipe_production_process.GetPipeReceiptStatusCode(row.Cells(GridColumnIndex.ReceiptStatus).Value.ToString())
            Case "RECEIVED"
                row.Cells(GridColumnIndex.ReceiptStatus).Style.ForeColor = Color.Green
            Case "CANCELLED"
                row.Cells(GridColumnIndex.ReceiptStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.ReceiptStatus).Style.ForeColor = Color.Red
        End Select
    End Sub

    Private Function FormatNumberValue(value As Object, formatText As String) As String
        ' Nothing or DBNull gives the formatted zero. Text that fails to parse also leaves
        ' NumberValue at 0, for example "0.00".
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D.ToString(formatText)
        End If

        Dim NumberValue As Decimal = 0D
        ' Decimal.TryParse without a culture argument reads the value using the current culture.
        Decimal.TryParse(value.ToString, NumberValue)
        Return NumberValue.ToString(formatText)
    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A negative index means the header row or header column was clicked.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
            Return
        End If

        If e.ColumnIndex = GridColumnIndex.ActionButton Then
            ' Setting CurrentCell moves CurrentRow to the clicked row, so GetSelectedID and the
            ' menu actions work on that receipt.
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If GetSelectedID() <= 0 Then
                Return
            End If
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Opening is cancelled when no detail row is selected, so summary rows and an empty grid
        ' never show the menu.
        Dim HasSelection As Boolean = GetSelectedID() > 0

        If Not HasSelection Then
            e.Cancel = True
            Return
        End If

        M_permiss.ApplyPipeFactoryEditPermission(btn_edit, "3. แก้ไขข้อมูล")
        btn_print.Enabled = HasSelection
    End Sub

    Private Function GetSelectedID() As Integer
        ' Returns 0 when there is no current row or Tag, or when Tag does not parse as an integer.
        ' Callers treat anything 0 or below as "nothing selected".
        If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Tag Is Nothing Then
            Return 0
        End If

        Dim SelectedID As Integer = 0
        Integer.TryParse(DataGridView1.CurrentRow.Tag.ToString(), SelectedID)
        Return SelectedID
    End Function

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Dim SelectedID As Integer = GetSelectedID()
        If SelectedID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบเสร็จรับเงินที่ต้องการแก้ไข", "แจ้งเตือน")
            Return
        End If

        ' Reuses the shared frmPipeReceipet instance in Edit mode. When it closes, Activated
        ' reloads the list.
        With frmPipeReceipet
            .FormMode = "Edit"
            .EditID = SelectedID
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs) Handles btn_print_preview_bil.Click
        Dim SelectedID As Integer = GetSelectedID()
        If SelectedID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกใบเสร็จรับเงินก่อนพิมพ์", "แจ้งเตือน")
            Return
        End If

        ' The print preview receives the receipt_id read from the row Tag.
        M_pipe_preview_bill.Fuc_Print_preview_Receipet(SelectedID)
    End Sub

    ''' <summary>
    ''' Handles both report buttons. The report call takes no filter values from this form.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click, btn_print_report2.Click
        M_pipe_preview_report.Fuc_Print_ReportPipeReceipet_list()
    End Sub

    Private Sub btn_LayoutSetting_Click(sender As Object, e As EventArgs) Handles btn_LayoutSetting.Click
        With frmPipePrintLayoutSetting
            .ReportName = "Print_preview_Receipet"
            ' PreviewID can be 0 here, because no selection check is made before opening the
            ' layout form.
            .PreviewID = GetSelectedID()
            .ShowDialog()
        End With
    End Sub
End Class
