' Lists the invoice running numbers for the period of DocumentDate, marks each as available or
' used, and lets the user pick an available one, returned in SelectedIVNumber with
' DialogResult.OK. On load it makes sure a control row exists for the period in
' tbl_pipe_iv_number_control and reads the legacy last number, high-water mark and digit count
' into fields. LoadNumberRows then merges the numbers already used in tbl_pipe_iv_header with a
' window of candidate numbers and applies the status, date and text filters. Before a choice is
' accepted it is checked against the database again, because the grid is only a snapshot.
Imports System.Data.SqlClient

Public Class frmPipeInvoice_createNumber

    ''' <summary>
    ''' Holds one invoice header row, keyed by running number. ActualDate drives the date filter,
    ''' while IVDate is text formatted by the server and is only displayed.
    ''' </summary>
    Private Class UsedInvoiceInfo
        Public Property IVNumber As String
        Public Property ActualDate As DateTime?
        Public Property IVDate As String
        Public Property CustomerName As String
        Public Property IVStatus As String
    End Class

    ''' <summary>
    ''' Must be set before the form loads, because Load derives the period code and the default date
    ''' range from it.
    ''' </summary>
    Friend Property DocumentDate As Date = Today
    ''' <summary>
    ''' Stays empty unless a number is confirmed in SelectCurrentNumber.
    ''' </summary>
    Friend Property SelectedIVNumber As String = ""

    ''' <summary>
    ''' These texts are written to grid column 1 and compared with the combo text and the current
    ''' row, so all three uses must stay identical.
    ''' </summary>
    Private Const NumberStatusAvailable As String = "เลขว่าง"
    Private Const NumberStatusUsed As String = "ใช้แล้ว"

    Private _periodCode As String = ""
    ''' <summary>
    ''' Numbers at or below this value are never offered and are rejected by IsNumberAvailable.
    ''' </summary>
    Private _legacyLastNumber As Integer
    Private _highWaterNumber As Integer
    Private _digitCount As Integer = 4
    ''' <summary>
    ''' Stays True while Load sets the combo and date pickers, so the change events they raise do
    ''' not reload the grid early.
    ''' </summary>
    Private _loading As Boolean = True
    ''' <summary>
    ''' A value of 0 means the window ends at the suggested number; otherwise it is the upper bound
    ''' chosen with btn_show_to.
    ''' </summary>
    Private _displayUntil As Integer

    Private Sub frmPipeInvoice_createNumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        M_pipe_global.ConfigurePipeLegacyNumberInput(Numeric_legacy_last)
        Me.Icon = My.Resources.Home_icon
        GroupBoxSetting.Visible = True

        ' The settings group stays visible only while tbl_pipe_iv_header has no rows at all,
        ' across every period.
        M_cd.Sql = "select count (*) from tbl_pipe_iv_header"
        If M_cd.cmd_excuteScalar() > 0 Then
            GroupBoxSetting.Visible = False 'Hide GroupBox
        End If

        _periodCode = M_pipe_global.GetPipeInvoicePeriodCode(DocumentDate)
        ' The Buddhist year is the Gregorian year plus 543, so 2024 is shown as 2567.
        lbl_period_value.Text = _periodCode & " (พ.ศ. " & (DocumentDate.Year + 543).ToString() & ")"
        ' The date filter defaults to the whole calendar year of DocumentDate.
        DateTimePicker1.Value = New DateTime(DocumentDate.Year, 1, 1)
        DateTimePicker2.Value = New DateTime(DocumentDate.Year, 12, 31)

        Combo_status.Items.Clear()
        Combo_status.Items.AddRange(New Object() {"ทั้งหมด", NumberStatusAvailable, NumberStatusUsed})
        Combo_status.SelectedIndex = 0

        ' EnsurePeriodControl must run before LoadControlValues so the read finds a row; _loading
        ' is cleared only after setup, then the first load runs explicitly.
        EnsurePeriodControl()
        LoadControlValues()
        SetupGrid()

        _loading = False
        LoadNumberRows()
    End Sub

    Private Function GetActiveConnection() As SqlConnection
        M_cd.connect()
        ' Uses Cn when the setting is empty and Cn2 otherwise, opening it if needed; the
        ' connection is shared and is not closed here.
        Dim connection As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        If connection.State <> ConnectionState.Open Then connection.Open()
        Return connection
    End Function

    Private Sub EnsurePeriodControl()
        Dim connection As SqlConnection = GetActiveConnection()
        ' UPDLOCK with HOLDLOCK inside one transaction keeps two dialogs opening at once from both
        ' inserting the control row for the same period.
        Dim sql As String = "
            SET XACT_ABORT ON
            BEGIN TRANSACTION
            IF NOT EXISTS
            (
                SELECT 1
                FROM tbl_pipe_iv_number_control WITH (UPDLOCK, HOLDLOCK)
                WHERE period_code = @period_code
            )
            BEGIN
                INSERT INTO tbl_pipe_iv_number_control
                    (period_code, legacy_last_number, high_water_number, digit_count, created_at)
                VALUES
                    (@period_code, 0, 0, 4, GETDATE())
            END
            COMMIT TRANSACTION
        "
        ' A new period starts with a legacy number of 0, a high-water mark of 0 and 4 digits.
        Using CMD As New SqlCommand(sql, connection)
            CMD.Parameters.AddWithValue("@period_code", _periodCode)
            CMD.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub LoadControlValues()
        Dim connection As SqlConnection = GetActiveConnection()
        Using CMD As New SqlCommand("
            SELECT legacy_last_number, high_water_number, digit_count
            FROM tbl_pipe_iv_number_control
            WHERE period_code = @period_code
        ", connection)
            CMD.Parameters.AddWithValue("@period_code", _periodCode)
            Using DR As SqlDataReader = CMD.ExecuteReader()
                ' If no control row is found, the fields keep their earlier values.
                If DR.Read() Then
                    _legacyLastNumber = SafeInteger(DR("legacy_last_number"))
                    _highWaterNumber = SafeInteger(DR("high_water_number"))
                    ' The digit count never drops below 4, even if the stored value is smaller or
                    ' unparseable.
                    _digitCount = Math.Max(4, SafeInteger(DR("digit_count")))
                End If
            End Using
        End Using

        ' Clamps the stored value into the control's Minimum to Maximum range, because assigning a
        ' value outside that range would throw.
        Numeric_legacy_last.Value = Math.Min(Numeric_legacy_last.Maximum, Math.Max(Numeric_legacy_last.Minimum, CDec(_legacyLastNumber)))
    End Sub

    Private Function LoadUsedInvoices() As Dictionary(Of Integer, UsedInvoiceInfo)
        Dim result As New Dictionary(Of Integer, UsedInvoiceInfo)()
        Dim connection As SqlConnection = GetActiveConnection()
        ' The prefix is matched against iv_number with hyphens removed, so both hyphenated and
        ' plain numbers of this period are found.
        Dim docPrefix As String = "IV" & _periodCode

        Using CMD As New SqlCommand("
            SELECT
                iv.iv_number, iv.iv_date,
                CASE WHEN iv.iv_date IS NULL THEN N'' ELSE FORMAT(iv.iv_date, 'dd/MM/yyyy', 'th-TH') END AS iv_date_th,
                LTRIM(RTRIM(ISNULL(cus.customer_name, N''))) AS customer_name,
                ISNULL(iv.iv_status, N'') AS iv_status
            FROM tbl_pipe_iv_header iv
            LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
            WHERE REPLACE(iv.iv_number, N'-', N'') LIKE @doc_prefix + N'%'
            ORDER BY iv.iv_number
        ", connection)
            CMD.Parameters.AddWithValue("@doc_prefix", docPrefix)

            Using DR As SqlDataReader = CMD.ExecuteReader()
                While DR.Read()
                    Dim invoiceNumber As String = DR("iv_number").ToString().Trim()
                    Dim runningNumber As Integer
                    ' Rows whose number does not parse for the current period are skipped.
                    If Not TryGetRunningNumber(invoiceNumber, runningNumber) Then Continue While
                    ' Assigning by key means that if two headers share a running number, the later
                    ' one in iv_number order wins.
                    result(runningNumber) = New UsedInvoiceInfo() With {
                        .IVNumber = invoiceNumber,
                        .ActualDate = If(Not IsDBNull(DR("iv_date")), CType(Convert.ToDateTime(DR("iv_date")), Date?), CType(Nothing, Date?)),
                        .IVDate = DR("iv_date_th").ToString(),
                        .CustomerName = DR("customer_name").ToString(),
                        .IVStatus = M_pipe_production_process.GetPipeIVStatusDisplay(DR("iv_status").ToString())
                    }
                End While
            End Using
        End Using

        Return result
    End Function

    Private Sub LoadNumberRows()
        Dim previousCursor As Cursor = Cursor
        Cursor = Cursors.WaitCursor
        Try
            Dim usedInvoices As Dictionary(Of Integer, UsedInvoiceInfo) = LoadUsedInvoices()
            ' Example: with legacy 120, high water 150 and a highest used number of 148, the
            ' suggestion is 151. With _displayUntil at 0 the limit is 151, and the start is
            ' max(121, 151-1999), which is 121.
            Dim maxUsedNumber As Integer = If(usedInvoices.Count = 0, 0, usedInvoices.Keys.Max())
            ' The Long arithmetic avoids overflow, and the result is capped at 99999999.
            Dim suggestedNumber As Integer = CInt(Math.Min(99999999, Math.Max(CLng(_legacyLastNumber), Math.Max(CLng(_highWaterNumber), CLng(maxUsedNumber))) + 1))
            Dim numberLimit As Integer = Math.Max(suggestedNumber, _displayUntil)
            ' The window spans at most 2000 numbers and never starts at or below the legacy
            ' number.
            Dim startNumber As Integer = CInt(Math.Max(CLng(_legacyLastNumber) + 1, CLng(numberLimit) - 1999))
            ' Seeding with the used keys keeps used numbers that lie outside the window; the
            ' SortedSet also removes duplicates.
            Dim numberPool As New SortedSet(Of Integer)(usedInvoices.Keys)
            For i As Integer = startNumber To numberLimit
                numberPool.Add(i)
            Next

            Dim statusFilter As String = Combo_status.Text.Trim()
            Dim searchText As String = txt_search.Text.Trim()
            ' Raises the show-to box to at least the suggestion, so it never shows a bound below
            ' it.
            If Numeric_show_to.Value < suggestedNumber Then Numeric_show_to.Value = suggestedNumber

            DataGridView1.Rows.Clear()
            ' Runs in descending order, so the newest numbers appear first.
            For Each runningNumber In numberPool.Reverse()
                Dim isUsed As Boolean
                Dim usedInfo As UsedInvoiceInfo = Nothing
                isUsed = usedInvoices.TryGetValue(runningNumber, usedInfo)

                Dim numberStatus As String = If(isUsed, NumberStatusUsed, NumberStatusAvailable)
                ' An empty status filter or the first combo entry shows both statuses.
                If statusFilter <> "" AndAlso statusFilter <> "ทั้งหมด" AndAlso statusFilter <> numberStatus Then Continue For
                ' The date range applies only to used numbers; used rows without a date are always
                ' hidden, and available numbers are never filtered by date.
                If isUsed AndAlso (Not usedInfo.ActualDate.HasValue OrElse usedInfo.ActualDate.Value.Date < DateTimePicker1.Value.Date OrElse usedInfo.ActualDate.Value.Date > DateTimePicker2.Value.Date) Then Continue For

                ' Used rows keep their stored text, while available numbers are built from the
                ' period, the running number and _digitCount.
                Dim invoiceNumber As String = If(isUsed, usedInfo.IVNumber, M_pipe_global.FormatPipeInvoiceNumber(_periodCode, runningNumber, _digitCount, False))
                If searchText <> "" AndAlso invoiceNumber.IndexOf(searchText, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For

                Dim rowIndex As Integer = DataGridView1.Rows.Add()
                Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
                ' The running number is kept in Tag, separate from the displayed text.
                row.Tag = runningNumber
                row.Cells(0).Value = invoiceNumber
                row.Cells(1).Value = numberStatus
                If isUsed Then
                    row.Cells(2).Value = usedInfo.IVDate
                    row.Cells(3).Value = usedInfo.CustomerName
                    row.Cells(4).Value = usedInfo.IVStatus
                    row.DefaultCellStyle.ForeColor = Color.DimGray
                    row.DefaultCellStyle.BackColor = Color.Gainsboro
                Else
                    row.DefaultCellStyle.ForeColor = Color.Black
                    row.Cells(0).Style.ForeColor = Color.Blue
                    row.Cells(1).Style.ForeColor = Color.Green
                End If
            Next
        Catch ex As Exception
            ' An error is only reported; rows added before the failure stay in the grid.
            M_cd.msg_confirm("โหลดรายการเลขที่ IV ผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor = previousCursor
        End Try
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
    End Sub

    Private Sub btn_save_legacy_Click(sender As Object, e As EventArgs) Handles btn_save_legacy.Click
        ' The permission check comes first, so nothing is validated or saved without it.
        If Not M_permiss.RequirePipePhase2Permission("pipe_factory_edit", "กำหนดเลข IV ล่าสุดจากระบบเดิม") Then Return

        Dim newLegacyNumber As Integer = Decimal.ToInt32(Numeric_legacy_last.Value)
        Try
            ' Any exception thrown by the validation is caught below and shown, and nothing is
            ' saved.
            M_pipe_global.ValidatePipeLegacyRunningNumber(newLegacyNumber)
            If M_cd.confirm("ยืนยันกำหนดเลขล่าสุดจากระบบเดิมเป็น " & newLegacyNumber.ToString("0") & " ใช่หรือไม่ ?" & vbCrLf & "ระบบจะเริ่มเสนอเลขถัดจากค่านี้", "ยืนยัน") = vbNo Then Return

            Dim connection As SqlConnection = GetActiveConnection()
            Using CMD As New SqlCommand("
                UPDATE tbl_pipe_iv_number_control
                SET legacy_last_number = @legacy_last_number,
                    updated_by = @updated_by,
                    updated_at = GETDATE()
                WHERE period_code = @period_code
            ", connection)
                CMD.Parameters.AddWithValue("@legacy_last_number", newLegacyNumber)
                CMD.Parameters.AddWithValue("@updated_by", M_pipe_production_process.GetPipeCurrentAccountFullName())
                CMD.Parameters.AddWithValue("@period_code", _periodCode)
                CMD.ExecuteNonQuery()
            End Using

            ' Reloads the stored values and resets _displayUntil, so the window is rebuilt from
            ' the new legacy number and suggestion.
            LoadControlValues()
            _displayUntil = 0
            LoadNumberRows()
            M_cd.msg_ok("บันทึกเลขล่าสุดจากระบบเดิมเรียบร้อยแล้ว", "สำเร็จ")
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกเลขล่าสุดจากระบบเดิมผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub btn_show_to_Click(sender As Object, e As EventArgs) Handles btn_show_to.Click
        ' The chosen bound only widens the window, because LoadNumberRows takes the larger of it
        ' and the suggestion.
        _displayUntil = Decimal.ToInt32(Numeric_show_to.Value)
        LoadNumberRows()
    End Sub

    Private Sub FilterChanged(sender As Object, e As EventArgs) Handles txt_search.TextChanged, Combo_status.SelectedIndexChanged, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        ' Skips reloads during Load, before the handle exists, or before a period code is set.
        If Not _loading AndAlso Me.IsHandleCreated AndAlso _periodCode <> "" Then LoadNumberRows()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A row index of -1 is the header row, so double-clicks there are ignored.
        If e.RowIndex < 0 Then Return
        SelectCurrentNumber()
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        SelectCurrentNumber()
    End Sub

    Private Sub SelectCurrentNumber()
        If DataGridView1.CurrentRow Is Nothing Then
            M_cd.msg_confirm("กรุณาเลือกเลขที่ IV", "แจ้งเตือน")
            Return
        End If
        ' Availability is read from the status text in column 1, so it depends on the constant
        ' texts above.
        If DataGridView1.CurrentRow.Cells(1).Value.ToString() <> NumberStatusAvailable Then
            M_cd.msg_confirm("เลขที่ IV นี้ถูกใช้งานแล้ว กรุณาเลือกเลขว่าง", "แจ้งเตือน")
            Return
        End If

        Dim ivNumber As String = DataGridView1.CurrentRow.Cells(0).Value.ToString().Trim()
        ' Rechecks the database, because another user may have used the number since the grid was
        ' built; on failure the grid is refreshed.
        If Not IsNumberAvailable(ivNumber) Then
            M_cd.msg_confirm("เลขที่ IV นี้เพิ่งถูกนำไปใช้งาน กรุณาเลือกรายการใหม่", "แจ้งเตือน")
            LoadNumberRows()
            Return
        End If

        SelectedIVNumber = ivNumber
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Function IsNumberAvailable(ivNumber As String) As Boolean
        Dim runningNumber As Integer
        ' Numbers that fail to parse, or that lie at or below the legacy number, are refused
        ' without querying.
        If Not TryGetRunningNumber(ivNumber, runningNumber) OrElse runningNumber <= _legacyLastNumber Then Return False
        Dim connection As SqlConnection = GetActiveConnection()
        Using CMD As New SqlCommand("
            SELECT COUNT(*)
            FROM tbl_pipe_iv_header
            WHERE REPLACE(iv_number, N'-', N'') LIKE @doc_prefix + N'%'
              AND TRY_CONVERT(INT, SUBSTRING(REPLACE(iv_number, N'-', N''), LEN(@doc_prefix) + 1, 20)) = @running_number
        ", connection)
            CMD.Parameters.AddWithValue("@doc_prefix", "IV" & _periodCode)
            CMD.Parameters.AddWithValue("@running_number", runningNumber)
            Return CInt(CMD.ExecuteScalar()) = 0
        End Using
    End Function

    ''' <summary>
    ''' Parses against the current period code, so numbers from other periods fail.
    ''' </summary>
    Private Function TryGetRunningNumber(ivNumber As String, ByRef runningNumber As Integer) As Boolean
        Return M_pipe_global.TryParsePipeInvoiceNumber(ivNumber, _periodCode, runningNumber)
    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, DBNull or unparseable text, because TryParse leaves the result at 0
    ''' when it fails.
    ''' </summary>
    Private Function SafeInteger(value As Object) As Integer
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Dim result As Integer
        Integer.TryParse(value.ToString(), result)
        Return result
    End Function

End Class
