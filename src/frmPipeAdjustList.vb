''' <summary>
''' Lists pipe stock adjustment documents in a read-only grid, filtered by a date range, three
''' dropdowns and a search box, and opens frmPipeAdjust to create or edit one. On load it builds the
''' dropdowns and grid columns, sets the dates to the current month and runs
''' Search_data_To_DataGridView1. That search builds a query in Sql, adds one grid row per header
''' with its item count and total adjusted quantity, and colours the type and status cells. Clicks,
''' double-clicks and mouse-downs copy the row's adjust_id from its Tag into _id through
''' SetSelectedID, and the edit path and context menu read _id.
''' </summary>
Public Class frmPipeAdjustList

    ''' <summary>
    ''' Each index must equal the position at which SetupDataGridView adds its column: the button
    ''' column is added first at 0, then the eleven text columns in this order at 1 to 11.
    ''' Reordering the Add calls without changing these values would write cells into the wrong
    ''' columns.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const Button As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const AdjustNumber As Integer = 2
        Public Const AdjustDate As Integer = 3
        Public Const AdjustType As Integer = 4
        Public Const AdjustStatus As Integer = 5
        Public Const AdjustReason As Integer = 6
        Public Const ReferenceNo As Integer = 7
        Public Const ItemCount As Integer = 8
        Public Const TotalQtyAdjust As Integer = 9
        Public Const CreatedBy As Integer = 10
        Public Const Remark As Integer = 11
    End Class

    ''' <summary>
    ''' adjust_id of the selected row, with 0 meaning nothing is selected. Each search and each
    ''' SetSelectedID call resets it to 0 before setting it.
    ''' </summary>
    Private _id As Integer = 0

