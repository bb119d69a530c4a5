''' <summary>
''' Lists stock-adjustment item lines in a read-only grid, filtered by a date range, three header
''' combos and a free-text box, with a subtotal row after each day and a grand total at the end. On
''' load the combos, grid columns and default month range are set first, because the search reads
''' all of them when building its SQL text. Search_data_To_DataGridView1 builds and runs the query,
''' then hands the table to FillGridWithDailyTotals. That method adds detail rows through
''' AddDetailRow, which colours cells with the style helpers. The Search button and Enter in the
''' text box rerun the same search, and the status combo recolours itself whenever its selection
''' changes.
''' </summary>
Public Class frmPipeAdjust_item

    ''' <summary>
    ''' Names the grid position of each of the sixteen columns, in the same order that
    ''' SetupDataGridView adds them and that AddDetailRow fills cells by number.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const AdjustDate As Integer = 1
        Public Const AdjustNumber As Integer = 2
        Public Const AdjustType As Integer = 3
        Public Const AdjustStatus As Integer = 4
        Public Const AdjustReason As Integer = 5
        Public Const PipeCode As Integer = 6
        Public Const PipeName As Integer = 7
        Public Const PipeType As Integer = 8
        Public Const Warehouse As Integer = 9
        Public Const Location As Integer = 10
        Public Const QtyBefore As Integer = 11
        Public Const QtyAdjust As Integer = 12
        Public Const QtyAfter As Integer = 13
        Public Const ItemRemark As Integer = 14
        Public Const CreatedBy As Integer = 15
    End Class

#Region "EventForm"

    ''' <summary>
    ''' The order matters: the combos and date pickers must hold their defaults before the first
    ''' search reads them, and the columns must exist before any row is added.
    ''' </summary>
    Private Sub frmPipeAdjust_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        SetupComboBoxes()
        SetupDataGridView()
        SetDefaultDateFilter()

        Search_data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' The first item of each combo is the entry the search treats as "no filter", so each filter
    ''' starts out open. The status combo is coloured at once so it matches the colour rules that
    ''' ApplyAdjustStatusCellStyle uses in the grid.
    ''' </summary>
    Private Sub SetupComboBoxes()
        SetupComboBox(Combo_adjust_type, "ทั้งหมด", "ปรับเพิ่ม", "ปรับลด")
        SetupComboBox(Combo_adjust_status, "ทั้งหมด", "รอปรับ", "ปรับสต็อกแล้ว", "ยกเลิก")
        SetupComboBox(Combo_adjust_reason, "ทั้งหมด", "นับสต็อกจริง", "แก้ไขยอดผิดพลาด", "ของเสีย", "อื่นๆ")
        ApplyAdjustStatusFilterColor()
    End Sub

    ''' <summary>
    ''' DropDownList keeps the user to the listed values, so the search only compares against these
    ''' exact texts. Choosing index 0 also raises SelectedIndexChanged for the status combo.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, ParamArray items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
        If combo.Items.Count > 0 Then combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Defaults the range to the whole current month, taking the bounds from the M_gn helpers.
    ''' </summary>
    Private Sub SetDefaultDateFilter()
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from nothing each time it is called, so running it twice does not
    ''' duplicate columns. Cells are read-only and whole rows are selected, because the grid only
    ''' displays data.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Rows.Clear()
            .AutoGenerateColumns = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .ReadOnly = True
            .AllowUserToOrderColumns = True
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustDate", "วันที่", 95, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustNumber", "เลขที่ใบปรับ", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustType", "ประเภทปรับ", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustStatus", "สถานะ", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnAdjustReason", "เหตุผล", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 100, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPipeName", "รายการสินค้า", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeType", "ประเภทสินค้า", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnWarehouse", "คลัง", 100, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnLocation", "ที่เก็บ", 100, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnQtyBefore", "ก่อนปรับ", 85, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnQtyAdjust", "จำนวนปรับ", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnQtyAfter", "หลังปรับ", 85, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnItemRemark", "หมายเหตุรายการ", 160, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 110, DataGridViewContentAlignment.MiddleLeft)
            M_pipe_global.EnablePipeGridSorting(DataGridView1)

            ' The numbering, date and document-number columns are taken out of DisplayedCells
            ' auto-sizing and pinned to their widths, so they stay at 45, 95 and 120 pixels while
            ' the other columns size to their visible content.
            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(0).Width = 45
            .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(1).Width = 95
            .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns(2).Width = 120
        End With
    End Sub

    ''' <summary>
    ''' FillWeight has a floor of 40, so a 30-pixel column would still weigh 40, while every width
    ''' passed in this file is already 45 or more and keeps its own value.
    ''' </summary>
    Private Sub AddTextColumn(columnName As String, headerText As String, width As Integer, align As DataGridViewContentAlignment)
        Dim column As New DataGridViewTextBoxColumn
        column.Name = columnName
        column.HeaderText = headerText
        column.Width = width
        column.FillWeight = Math.Max(width, 40)
        column.ReadOnly = True
        DirectCast(column, DataGridViewTextBoxColumn).DefaultCellStyle.Alignment = align
        DataGridView1.Columns.Add(column)
    End Sub

