' Provides shared helpers for the pipe screens: grid sorting and inline item-remark saving,
' combo-box loading, input validation, and previews of the next code or document number. The
' remark helpers work as a chain. BindPipeItemRemark puts a PipeItemRemarkBinding in a cell's Tag,
' MergePipeItemRemarkBindings folds several item rows into one cell, and SavePipeGridItemRemark
' writes the edited text back through UpdatePipeItemRemark in one transaction. Invoice, billing
' and receipt numbers share one two-digit Thai-year period code from GetPipeInvoicePeriodCode.
' Each period's last legacy number and high-water mark live in a control table, and save-time
' validation reads and raises them inside the caller's transaction. Most database methods choose
' Cn when My.Settings.Swicht_ConnectionString_Control is empty and Cn2 otherwise.
Imports System.Data.SqlClient
Imports System.Globalization
Imports DevExpress.XtraEditors

Module M_pipe_global
    ''' <summary>
    ''' Date-named grid columns are parsed with this culture rather than the current one; the th-TH
    ''' culture's default calendar is Thai Buddhist, so cell text such as a 2567 year parses as that
    ''' era's year.
    ''' </summary>
    Private ReadOnly pipeGridDateCulture As New CultureInfo("th-TH")

    Friend Sub EnablePipeGridSorting(grid As DataGridView)
        ' Only text-box columns get automatic sorting; check-box, button and image columns are
        ' made NotSortable, so PipeGridSortCompare only ever sees text-box columns.
        For Each column As DataGridViewColumn In grid.Columns
            column.SortMode = If(TypeOf column Is DataGridViewTextBoxColumn,
                                 DataGridViewColumnSortMode.Automatic,
                                 DataGridViewColumnSortMode.NotSortable)
        Next

        ' Removing the handler before adding it keeps a single subscription when this is called
        ' again for the same grid, such as after reloading columns; otherwise each comparison
        ' would run several times.
        RemoveHandler grid.SortCompare, AddressOf PipeGridSortCompare
        AddHandler grid.SortCompare, AddressOf PipeGridSortCompare
    End Sub

    Private Sub PipeGridSortCompare(sender As Object, e As DataGridViewSortCompareEventArgs)
        ' Convert.ToString turns a Nothing or DBNull cell into an empty string, so Trim never
        ' fails on empty cells.
        Dim value1 As String = Convert.ToString(e.CellValue1).Trim()
        Dim value2 As String = Convert.ToString(e.CellValue2).Trim()

        ' The days-remaining column compares the raw value kept in each cell's Tag, not its
        ' displayed text. A Tag of Nothing becomes an empty string and sorts as a non-number.
        If e.Column.Name = "ColumnDaysRemaining" Then
            Dim grid = CType(sender, DataGridView)
            value1 = Convert.ToString(grid.Rows(e.RowIndex1).Cells(e.Column.Index).Tag)
            value2 = Convert.ToString(grid.Rows(e.RowIndex2).Cells(e.Column.Index).Tag)
        End If

        ' A column is compared numerically when it is right-aligned or is one of the two named
        ' columns; every other column falls through to the date test and then to text.
        Dim shouldSortAsNumber As Boolean =
            e.Column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight OrElse
            e.Column.Name = "ColumnNo" OrElse
            e.Column.Name = "ColumnDaysRemaining"

        If shouldSortAsNumber Then
            Dim number1 As Decimal
            Dim number2 As Decimal
            ' Parsing uses the current culture and NumberStyles.Number, so thousands separators
            ' and signs in the displayed text, as in "1,250.50", still parse.
            Dim isNumber1 As Boolean = Decimal.TryParse(value1, NumberStyles.Number, CultureInfo.CurrentCulture, number1)
            Dim isNumber2 As Boolean = Decimal.TryParse(value2, NumberStyles.Number, CultureInfo.CurrentCulture, number2)

            ' When only one side parses, the parsed side counts as greater. In ascending order,
            ' blanks and text come before numbers: comparing "" with "5" gives -1.
            If isNumber1 AndAlso isNumber2 Then
                e.SortResult = number1.CompareTo(number2)
            ElseIf isNumber1 <> isNumber2 Then
                e.SortResult = If(isNumber1, 1, -1)
            Else
                e.SortResult = String.Compare(value1, value2, StringComparison.CurrentCultureIgnoreCase)
            End If
        ElseIf e.Column.Name.IndexOf("Date", StringComparison.OrdinalIgnoreCase) >= 0 Then
            Dim date1 As DateTime
            Dim date2 As DateTime
            Dim isDate1 As Boolean = DateTime.TryParse(
                value1, pipeGridDateCulture, DateTimeStyles.AllowWhiteSpaces, date1)
            Dim isDate2 As Boolean = DateTime.TryParse(
                value2, pipeGridDateCulture, DateTimeStyles.AllowWhiteSpaces, date2)

            If isDate1 AndAlso isDate2 Then
                e.SortResult = date1.CompareTo(date2)
            ElseIf isDate1 <> isDate2 Then
                e.SortResult = If(isDate1, 1, -1)
            Else
                e.SortResult = String.Compare(value1, value2, StringComparison.CurrentCultureIgnoreCase)
            End If
        Else
            ' Plain text compares with the current culture and ignores case, so Thai and Latin
            ' text order as users expect.
            e.SortResult = String.Compare(value1, value2, StringComparison.CurrentCultureIgnoreCase)
        End If

        ' Without Handled set, the grid ignores SortResult and falls back to its own comparison of
        ' the cell values.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Attaches one item row to a remark cell. value is the remark as stored in the database, and
    ''' it later serves as the expected old value in the optimistic UPDATE.
    ''' </summary>
    Friend Sub BindPipeItemRemark(cell As DataGridViewCell, documentID As Integer,
                                  itemID As Integer, value As String)
        ' Rows with no saved document or item (ID zero or negative) get no binding, so
        ' SavePipeGridItemRemark ignores them.
        If documentID <= 0 OrElse itemID <= 0 Then Return

        ' DisplayValue is taken from what the cell shows now, not from value, because
        ' SavePipeGridItemRemark compares the edited cell text against DisplayValue to detect a
        ' change.
        Dim binding As New PipeItemRemarkBinding() With {
            .DisplayValue = Convert.ToString(cell.Value)
        }
        binding.Links.Add(New PipeItemRemarkLink() With {
            .DocumentID = documentID,
            .ItemID = itemID,
            .SavedRemark = value
        })
        cell.Tag = binding
        cell.ToolTipText = "แก้ไขหมายเหตุแล้วออกจากช่องเพื่อบันทึกทันที"
    End Sub

    ''' <summary>
    ''' Used when several item rows are shown as one grid row. The target cell ends up with the
    ''' union of both cells' links, keyed on document and item.
    ''' </summary>
    Friend Sub MergePipeItemRemarkBindings(target As DataGridViewCell, incoming As DataGridViewCell)
        Dim currentBinding As PipeItemRemarkBinding = TryCast(target.Tag, PipeItemRemarkBinding)
        Dim incomingBinding As PipeItemRemarkBinding = TryCast(incoming.Tag, PipeItemRemarkBinding)
        ' When neither cell has a binding, there is nothing to merge and the target's Tag stays
        ' untouched.
        If currentBinding Is Nothing AndAlso incomingBinding Is Nothing Then Return
        If currentBinding Is Nothing Then currentBinding = New PipeItemRemarkBinding()

        If incomingBinding IsNot Nothing Then
            For Each link In incomingBinding.Links
                Dim documentID = link.DocumentID
                Dim itemID = link.ItemID
                ' A link whose document and item pair is already present is skipped, so merging
                ' the same cell twice does not make the save update one item row twice.
                If Not currentBinding.Links.Any(
                    Function(existing) existing.DocumentID = documentID AndAlso
                                      existing.ItemID = itemID) Then
                    currentBinding.Links.Add(link)
                End If
            Next
        End If

        ' DisplayValue is reset to the target cell's current text, because the merged cell now
        ' shows the target's value and later edits are judged against it.
        currentBinding.DisplayValue = Convert.ToString(target.Value)
        target.Tag = currentBinding
    End Sub

    Friend Sub UpdatePipeItemRemark(isInvoice As Boolean, link As PipeItemRemarkLink,
                                    value As String, connection As SqlConnection,
                                    transaction As SqlTransaction)
        ' The WHERE clause matches only when the stored remark, with NULL read as empty, still
        ' equals SavedRemark, so a remark changed elsewhere since loading is not overwritten.
        Dim sql = If(isInvoice,
            "UPDATE dbo.tbl_pipe_iv_item SET item_remark = @remark WHERE iv_item_id = @item AND iv_id = @document AND ISNULL(item_remark, N'') = @previous",
            "UPDATE dbo.tbl_pipe_sale_item SET item_remark = @remark WHERE sale_item_id = @item AND sale_id = @document AND ISNULL(item_remark, N'') = @previous")

        Using cmd As New SqlCommand(sql, connection, transaction)
            ' A size of -1 declares NVARCHAR(MAX), so long remarks are sent without truncation.
            cmd.Parameters.Add("@remark", SqlDbType.NVarChar, -1).Value = value
            cmd.Parameters.Add("@previous", SqlDbType.NVarChar, -1).Value = link.SavedRemark
            cmd.Parameters.Add("@item", SqlDbType.Int).Value = link.ItemID
            cmd.Parameters.Add("@document", SqlDbType.Int).Value = link.DocumentID
            ' Anything other than exactly one row means the item was deleted or its remark
            ' changed. Throwing here skips the caller's Commit, so disposing the transaction rolls
            ' back updates already made to other links.
            If cmd.ExecuteNonQuery() <> 1 Then
                Throw New InvalidOperationException(
                    "รายการนี้ถูกลบหรือหมายเหตุถูกแก้ไขจากหน้าจออื่นแล้ว กรุณาเปิดบิลใหม่ก่อนแก้หมายเหตุอีกครั้ง")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Called when the user leaves an edited remark cell. It pushes the new text to every linked
    ''' item row in one transaction, or restores the old text and shows an error.
    ''' </summary>
    Friend Sub SavePipeGridItemRemark(cell As DataGridViewCell, documentID As Integer,
                                      isInvoice As Boolean)
        Dim binding As PipeItemRemarkBinding = TryCast(cell.Tag, PipeItemRemarkBinding)
        ' Cells without a binding or links, or a screen with no saved document (documentID zero or
        ' negative), are left alone; no connection is opened and CloseConnect is not called on
        ' this path.
        If binding Is Nothing OrElse binding.Links.Count = 0 OrElse documentID <= 0 Then Return

        Dim current = Convert.ToString(cell.Value)
        ' When the text equals DisplayValue, the user left the cell without changing it, so no
        ' write is needed.
        If current = binding.DisplayValue Then Return

        ' When every link already holds the typed text (for example after a reverted edit), the
        ' database already matches, so only the display state is synced.
        If binding.Links.All(Function(link) link.SavedRemark = current) Then
            binding.DisplayValue = current
            cell.ErrorText = ""
            Return
        End If

        Try
            ' Without edit permission, the cell goes back to the last accepted text. Because this
            ' Return is inside Try, the Finally still runs CloseConnect.
            If Not RequirePipePhase2Permission("pipe_factory_edit", "แก้ไขหมายเหตุรายการ") Then
                cell.Value = binding.DisplayValue
                Return
            End If
            ' Every link must belong to the open document. A stale link from another document
            ' aborts the save before any connection is used.
            If binding.Links.Any(Function(link) link.DocumentID <> documentID) Then
                Throw New InvalidOperationException("ข้อมูลรายการไม่ตรงกับบิลที่เปิดอยู่ กรุณาเปิดบิลใหม่")
            End If
            If Not connect() Then
                Throw New InvalidOperationException("ไม่สามารถเชื่อมต่อฐานข้อมูลเพื่อบันทึกหมายเหตุ")
            End If

            Dim activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "",
                                      Cn, Cn2)
            ' Each linked row is updated inside one transaction, so a grouped cell is saved for
            ' all its rows or for none.
            Using activeTransaction = activeConnection.BeginTransaction()
                For Each link In binding.Links
                    UpdatePipeItemRemark(isInvoice, link, current, activeConnection, activeTransaction)
                Next
                activeTransaction.Commit()
            End Using
            ' SavedRemark and DisplayValue are updated only after Commit succeeds, so a failed
            ' save keeps the old expected values and a retry still matches the database.
            For Each link In binding.Links
                link.SavedRemark = current
            Next
            binding.DisplayValue = current
            cell.ErrorText = ""
        Catch ex As Exception
            ' On any failure the cell shows the last saved text again, and the error message is
            ' kept in ErrorText and shown to the user.
            cell.Value = binding.DisplayValue
            cell.ErrorText = "บันทึกหมายเหตุไม่สำเร็จ: " & ex.Message
            msg_confirm(cell.ErrorText, "แจ้งเตือน")
        Finally
            CloseConnect()
        End Try
    End Sub

    ''' <summary>
    ''' Leaves only the column at remarkIndex editable. Grid-level ReadOnly is cleared first because
    ''' while it is True every cell stays read-only whatever the column and cell settings.
    ''' </summary>
    Friend Sub SetPipeRemarkOnlyGrid(grid As DataGridView, remarkIndex As Integer)
        grid.ReadOnly = False

        For Each column As DataGridViewColumn In grid.Columns
            column.ReadOnly = column.Index <> remarkIndex
        Next
        ' Rows marked read-only would still lock the remark cell, so they are opened and then
        ' locked again cell by cell. Rows already editable take their cells' state from the column
        ' settings above.
        For Each row As DataGridViewRow In grid.Rows
            If Not row.ReadOnly Then Continue For

            row.ReadOnly = False
            For Each cell As DataGridViewCell In row.Cells
                cell.ReadOnly = cell.ColumnIndex <> remarkIndex
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills cbo with the distinct values of fieldName from tableName and can add a fixed all-items
    ''' entry. selectedText picks the starting text; it defaults to that same entry.
    ''' </summary>
    Friend Sub LoadComboBox(
        cbo As ComboBox,
        tableName As String,
        fieldName As String,
        Optional orderBy As String = "",
        Optional selectedText As String = "ทั้งหมด",
        Optional addAll As Boolean = True)

        ' tableName, fieldName and orderBy are placed directly into the SQL text, so they must be
        ' column and table names chosen in code.
        Dim whereClause As String = ""

        ' ถ้าตารางมี is_active ให้กรองข้อมูลใช้งานอยู่เท่านั้น
        If PipeComboBoxColumnExists(tableName, "is_active") Then
            ' Inactive rows are hidden, and a NULL is_active counts as active. Tables without the
            ' column are listed in full.
            whereClause = " WHERE ISNULL(is_active, 1) = 1"
        End If

        ' When the display field is also the sort key, a plain DISTINCT is enough, and orderBy is
        ' set to fieldName.
        If orderBy = "" OrElse orderBy = fieldName Then
            ' กรณีเรียงด้วยฟิลด์เดียว
            orderBy = fieldName

            Sql = $"SELECT DISTINCT {fieldName} FROM {tableName}{whereClause} ORDER BY {fieldName} ASC"
        Else
            ' กรณีมี orderBy แยก ค่าที่แสดงใน ComboBox และฟิลด์ที่ใช้เรียงต้องคงคู่กัน
            ' ดังนั้นใช้ค่าต่ำสุดของ orderBy ต่อชื่อที่แสดง แล้ว distinct จากตารางย่อย
            Sql = $"SELECT {fieldName} FROM (SELECT {fieldName}, MIN({orderBy}) AS sort_value FROM {tableName}{whereClause} GROUP BY {fieldName}) AS combo_source ORDER BY sort_value ASC, {fieldName} ASC"
        End If

        ' The query stays in the shared Sql variable, and the combo box is passed to
        ' cmd_excuteComboBoxAndListBox.
        cmd_excuteComboBoxAndListBox(cbo)

        If addAll Then
            ' The all-items entry is appended after the loaded values, so it appears last in the
            ' list.
            cbo.Items.Add("ทั้งหมด")
        End If

        ' The starting selection is picked in this order: selectedText if it is in the list, then
        ' the all-items entry, then the first item, and finally empty text when the list is empty.
        If cbo.Items.Contains(selectedText) Then
            cbo.Text = selectedText
        ElseIf addAll Then
            cbo.Text = "ทั้งหมด"
        ElseIf cbo.Items.Count > 0 Then
            cbo.SelectedIndex = 0
        Else
            cbo.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Reports whether tableName has a column named columnName, under any schema. Any error counts
    ''' as not found, so LoadComboBox then just leaves out the is_active filter.
    ''' </summary>
    Private Function PipeComboBoxColumnExists(tableName As String, columnName As String) As Boolean
        Try
            ' แปลง ' เพื่อกัน SQL Injection
            Dim t As String = tableName.Replace("'", "''")
            Dim c As String = columnName.Replace("'", "''")

            Sql = "
                SELECT COUNT(*)
                FROM INFORMATION_SCHEMA.COLUMNS
                WHERE TABLE_NAME = '" & t & "'
                AND COLUMN_NAME = '" & c & "'
            "
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return False

            ' The first column of the first row holds COUNT(*); anything above zero means the
            ' column exists.
            Return CInt(dt.Rows(0)(0)) > 0
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the next code for prefix as prefix, a dash, and a zero-padded running number one
    ''' above the highest existing number. It only reads, so two callers can get the same preview.
    ''' </summary>
    Public Function PreviewPipeCode(tableName As String, codeColumn As String, prefix As String) As String
        Try
            Dim max_number As Integer = 0
            Dim running As Integer = 1
            ' The padding width comes from the table and prefix: 4 digits for pipe products,
            ' otherwise 2.
            Dim padding As Integer = GetPipeCodeDigitCount(tableName, prefix)

            connect()

            ' SUBSTRING starts at LEN(@prefix) + 2 to skip the prefix and its dash. For prefix
            ' "PIPE" and code "PIPE-0042" it starts at 6 and yields "0042". Tails that are not
            ' numbers become NULL in TRY_CONVERT and are ignored by MAX.
            Sql = $"
            SELECT ISNULL(MAX(TRY_CONVERT(INT, SUBSTRING({codeColumn}, LEN(@prefix) + 2, 50))), 0)
            FROM {tableName}
            WHERE {codeColumn} LIKE @prefixLike
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@prefix", prefix)
            ' The LIKE pattern needs the dash, so "PIPE-%" matches "PIPE-0042" but not a code that
            ' only starts with the same letters, such as "PIPES01".
            cmd.Parameters.AddWithValue("@prefixLike", prefix & "-%")

            Dim result = cmd.ExecuteScalar()
            If Not result Is Nothing AndAlso result IsNot DBNull.Value Then
                Integer.TryParse(result.ToString(), max_number)
            End If

            running = max_number + 1
            ' With padding 4 and a maximum of 42 this gives "PIPE-0043". A padding of 2 turns 7
            ' into "07", but the format never truncates, so 123 stays "123".
            Return prefix & "-" & running.ToString(New String("0"c, padding))

        Catch ex As Exception
            ' Any error is shown to the user, and the empty string return tells the caller there
            ' is no preview.
            MessageBox.Show("Preview รหัสผิดพลาด: " & ex.Message)
            Return ""
        End Try
    End Function

    Private Function GetPipeCodeDigitCount(tableName As String, prefix As String) As Integer
        ' The check trims both values and ignores case, so a table name "TBL_PIPE_PRODUCT" or a
        ' prefix "pipe " also gets 4 digits.
        If tableName.Trim().ToLower() = "tbl_pipe_product" OrElse
       prefix.Trim().ToUpper() = "PIPE" Then
            Return 4
        End If

        ' เอกสาร/ใบกำกับอื่นๆ ยังใช้ 2 หลักตามเดิม
        Return 2
    End Function

    ''' <summary>
    ''' Previews a document number of the form prefix-period-NNNN. The period is the server's
    ''' two-digit year ("YEAR") or year and month (any other resetType), so numbering restarts when
    ''' the period changes.
    ''' </summary>
    Public Function PreviewPipeDocNo(tableName As String, docColumn As String, prefix As String, Optional resetType As String = "MONTH") As String
        Try
            Dim max_number As Integer = 0
            Dim running As Integer = 1
            Dim current_date As String = ""

            connect()

            ' The connection is chosen once and used for both queries below.
            Dim connection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)

            ' ดึงวันที่จาก SQL
            Select Case resetType.Trim().ToUpper()
                Case "YEAR"
                    ' The period comes from the server's clock, not the client's, so every
                    ' workstation uses the same period even if local clocks differ.
                    Sql = "SELECT FORMAT(GETDATE(), 'yy','TH')"
                Case Else
                    Sql = "SELECT FORMAT(GETDATE(), 'yyMM','TH')"
            End Select

            cmd = New SqlCommand(Sql, connection)
            Dim result = cmd.ExecuteScalar()

            If result Is Nothing OrElse result Is DBNull.Value Then
                Throw New Exception("ไม่สามารถอ่านวันที่จาก SQL Server ได้")
            End If

            current_date = result.ToString()

            ' Prefix รูปแบบ RC-2309-
            Dim docPrefix As String = prefix & "-" & current_date & "-"

            ' หาลำดับสูงสุด
            Sql = $"
            SELECT TOP 1 {docColumn}
            FROM {tableName}
            WHERE {docColumn} LIKE @docPrefixLike
            ORDER BY {docColumn} DESC
        "

            cmd = New SqlCommand(Sql, connection)
            cmd.Parameters.AddWithValue("@docPrefixLike", docPrefix & "%")

            Dim lastDocNo = cmd.ExecuteScalar()

            If Not lastDocNo Is Nothing AndAlso Not lastDocNo Is DBNull.Value Then
                Dim docNo As String = lastDocNo.ToString()
                ' The running number is read from the last four characters. For "RC-6709-0015"
                ' this is 15, and the preview becomes "RC-6709-0016". A tail that is not a number
                ' restarts at 0001.
                Dim runningText As String = Right(docNo, 4)
                If Not Integer.TryParse(runningText, max_number) Then
                    max_number = 0
                End If
            End If

            running = max_number + 1
            Return docPrefix & running.ToString("0000")

        Catch ex As Exception
            MessageBox.Show("Preview เลขเอกสารผิดพลาด: " & ex.Message)
            Return ""
        End Try
    End Function

    ' Statement: Invoice and receipt numbers use the Thai 2-digit buddhist-year period code.
    Friend Function GetPipeInvoicePeriodCode(documentDate As Date) As String
        ' The Thai Buddhist year is the Gregorian year plus 543. For 2024, 2024 + 543 = 2567, and
        ' 2567 Mod 100 = 67, giving "67".
        Dim thaiYear = documentDate.Year + 543
        Return (thaiYear Mod 100).ToString("00")
    End Function

    ' Statement: Parse normalized "IV" + Thai 2-digit year invoice numbers into their running number.
    Friend Function TryParsePipeInvoiceNumber(ivNumber As String, periodCode As String,
                                              ByRef runningNumber As Integer) As Boolean
        ' runningNumber is zeroed first, so a failed parse never leaves an old value in the ByRef
        ' argument.
        runningNumber = 0
        ' Dashes are removed and letters upper-cased, so "iv-67-0012" becomes "IV670012". A
        ' Nothing input becomes empty and fails the prefix test.
        Dim normalized = If(ivNumber, "").Trim().Replace("-", "").ToUpperInvariant()
        Dim prefix = "IV" & periodCode

        If Not normalized.StartsWith(prefix, StringComparison.Ordinal) Then Return False
        Dim digits = normalized.Substring(prefix.Length)
        ' Only ASCII digits may follow the prefix. Letters, spaces or signs make the number
        ' invalid instead of being left to Integer.TryParse.
        If digits.Length = 0 OrElse digits.Any(Function(ch) ch < "0"c OrElse ch > "9"c) Then
            Return False
        End If

        ' From "IV670012" the digits "0012" parse to 12. Zero, and anything above 99999999, is
        ' rejected.
        Return Integer.TryParse(digits, runningNumber) AndAlso
            runningNumber > 0 AndAlso runningNumber <= 99999999
    End Function

    ' Statement: Format Pipe invoice/receipt numbers with a configurable running-number width.
    Friend Function FormatPipeInvoiceNumber(periodCode As String, runningNumber As Integer,
                                            Optional digitCount As Integer = 4,
                                            Optional useDash As Boolean = True) As String
        ' A digit count below 1 falls back to 4. For period "67" and running 12, the result is
        ' "IV-67-0012" with dashes and "IV670012" without.
        If digitCount < 1 Then digitCount = 4
        periodCode = periodCode.Trim()
        Dim running = runningNumber.ToString(New String("0"c, digitCount))
        If useDash Then Return "IV-" & periodCode & "-" & running
        Return "IV" & periodCode & running
    End Function

    ' Statement: Preview the next Pipe invoice number for the selected date's Thai year.
    Friend Function GetNextPipeInvoiceNumber(documentDate As Date,
                                             Optional useDash As Boolean = False) As String
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        Dim documentPrefix = "IV" & periodCode

        Try
            connect()
            Dim activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "",
                                      Cn, Cn2)
            ' The connection is opened only if connect() left it closed, so an already open shared
            ' connection is reused.
            If activeConnection.State <> ConnectionState.Open Then activeConnection.Open()

            ' The variables keep their defaults (0, 0 and 4) when the period has no control row.
            ' The highest used number is found by removing dashes and reading past "IV" plus the
            ' period, so "IV-67-0012" gives 12. The result is one more than the largest of legacy,
            ' high-water and used. For example, legacy 500, high-water 0 and used 12 give 501.
            Dim query = "
            DECLARE @legacy INT = 0;
            DECLARE @highWater INT = 0;
            DECLARE @digitCount INT = 4;

            SELECT
                @legacy = ISNULL(legacy_last_number, 0),
                @highWater = ISNULL(high_water_number, 0),
                @digitCount =
                    CASE
                        WHEN ISNULL(digit_count, 0) > 0
                        THEN digit_count
                        ELSE 4
                    END
            FROM tbl_pipe_iv_number_control
            WHERE period_code = @period_code;

            DECLARE @usedMax INT = ISNULL
            (
                (
                    SELECT MAX(
                        TRY_CONVERT(
                            INT,
                            SUBSTRING(
                                REPLACE(iv_number, N'-', N''),
                                LEN(@doc_prefix) + 1,
                                20
                            )
                        )
                    )
                    FROM tbl_pipe_iv_header
                    WHERE REPLACE(iv_number, N'-', N'') LIKE @doc_prefix + N'%'
                ),
                0
            );

            SELECT
                CASE
                    WHEN @legacy >= @highWater
                         AND @legacy >= @usedMax
                    THEN @legacy

                    WHEN @highWater >= @usedMax
                    THEN @highWater

                    ELSE @usedMax
                END + 1 AS next_number,

                @digitCount AS digit_count;
        "

            Using preview = New SqlCommand(query, activeConnection)
                preview.Parameters.AddWithValue("@period_code", periodCode)
                preview.Parameters.AddWithValue("@doc_prefix", documentPrefix)

                Using reader = preview.ExecuteReader()
                    If reader.Read() Then
                        ' With the default useDash False and a digit count of 4, period "67" and
                        ' next number 501 format as "IV670501".
                        Return FormatPipeInvoiceNumber(
                            periodCode,
                            CInt(reader("next_number")),
                            CInt(reader("digit_count")),
                            useDash
                        )
                    End If
                End Using
            End Using

        Catch ex As Exception
            MessageBox.Show("อ่านเลขที่ใบแจ้งหนี้ถัดไปผิดพลาด: " & ex.Message)
        End Try

        ' Reached after an error, or when the reader returned no row.
        Return ""
    End Function

    ' Statement: Render toggle labels as active/inactive while keeping runtime colors in sync.
    Friend Sub SetToggleStatus(toggle As ToggleSwitch)

        ' Both branches set the same on and off texts; only the colour tells the states apart,
        ' green when on and red when off.
        If toggle.IsOn Then
            toggle.ForeColor = Color.Green
            toggle.Properties.OnText = "เปิดใช้งาน"
            toggle.Properties.OffText = "ปิดใช้งาน"

        Else
            toggle.ForeColor = Color.Red
            toggle.Properties.OnText = "เปิดใช้งาน"
            toggle.Properties.OffText = "ปิดใช้งาน"

        End If

    End Sub

    ' Validate Text
    Public Function ValidateInputText(ctrl As Control, message As String,
                                   Optional checkNumber As Boolean = False) As Boolean

        ' Blank or whitespace-only text fails. The message is shown, focus goes back to the
        ' control so the user can correct it, and False is returned.
        If ctrl.Text.Trim() = "" Then
            msg_confirm(message, "แจ้งเตือน")
            ctrl.Focus()
            Return False
        End If

        If checkNumber Then
            Dim n As Decimal
            ' With checkNumber set, the text must also parse as a Decimal in the current culture;
            ' this check does not limit the sign or the size.
            If Not Decimal.TryParse(ctrl.Text.Trim(), n) Then
                msg_confirm(message, "แจ้งเตือน")
                ctrl.Focus()
                Return False
            End If
        End If

        Return True

    End Function


    ' Statement: Validate numeric form controls and optionally reject quantity/count values of zero.
    Friend Function ValidateInputNumber(ctrl As Control, message As String,
                                   Optional allowZero As Boolean = True) As Boolean

        ' Runs the same blank check as ValidateInputText, then requires the trimmed text to be a
        ' number.
        If ctrl.Text.Trim() = "" Then
            msg_confirm(message, "แจ้งเตือน")
            ctrl.Focus()
            Return False
        End If

        Dim n As Decimal
        If Not Decimal.TryParse(ctrl.Text.Trim(), n) Then
            ' ไม่ใช่ตัวเลข
            msg_confirm(message, "แจ้งเตือน")
            ctrl.Focus()
            Return False
        End If

        ' ห้ามติดลบเสมอ
        If n < 0 Then
            msg_confirm(message, "แจ้งเตือน")
            ctrl.Focus()
            Return False
        End If

        ' กรณีเป็น Quantity / Count ห้ามเป็น 0
        If Not allowZero AndAlso n = 0 Then
            msg_confirm(message, "แจ้งเตือน")
            ctrl.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Counts rows in tableName whose whereField equals whereValue, and returns True when at least
    ''' one row matches.
    ''' </summary>
    Public Function DataIsUsed(tableName As String, whereField As String,
                               whereValue As Object) As Boolean

        ' Joining with "" turns a Nothing whereValue into an empty string, and other values into
        ' their text form, before it is quoted for the query.
        Dim valueText As String = "" & whereValue

        Sql = "SELECT COUNT(*) FROM " & tableName &
          " WHERE " & whereField & " = '" & valueText.Replace("'", "''") & "'"

        Return cmd_excuteScalar() > 0

    End Function

    ' Validate
    Public Function IsDuplicateValue(tableName As String, columnName As String, value As String) As Boolean

        Try
            ' Quotes are doubled because the value is placed inside a quoted literal. The table
            ' and column names go into the text unchanged.
            value = value.Replace("'", "''")

            Sql = "SELECT COUNT(*) FROM " & tableName &
              " WHERE " & columnName & " = '" & value & "'"

            Return CInt(cmd_excuteScalar()) > 0

        Catch ex As Exception
            msg_confirm("ตรวจสอบข้อมูลซ้ำผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            ' An error counts as a duplicate, so callers that block on True also block saving when
            ' the check itself fails.
            Return True

        End Try

    End Function

    ' Statement: Format Pipe billing numbers with the current BN prefix.
    Friend Function FormatPipeBillingNumber(periodCode As String, runningNumber As Integer,
                                            Optional digitCount As Integer = 4) As String
        ' The width is never below 4: digitCount 2 still gives "BN670007", and digitCount 6 gives
        ' "BN67000007".
        Return "BN" & periodCode.Trim() & runningNumber.ToString(
            New String("0"c, Math.Max(4, digitCount)))
    End Function

    ' Statement: Parse both legacy BL and current BN billing prefixes.
    Friend Function TryParsePipeBillingNumber(number As String, periodCode As String,
                                              ByRef runningNumber As Integer) As Boolean
        runningNumber = 0
        ' Unlike the invoice parser, number is used directly, so it must not be Nothing. Dashes
        ' and letter case are normalised first, so "bn-67-0007" reads as "BN670007".
        Dim normalized = number.Trim().Replace("-", "").ToUpperInvariant()
        Dim prefixes = New String() {"BL" & periodCode, "BN" & periodCode}
        ' The old BL and the current BN prefixes are both accepted. The first prefix that matches
        ' decides the result, since the loop returns inside the match.
        For Each prefix In prefixes
            If Not normalized.StartsWith(prefix, StringComparison.Ordinal) Then Continue For
            Dim digits = normalized.Substring(prefix.Length)
            If digits = "" OrElse digits.Any(Function(ch) ch < "0"c OrElse ch > "9"c) Then
                Return False
            End If
            Return Integer.TryParse(digits, runningNumber) AndAlso
                runningNumber > 0 AndAlso runningNumber <= 99999999
        Next
        Return False
    End Function

    ' Statement: Ensure the billing number control table exists on the active steel database.
    Friend Sub EnsurePipeBillingNumberControlTable(activeConnection As SqlConnection)
        ' Creates the billing control table and its unique period index only when the table is
        ' missing. In the CATCH block, error number 2714 is ignored and any other error is raised
        ' again.
        Using command As New SqlCommand("
            IF OBJECT_ID(N'dbo.tbl_pipe_billing_number_control', N'U') IS NULL
            BEGIN
                BEGIN TRY
                    CREATE TABLE dbo.tbl_pipe_billing_number_control
                    (
                        control_id INT IDENTITY(1,1) PRIMARY KEY,
                        period_code NVARCHAR(4) NOT NULL,
                        legacy_last_number INT NOT NULL DEFAULT(0),
                        high_water_number INT NOT NULL DEFAULT(0),
                        digit_count INT NOT NULL DEFAULT(4),
                        updated_by NVARCHAR(100) NULL,
                        created_at DATETIME NULL DEFAULT(GETDATE()),
                        updated_at DATETIME NULL
                    );
                    CREATE UNIQUE INDEX UX_tbl_pipe_billing_number_control_period ON dbo.tbl_pipe_billing_number_control(period_code);
                END TRY
                BEGIN CATCH
                    IF ERROR_NUMBER() <> 2714 THROW;
                END CATCH
            END
        ", activeConnection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Create the current Thai 2-digit year control row on first use inside the save transaction.
    Friend Sub EnsurePipeBillingPeriodControl(periodCode As String, activeConnection As SqlConnection,
                                              transaction As SqlTransaction)
        ' UPDLOCK with HOLDLOCK keeps the checked range locked until the caller's transaction
        ' ends, so two saves for the same period cannot both find the row missing and both insert
        ' it.
        Using command As New SqlCommand("
            IF NOT EXISTS (SELECT 1 FROM tbl_pipe_billing_number_control WITH (UPDLOCK, HOLDLOCK) WHERE period_code = @period)
                INSERT INTO tbl_pipe_billing_number_control(period_code, legacy_last_number, high_water_number, digit_count, created_at)
                VALUES (@period, 0, 0, 4, GETDATE());
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@period", periodCode)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Preview the next billing number after the legacy, high-water and used numbers.
    Friend Function ReadNextPipeBillingNumber(documentDate As Date,
                                              activeConnection As SqlConnection) As String
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        ' A missing control row leaves legacy and high-water at 0 and the digit count at 4.
        ' SUBSTRING from position 5 skips the four-character "BL" or "BN" plus period. Taking MAX
        ' over the three values always returns one row. For example, legacy 120, high-water 130
        ' and used 125 give 131.
        Using command As New SqlCommand("
            DECLARE @legacy INT = 0, @highWater INT = 0, @digits INT = 4;
            SELECT @legacy = legacy_last_number, @highWater = high_water_number, @digits = digit_count
            FROM tbl_pipe_billing_number_control WHERE period_code = @period;
            DECLARE @used INT = ISNULL((
                SELECT MAX(TRY_CONVERT(INT, SUBSTRING(REPLACE(billing_number, N'-', N''), 5, 20)))
                FROM tbl_pipe_billing_header
                WHERE REPLACE(billing_number, N'-', N'') LIKE @bl_prefix + N'%'
                   OR REPLACE(billing_number, N'-', N'') LIKE @bn_prefix + N'%'
            ), 0);
            SELECT MAX(value) + 1 AS next_number, @digits AS digit_count
            FROM (VALUES (@legacy), (@highWater), (@used)) numbers(value);
        ", activeConnection)
            command.Parameters.AddWithValue("@period", periodCode)
            command.Parameters.AddWithValue("@bl_prefix", "BL" & periodCode)
            command.Parameters.AddWithValue("@bn_prefix", "BN" & periodCode)
            Using reader = command.ExecuteReader()
                reader.Read()
                Dim nextNumber = CInt(reader("next_number"))
                ' Values above eight digits are refused because TryParsePipeBillingNumber would
                ' reject the number produced here.
                If nextNumber > 99999999 Then
                    Throw New InvalidOperationException("เลขที่ใบวางบิลเกินช่วงที่รองรับ")
                End If
                Return FormatPipeBillingNumber(periodCode, nextNumber, CInt(reader("digit_count")))
            End Using
        End Using
    End Function

    ' Statement: Check billing-number availability using correct Thai buddhist-year periods.
    Friend Function IsPipeBillingNumberAvailable(number As String, documentDate As Date,
                                                 activeConnection As SqlConnection,
                                                 Optional transaction As SqlTransaction = Nothing,
                                                 Optional excludeBillingID As Integer = 0) As Boolean
        ' The period comes from the document date, so a number from another Thai year fails to
        ' parse and counts as unavailable.
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        Dim runningNumber As Integer
        If Not TryParsePipeBillingNumber(number, periodCode, runningNumber) Then Return False
        ' Numbers are compared by their numeric running part across both prefixes. A stored
        ' "BL670007" therefore blocks "BN670007" and also "BN6700007".
        Using command As New SqlCommand("
            SELECT COUNT(*) FROM tbl_pipe_billing_header
            WHERE billing_id <> @exclude_id
              AND (REPLACE(billing_number, N'-', N'') LIKE @bl_prefix + N'%'
                   OR REPLACE(billing_number, N'-', N'') LIKE @bn_prefix + N'%')
              AND TRY_CONVERT(INT, SUBSTRING(REPLACE(billing_number, N'-', N''), 5, 20)) = @running;
        ", activeConnection, transaction)
            ' excludeBillingID lets an update ignore its own row. The default 0 is used when
            ' checking a new document.
            command.Parameters.AddWithValue("@exclude_id", excludeBillingID)
            command.Parameters.AddWithValue("@bl_prefix", "BL" & periodCode)
            command.Parameters.AddWithValue("@bn_prefix", "BN" & periodCode)
            command.Parameters.AddWithValue("@running", runningNumber)
            Return CInt(command.ExecuteScalar()) = 0
        End Using
    End Function

    ' Statement: Validate billing numbers inside the save transaction and raise the high-water mark.
    Friend Sub ValidatePipeBillingNumberForSave(number As String, documentDate As Date,
                                                isUpdate As Boolean, billingID As Integer,
                                                actor As String, activeConnection As SqlConnection,
                                                transaction As SqlTransaction)
        ' Runs inside the save transaction, and every failure throws so the caller rolls back. On
        ' success the period's high-water mark is at least this number.
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        Dim runningNumber As Integer
        If Not TryParsePipeBillingNumber(number, periodCode, runningNumber) Then
            Throw New InvalidOperationException("เลขที่ใบวางบิลไม่ตรงกับปีเอกสาร กรุณาเลือกเลขใหม่")
        End If
        ' New documents must use the current form exactly: the text, not trimmed or upper-cased,
        ' starts with "BN" and the period, has no dash, and is at least 8 characters, as in
        ' "BN670001". Older BL or dashed numbers pass only when updating.
        If Not isUpdate AndAlso
           (Not number.StartsWith("BN" & periodCode, StringComparison.Ordinal) OrElse
            number.Contains("-") OrElse number.Length < 8) Then
            Throw New InvalidOperationException("ใบวางบิลใหม่ต้องใช้รูปแบบ " & FormatPipeBillingNumber(periodCode, 1))
        End If
        ' The control row must exist before the locked read below, or ExecuteScalar would return
        ' Nothing for the period.
        EnsurePipeBillingPeriodControl(periodCode, activeConnection, transaction)
        Dim legacy As Integer
        Using command As New SqlCommand(
            "SELECT legacy_last_number FROM tbl_pipe_billing_number_control WITH (UPDLOCK, HOLDLOCK) WHERE period_code = @period",
            activeConnection, transaction)
            command.Parameters.AddWithValue("@period", periodCode)
            ' The locked read holds the period row until the transaction ends, so concurrent saves
            ' for the same period run one after another through the checks and the high-water
            ' update.
            legacy = CInt(command.ExecuteScalar())
        End Using
        If isUpdate Then
            Using command As New SqlCommand(
                "SELECT billing_number FROM tbl_pipe_billing_header WITH (UPDLOCK, HOLDLOCK) WHERE billing_id = @id",
                activeConnection, transaction)
                command.Parameters.AddWithValue("@id", billingID)
                Dim currentNumber = command.ExecuteScalar()
                ' An update must keep the stored number text exactly. A missing row, or any
                ' difference even in dashes or case, is refused.
                If currentNumber Is Nothing OrElse Not currentNumber.ToString() = number Then
                    Throw New InvalidOperationException("ไม่สามารถเปลี่ยนเลขที่ใบวางบิลที่บันทึกแล้ว")
                End If
            End Using
        ElseIf runningNumber <= legacy Then
            Throw New InvalidOperationException(
                "เลขนี้อยู่ในช่วงที่ใช้แล้วจากระบบเดิม กรุณาเลือกเลขถัดจาก " & legacy.ToString("#,##0"))
        End If
        If Not IsPipeBillingNumberAvailable(number, documentDate, activeConnection,
                                            transaction, If(isUpdate, billingID, 0)) Then
            Throw New InvalidOperationException("เลขที่ใบวางบิลนี้ถูกใช้งานแล้ว กรุณาเลือกเลขใหม่")
        End If
        ' The CASE only raises the mark, so saving an older number never lowers the next preview.
        Using command As New SqlCommand("
            UPDATE tbl_pipe_billing_number_control
            SET high_water_number = CASE WHEN high_water_number < @running THEN @running ELSE high_water_number END,
                updated_by = @actor, updated_at = GETDATE()
            WHERE period_code = @period;
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@running", runningNumber)
            command.Parameters.AddWithValue("@actor", actor)
            command.Parameters.AddWithValue("@period", periodCode)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Save the per-year legacy billing last number only before billing rows exist.
    Friend Sub SavePipeBillingLegacyNumber(documentDate As Date, legacy As Integer, actor As String,
                                           activeConnection As SqlConnection,
                                           transaction As SqlTransaction)
        ' The legacy number is limited to 0 to 9999 before anything is written.
        ValidatePipeLegacyRunningNumber(legacy)
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        EnsurePipeBillingPeriodControl(periodCode, activeConnection, transaction)
        ' Once any BL or BN billing exists for the period, the statement raises error 50001 and
        ' the legacy number cannot be changed at all. The failure reaches the caller as a
        ' SqlException.
        Using command As New SqlCommand("
            IF EXISTS (SELECT 1 FROM tbl_pipe_billing_header
                WHERE REPLACE(billing_number, N'-', N'') LIKE @bl_prefix + N'%'
                   OR REPLACE(billing_number, N'-', N'') LIKE @bn_prefix + N'%')
                THROW 50001, N'มีใบวางบิลในปีนี้แล้ว ไม่สามารถเปลี่ยนเลขเริ่มต้นได้', 1;
            UPDATE tbl_pipe_billing_number_control
            SET legacy_last_number = @legacy, updated_by = @actor, updated_at = GETDATE()
            WHERE period_code = @period;
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@bl_prefix", "BL" & periodCode)
            command.Parameters.AddWithValue("@bn_prefix", "BN" & periodCode)
            command.Parameters.AddWithValue("@legacy", legacy)
            command.Parameters.AddWithValue("@actor", actor)
            command.Parameters.AddWithValue("@period", periodCode)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Reset every billing numbering control counter without clearing document rows.
    Friend Sub ResetPipeBillingNumberControl(activeConnection As SqlConnection,
                                             transaction As SqlTransaction)
        ' Clears legacy and high-water numbers for every period but keeps the rows and digit
        ' counts. The next preview then depends only on the numbers used in
        ' tbl_pipe_billing_header.
        Using command As New SqlCommand("
            IF OBJECT_ID(N'dbo.tbl_pipe_billing_number_control', N'U') IS NOT NULL
                UPDATE dbo.tbl_pipe_billing_number_control
                SET legacy_last_number = 0, high_water_number = 0, updated_by = NULL, updated_at = GETDATE();
        ", activeConnection, transaction)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Preview the next billing number from the active Pipe steel database.
    Friend Function GetNextPipeBillingNumber(documentDate As Date) As String
        Try
            connect()
            Dim activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "",
                                      Cn, Cn2)
            ' The control table is created first, outside any transaction, because
            ' ReadNextPipeBillingNumber reads it directly and would fail if it were missing.
            If activeConnection.State <> ConnectionState.Open Then activeConnection.Open()
            EnsurePipeBillingNumberControlTable(activeConnection)
            Return ReadNextPipeBillingNumber(documentDate, activeConnection)
        Catch ex As Exception
            msg_confirm("อ่านเลขที่ใบวางบิลถัดไปผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Return ""
        End Try
    End Function

    ' Statement: Format Pipe receipt numbers using the Thai 2-digit buddhist-year period and RC prefix.
    Friend Function FormatPipeReceiptNumber(periodCode As String, runningNumber As Integer,
                                            Optional digitCount As Integer = 4) As String
        ' Works like the billing formatter with the RC prefix: period "67" and running 12 give
        ' "RC670012".
        Return "RC" & periodCode.Trim() & runningNumber.ToString(
            New String("0"c, Math.Max(4, digitCount)))
    End Function

    ' Statement: Parse the current RC prefix of Pipe receipt numbers.
    Friend Function TryParsePipeReceiptNumber(number As String, periodCode As String,
                                              ByRef runningNumber As Integer) As Boolean
        runningNumber = 0
        Dim normalized = number.Trim().Replace("-", "").ToUpperInvariant()
        ' Only the current RC prefix is accepted; there is no older receipt prefix in this list.
        Dim prefixes = New String() {"RC" & periodCode}
        For Each prefix In prefixes
            If Not normalized.StartsWith(prefix, StringComparison.Ordinal) Then Continue For
            Dim digits = normalized.Substring(prefix.Length)
            If digits = "" OrElse digits.Any(Function(ch) ch < "0"c OrElse ch > "9"c) Then
                Return False
            End If
            Return Integer.TryParse(digits, runningNumber) AndAlso
                runningNumber > 0 AndAlso runningNumber <= 99999999
        Next
        Return False
    End Function

    ''' <summary>
    ''' Detects a running number that repeats the year. For period "67", the value 670001 reads as
    ''' "670001", which has at least six digits and starts with "67", so it returns True. The value
    ''' 12 returns False.
    ''' </summary>
    Private Function PipeReceiptRunningIncludesYear(periodCode As String, running As Integer) As Boolean
        Dim text = running.ToString(CultureInfo.InvariantCulture)
        Return text.Length >= 6 AndAlso text.StartsWith(periodCode, StringComparison.Ordinal)
    End Function

    ' Statement: Ensure the Pipe receipt numbering control table exists before preview and save reads.
    Friend Sub EnsurePipeReceiptNumberControlTable(activeConnection As SqlConnection)
        ' Same create-if-missing pattern as the billing control table, here for the receipt
        ' control table and its unique period index.
        Using command As New SqlCommand("
            IF OBJECT_ID(N'dbo.tbl_pipe_receipt_number_control', N'U') IS NULL
            BEGIN
                BEGIN TRY
                    CREATE TABLE dbo.tbl_pipe_receipt_number_control
                    (
                        control_id INT IDENTITY(1,1) PRIMARY KEY,
                        period_code NVARCHAR(4) NOT NULL,
                        legacy_last_number INT NOT NULL DEFAULT(0),
                        high_water_number INT NOT NULL DEFAULT(0),
                        digit_count INT NOT NULL DEFAULT(4),
                        updated_by NVARCHAR(100) NULL,
                        created_at DATETIME NULL DEFAULT(GETDATE()),
                        updated_at DATETIME NULL
                    );
                    CREATE UNIQUE INDEX UX_tbl_pipe_receipt_number_control_period ON dbo.tbl_pipe_receipt_number_control(period_code);
                END TRY
                BEGIN CATCH
                    IF ERROR_NUMBER() <> 2714 THROW;
                END CATCH
            END
        ", activeConnection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Create the current year period control row when the first Pipe receipt is saved.
    Friend Sub EnsurePipeReceiptPeriodControl(periodCode As String, activeConnection As SqlConnection,
                                              transaction As SqlTransaction)
        ' As for billing, the locked existence check inside the caller's transaction stops two
        ' saves from both inserting the period row.
        Using command As New SqlCommand("
            IF NOT EXISTS (SELECT 1 FROM tbl_pipe_receipt_number_control WITH (UPDLOCK, HOLDLOCK) WHERE period_code = @period)
                INSERT INTO tbl_pipe_receipt_number_control(period_code, legacy_last_number, high_water_number, digit_count, created_at)
                VALUES (@period, 0, 0, 4, GETDATE());
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@period", periodCode)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Preview the next receipt number from the legacy, high-water and used numbers.
    Friend Function ReadNextPipeReceiptNumber(documentDate As Date,
                                               activeConnection As SqlConnection) As String
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        ' Same calculation as the billing preview, with only the RC prefix counted. SUBSTRING from
        ' 5 skips "RC" plus the two-digit period.
        Using command As New SqlCommand("
            DECLARE @legacy INT = 0, @highWater INT = 0, @digits INT = 4;
            SELECT @legacy = legacy_last_number, @highWater = high_water_number, @digits = digit_count
            FROM tbl_pipe_receipt_number_control WHERE period_code = @period;
            DECLARE @used INT = ISNULL((
                SELECT MAX(TRY_CONVERT(INT, SUBSTRING(REPLACE(receipt_number, N'-', N''), 5, 20)))
                FROM tbl_pipe_receipt_header
                WHERE REPLACE(receipt_number, N'-', N'') LIKE @doc_prefix + N'%'
            ), 0);
            SELECT MAX(value) + 1 AS next_number, @digits AS digit_count
            FROM (VALUES (@legacy), (@highWater), (@used)) numbers(value);
        ", activeConnection)
            command.Parameters.AddWithValue("@period", periodCode)
            command.Parameters.AddWithValue("@doc_prefix", "RC" & periodCode)
            Using reader = command.ExecuteReader()
                reader.Read()
                Dim nextNumber = CInt(reader("next_number"))
                If nextNumber > 99999999 Then
                    Throw New InvalidOperationException("เลขที่ใบเสร็จรับเงินเกินช่วงที่รองรับ")
                End If
                Return FormatPipeReceiptNumber(periodCode, nextNumber, CInt(reader("digit_count")))
            End Using
        End Using
    End Function

    ' Statement: Check whether an accepted Pipe receipt number is unused for the document's period.
    Friend Function IsPipeReceiptNumberAvailable(number As String, documentDate As Date,
                                                 activeConnection As SqlConnection,
                                                 Optional transaction As SqlTransaction = Nothing,
                                                 Optional excludeReceiptID As Integer = 0) As Boolean
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        Dim runningNumber As Integer
        If Not TryParsePipeReceiptNumber(number, periodCode, runningNumber) Then Return False
        ' A receipt number is taken when any other receipt in the period has the same numeric
        ' running part, so "RC670007" and "RC6700007" clash.
        Using command As New SqlCommand("
            SELECT COUNT(*) FROM tbl_pipe_receipt_header
            WHERE receipt_id <> @exclude_id
              AND (REPLACE(receipt_number, N'-', N'') LIKE @doc_prefix + N'%')
              AND TRY_CONVERT(INT, SUBSTRING(REPLACE(receipt_number, N'-', N''), 5, 20)) = @running;
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@exclude_id", excludeReceiptID)
            command.Parameters.AddWithValue("@doc_prefix", "RC" & periodCode)
            command.Parameters.AddWithValue("@running", runningNumber)
            Return CInt(command.ExecuteScalar()) = 0
        End Using
    End Function

    ' Statement: Validate Pipe receipt numbers inside the save transaction and raise the high-water mark.
    Friend Sub ValidatePipeReceiptNumberForSave(number As String, documentDate As Date,
                                                 isUpdate As Boolean, receiptID As Integer,
                                                 actor As String, activeConnection As SqlConnection,
                                                 transaction As SqlTransaction)
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        Dim runningNumber As Integer
        If Not TryParsePipeReceiptNumber(number, periodCode, runningNumber) Then
            Throw New InvalidOperationException("เลขที่ใบเสร็จรับเงินไม่ตรงกับปีเอกสาร กรุณาเลือกเลขใหม่")
        End If
        ' New receipts may not repeat the year inside the running part. For example, "RC67670001"
        ' parses to 670001 and is refused for period "67".
        If Not isUpdate AndAlso PipeReceiptRunningIncludesYear(periodCode, runningNumber) Then
            Throw New InvalidOperationException(
                "เลขที่ใบเสร็จรับเงินมีปีซ้ำ กรุณาเลือกเลขใหม่ โดยใช้เฉพาะเลขลำดับหลังปี " & periodCode)
        End If
        ' As for billing, a new receipt must be written exactly as "RC" plus the period and at
        ' least four digits, with no dash, as in "RC670001".
        If Not isUpdate AndAlso
           (Not number.StartsWith("RC" & periodCode, StringComparison.Ordinal) OrElse
            number.Contains("-") OrElse number.Length < 8) Then
            Throw New InvalidOperationException("ใบเสร็จรับเงินใหม่ต้องใช้รูปแบบ " & FormatPipeReceiptNumber(periodCode, 1))
        End If
        ' Creates the period row if needed, then reads the legacy number under a lock held for the
        ' rest of the save.
        EnsurePipeReceiptPeriodControl(periodCode, activeConnection, transaction)
        Dim legacy As Integer
        Using command As New SqlCommand(
            "SELECT legacy_last_number FROM tbl_pipe_receipt_number_control WITH (UPDLOCK, HOLDLOCK) WHERE period_code = @period",
            activeConnection, transaction)
            command.Parameters.AddWithValue("@period", periodCode)
            legacy = CInt(command.ExecuteScalar())
        End Using
        If isUpdate Then
            Using command As New SqlCommand(
                "SELECT receipt_number FROM tbl_pipe_receipt_header WITH (UPDLOCK, HOLDLOCK) WHERE receipt_id = @id",
                activeConnection, transaction)
                command.Parameters.AddWithValue("@id", receiptID)
                Dim currentNumber = command.ExecuteScalar()
                ' A saved receipt keeps its number. The stored text must equal the submitted text
                ' exactly.
                If currentNumber Is Nothing OrElse Not currentNumber.ToString() = number Then
                    Throw New InvalidOperationException("ไม่สามารถเปลี่ยนเลขที่ใบเสร็จรับเงินที่บันทึกแล้ว")
                End If
            End Using
        ElseIf runningNumber <= legacy Then
            Throw New InvalidOperationException(
                "เลขนี้อยู่ในช่วงที่ใช้แล้วจากระบบเดิม กรุณาเลือกเลขถัดจาก " & legacy.ToString("#,##0"))
        End If
        ' The receipt's own row is excluded on update, so re-saving an unchanged number passes.
        If Not IsPipeReceiptNumberAvailable(number, documentDate, activeConnection,
                                            transaction, If(isUpdate, receiptID, 0)) Then
            Throw New InvalidOperationException("เลขที่ใบเสร็จรับเงินนี้ถูกใช้งานแล้ว กรุณาเลือกเลขใหม่")
        End If
        ' Raises the receipt high-water mark to this running number when it is higher, and records
        ' who changed it and when.
        Using command As New SqlCommand("
            UPDATE tbl_pipe_receipt_number_control
            SET high_water_number = CASE WHEN high_water_number < @running THEN @running ELSE high_water_number END,
                updated_by = @actor, updated_at = GETDATE()
            WHERE period_code = @period;
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@running", runningNumber)
            command.Parameters.AddWithValue("@actor", actor)
            command.Parameters.AddWithValue("@period", periodCode)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Configure shared numeric inputs to reject runtime paste and keyboard input above four digits.
    Friend Sub ConfigurePipeLegacyNumberInput(input As NumericUpDown)
        ' The legacy running number is limited to 0 to 9999 with no decimals or separators. This
        ' matches ValidatePipeLegacyRunningNumber, which checks the same range on save.
        input.Minimum = 0D
        input.Maximum = 9999D
        input.DecimalPlaces = 0
        input.ThousandsSeparator = False
        ' The control's inner TextBox gets MaxLength 4, so typing or pasting more than four
        ' characters is blocked before Maximum applies.
        For Each textBox In input.Controls.OfType(Of TextBox)()
            textBox.MaxLength = 4
        Next
    End Sub

    ' Statement: Validate the shared legacy running number without including year digits.
    Friend Sub ValidatePipeLegacyRunningNumber(legacy As Integer)
        ' Year digits are not part of this value: 250 is valid, while a year-prefixed 670250 is
        ' above 9999 and is refused.
        If legacy < 0 OrElse legacy > 9999 Then
            Throw New InvalidOperationException(
                "เลขลำดับล่าสุดจากระบบเดิมต้องไม่เกิน 4 หลัก (0 ถึง 9999) โดยไม่รวมปี")
        End If
    End Sub

    ' Statement: Preserve the receipt wrapper while applying the shared legacy running number rule.
    Friend Sub ValidatePipeReceiptLegacyRunning(documentDate As Date, legacy As Integer)
        ' Applies the same 0 to 9999 rule as for billing; documentDate plays no part in the check.
        ValidatePipeLegacyRunningNumber(legacy)
    End Sub

    ' Statement: Save the per-year receipt legacy number; once receipts exist it may only be raised.
    Friend Sub SavePipeReceiptLegacyNumber(documentDate As Date, legacy As Integer, actor As String,
                                           activeConnection As SqlConnection,
                                           transaction As SqlTransaction)
        ValidatePipeReceiptLegacyRunning(documentDate, legacy)
        Dim periodCode = GetPipeInvoicePeriodCode(documentDate)
        EnsurePipeReceiptPeriodControl(periodCode, activeConnection, transaction)
        ' Differs from billing: once receipts exist for the period, a lower legacy number raises
        ' error 50001, but an equal or higher one is saved. For example, with a stored 120 and
        ' existing receipts, 150 is saved and 100 is refused.
        Using command As New SqlCommand("
            IF @legacy < (SELECT legacy_last_number FROM tbl_pipe_receipt_number_control WHERE period_code = @period)
               AND EXISTS (SELECT 1 FROM tbl_pipe_receipt_header
                   WHERE REPLACE(receipt_number, N'-', N'') LIKE @doc_prefix + N'%')
                THROW 50001, N'มีใบเสร็จในปีนี้แล้ว สามารถเพิ่มเลขล่าสุดจากระบบเดิมได้ แต่ไม่สามารถลดค่าได้', 1;
            UPDATE tbl_pipe_receipt_number_control
            SET legacy_last_number = @legacy, updated_by = @actor, updated_at = GETDATE()
            WHERE period_code = @period;
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@doc_prefix", "RC" & periodCode)
            command.Parameters.AddWithValue("@legacy", legacy)
            command.Parameters.AddWithValue("@actor", actor)
            command.Parameters.AddWithValue("@period", periodCode)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Reset every Pipe receipt numbering control counter without clearing document rows.
    Friend Sub ResetPipeReceiptNumberControl(activeConnection As SqlConnection,
                                             transaction As SqlTransaction)
        ' Clears legacy and high-water numbers for every period if the table exists; receipt
        ' headers and digit counts are not changed.
        Using command As New SqlCommand("
            IF OBJECT_ID(N'dbo.tbl_pipe_receipt_number_control', N'U') IS NOT NULL
                UPDATE dbo.tbl_pipe_receipt_number_control
                SET legacy_last_number = 0, high_water_number = 0, updated_by = NULL, updated_at = GETDATE();
        ", activeConnection, transaction)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Statement: Preview the next receipt number from the Pipe steel database.
    Friend Function GetNextPipeReceiptNumber(documentDate As Date) As String
        Try
            connect()
            Dim activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "",
                                      Cn, Cn2)
            ' Opens the connection if needed and creates the control table before reading, as in
            ' the billing preview.
            If activeConnection.State <> ConnectionState.Open Then activeConnection.Open()
            EnsurePipeReceiptNumberControlTable(activeConnection)
            Return ReadNextPipeReceiptNumber(documentDate, activeConnection)
        Catch ex As Exception
            ' Errors are shown through msg_confirm, and the empty string tells the caller there is
            ' no preview.
            msg_confirm("อ่านเลขที่ใบเสร็จรับเงินถัดไปผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Identifies one saved item row by document and item ID. SavedRemark is the remark last known
    ''' to be in the database, and it is checked against the stored value in UpdatePipeItemRemark
    ''' before an update.
    ''' </summary>
    Friend Class PipeItemRemarkLink
        Public DocumentID As Integer
        Public ItemID As Integer
        ''' <summary>
        ''' Updated only after a committed save, so it always holds the value the next UPDATE
        ''' expects to find.
        ''' </summary>
        Public SavedRemark As String
    End Class

    ''' <summary>
    ''' Stored in a remark cell's Tag. It holds every item row the cell writes to, plus the last
    ''' accepted display text used to detect edits and restore text after a failed save.
    ''' </summary>
    Friend Class PipeItemRemarkBinding
        ''' <summary>
        ''' May hold several links after merging. Pairs of document and item stay unique because
        ''' MergePipeItemRemarkBindings skips duplicates.
        ''' </summary>
        Public Links As New List(Of PipeItemRemarkLink)()
        Public DisplayValue As String
    End Class

End Module
