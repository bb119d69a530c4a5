' Shows the running billing numbers of the period that DocumentDate falls in, and lets the user
' pick a free one. On load the form makes sure a control row exists for the period, in its own
' transaction. It then reads the legacy, high-water and digit settings, plus every billing header
' whose BL or BN number belongs to the period. From these it builds a grid of up to 2,000 numbers
' counting down, each marked used or available. Each filter change rebuilds the grid through
' LoadNumberRows, and choosing a row re-checks the number against the database before returning it
' in SelectedBillingNumber with DialogResult OK.
Imports System.Data.SqlClient

Partial Public Class frmPipeBilling_createNumber

    Friend Property DocumentDate As Date = Today
    ''' <summary>
    ''' Holds the chosen number once the dialog closes with OK. Load resets it to empty, so a
    ''' cancelled dialog returns "".
    ''' </summary>
    Friend Property SelectedBillingNumber As String = ""

    Private Const NumberStatusAvailable As String = "เลขว่าง"
    Private Const NumberStatusUsed As String = "ใช้แล้ว"

    ''' <summary>
    ''' Period code derived from DocumentDate. It is used as the BL/BN prefix and as the key into
    ''' tbl_pipe_billing_number_control.
    ''' </summary>
    Private _periodCode As String = ""
    Private _legacy As Integer
    Private _highWater As Integer
    ''' <summary>
    ''' Kept when the control table has no row for the period. A stored value is raised to at least
    ''' 4.
    ''' </summary>
    Private _digits As Integer = 4
    ''' <summary>
    ''' Upper bound the user asked for through btn_show_to; 0 means none. LoadNumberRows never shows
    ''' fewer numbers than its own suggested bound.
    ''' </summary>
    Private _displayUntil As Integer
    ''' <summary>
    ''' Stays True until Load finishes. Setting Combo_status.SelectedIndex and the date pickers
    ''' during Load raises FilterChanged, which would otherwise query before the period control row
    ''' exists.
    ''' </summary>
    Private _loading As Boolean = True

    ''' <summary>
    ''' Row of an existing billing header, keyed in LoadUsedBillings by its parsed running number.
    ''' DocumentDate drives the date filter, and DateText is the display copy formatted by the
    ''' server.
    ''' </summary>
    Private Class UsedBillingInfo
        Public Property Number As String
        Public Property DocumentDate As Date?
        Public Property DateText As String
        Public Property Customer As String
        Public Property Status As String
    End Class

    ''' <summary>
    ''' Called before every query. Each call runs connect(), picks Cn or Cn2 from
    ''' Swicht_ConnectionString_Control, opens it if needed and runs
    ''' EnsurePipeBillingNumberControlTable, then leaves the connection open for the next caller.
    ''' </summary>
    Private Function GetActiveConnection() As SqlConnection
        connect()
        Dim active_cn As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)

        If active_cn.State <> ConnectionState.Open Then
            active_cn.Open()
        End If

        EnsurePipeBillingNumberControlTable(active_cn)
        Return active_cn
    End Function

    Private Sub frmPipeBilling_createNumber_Load(sender As Object, e As EventArgs) Handles Me.Load
        ConfigurePipeLegacyNumberInput(Numeric_legacy_last)

        Try
            Me.Icon = My.Resources.Home_icon
            SelectedBillingNumber = ""
            _periodCode = GetPipeInvoicePeriodCode(DocumentDate)
            ' Shows the period code together with the Buddhist Era year, which is the Gregorian
            ' year plus 543.
            lbl_period_value.Text = _periodCode & " (พ.ศ. " & (DocumentDate.Year + 543).ToString() & ")"

            Lbl_Title.Text = "เลือกเลขที่ใบวางบิล (BN)"
            Me.Text = Lbl_Title.Text

            ' The date filter defaults to the whole calendar year of DocumentDate.
            DateTimePicker1.Value = New Date(DocumentDate.Year, 1, 1)
            DateTimePicker2.Value = New Date(DocumentDate.Year, 12, 31)

            Combo_status.Items.Clear()
            Combo_status.Items.AddRange(New Object() {"ทั้งหมด", NumberStatusAvailable, NumberStatusUsed})
            Combo_status.SelectedIndex = 0

            With DataGridView1
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .ReadOnly = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                .Font = New Font("Tahoma", 10, FontStyle.Regular)
                .Columns(0).HeaderText = "เลขที่ใบวางบิล"
                .Columns(4).HeaderText = "สถานะใบวางบิล"
                For Each column As DataGridViewColumn In .Columns
                    column.SortMode = DataGridViewColumnSortMode.NotSortable
                Next
            End With

            Dim active_cn = GetActiveConnection()
            Using SQ_Tran = active_cn.BeginTransaction()
                EnsurePipeBillingPeriodControl(_periodCode, active_cn, SQ_Tran)
                SQ_Tran.Commit()
            End Using

            ' Control values must be read before _loading is cleared, because LoadNumberRows
            ' depends on _legacy and _highWater.
            LoadControlValues()
            _loading = False
            LoadNumberRows()
        Catch ex As Exception
            msg_confirm("โหลดเลขที่ใบวางบิลผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub LoadControlValues()
        Using SQ_Control As New SqlCommand(
            "SELECT legacy_last_number, high_water_number, digit_count FROM tbl_pipe_billing_number_control WHERE period_code = @period",
            GetActiveConnection())
            SQ_Control.Parameters.AddWithValue("@period", _periodCode)
            Using DR_Control = SQ_Control.ExecuteReader()
                ' With no control row, _legacy, _highWater and _digits keep their previous values.
                If DR_Control.Read() Then
                    _legacy = CInt(DR_Control("legacy_last_number"))
                    _highWater = CInt(DR_Control("high_water_number"))
                    _digits = Math.Max(4, CInt(DR_Control("digit_count")))
                End If
            End Using
        End Using

        ' Maximum is set before Value because a NumericUpDown rejects a value outside its range.
        ' _legacy is clamped into 0..9999 only for display.
        Numeric_legacy_last.Maximum = 9999D
        Numeric_legacy_last.Value = Math.Min(Numeric_legacy_last.Maximum, CDec(Math.Max(0, _legacy)))
    End Sub

    ''' <summary>
    ''' Both BL and BN prefixes are matched after hyphens are removed, so either spelling of a
    ''' number counts as used.
    ''' </summary>
    Private Function LoadUsedBillings() As Dictionary(Of Integer, UsedBillingInfo)
        Dim result As New Dictionary(Of Integer, UsedBillingInfo)

        Using SQ_Used As New SqlCommand("
            SELECT bh.billing_number, bh.billing_date,
                CASE WHEN bh.billing_date IS NULL THEN N'' ELSE FORMAT(bh.billing_date, 'dd/MM/yyyy', 'th-TH') END AS date_text,
                ISNULL(c.customer_name, N'') AS customer_name, ISNULL(bh.billing_status, N'') AS billing_status
            FROM tbl_pipe_billing_header bh
            LEFT JOIN tbl_pipe_customer c ON c.customer_id = bh.customer_id
            WHERE REPLACE(bh.billing_number, N'-', N'') LIKE @bl_prefix + N'%'
               OR REPLACE(bh.billing_number, N'-', N'') LIKE @bn_prefix + N'%'
        ", GetActiveConnection())
            SQ_Used.Parameters.AddWithValue("@bl_prefix", "BL" & _periodCode)
            SQ_Used.Parameters.AddWithValue("@bn_prefix", "BN" & _periodCode)

            Using DR_Used = SQ_Used.ExecuteReader()
                While DR_Used.Read()
                    Dim billing_number = DR_Used("billing_number").ToString().Trim()
                    Dim number_value As Integer

                    ' Rows whose number does not parse for this period are skipped. If two rows
                    ' parse to the same number, the later row overwrites the earlier one.
                    If Not TryParsePipeBillingNumber(billing_number, _periodCode, number_value) Then
                        Continue While
                    End If

                    result(number_value) = New UsedBillingInfo With {
                        .Number = billing_number,
                        .DocumentDate = If(IsDBNull(DR_Used("billing_date")), CType(Nothing, Date?), CDate(DR_Used("billing_date"))),
                        .DateText = DR_Used("date_text").ToString(),
                        .Customer = DR_Used("customer_name").ToString(),
                        .Status = GetPipeBillingStatusDisplay(DR_Used("billing_status").ToString())
                    }
                End While
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Rebuilds the grid from fresh database reads on every call, so rows reflect numbers other
    ''' users have taken in the meantime.
    ''' </summary>
    Private Sub LoadNumberRows()
        If _loading OrElse _periodCode = "" Then Return

        Dim old_cursor As Cursor = Cursor.Current
        Try
            Cursor.Current = Cursors.WaitCursor

            LoadControlValues()
            Dim used_numbers = LoadUsedBillings()
            ' The legacy-number settings are offered only while the period has no billing yet.
            GroupBoxSetting.Visible = used_numbers.Count = 0

            Dim max_used = If(used_numbers.Count = 0, 0, used_numbers.Keys.Max())
            ' Example: _legacy 120, _highWater 150 and max_used 148 give suggested_until 151, the
            ' next number after the highest seen. The value is capped at 99,999,999.
            Dim suggested_until As Integer = Math.Min(99999999, Math.Max(_legacy, Math.Max(_highWater, max_used)) + 1)

            Dim display_until As Integer = Math.Max(suggested_until, _displayUntil)
            Numeric_show_to.Value = display_until

            ' Caps the window at 2,000 numbers and never goes at or below the legacy number.
            ' Example: until 151 and legacy 120 give from 121; until 5000 gives from 3001.
            Dim display_from As Integer = Math.Max(_legacy + 1, display_until - 1999)

            Dim keyword = txt_search.Text.Trim()
            Dim keyword_bill_number As Integer
            ' A keyword that parses as a period number or a plain integer, and lies above _legacy,
            ' narrows the window to that single number.
            If TryParsePipeBillingNumber(keyword, _periodCode, keyword_bill_number) OrElse Integer.TryParse(keyword, keyword_bill_number) Then
                If keyword_bill_number > _legacy AndAlso keyword_bill_number <= 99999999 Then
                    display_from = keyword_bill_number
                    display_until = keyword_bill_number
                Else
                    ' An out-of-range number falls back to substring search. For example, "50"
                    ' with _legacy 120 matches any number containing "50".
                    keyword_bill_number = 0
                End If
            End If

            DataGridView1.Rows.Clear()

            ' Counts down, so the newest numbers appear first.
            For number_value As Integer = display_until To display_from Step -1
                Dim used As UsedBillingInfo = Nothing
                Dim is_used = used_numbers.TryGetValue(number_value, used)
                Dim status = If(is_used, NumberStatusUsed, NumberStatusAvailable)

                If Combo_status.Text <> "ทั้งหมด" AndAlso Combo_status.Text <> status Then Continue For
                ' The date range filters only used numbers that have a date. Available numbers
                ' always pass it.
                If is_used AndAlso used.DocumentDate.HasValue AndAlso (used.DocumentDate.Value.Date < DateTimePicker1.Value.Date OrElse used.DocumentDate.Value.Date > DateTimePicker2.Value.Date) Then Continue For

                Dim billing_number = If(is_used, used.Number, FormatPipeBillingNumber(_periodCode, number_value, _digits))
                ' Substring search runs only when the keyword did not select an exact number.
                If keyword <> "" AndAlso keyword_bill_number <= 0 AndAlso billing_number.IndexOf(keyword, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For

                Dim row_index = DataGridView1.Rows.Add()
                Dim row_data = DataGridView1.Rows(row_index)
                ' Tag keeps the integer running number, while cell 0 holds the formatted text.
                row_data.Tag = number_value
                row_data.Cells(0).Value = billing_number
                row_data.Cells(1).Value = status

                If is_used Then
                    row_data.Cells(2).Value = used.DateText
                    row_data.Cells(3).Value = used.Customer
                    row_data.Cells(4).Value = used.Status
                    row_data.DefaultCellStyle.BackColor = Color.Gainsboro
                    row_data.DefaultCellStyle.ForeColor = Color.DimGray
                Else
                    row_data.Cells(0).Style.ForeColor = Color.Blue
                    row_data.Cells(1).Style.ForeColor = Color.Green
                End If
            Next

            ' Reports the computed range even when the filters hide some of the rows.
            lbl_alert.Text = "เลือกได้เฉพาะเลขว่าง | แสดงลำดับ " & display_from.ToString("#,##0") & " ถึง " & display_until.ToString("#,##0") & " (สูงสุด 2,000 แถว)"
        Catch ex As Exception
            msg_confirm("โหลดรายการเลขที่ใบวางบิลผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = old_cursor
        End Try
    End Sub

    ''' <summary>
    ''' Needs the pipe_factory_edit permission. The legacy number is saved in its own transaction.
    ''' </summary>
    Private Sub btn_save_legacy_Click(sender As Object, e As EventArgs) Handles btn_save_legacy.Click
        If Not RequirePipePhase2Permission("pipe_factory_edit", "กำหนดเลขใบวางบิลล่าสุดจากระบบเดิม") Then Return

        Dim legacy_number As Integer = Decimal.ToInt32(Numeric_legacy_last.Value)
        Try
            ValidatePipeLegacyRunningNumber(legacy_number)
            ' The confirmation shows the first number that will be offered, legacy_number + 1,
            ' formatted with the current digit count.
            If confirm("กำหนดเลขล่าสุดจากระบบเดิมเป็น " & legacy_number.ToString("0") & " และเริ่มที่ " & FormatPipeBillingNumber(_periodCode, legacy_number + 1, _digits) & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return

            Dim active_cn = GetActiveConnection()
            Using SQ_Tran = active_cn.BeginTransaction()
                SavePipeBillingLegacyNumber(DocumentDate, legacy_number, GetPipeCurrentAccountFullName(), active_cn, SQ_Tran)
                SQ_Tran.Commit()
            End Using

            ' Clears the user's upper bound so the window is recomputed from the new legacy value.
            _displayUntil = 0
            LoadNumberRows()
            msg_ok("บันทึกเลขใบวางบิลล่าสุดจากระบบเดิมแล้ว", "สำเร็จ")
        Catch ex As Exception
            msg_confirm("บันทึกเลขระบบเดิมผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the requested upper bound. LoadNumberRows takes the larger of this and its
    ''' suggestion.
    ''' </summary>
    Private Sub btn_show_to_Click(sender As Object, e As EventArgs) Handles btn_show_to.Click
        _displayUntil = Decimal.ToInt32(Numeric_show_to.Value)
        LoadNumberRows()
    End Sub

    Private Sub FilterChanged(sender As Object, e As EventArgs) Handles Combo_status.SelectedIndexChanged, txt_search.TextChanged, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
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

    ''' <summary>
    ''' Checks the grid status first, then checks the database again, since the number may have been
    ''' taken after the grid was loaded.
    ''' </summary>
    Private Sub SelectCurrentNumber()
        If DataGridView1.CurrentRow Is Nothing Then
            msg_confirm("กรุณาเลือกเลขที่ใบวางบิล", "แจ้งเตือน")
            Return
        End If

        Dim row_data = DataGridView1.CurrentRow
        ' Compares against the status text written to cell 1 by LoadNumberRows, so this must match
        ' NumberStatusAvailable exactly.
        If row_data.Cells(1).Value.ToString() <> NumberStatusAvailable Then
            msg_confirm("เลขที่ใบวางบิลนี้ถูกใช้แล้ว กรุณาเลือกเลขว่าง", "แจ้งเตือน")
            Return
        End If

        Try
            Dim billing_number = row_data.Cells(0).Value.ToString()
            ' No transaction is passed here. If the number has just been taken, the grid is
            ' reloaded so the user sees its new status.
            If Not IsPipeBillingNumberAvailable(billing_number, DocumentDate, GetActiveConnection(), Nothing, 0) Then
                msg_confirm("เลขนี้เพิ่งถูกใช้งาน กรุณาเลือกเลขใหม่", "แจ้งเตือน")
                LoadNumberRows()
                Return
            End If

            SelectedBillingNumber = billing_number
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            msg_confirm("ตรวจสอบเลขที่ใบวางบิลผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
