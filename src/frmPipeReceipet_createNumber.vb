Imports System.Data.SqlClient

Public Class frmPipeReceipet_createNumber
    ''' <summary>
    ''' Holds one existing receipt as read by LoadUsedReceipts. DocumentDate stays Nothing when the
    ''' database date is NULL, and such rows are never hidden by the date-range filter in
    ''' LoadNumberRows.
    ''' </summary>
    Private Class UsedReceiptInfo
        Public Property Number As String
        Public Property DocumentDate As Date?
        Public Property DateText As String
        Public Property Customer As String
        Public Property Status As String
    End Class

    ''' <summary>
    ''' Supplied by the caller before the form is shown. Its year sets the period code and the
    ''' default date-picker range, and it is passed to the legacy save and to the final availability
    ''' check.
    ''' </summary>
    Friend Property DocumentDate As Date = Today
    ''' <summary>
    ''' The caller reads this after DialogResult.OK. It is cleared on load and set only in
    ''' SelectCurrentNumber, after the database recheck passes.
    ''' </summary>
    Friend Property SelectedReceipetNumber As String = ""

    ''' <summary>
    ''' These texts are written into column 1 and compared against both column 1 and the status
    ''' combo text, so all three must use the same strings.
    ''' </summary>
    Private Const NumberStatusAvailable As String = "เลขว่าง"
    Private Const NumberStatusUsed As String = "ใช้แล้ว"

    ''' <summary>
    ''' _legacy, _highWater and _digits are filled from the period's control row. _displayUntil is
    ''' the user-requested upper bound, where 0 means none. _loading blocks LoadNumberRows while
    ''' Load sets up controls whose events reach FilterChanged.
    ''' </summary>
    Private _periodCode As String = ""
    Private _legacy As Integer
    Private _highWater As Integer
    Private _digits As Integer = 4
    Private _displayUntil As Integer
    Private _loading As Boolean = True

    ''' <summary>
    ''' Every query calls this, so each one first calls M_cd.connect, picks Cn or Cn2 by the
    ''' setting, opens it if needed and ensures the control table. The connection is returned
    ''' without being disposed.
    ''' </summary>
    Private Function GetActiveConnection() As SqlConnection
        M_cd.connect()
        Dim cn As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        If cn.State <> ConnectionState.Open Then cn.Open()
        EnsurePipeReceiptNumberControlTable(cn)
        Return cn
    End Function

    Private Sub frmPipeReceipet_createNumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConfigurePipeLegacyNumberInput(Numeric_legacy_last)

        Try
            Me.Icon = My.Resources.Home_icon
            SelectedReceipetNumber = ""
            ' This must run before any query, because LoadControlValues and LoadUsedReceipts both
            ' filter on _periodCode.
            _periodCode = GetPipeInvoicePeriodCode(DocumentDate)

            lbl_legacy.Text = "เลขลำดับล่าสุด (ไม่รวมปี) :"
            lbl_setting_note.Text = "กรอกเฉพาะลำดับ เช่น 545 สำหรับ " & FormatPipeReceiptNumber(_periodCode, 545, 4) & " ไม่ต้องใส่ RC หรือปี " & _periodCode & " ระบบจะเติมให้อัตโนมัติ"
            ' Adding 543 shows the Buddhist-era year; for example, 2024 is shown as 2567.
            lbl_period_value.Text = _periodCode & " (พ.ศ. " & (DocumentDate.Year + 543).ToString() & ")"
            Lbl_Title.Text = "เลือกเลขที่ใบเสร็จรับเงิน (RC)"
            Me.Text = Lbl_Title.Text

            ' The pickers default to the whole calendar year of DocumentDate, so used receipts
            ' dated outside that year stay hidden until the range is widened.
            DateTimePicker1.Value = New Date(DocumentDate.Year, 1, 1)
            DateTimePicker2.Value = New Date(DocumentDate.Year, 12, 31)

            Combo_status.Items.Clear()
            Combo_status.Items.AddRange({"ทั้งหมด", NumberStatusAvailable, NumberStatusUsed})
            ' Setting SelectedIndex raises FilterChanged, but _loading is still True, so no reload
            ' happens yet.
            Combo_status.SelectedIndex = 0

            With DataGridView1
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .ReadOnly = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                .Font = New Font("Tahoma", 10, FontStyle.Regular)
                ' LoadNumberRows fills cells 0 to 4 by index. Sorting is disabled because rows are
                ' added deliberately in descending number order.
                .Columns(0).HeaderText = "เลขที่ใบเสร็จรับเงิน"
                .Columns(4).HeaderText = "สถานะใบเสร็จรับเงิน"
                For Each col As DataGridViewColumn In .Columns
                    col.SortMode = DataGridViewColumnSortMode.NotSortable
                Next
            End With

            ' The period's control row is ensured and committed before LoadControlValues reads it.
            ' If anything here throws, _loading stays True and the filter events never reload the
            ' grid.
            Dim cn As SqlConnection = GetActiveConnection()
            Using tran As SqlTransaction = cn.BeginTransaction()
                EnsurePipeReceiptPeriodControl(_periodCode, cn, tran)
                tran.Commit()
            End Using

            LoadControlValues()
            ' _loading is cleared only after the control values are loaded; LoadNumberRows then
            ' runs once explicitly.
            _loading = False
            LoadNumberRows()
        Catch ex As Exception
            msg_confirm("โหลดเลขที่ใบเสร็จรับเงินผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' If no control row matches, the fields keep their earlier values (initially 0, 0 and 4). The
    ''' digit count is never below 4.
    ''' </summary>
    Private Sub LoadControlValues()
        Using cmd As New SqlCommand("SELECT legacy_last_number, high_water_number, digit_count FROM tbl_pipe_receipt_number_control WHERE period_code = @period", GetActiveConnection())
            cmd.Parameters.AddWithValue("@period", _periodCode)
            Using reader As SqlDataReader = cmd.ExecuteReader()
                If reader.Read() Then
                    _legacy = CInt(reader("legacy_last_number"))
                    _highWater = CInt(reader("high_water_number"))
                    _digits = Math.Max(4, CInt(reader("digit_count")))
                End If
            End Using
        End Using
        ' Maximum is set before Value, and the legacy value is clamped into 0..9999; for example,
        ' a stored 12000 displays as 9999.
        Numeric_legacy_last.Maximum = 9999D
        Numeric_legacy_last.Value = Math.Min(Numeric_legacy_last.Maximum, CDec(Math.Max(0, _legacy)))
    End Sub

    ''' <summary>
    ''' Receipts are matched with hyphens removed against "RC" plus the period code. Numbers that
    ''' TryParsePipeReceiptNumber rejects are skipped. Results are keyed by sequence number, so when
    ''' two rows share a number, the last one read wins.
    ''' </summary>
    Private Function LoadUsedReceipts() As Dictionary(Of Integer, UsedReceiptInfo)
        Dim result As New Dictionary(Of Integer, UsedReceiptInfo)
        Dim number As Integer
        Using cmd As New SqlCommand("
            SELECT rh.receipt_number, rh.receipt_date,
                CASE WHEN rh.receipt_date IS NULL THEN N'' ELSE FORMAT(rh.receipt_date, 'dd/MM/yyyy', 'th-TH') END AS date_text,
                ISNULL(c.customer_name, N'') AS customer_name, ISNULL(rh.receipt_status, N'') AS receipt_status
            FROM tbl_pipe_receipt_header rh
            LEFT JOIN tbl_pipe_customer c ON c.customer_id = rh.customer_id
            WHERE REPLACE(rh.receipt_number, N'-', N'') LIKE @doc_prefix + N'%'
        ", GetActiveConnection())
            cmd.Parameters.AddWithValue("@doc_prefix", "RC" & _periodCode)
            Using reader As SqlDataReader = cmd.ExecuteReader()
                Do While reader.Read()
                    Dim receiptNumber As String = reader("receipt_number").ToString().Trim()
                    If Not TryParsePipeReceiptNumber(receiptNumber, _periodCode, number) Then Continue Do
                    result(number) = New UsedReceiptInfo With {
                        .Number = receiptNumber,
                        .DocumentDate = If(IsDBNull(reader("receipt_date")), CType(Nothing, Date?), CDate(reader("receipt_date"))),
                        .DateText = reader("date_text").ToString(),
                        .Customer = reader("customer_name").ToString(),
                        .Status = GetPipeReceiptStatusDisplay(reader("receipt_status").ToString())
                    }
                Loop
            End Using
        End Using
        Return result
    End Function

    Private Sub LoadNumberRows()
        If _loading OrElse _periodCode = "" Then Return
        Dim oldCursor As Cursor = Cursor.Current
        Try
            Cursor.Current = Cursors.WaitCursor
            LoadControlValues()
            Dim usedItems As Dictionary(Of Integer, UsedReceiptInfo) = LoadUsedReceipts()
            GroupBoxSetting.Visible = True
            ' usedMax is 0 when the period has no receipts yet.
            Dim usedMax As Integer = If(usedItems.Count = 0, 0, usedItems.Keys.Max())
            ' The window ends one past the highest known number. For example, legacy 545,
            ' high-water 550 and usedMax 548 give 551, capped at 99999999. A larger _displayUntil
            ' set via btn_show_to can only raise the end, never lower it.
            Dim displayUntil As Integer = Math.Min(99999999, Math.Max(_legacy, Math.Max(_highWater, usedMax)) + 1)
            displayUntil = Math.Max(displayUntil, _displayUntil)
            Numeric_show_to.Value = displayUntil
            ' The window spans at most 2000 numbers and starts above legacy. For example, an end
            ' of 3000 with legacy 545 starts at 1001.
            Dim displayFrom As Integer = Math.Max(_legacy + 1, displayUntil - 1999)
            Dim selectedNumber As Integer
            Dim filterText As String = txt_search.Text.Trim()
            ' Search text may be a full receipt number or a bare integer. It is accepted only if
            ' it lies in 1..99999999 and is either above legacy or already used. The window then
            ' collapses to that single number. Otherwise selectedNumber is 0, and the text acts as
            ' a substring filter further down.
            If TryParsePipeReceiptNumber(filterText, _periodCode, selectedNumber) OrElse Integer.TryParse(filterText, selectedNumber) Then
                If selectedNumber > 0 AndAlso selectedNumber <= 99999999 AndAlso (selectedNumber > _legacy OrElse usedItems.ContainsKey(selectedNumber)) Then
                    displayFrom = selectedNumber
                    displayUntil = selectedNumber
                Else
                    selectedNumber = 0
                End If
            End If
            ' The SortedSet merges used numbers, even those outside the window, with the window
            ' range without duplicates. Reverse() lists the highest first.
            Dim numbers As New SortedSet(Of Integer)(usedItems.Keys)
            For n As Integer = displayFrom To displayUntil : numbers.Add(n) : Next

            DataGridView1.Rows.Clear()
            For Each number In numbers.Reverse()
                If selectedNumber > 0 AndAlso number <> selectedNumber Then Continue For
                Dim used As UsedReceiptInfo = Nothing
                Dim isUsed As Boolean = usedItems.TryGetValue(number, used)
                ' Unused numbers at or below legacy are never offered.
                If Not isUsed AndAlso number <= _legacy Then Continue For
                Dim status As String = If(isUsed, NumberStatusUsed, NumberStatusAvailable)
                If Combo_status.Text <> "ทั้งหมด" AndAlso Combo_status.Text <> status Then Continue For
                ' The date range applies only to used rows that have a date.
                If isUsed AndAlso used.DocumentDate.HasValue AndAlso (used.DocumentDate.Value.Date < DateTimePicker1.Value.Date OrElse used.DocumentDate.Value.Date > DateTimePicker2.Value.Date) Then Continue For
                ' Used rows show the stored text, hyphens included. Available rows are formatted
                ' from the period code and _digits.
                Dim numberText As String = If(isUsed, used.Number, FormatPipeReceiptNumber(_periodCode, number, _digits))
                ' The case-insensitive substring filter applies only when the search text did not
                ' resolve to a single number.
                If filterText <> "" AndAlso selectedNumber <= 0 AndAlso numberText.IndexOf(filterText, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For

                Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.Rows.Add())
                row.Tag = number
                row.Cells(0).Value = numberText
                row.Cells(1).Value = status
                If isUsed Then
                    row.Cells(2).Value = used.DateText
                    row.Cells(3).Value = used.Customer
                    row.Cells(4).Value = used.Status
                    row.DefaultCellStyle.BackColor = Color.Gainsboro
                    row.DefaultCellStyle.ForeColor = Color.DimGray
                Else
                    row.Cells(0).Style.ForeColor = Color.Blue
                    row.Cells(1).Style.ForeColor = Color.Green
                End If
            Next

            ' The label reports the window bounds, which equal the searched number when the search
            ' collapsed the window.
            lbl_alert.Text = "เลือกได้เฉพาะเลขว่าง | แสดงลำดับ " & displayFrom.ToString("#,##0") & " ถึง " & displayUntil.ToString("#,##0") & " (เลขว่างสูงสุด 2,000 แถว)"
        Catch ex As Exception
            msg_confirm("โหลดรายการเลขที่ใบเสร็จรับเงินผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = oldCursor
        End Try
    End Sub

    Private Sub btn_save_legacy_Click(sender As Object, e As EventArgs) Handles btn_save_legacy.Click
        ' Permission is checked first. ValidatePipeReceiptLegacyRunning runs before the
        ' confirmation prompt, and its exceptions land in the Catch below.
        If Not RequirePipePhase2Permission("pipe_factory_edit", "กำหนดเลขใบเสร็จรับเงินล่าสุดจากระบบเดิม") Then Return
        Dim legacyValue As Integer = Decimal.ToInt32(Numeric_legacy_last.Value)
        Try
            ValidatePipeReceiptLegacyRunning(DocumentDate, legacyValue)
            If confirm("กำหนดเลขลำดับล่าสุดจากระบบเดิมเป็น " & legacyValue.ToString("#,##0") & " ใช่หรือไม่ ?" & vbCrLf & "เลขใบเสร็จล่าสุดคือ " & FormatPipeReceiptNumber(_periodCode, legacyValue, _digits) & vbCrLf & "ระบบจะคำนวณเลขถัดไปจากเลขเดิมล่าสุดและเลขที่ใช้งานแล้ว", "ยืนยัน") = MsgBoxResult.No Then Return

            Dim cn As SqlConnection = GetActiveConnection()
            Using tran As SqlTransaction = cn.BeginTransaction()
                SavePipeReceiptLegacyNumber(DocumentDate, legacyValue, GetPipeCurrentAccountFullName(), cn, tran)
                tran.Commit()
            End Using
            ' Resetting to 0 lets the window be recomputed from the newly saved legacy value
            ' instead of an old Show-to bound.
            _displayUntil = 0
            LoadNumberRows()
            msg_ok("บันทึกเลขใบเสร็จรับเงินล่าสุดจากระบบเดิมแล้ว", "สำเร็จ")
        Catch ex As Exception
            msg_confirm("บันทึกเลขระบบเดิมผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub btn_show_to_Click(sender As Object, e As EventArgs) Handles btn_show_to.Click
        ' This value becomes a lower bound on the window end for every later reload, until a
        ' legacy save resets it.
        _displayUntil = Decimal.ToInt32(Numeric_show_to.Value)
        LoadNumberRows()
    End Sub

    ''' <summary>
    ''' Every filter change re-queries the database instead of filtering rows already in the grid.
    ''' </summary>
    Private Sub FilterChanged(sender As Object, e As EventArgs) Handles txt_search.TextChanged, Combo_status.SelectedIndexChanged, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        LoadNumberRows()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then SelectCurrentNumber()
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        SelectCurrentNumber()
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SelectCurrentNumber()
        If DataGridView1.CurrentRow Is Nothing Then
            msg_confirm("กรุณาเลือกเลขที่ใบเสร็จรับเงิน", "แจ้งเตือน")
            Return
        End If
        Dim row As DataGridViewRow = DataGridView1.CurrentRow
        ' The first check uses the grid's status text. The database is rechecked below, because
        ' the grid may be stale.
        If row.Cells(1).Value.ToString() <> NumberStatusAvailable Then
            msg_confirm("เลขที่ใบเสร็จรับเงินนี้ถูกใช้แล้ว กรุณาเลือกเลขว่าง", "แจ้งเตือน")
            Return
        End If
        Try
            Dim receiptNumber As String = row.Cells(0).Value.ToString()
            ' The recheck runs with no transaction. If the number was taken meanwhile, the grid is
            ' reloaded and the form stays open.
            If Not IsPipeReceiptNumberAvailable(receiptNumber, DocumentDate, GetActiveConnection(), Nothing, 0) Then
                msg_confirm("เลขนี้เพิ่งถูกใช้งาน กรุณาเลือกเลขใหม่", "แจ้งเตือน")
                LoadNumberRows()
                Return
            End If
            ' Only after both checks pass is the number exposed to the caller and the dialog
            ' closed with OK.
            SelectedReceipetNumber = receiptNumber
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            msg_confirm("ตรวจสอบเลขที่ใบเสร็จรับเงินผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