#Region "Form Load"

    Private Sub frmPipeAdjustList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The order matters: the grid's columns must exist before rows are added, and the search
        ' reads the combo texts and the date pickers, so those must be filled first.
        SetupComboBoxes()
        SetupDataGridView()
        SetDefaultDateFilter()
        Search_data_To_DataGridView1()
    End Sub

    Private Sub SetupComboBoxes()
        SetupComboBox(Combo_adjust_type, New Object() {
            "ทั้งหมด",
            "ปรับเพิ่ม",
            "ปรับลด"
        })

        SetupComboBox(Combo_adjust_status, New Object() {
            "ทั้งหมด",
            "รอปรับ",
            "ปรับสต็อกแล้ว",
            "ยกเลิก"
        })

        SetupComboBox(Combo_adjust_reason, New Object() {
            "ทั้งหมด",
            "นับสต็อกจริง",
            "แก้ไขยอดผิดพลาด",
            "ของเสีย",
            "อื่นๆ"
        })

        ' Called directly so the status dropdown is coloured from the start, whether or not
        ' setting SelectedIndex raised SelectedIndexChanged.
        ApplyAdjustStatusFilterColor()
    End Sub

    ''' <summary>
    ''' DropDownList keeps Text equal to one of the supplied items, and selecting index 0 makes the
    ''' leading entry the default. The search treats that entry as "no filter".
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList

        If combo.Items.Count > 0 Then
            combo.SelectedIndex = 0
        End If
    End Sub

    Private Sub Combo_adjust_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_adjust_status.SelectedIndexChanged
        ApplyAdjustStatusFilterColor()
    End Sub

    Private Sub ApplyAdjustStatusFilterColor()
        Dim bgColor As Color = Color.White
        Dim fgColor As Color = Color.Black

        Dim adjustStatus As String = Combo_adjust_status.Text.Trim()

        ' Tested in order, exact text or keyword: any text containing "แล้ว" turns green before
        ' the other tests run. The leading catch-all entry contains none of the three keywords, so
        ' it stays white on black.
        If adjustStatus = "ปรับสต็อกแล้ว" OrElse adjustStatus.Contains("แล้ว") Then
            bgColor = Color.Honeydew
            fgColor = Color.DarkGreen

        ElseIf adjustStatus = "รอปรับ" OrElse adjustStatus.Contains("รอ") Then
            bgColor = Color.MistyRose
            fgColor = Color.Red

        ElseIf adjustStatus = "ยกเลิก" OrElse adjustStatus.Contains("ยก") Then
            bgColor = Color.Gainsboro
            fgColor = Color.DimGray
        End If

        Combo_adjust_status.BackColor = bgColor
        Combo_adjust_status.ForeColor = fgColor
    End Sub

    ''' <summary>
    ''' Defaults the range to the current month, from its first day to its last day.
    ''' </summary>
    Private Sub SetDefaultDateFilter()
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
    End Sub

    Private Sub SetupDataGridView()
        With DataGridView1
            ' Columns and rows are cleared before rebuilding so the grid holds exactly the twelve
            ' columns that GridColumnIndex expects.
            .Columns.Clear()
            .Rows.Clear()
            .AutoGenerateColumns = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .ReadOnly = True
            .AllowUserToOrderColumns = True
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            ' DisplayedCells sizes columns from their content, so the widths passed to
            ' AddTextColumn can be overridden. The first four columns are pinned further below.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .ContextMenuStrip = ContextMenuStrip1

            AddButtonColumn()

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustNumber", "เลขที่เอกสาร", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustDate", "วันที่", 95, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustType", "ประเภท", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustStatus", "สถานะ", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustReason", "เหตุผล", 130, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnReferenceNo", "อ้างอิง", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnItemCount", "รายการ", 70, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnTotalQtyAdjust", "จำนวนปรับ", 95, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 180, DataGridViewContentAlignment.MiddleLeft)

            EnablePipeGridSorting(DataGridView1)

            ' Setting AutoSizeMode to None on the button, row number, document number and date
            ' columns keeps the fixed widths given here.
            .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(1).Width = 45
            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(0).Width = 45
            .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(2).Width = 120
            .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(3).Width = 95
        End With
    End Sub

    ''' <summary>
    ''' UseColumnTextForButtonValue makes every row's button show the column's "..." text, whatever
    ''' the cell value is.
    ''' </summary>
    Private Sub AddButtonColumn()
        Dim buttonColumn As New DataGridViewButtonColumn()

        buttonColumn.Name = "ColumnButton"
        buttonColumn.HeaderText = "..."
        buttonColumn.Text = "..."
        buttonColumn.UseColumnTextForButtonValue = True
        buttonColumn.Width = 45
        buttonColumn.FillWeight = 45
        buttonColumn.ReadOnly = True

        DataGridView1.Columns.Add(buttonColumn)
    End Sub

    Private Sub AddTextColumn(ByVal columnName As String,
                              ByVal headerText As String,
                              ByVal width As Integer,
                              ByVal align As DataGridViewContentAlignment)
        ' FillWeight is the width but never below 40. For example, 45 gives 45 and 30 would give
        ' 40.
        Dim textColumn As New DataGridViewTextBoxColumn() With {
            .Name = columnName,
            .HeaderText = headerText,
            .Width = width,
            .FillWeight = Math.Max(width, 40),
            .ReadOnly = True
        }

        textColumn.DefaultCellStyle.Alignment = align
        DataGridView1.Columns.Add(textColumn)
    End Sub

#End Region