#End Region

#Region "Method"
    ''' <summary>
    ''' Rebuilds the grid from the current filters. The Catch shows the error message, and the
    ''' Finally restores the cursor whether the query succeeds or fails.
    ''' </summary>
    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            DataGridView1.Rows.Clear()

            ' Returns one row per adjustment item, joined to its header. Product, type, warehouse
            ' and location use LEFT JOIN, so an item whose lookup is missing still appears with
            ' blank text. adjust_date_th is the Thai-culture display date, and adjust_date_key
            ' (yyyy-MM-dd) is the plain key used to group rows into days. ISNULL turns missing
            ' text into '' and missing quantities into 0. The pipe type shows the short name
            ' unless it is NULL or empty, in which case the full type name is used.
            M_cd.Sql = "
                SELECT
                    hdr.adjust_id,
                    hdr.adjust_number,
                    hdr.adjust_date,
                    FORMAT(hdr.adjust_date, 'dd MMM yy', 'TH') AS adjust_date_th,
                    FORMAT(hdr.adjust_date, 'yyyy-MM-dd') AS adjust_date_key,
                    ISNULL(hdr.adjust_type, N'') AS adjust_type,
                    ISNULL(hdr.adjust_status, N'') AS adjust_status,
                    ISNULL(hdr.adjust_reason, N'') AS adjust_reason,
                    ISNULL(hdr.created_by, N'') AS created_by,
                    itm.adjust_item_id,
                    itm.pipe_id,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name,
                    ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) AS pipe_type,
                    ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                    ISNULL(lct.location_name, N'') AS location_name,
                    ISNULL(itm.quantity_before, 0) AS quantity_before,
                    ISNULL(itm.quantity_adjust, 0) AS quantity_adjust,
                    ISNULL(itm.quantity_after, 0) AS quantity_after,
                    ISNULL(itm.item_remark, N'') AS item_remark
                FROM tbl_pipe_stock_adjust_item itm
                INNER JOIN tbl_pipe_stock_adjust_header hdr ON itm.adjust_id = hdr.adjust_id
                LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
                LEFT JOIN tbl_pipe_warehouse wh ON itm.warehouse_id = wh.warehouse_id
                LEFT JOIN tbl_pipe_location lct ON itm.location_id = lct.location_id
                WHERE hdr.adjust_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'
            "

            ' A filter is added only when the combo holds something other than blank or the first
            ' "all" item. Single quotes are doubled so the value stays inside the N'...' literal.
            If Combo_adjust_type.Text.Trim() <> "" AndAlso Combo_adjust_type.Text.Trim() <> "ทั้งหมด" Then
                M_cd.Sql &= " AND hdr.adjust_type = N'" & Combo_adjust_type.Text.Trim().Replace("'", "''") & "'"
            End If

            If Combo_adjust_status.Text.Trim() <> "" AndAlso Combo_adjust_status.Text.Trim() <> "ทั้งหมด" Then
                M_cd.Sql &= " AND hdr.adjust_status = N'" & Combo_adjust_status.Text.Trim().Replace("'", "''") & "'"
            End If

            If Combo_adjust_reason.Text.Trim() <> "" AndAlso Combo_adjust_reason.Text.Trim() <> "ทั้งหมด" Then
                M_cd.Sql &= " AND hdr.adjust_reason = N'" & Combo_adjust_reason.Text.Trim().Replace("'", "''") & "'"
            End If

            ' One search term is matched as a substring against header, product, warehouse,
            ' location and remark fields, and a row is kept if any of them contains it. A NULL
            ' field from a missing LEFT JOIN simply fails its own LIKE test.
            If txt_search.Text.Trim() <> "" Then
                Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")
                M_cd.Sql &= "
                    AND (
                        hdr.adjust_number LIKE N'%" & searchText & "%'
                        OR hdr.adjust_reason LIKE N'%" & searchText & "%'
                        OR hdr.adjust_status LIKE N'%" & searchText & "%'
                        OR hdr.created_by LIKE N'%" & searchText & "%'
                        OR prd.pipe_code LIKE N'%" & searchText & "%'
                        OR prd.pipe_name LIKE N'%" & searchText & "%'
                        OR wh.warehouse_name LIKE N'%" & searchText & "%'
                        OR lct.location_name LIKE N'%" & searchText & "%'
                        OR itm.item_remark LIKE N'%" & searchText & "%'
                    )
                "
            End If

            ' Sorting by date descending keeps each day's items next to each other, which the
            ' daily subtotal logic needs. Items within one document keep their item-id order.
            M_cd.Sql &= "
                ORDER BY
                    hdr.adjust_date DESC,
                    hdr.adjust_id DESC,
                    itm.adjust_item_id
            "

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            FillGridWithDailyTotals(dt)

        Catch ex As Exception
            M_cd.msg_error("โหลดรายละเอียดใบปรับสต็อกผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Walks the rows in query order and writes a subtotal row each time adjust_date_key changes,
    ''' then one last subtotal and the grand total. For example, items of +5 and -2 on one day
    ''' followed by +3 on an earlier day give detail, detail, subtotal 3.00, detail, subtotal 3.00,
    ''' and a grand total of 6.00. An empty table adds no rows at all, because currentDate stays "".
    ''' </summary>
    Private Sub FillGridWithDailyTotals(dt As DataTable)
        Dim currentDate As String = ""
        Dim headerDateText As String = ""
        Dim dayTotal As Decimal = 0
        Dim grandTotal As Decimal = 0
        Dim rowIndex As Integer = 0

        For Each dr As DataRow In dt.Rows
            Dim dateKey As String = dr("adjust_date_key").ToString()

            ' The day that is closing is labelled with headerDateText, which still holds the
            ' previous row's display date at this point. That is why headerDateText is only
            ' updated after this check.
            If currentDate <> "" AndAlso currentDate <> dateKey Then
                AddTotalRow("รวมประจำวันที่ " & headerDateText, dayTotal, False)
                dayTotal = 0
            End If

            currentDate = dateKey
            headerDateText = dr("adjust_date_th").ToString()
            ' rowIndex counts only detail rows, so the numbering runs 1, 2, 3 across days and
            ' skips the total rows.
            rowIndex += 1
            AddDetailRow(dr, rowIndex)

            Dim qtyAdjust As Decimal = ToDecimalValue(dr("quantity_adjust"))
            dayTotal += qtyAdjust
            grandTotal += qtyAdjust
        Next

        If currentDate <> "" Then
            AddTotalRow("รวมประจำวันที่ " & headerDateText, dayTotal, False)
            AddTotalRow("รวมสุทธิ", grandTotal, True)
        End If
    End Sub

    ''' <summary>
    ''' Only detail rows carry the item id in Tag; total rows leave Tag empty, which is how the two
    ''' kinds of row can be told apart. Quantities are stored as formatted text with two decimals,
    ''' for example 1234.5 becomes "1,234.50".
    ''' </summary>
    Private Sub AddDetailRow(dr As DataRow, rowNo As Integer)
        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
        row.Height = 28
        row.Tag = CInt(dr("adjust_item_id"))

        row.Cells(0).Value = rowNo
        row.Cells(1).Value = dr("adjust_date_th").ToString()
        row.Cells(2).Value = dr("adjust_number").ToString()
        row.Cells(3).Value = dr("adjust_type").ToString()
        row.Cells(4).Value = dr("adjust_status").ToString()
        row.Cells(5).Value = dr("adjust_reason").ToString()
        row.Cells(6).Value = dr("pipe_code").ToString()
        row.Cells(7).Value = dr("pipe_name").ToString()
        row.Cells(8).Value = dr("pipe_type").ToString()
        row.Cells(9).Value = dr("warehouse_name").ToString()
        row.Cells(10).Value = dr("location_name").ToString()
        row.Cells(11).Value = FormatNumberValue(dr("quantity_before"))
        row.Cells(12).Value = FormatNumberValue(dr("quantity_adjust"))
        row.Cells(13).Value = FormatNumberValue(dr("quantity_after"))
        row.Cells(14).Value = dr("item_remark").ToString()
        row.Cells(15).Value = dr("created_by").ToString()
        ApplyRowStyle(row)
    End Sub

    ''' <summary>
    ''' The label goes in the document-number column and the sum in the adjust-quantity column,
    ''' leaving every other cell blank. The selection colours are set to the normal colours, so a
    ''' selected total row looks the same as an unselected one.
    ''' </summary>
    Private Sub AddTotalRow(labelText As String, qtyTotal As Decimal, isGrandTotal As Boolean)
        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
        row.Height = 30
        row.Cells(2).Value = labelText
        row.Cells(12).Value = qtyTotal.ToString("#,##0.00")

        For Each cell As DataGridViewCell In row.Cells
            cell.Style.BackColor = If(isGrandTotal, Color.LightYellow, Color.AliceBlue)
            cell.Style.ForeColor = Color.DarkBlue
            cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
            cell.Style.SelectionBackColor = cell.Style.BackColor
            cell.Style.SelectionForeColor = cell.Style.ForeColor
        Next
    End Sub

    ''' <summary>
    ''' Reads back the values just written to the cells rather than the DataRow, so GetCellText
    ''' returns trimmed text or "" for empty cells. A type containing the "increase" word is shown
    ''' green, and one containing the "decrease" word is shown red; any other type keeps the default
    ''' colour.
    ''' </summary>
    Private Sub ApplyRowStyle(row As DataGridViewRow)
        Dim adjustType As String = GetCellText(row, 3)
        Dim adjustStatus As String = GetCellText(row, 4)
        Dim pipeType As String = GetCellText(row, 8)

        If adjustType.Contains("เพิ่ม") Then
            row.Cells(3).Style.ForeColor = Color.Green
        ElseIf adjustType.Contains("ลด") Then
            row.Cells(3).Style.ForeColor = Color.Red
        End If

        ApplyAdjustStatusCellStyle(row.Cells(4), adjustStatus)
        ApplyPipeTypeCellStyle(row.Cells(8), pipeType)
        row.Cells(2).Style.ForeColor = Color.Blue
        row.Cells(6).Style.ForeColor = Color.Blue
        row.Cells(12).Style.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Matches by exact text or by a key substring, checked in the order done, then pending, then
    ''' cancelled, and the first match wins. Any other text, including "", stays white on black. The
    ''' selection colours copy the normal colours, so the status colour still shows on a selected
    ''' row.
    ''' </summary>
    Private Sub ApplyAdjustStatusCellStyle(cell As DataGridViewCell, adjustStatus As String)
        Dim bgColor As Color = Color.White
        Dim fgColor As Color = Color.Black
        Dim statusText As String = If(adjustStatus, "").Trim()

        If statusText = "ปรับสต็อกแล้ว" OrElse statusText.Contains("แล้ว") Then
            bgColor = Color.Honeydew
            fgColor = Color.DarkGreen
        ElseIf statusText = "รอปรับ" OrElse statusText.Contains("รอ") Then
            bgColor = Color.MistyRose
            fgColor = Color.Red
        ElseIf statusText = "ยกเลิก" OrElse statusText.Contains("ยก") Then
            bgColor = Color.Gainsboro
            fgColor = Color.DimGray
        End If

        cell.Style.BackColor = bgColor
        cell.Style.ForeColor = fgColor
        cell.Style.SelectionBackColor = bgColor
        cell.Style.SelectionForeColor = fgColor
    End Sub

    ''' <summary>
    ''' RAW, CUT, ROLL/RM and FIN are compared ignoring case, and the Thai words are matched as
    ''' substrings. The branches are checked in order, so a name that matches an earlier test never
    ''' reaches a later one. A type that matches none stays white on black but is still centred.
    ''' </summary>
    Private Sub ApplyPipeTypeCellStyle(cell As DataGridViewCell, pipeTypeName As String)
        Dim bgColor As Color = Color.White
        Dim fgColor As Color = Color.Black
        Dim typeText As String = If(pipeTypeName, "").Trim()

        If typeText.Equals("RAW", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("วัตถุดิบ") Then
            bgColor = Color.FromArgb(255, 242, 204)
            fgColor = Color.FromArgb(126, 87, 0)
        ElseIf typeText.Equals("CUT", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("ตัด") Then
            bgColor = Color.FromArgb(221, 235, 247)
            fgColor = Color.FromArgb(31, 78, 121)
        ElseIf typeText.Equals("ROLL", StringComparison.OrdinalIgnoreCase) OrElse typeText.Equals("RM", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("ลดขนาด") OrElse typeText.Contains("รีด") Then
            bgColor = Color.FromArgb(226, 239, 218)
            fgColor = Color.FromArgb(55, 86, 35)
        ElseIf typeText.Equals("FIN", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("พร้อมขาย") Then
            bgColor = Color.FromArgb(232, 222, 248)
            fgColor = Color.FromArgb(91, 44, 111)
        End If

        cell.Style.BackColor = bgColor
        cell.Style.ForeColor = fgColor
        cell.Style.SelectionBackColor = bgColor
        cell.Style.SelectionForeColor = fgColor
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub


#End Region

#Region "EventCombo_adjust_status"
    Private Sub Combo_adjust_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_adjust_status.SelectedIndexChanged
        ApplyAdjustStatusFilterColor()
    End Sub

    ''' <summary>
    ''' Uses the same match order and colours as ApplyAdjustStatusCellStyle, so the filter box shows
    ''' the colour its rows will get in the grid. The first "all" item matches none of the tests, so
    ''' the box goes back to white on black.
    ''' </summary>
    Private Sub ApplyAdjustStatusFilterColor()
        Dim bgColor As Color = Color.White
        Dim fgColor As Color = Color.Black
        Dim statusText As String = Combo_adjust_status.Text.Trim()

        If statusText = "ปรับสต็อกแล้ว" OrElse statusText.Contains("แล้ว") Then
            bgColor = Color.Honeydew
            fgColor = Color.DarkGreen
        ElseIf statusText = "รอปรับ" OrElse statusText.Contains("รอ") Then
            bgColor = Color.MistyRose
            fgColor = Color.Red
        ElseIf statusText = "ยกเลิก" OrElse statusText.Contains("ยก") Then
            bgColor = Color.Gainsboro
            fgColor = Color.DimGray
        End If

        Combo_adjust_status.BackColor = bgColor
        Combo_adjust_status.ForeColor = fgColor
    End Sub

#End Region

#Region "EventRadio"
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Enter runs the same search as the button, so typing a term and pressing Enter refreshes the
    ''' grid.
    ''' </summary>
    Private Sub txt_search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_search.KeyDown
        If e.KeyCode = Keys.Enter Then
            Search_data_To_DataGridView1()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Returns "" for a missing row or an empty cell, so callers can use Contains on the result
    ''' without a null check.
    ''' </summary>
    Private Function GetCellText(row As DataGridViewRow, columnIndex As Integer) As String
        If row Is Nothing OrElse row.Cells(columnIndex).Value Is Nothing Then Return ""
        Return row.Cells(columnIndex).Value.ToString().Trim()
    End Function

    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimalValue(value).ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' Commas are removed before parsing, so a formatted value such as "1,234.50" reads back as
    ''' 1234.5. Nothing, DBNull and text that cannot be parsed all give 0, because TryParse leaves 0
    ''' in decimalValue when it fails. Parsing uses the current culture.
    ''' </summary>
    Private Function ToDecimalValue(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim decimalValue As Decimal = 0D
        Decimal.TryParse(value.ToString().Replace(",", ""), decimalValue)
        Return decimalValue
    End Function

End Class