#Region "Query / Load Data"

    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' _id is cleared together with the rows so a selection from the previous result cannot
            ' carry over to the new list.
            _id = 0
            DataGridView1.Rows.Clear()

            ' OUTER APPLY totals the items of each header separately, so a header with no items is
            ' still returned. Its SUM is NULL and the outer ISNULL turns it into 0. FORMAT with
            ' the 'TH' culture returns the date already as display text. Both date bounds come
            ' from the two pickers passed through GetdateStart.
            Sql = "
                SELECT
                    hdr.adjust_id,
                    hdr.adjust_number,
                    FORMAT(hdr.adjust_date, 'dd MMM yy', 'TH') AS adjust_date_th,
                    ISNULL(hdr.adjust_type, N'') AS adjust_type,
                    ISNULL(hdr.adjust_status, N'') AS adjust_status,
                    ISNULL(hdr.adjust_reason, N'') AS adjust_reason,
                    ISNULL(hdr.reference_no, N'') AS reference_no,
                    ISNULL(hdr.created_by, N'') AS created_by,
                    ISNULL(hdr.adjust_remark, N'') AS adjust_remark,
                    ISNULL(sumItem.item_count, 0) AS item_count,
                    ISNULL(sumItem.total_qty_adjust, 0) AS total_qty_adjust
                FROM tbl_pipe_stock_adjust_header hdr
                OUTER APPLY
                (
                    SELECT
                        COUNT(1) AS item_count,
                        SUM(ISNULL(quantity_adjust, 0)) AS total_qty_adjust
                    FROM tbl_pipe_stock_adjust_item itm
                    WHERE itm.adjust_id = hdr.adjust_id
                ) sumItem
                WHERE hdr.adjust_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'
            "

            ' Each dropdown filter is added only when its text is neither blank nor the leading
            ' catch-all entry. Single quotes are doubled so the value stays inside the N'...'
            ' literal; for example, O'Neil becomes O''Neil.
            If Combo_adjust_type.Text.Trim() <> "" AndAlso
               Combo_adjust_type.Text.Trim() <> "ทั้งหมด" Then

                Sql &= " AND hdr.adjust_type = N'" &
                       Combo_adjust_type.Text.Trim().Replace("'", "''") & "'"
            End If

            If Combo_adjust_status.Text.Trim() <> "" AndAlso
               Combo_adjust_status.Text.Trim() <> "ทั้งหมด" Then

                Sql &= " AND hdr.adjust_status = N'" &
                       Combo_adjust_status.Text.Trim().Replace("'", "''") & "'"
            End If

            If Combo_adjust_reason.Text.Trim() <> "" AndAlso
               Combo_adjust_reason.Text.Trim() <> "ทั้งหมด" Then

                Sql &= " AND hdr.adjust_reason = N'" &
                       Combo_adjust_reason.Text.Trim().Replace("'", "''") & "'"
            End If

            ' The trimmed text is matched as a substring against six header columns joined by OR.
            ' A search for 001 returns every document whose number, reference, reason, status,
            ' remark or creator contains 001.
            If txt_search.Text.Trim() <> "" Then
                Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")

                Sql &= "
                  AND (
                        hdr.adjust_number LIKE N'%" & searchText & "%'
                        OR hdr.reference_no LIKE N'%" & searchText & "%'
                        OR hdr.adjust_reason LIKE N'%" & searchText & "%'
                        OR hdr.adjust_status LIKE N'%" & searchText & "%'
                        OR hdr.adjust_remark LIKE N'%" & searchText & "%'
                        OR hdr.created_by LIKE N'%" & searchText & "%'
                  )
                "
            End If

            ' Newest documents come first, by descending id, so the row numbers below follow that
            ' order.
            Sql &= " ORDER BY hdr.adjust_id DESC"

            ' Sql is fully assembled before cmd_excuteTeDataTable is called with no arguments.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim rowIndex As Integer = DataGridView1.Rows.Add()
                Dim row = DataGridView1.Rows(rowIndex)

                row.Height = 28
                ' The Tag keeps the database id, which SetSelectedID reads back later. The visible
                ' row number is only the 1-based position in this result.
                row.Tag = CInt(dt.Rows(i)("adjust_id"))

                row.Cells(GridColumnIndex.Button).Value = "..."
                row.Cells(GridColumnIndex.RowNo).Value = i + 1
                row.Cells(GridColumnIndex.AdjustNumber).Value = dt.Rows(i)("adjust_number").ToString()
                row.Cells(GridColumnIndex.AdjustDate).Value = dt.Rows(i)("adjust_date_th").ToString()
                row.Cells(GridColumnIndex.AdjustType).Value = dt.Rows(i)("adjust_type").ToString()
                row.Cells(GridColumnIndex.AdjustStatus).Value = dt.Rows(i)("adjust_status").ToString()
                row.Cells(GridColumnIndex.AdjustReason).Value = dt.Rows(i)("adjust_reason").ToString()
                row.Cells(GridColumnIndex.ReferenceNo).Value = dt.Rows(i)("reference_no").ToString()
                ' Counts show as whole numbers with separators (1234 becomes "1,234") and
                ' quantities with two decimals (1234.5 becomes "1,234.50").
                row.Cells(GridColumnIndex.ItemCount).Value = ToDecimalValue(dt.Rows(i)("item_count")).ToString("#,##0")
                row.Cells(GridColumnIndex.TotalQtyAdjust).Value = ToDecimalValue(dt.Rows(i)("total_qty_adjust")).ToString("#,##0.00")
                row.Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString()
                row.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("adjust_remark").ToString()

                ' Styling runs after the cells are filled because ApplyRowStyle reads the type and
                ' status text back from them.
                ApplyRowStyle(DataGridView1.Rows(rowIndex))
            Next

        Catch ex As Exception
            ' On failure the rows added so far stay in the grid, and the Finally block still
            ' restores the cursor.
            msg_error("โหลดรายการใบปรับสต็อกผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ApplyRowStyle(ByVal row As DataGridViewRow)
        ' Every cell was given a String in the search loop, so Value is set when these lines run.
        Dim adjustType As String = row.Cells(GridColumnIndex.AdjustType).Value.ToString()
        Dim adjustStatus As String = row.Cells(GridColumnIndex.AdjustStatus).Value.ToString()

        ' A type containing neither keyword keeps the default colour. "เพิ่ม" is tested first.
        If adjustType.Contains("เพิ่ม") Then
            row.Cells(GridColumnIndex.AdjustType).Style.ForeColor = Color.Green
        ElseIf adjustType.Contains("ลด") Then
            row.Cells(GridColumnIndex.AdjustType).Style.ForeColor = Color.Red
        End If

        ApplyAdjustStatusCellStyle(row.Cells(GridColumnIndex.AdjustStatus), adjustStatus)
    End Sub

    ''' <summary>
    ''' Uses the same keyword order as ApplyAdjustStatusFilterColor. Null becomes an empty string,
    ''' which keeps white on black. The selection colours match the normal colours so a highlighted
    ''' row still shows its status colour.
    ''' </summary>
    Private Sub ApplyAdjustStatusCellStyle(ByVal cell As DataGridViewCell, ByVal adjustStatus As String)
        Dim bgColor As Color = Color.White
        Dim fgColor As Color = Color.Black

        Dim status As String = If(adjustStatus, "").Trim()

        If status = "ปรับสต็อกแล้ว" OrElse status.Contains("แล้ว") Then
            bgColor = Color.Honeydew
            fgColor = Color.DarkGreen

        ElseIf status = "รอปรับ" OrElse status.Contains("รอ") Then
            bgColor = Color.MistyRose
            fgColor = Color.Red

        ElseIf status = "ยกเลิก" OrElse status.Contains("ยก") Then
            bgColor = Color.Gainsboro
            fgColor = Color.DimGray
        End If

        cell.Style.BackColor = bgColor
        cell.Style.ForeColor = fgColor
        cell.Style.SelectionBackColor = bgColor
        cell.Style.SelectionForeColor = fgColor
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    Private Sub txt_search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_search.KeyDown
        If e.KeyCode = Keys.Enter Then
            Search_data_To_DataGridView1()
        End If
    End Sub

#End Region

#Region "Create / Edit Form"

    Private Sub btn_create_bil_Click(sender As Object, e As EventArgs) Handles btn_create_bil.Click
        OpenCreateForm()
    End Sub

    Private Sub btn_create_bil2_Click(sender As Object, e As EventArgs) Handles btn_create_bil2.Click
        OpenCreateForm()
    End Sub

    ''' <summary>
    ''' Uses the shared My.Forms instance and calls Clear_TextBox before showing it, so values from
    ''' an earlier opening are cleared for a new document.
    ''' </summary>
    Private Sub OpenCreateForm()
        With My.Forms.frmPipeAdjust
            .FormMode = "AddNew"
            .EditID = 0
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .Clear_TextBox()
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        OpenEditForm()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        ' The id is set from the clicked row before opening the form, so a double-click edits that
        ' row even if nothing was selected before.
        SetSelectedID(e.RowIndex)
        OpenEditForm()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub

        ' Any cell click updates _id. A click on the button column also opens the row menu under
        ' that cell.
        SetSelectedID(e.RowIndex)

        If e.ColumnIndex = GridColumnIndex.Button Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ShowRowContextMenu(e.RowIndex, e.ColumnIndex)
        End If
    End Sub

    Private Sub ShowRowContextMenu(ByVal rowIndex As Integer, ByVal columnIndex As Integer)
        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Exit Sub

        ' With cutOverflow True the rectangle is the visible part of the cell. The menu opens at
        ' its lower-left corner, in grid coordinates.
        Dim rect = DataGridView1.GetCellDisplayRectangle(columnIndex, rowIndex, True)
        ContextMenuStrip1.Show(DataGridView1, New Point(rect.Left, rect.Bottom))
    End Sub

    ''' <summary>
    ''' Runs for any mouse button, so a right-click selects the row before the grid's
    ''' ContextMenuStrip opens and the menu works on that row. A row-header press has column index
    ''' -1, so the current cell moves to the document number column.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDown
        If e.RowIndex < 0 Then Exit Sub

        DataGridView1.ClearSelection()
        DataGridView1.Rows(e.RowIndex).Selected = True

        If e.ColumnIndex >= 0 Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Else
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(GridColumnIndex.AdjustNumber)
        End If

        SetSelectedID(e.RowIndex)
    End Sub

    Private Sub SetSelectedID(ByVal rowIndex As Integer)
        ' Reset first, so an out-of-range index, a row without a Tag or a failed parse all leave
        ' _id at 0.
        _id = 0

        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Exit Sub
        If DataGridView1.Rows(rowIndex).Tag Is Nothing Then Exit Sub

        Integer.TryParse(DataGridView1.Rows(rowIndex).Tag.ToString(), _id)
    End Sub

    ''' <summary>
    ''' Requires a selected id and shows a warning otherwise. Unlike OpenCreateForm it does not call
    ''' Clear_TextBox; it passes the id through EditID together with the "Edit" mode.
    ''' </summary>
    Private Sub OpenEditForm()
        If _id <= 0 Then
            msg_confirm("กรุณาเลือกรายการที่ต้องการแก้ไข", "แจ้งเตือน")
            Exit Sub
        End If

        With My.Forms.frmPipeAdjust
            .FormMode = "Edit"
            .EditID = _id
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The edit item is recomputed each time the menu opens. With no selection it is disabled and
    ''' its label asks the user to pick a row first.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_edit.Text = "3. แก้ไขข้อมูล"
        btn_edit.Enabled = (_id > 0)

        If Not btn_edit.Enabled Then
            btn_edit.Text = "3. แก้ไขข้อมูล(เลือกรายการก่อน)"
        End If
    End Sub

    Private Sub btn_print_preview_bil_Click(sender As Object, e As EventArgs)
        msg_confirm("ยังไม่ได้สร้างรายงานใบปรับสต็อก", "แจ้งเตือน")
    End Sub

#End Region

#Region "Helper"

    ''' <summary>
    ''' Nothing and DBNull return 0. Commas are removed before parsing, so "1,234.50" gives 1234.50.
    ''' Text that cannot be parsed also gives 0, because TryParse sets result to 0 on failure.
    ''' </summary>
    Private Function ToDecimalValue(ByVal value As Object) As Decimal
        Dim result As Decimal = 0D

        If value Is Nothing OrElse IsDBNull(value) Then
            Return result
        End If

        Decimal.TryParse(value.ToString().Replace(",", ""), result)

        Return result
    End Function

#End Region

End Class
