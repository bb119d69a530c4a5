' A Windows Forms editor that shows the named items of a Telerik report in a grid, so their
' millimetre positions, sizes and font sizes can be tuned and stored in tbl_pipe_print_layout. The
' report to work on is chosen by the text in txt_report_name, which every load, default-fill, save
' and preview reads again at call time. Loading merges the saved rows for that report with the
' item names found in the report's design, then renumbers and recolours the grid. Rows can be
' reordered by dragging, which shares DragSourceRowIndex across the mouse and drag events. Saving
' upserts one table row per grid row, and preview saves silently before opening the chosen report
' for PreviewID.
Imports System.Globalization

Public Class frmPipePrintLayoutSetting
    ''' <summary>
    ''' Set by the caller before the form loads; SetupControl copies it into txt_report_name, and
    ''' after that the text box, not this field, decides which report is used.
    ''' </summary>
    Friend ReportName As String = "Print_preview_Invoice"
    ''' <summary>
    ''' Id of the document to preview; Preview refuses to run while it is zero or negative.
    ''' </summary>
    Friend PreviewID As Integer = 0
    ''' <summary>
    ''' Grid row index where the current drag began, or -1 when no row is under the last mouse press
    ''' or a drop has finished.
    ''' </summary>
    Private DragSourceRowIndex As Integer = -1
    ''' <summary>
    ''' Column positions in DataGridView1. Every cell read and write in this form goes through these
    ''' constants, so they must match the designer's column order.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const SortOrder As Integer = 0
        Public Const ItemName As Integer = 1
        Public Const LocationX As Integer = 2
        Public Const LocationY As Integer = 3
        Public Const Width As Integer = 4
        Public Const Height As Integer = 5
        Public Const PageHeaderHeight As Integer = 6
        Public Const ReportHeaderHeight As Integer = 7
        Public Const FontSize As Integer = 8
        Public Const IsActive As Integer = 9
        Public Const Remark As Integer = 10
    End Class

    ''' <summary>
    ''' SetupControl must run first: it puts ReportName into txt_report_name, and LoadLayoutRows
    ''' picks the report from that text box.
    ''' </summary>
    Private Sub frmPipePrintLayoutSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        Call SetupControl()
        Call LoadLayoutRows()
    End Sub

    Private Sub SetupControl()
        ' A blank name falls back to the invoice report, so the grid always has a report to load
        ' on first show.
        If String.IsNullOrWhiteSpace(ReportName) Then ReportName = "Print_preview_Invoice"
        txt_report_name.Text = ReportName

        With DataGridView1
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .RowHeadersVisible = False
            .AllowDrop = True
            .AllowUserToResizeRows = False
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .ScrollBars = ScrollBars.Both
            .DefaultCellStyle.WrapMode = DataGridViewTriState.False
            ' Rows are kept at a fixed height of 30; AddLayoutRow and UpdateSortOrderValues set
            ' the same height again on each row.
            .RowTemplate.Height = 30
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' Header clicks must not sort the grid, because the sort order saved for each row is
            ' taken from its position in the grid.
            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' The count checks keep these index lookups from throwing when the grid has fewer
            ' columns than GridColumnIndex expects.
            If .Columns.Count > 1 Then
                .Columns(GridColumnIndex.ItemName).ReadOnly = True
            End If

            If .Columns.Count > 10 Then
                .Columns(GridColumnIndex.Remark).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Columns(GridColumnIndex.Remark).Width = 260
            End If
        End With
    End Sub

    Private Sub btn_reload_Click(sender As Object, e As EventArgs) Handles btn_reload.Click
        ' Reloading clears the grid, so any unsaved edits are dropped and the rows are rebuilt for
        ' the name now in the text box.
        ReportName = txt_report_name.Text.Trim()
        Call LoadLayoutRows()
    End Sub

    Private Sub btn_load_default_Click(sender As Object, e As EventArgs) Handles btn_load_default.Click
        ' Only fills the grid from the report design; nothing reaches the table until Save is
        ' pressed.
        Call LoadDefaultLayoutValues()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Call SaveLayoutRows()
    End Sub

    Private Sub btn_preview_Click(sender As Object, e As EventArgs) Handles btn_preview.Click
        ' PreviewID must be a positive id; otherwise a warning is shown and nothing is saved.
        If PreviewID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกเอกสารจากหน้ารายการก่อนแสดงตัวอย่าง", "แจ้งเตือน")
            Exit Sub
        End If

        ' Passing False skips the success message, so the table matches the grid before the
        ' preview call without a popup.
        Call SaveLayoutRows(False)

        ' These three names must match the ones in CreateTargetReport; any other name gets a
        ' warning and no preview.
        Select Case txt_report_name.Text.Trim()
            Case "Print_preview_Invoice"
                M_pipe_preview_bill.Fuc_Print_preview_Invoice(PreviewID)
            Case "Print_preview_Receipet"
                M_pipe_preview_bill.Fuc_Print_preview_Receipet(PreviewID)
            Case "Print_preview_Delivery_P"
                M_pipe_preview_bill.Fuc_Print_preview_Delivery_P(PreviewID, True)
            Case Else
                M_cd.msg_confirm("ยังไม่รองรับการแสดงตัวอย่างรายงานนี้", "แจ้งเตือน")
        End Select
    End Sub

    Private Sub LoadLayoutRows()
        ' The grid is cleared first, so each early exit below leaves an empty grid rather than
        ' rows from the previous report.
        DataGridView1.Rows.Clear()

        ' An unknown report name yields Nothing here and the load stops.
        Dim report As Telerik.Reporting.Report = CreateTargetReport()
        If report Is Nothing Then Exit Sub

        ' Nothing here means the query failed and a message was already shown.
        Dim existingLayout As DataTable = LoadExistingLayout()
        If existingLayout Is Nothing Then Exit Sub
        Dim itemNames As New List(Of String)()
        ' The design is the source of truth for which rows appear: saved rows are kept only when
        ' their item still exists in the report.
        CollectLayoutItemNames(report, itemNames)
        itemNames.Sort()

        ' Saved rows come first, in the query's sort_order then item_name order. Removing each
        ' matched name means a second saved row with the same item_name is skipped, and saved rows
        ' for items no longer in the design are dropped.
        For Each row As DataRow In existingLayout.Rows
            Dim itemName As String = row("item_name").ToString()
            If itemNames.Contains(itemName) Then
                Dim gridRow As DataGridViewRow = AddLayoutRow(itemName)
                FillRowFromData(gridRow, row)
                itemNames.Remove(itemName)
            End If
        Next

        ' The design items left over have no saved row and are appended in alphabetical order.
        ' Only the delivery report fills them from the design; for other reports they stay blank
        ' apart from the active tick.
        For Each itemName As String In itemNames
            Dim gridRow As DataGridViewRow = AddLayoutRow(itemName)
            If txt_report_name.Text.Trim() = "Print_preview_Delivery_P" Then
                FillDeliveryDefaultRow(gridRow, report)
            End If
        Next

        ' Renumbering replaces the loaded sort_order values with positions, so saved orders 3, 7,
        ' 9 show as 1, 2, 3.
        Call UpdateSortOrderValues()
        Call ApplyLayoutCellStyle()
    End Sub

    Private Function AddLayoutRow(itemName As String) As DataGridViewRow
        ' Rows.Add() returns the new row's index, which also gives a provisional sort number of
        ' index + 1.
        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)

        row.Height = 30
        row.Cells(GridColumnIndex.SortOrder).Value = (rowIndex + 1).ToString()
        row.Cells(GridColumnIndex.ItemName).Value = itemName
        ' New items start active; FillRowFromData overwrites this with the saved is_active value.
        row.Cells(GridColumnIndex.IsActive).Value = True

        Return row
    End Function

    ''' <summary>
    ''' Copies an item's design geometry into a grid row for the delivery report, and sets its
    ''' remark from the fixed description table below.
    ''' </summary>
    Private Sub FillDeliveryDefaultRow(row As DataGridViewRow, report As Telerik.Reporting.Report)
        Dim itemName As String = Convert.ToString(row.Cells(GridColumnIndex.ItemName).Value)
        Dim reportItem As Telerik.Reporting.ReportItemBase = FindReportItemByName(report, itemName)

        ' Sections supply only their height. Any other item must be a ReportItem; if the name is
        ' not found in the design, neither cast succeeds, the method returns, and the remark is
        ' left alone.
        Dim section As Telerik.Reporting.ReportSectionBase = TryCast(reportItem, Telerik.Reporting.ReportSectionBase)
        If section IsNot Nothing Then
            row.Cells(GridColumnIndex.Height).Value = UnitToMmText(section.Height)
        Else
            Dim item As Telerik.Reporting.ReportItem = TryCast(reportItem, Telerik.Reporting.ReportItem)
            If item Is Nothing Then Exit Sub

            ' UnitToMmText converts each design unit to millimetres, so an item placed 1 inch from
            ' the left shows 25.4 in the X column.
            row.Cells(GridColumnIndex.LocationX).Value = UnitToMmText(item.Location.X)
            row.Cells(GridColumnIndex.LocationY).Value = UnitToMmText(item.Location.Y)
            row.Cells(GridColumnIndex.Width).Value = UnitToMmText(item.Size.Width)
            row.Cells(GridColumnIndex.Height).Value = UnitToMmText(item.Size.Height)

            Dim textItem As Telerik.Reporting.TextBox = TryCast(item, Telerik.Reporting.TextBox)
            If textItem IsNot Nothing Then
                ' Font size is shown in its own unit without conversion, so a 10 pt font shows as
                ' 10.
                row.Cells(GridColumnIndex.FontSize).Value = UnitValueText(textItem.Style.Font.Size)
            End If
        End If

        ' The dictionary is rebuilt on each call. Lookup uses exact, case-sensitive keys, so an
        ' item whose name differs only in case gets no description.
        Dim descriptions As New Dictionary(Of String, String) From {
            {"PageHeaderSection1", "ความสูงหัวบิลก่อนเริ่มรายการ (มม.)"},
            {"DetailSection1", "พื้นที่รายการ คำนวณจากตำแหน่งและความสูง DeliveryItems"},
            {"PageFooterSection1", "พื้นที่ท้ายใบใต้รายการ สำหรับช่องผู้ส่ง/ผู้รับสินค้า"},
            {"DeliveryItems", "พื้นที่ 20 บรรทัด: สินค้า 18 บรรทัด และยอดรวมใน 2 บรรทัดท้าย; ความสูง ÷ 20 = ระยะต่อบรรทัด"},
            {"txt_quantity", "คอลัมน์จำนวน X/Y เทียบจาก DeliveryItems ใช้กับทุกบรรทัด"},
            {"txt_product_name", "คอลัมน์รายการสินค้า X/Y เทียบจาก DeliveryItems ใช้กับทุกบรรทัด"},
            {"txt_unit_price", "คอลัมน์ราคาต่อหน่วย X/Y เทียบจาก DeliveryItems ใช้กับทุกบรรทัด"},
            {"txt_total_amount", "คอลัมน์จำนวนเงิน X/Y เทียบจาก DeliveryItems ใช้กับทุกบรรทัด"},
            {"txt_delivery_date", "วันที่ส่งสินค้า: วัน"},
            {"txt_delivery_month", "วันที่ส่งสินค้า: เดือนภาษาไทย"},
            {"txt_delivery_year", "วันที่ส่งสินค้า: ปี พ.ศ."},
            {"txt_customer_name", "ชื่อลูกค้า"},
            {"txt_total_price", "ยอดรวมก่อนภาษี เฉพาะหน้าสุดท้าย; X/Y เทียบจาก DeliveryItems ใน 2 บรรทัดท้าย"},
            {"txt_total_price_text_thai", "ยอดเงินตัวอักษร เฉพาะหน้าสุดท้าย; X/Y เทียบจาก DeliveryItems ใน 2 บรรทัดท้าย"},
            {"txt_grand_total_text_thai", "ยอดเงินตัวอักษร เฉพาะหน้าสุดท้าย"},
            {"lable_total_price", "ข้อความรวมเป็นเงินทั้งสิ้น; X/Y เทียบจาก DeliveryItems ใน 2 บรรทัดท้าย"},
            {"txt_delivery_name", "ชื่อผู้ส่งสินค้า"},
            {"txt_receive_name", "ชื่อผู้รับสินค้า"}
        }

        ' When a key matches, the description replaces any remark already in the row, including
        ' one loaded from the table.
        If descriptions.ContainsKey(itemName) Then
            row.Cells(GridColumnIndex.Remark).Value = descriptions(itemName)
        End If
    End Sub

    ''' <summary>
    ''' Each call builds a fresh report object from its design, so the values read from it are
    ''' always the designed ones, never the saved layout.
    ''' </summary>
    Private Function CreateTargetReport() As Telerik.Reporting.Report
        Select Case txt_report_name.Text.Trim()
            Case "Print_preview_Invoice"
                Return New Print_preview_Invoice()
            Case "Print_preview_Receipet"
                Return New Print_preview_Receipet()
            Case "Print_preview_Delivery_P"
                Return New Print_preview_Delivery_P()
            Case Else
                Return Nothing
        End Select
    End Function

    Private Function LoadExistingLayout() As DataTable
        ' Any failure shows a message and returns Nothing, so the caller leaves the grid empty.
        Try
            ' Single quotes in the report name are doubled to keep the literal intact, and the N
            ' prefix keeps the value Unicode.
            M_cd.Sql = "
                SELECT *
                FROM tbl_pipe_print_layout
                WHERE report_name = N'" & txt_report_name.Text.Trim().Replace("'", "''") & "'
                ORDER BY sort_order, item_name
            "
            Return M_cd.cmd_excuteTeDataTable()
        Catch ex As Exception
            M_cd.msg_confirm("โหลดค่าตำแหน่งรายงานผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Return Nothing
        End Try
    End Function

    Private Sub FillRowFromData(gridRow As DataGridViewRow, dataRow As DataRow)
        ' sort_order, the location and size columns, font_size, is_active and remark are read by
        ' name directly and must exist in the result. The two header heights and
        ' layout_description go through GetDataRowValue, so a table without those columns still
        ' loads.
        gridRow.Cells(GridColumnIndex.SortOrder).Value = FormatIntegerCell(dataRow("sort_order"))
        gridRow.Cells(GridColumnIndex.LocationX).Value = FormatDecimalCell(dataRow("location_x_mm"))
        gridRow.Cells(GridColumnIndex.LocationY).Value = FormatDecimalCell(dataRow("location_y_mm"))
        gridRow.Cells(GridColumnIndex.Width).Value = FormatDecimalCell(dataRow("width_mm"))
        gridRow.Cells(GridColumnIndex.Height).Value = FormatDecimalCell(dataRow("height_mm"))
        gridRow.Cells(GridColumnIndex.PageHeaderHeight).Value = FormatDecimalCell(Me.GetDataRowValue(dataRow, "page_header_height_mm"))
        gridRow.Cells(GridColumnIndex.ReportHeaderHeight).Value = FormatDecimalCell(Me.GetDataRowValue(dataRow, "report_header_height_mm"))
        gridRow.Cells(GridColumnIndex.FontSize).Value = FormatDecimalCell(dataRow("font_size"))
        ' A NULL is_active shows as unticked.
        gridRow.Cells(GridColumnIndex.IsActive).Value = (Not IsDBNull(dataRow("is_active")) AndAlso CBool(dataRow("is_active")))
        ' Convert.ToString turns DBNull into an empty string, so the blank check below works when
        ' layout_description is NULL or missing, and falls back to the remark column.
        gridRow.Cells(GridColumnIndex.Remark).Value = Convert.ToString(Me.GetDataRowValue(dataRow, "layout_description"))
        If gridRow.Cells(GridColumnIndex.Remark).Value.ToString().Trim() = "" Then
            gridRow.Cells(GridColumnIndex.Remark).Value = dataRow("remark").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Returns DBNull instead of throwing when the row, its table or the named column is missing,
    ''' so the callers' DBNull handling covers all three cases.
    ''' </summary>
    Private Function GetDataRowValue(dataRow As DataRow, columnName As String) As Object
        If dataRow Is Nothing OrElse dataRow.Table Is Nothing OrElse Not dataRow.Table.Columns.Contains(columnName) Then
            Return DBNull.Value
        End If

        Return dataRow(columnName)
    End Function

    ''' <summary>
    ''' Null or DBNull becomes an empty cell. A value that does not parse as an integer becomes "0":
    ''' "5" gives "5", but "5.0" gives "0".
    ''' </summary>
    Private Function FormatIntegerCell(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""

        Dim number As Integer = 0
        Integer.TryParse(value.ToString(), number)
        Return number.ToString()
    End Function

    ''' <summary>
    ''' The value is parsed in the current culture and written with the invariant culture, keeping
    ''' at most two decimals: 12.50 gives "12.5", 3.00 gives "3". An unparsable value gives "0" and
    ''' DBNull gives an empty cell.
    ''' </summary>
    Private Function FormatDecimalCell(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""

        Dim number As Decimal = 0
        Decimal.TryParse(value.ToString(), number)
        Return number.ToString("0.##", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Walks the design tree depth first from the report and adds each named item that qualifies,
    ''' once. TextBoxes and ReportSection items always qualify. For the delivery report, any
    ''' ReportSectionBase and the item named DeliveryItems qualify as well.
    ''' </summary>
    Private Sub CollectLayoutItemNames(parent As Telerik.Reporting.ReportItemBase, itemNames As List(Of String))
        If parent Is Nothing Then Exit Sub

        For Each item As Telerik.Reporting.ReportItemBase In parent.Items
            If (TypeOf item Is Telerik.Reporting.TextBox OrElse TypeOf item Is Telerik.Reporting.ReportSection OrElse
                                             (txt_report_name.Text.Trim() = "Print_preview_Delivery_P" AndAlso
                                              (TypeOf item Is Telerik.Reporting.ReportSectionBase OrElse item.Name = "DeliveryItems"))) AndAlso
                Not String.IsNullOrWhiteSpace(item.Name) Then
                ' A name found twice in the tree gets one row only.
                If Not itemNames.Contains(item.Name) Then
                    itemNames.Add(item.Name)
                End If
            End If

            ' The recursion runs for every item, matched or not, so text boxes nested inside
            ' panels or sections are found too.
            CollectLayoutItemNames(item, itemNames)
        Next
    End Sub

    Private Sub LoadDefaultLayoutValues()
        ' With an empty grid, the rows are loaded first; if that load also fails, the loop below
        ' has nothing to fill.
        If DataGridView1.Rows.Count = 0 Then
            Call LoadLayoutRows()
        End If

        Dim report As Telerik.Reporting.Report = CreateTargetReport()
        If report Is Nothing Then Exit Sub

        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For

            ' The delivery report gets its full defaults, including remarks, from
            ' FillDeliveryDefaultRow, and skips the rest of this loop.
            If txt_report_name.Text.Trim() = "Print_preview_Delivery_P" Then
                FillDeliveryDefaultRow(row, report)
                Continue For
            End If

            Dim itemName As String = Convert.ToString(row.Cells(GridColumnIndex.ItemName).Value).Trim()
            If itemName = "" Then Continue For

            ' Items not found in the design keep the values they already had in the row.
            Dim reportItem As Telerik.Reporting.ReportItemBase = FindReportItemByName(report, itemName)
            Dim section As Telerik.Reporting.ReportSection = TryCast(reportItem, Telerik.Reporting.ReportSection)

            ' For a section, all size cells are cleared and then only one is filled, so each
            ' section row carries a single value in the same column ApplyLayoutCellStyle
            ' highlights for it.
            If section IsNot Nothing Then
                row.Cells(GridColumnIndex.LocationX).Value = ""
                row.Cells(GridColumnIndex.LocationY).Value = ""
                row.Cells(GridColumnIndex.Width).Value = ""
                row.Cells(GridColumnIndex.Height).Value = ""
                row.Cells(GridColumnIndex.PageHeaderHeight).Value = ""
                row.Cells(GridColumnIndex.ReportHeaderHeight).Value = ""
                row.Cells(GridColumnIndex.FontSize).Value = ""

                ' The ReportHeaderSection1 row takes the height of pageHeaderSection1, and the
                ' detail row takes the height of ReportHeaderSection1, not their own heights. Any
                ' other section gets its own height in the Height column.
                Select Case itemName
                    Case "pageHeaderSection1"
                        row.Cells(GridColumnIndex.PageHeaderHeight).Value = UnitToMmText(section.Height)
                    Case "ReportHeaderSection1"
                        row.Cells(GridColumnIndex.PageHeaderHeight).Value = Me.GetSectionHeightMmText(report, "pageHeaderSection1")
                    Case "detail"
                        row.Cells(GridColumnIndex.ReportHeaderHeight).Value = Me.GetSectionHeightMmText(report, "ReportHeaderSection1")
                    Case Else
                        row.Cells(GridColumnIndex.Height).Value = UnitToMmText(section.Height)
                End Select

                ' A remark the user already typed or that was loaded is kept; only a blank remark
                ' gets the standard section text.
                If Convert.ToString(row.Cells(GridColumnIndex.Remark).Value).Trim() = "" Then
                    row.Cells(GridColumnIndex.Remark).Value = GetSectionDescription(itemName)
                End If

                Continue For
            End If

            Dim item As Telerik.Reporting.ReportItem = TryCast(reportItem, Telerik.Reporting.ReportItem)
            If item Is Nothing Then Continue For

            ' Non-section items get their design location and size in millimetres and, for text
            ' boxes, the font size, as in FillDeliveryDefaultRow.
            row.Cells(GridColumnIndex.LocationX).Value = UnitToMmText(item.Location.X)
            row.Cells(GridColumnIndex.LocationY).Value = UnitToMmText(item.Location.Y)
            row.Cells(GridColumnIndex.Width).Value = UnitToMmText(item.Size.Width)
            row.Cells(GridColumnIndex.Height).Value = UnitToMmText(item.Size.Height)

            Dim textItem As Telerik.Reporting.TextBox = TryCast(item, Telerik.Reporting.TextBox)
            If textItem IsNot Nothing Then
                row.Cells(GridColumnIndex.FontSize).Value = UnitValueText(textItem.Style.Font.Size)
            End If
        Next

        ' Sort numbers are not recomputed here, because this method never adds or moves rows.
        Call ApplyLayoutCellStyle()
    End Sub

    Private Function GetSectionHeightMmText(report As Telerik.Reporting.Report, sectionName As String) As String
        ' Returns an empty string when the name is missing or is not a ReportSection, which Save
        ' then writes as NULL.
        Dim section As Telerik.Reporting.ReportSection = TryCast(FindReportItemByName(report, sectionName), Telerik.Reporting.ReportSection)
        If section Is Nothing Then Return ""
        Return UnitToMmText(section.Height)
    End Function

    ''' <summary>
    ''' Depth-first, pre-order search that returns the first item with exactly this name, so a
    ''' parent's own match is found before any of its children. A blank name or a missing parent
    ''' returns Nothing.
    ''' </summary>
    Private Function FindReportItemByName(parent As Telerik.Reporting.ReportItemBase, itemName As String) As Telerik.Reporting.ReportItemBase
        If parent Is Nothing OrElse String.IsNullOrWhiteSpace(itemName) Then Return Nothing

        For Each item As Telerik.Reporting.ReportItemBase In parent.Items
            If item.Name = itemName Then Return item

            Dim nested As Telerik.Reporting.ReportItemBase = FindReportItemByName(item, itemName)
            If nested IsNot Nothing Then Return nested
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Fixed remark texts for the section rows of the non-delivery reports; any other section name
    ''' gets the generic text.
    ''' </summary>
    Private Function GetSectionDescription(itemName As String) As String
        Select Case itemName
            Case "pageHeaderSection1"
                Return "พื้นที่หัวกระดาษจากฟอร์มแม่แบบ เช่น ชื่อ/ที่อยู่บริษัท ไม่จำเป็นต้องพิมพ์ซ้ำ"
            Case "ReportHeaderSection1"
                Return "ปรับระยะจากหัวกระดาษลงมาก่อนเริ่มข้อมูลหัวบิล"
            Case "detail"
                Return "ปรับพื้นที่ข้อมูลหัวบิล เช่น ลูกค้า เลขที่บิล วันที่ ก่อนเริ่มตารางรายละเอียด"
            Case "pageFooterSection1"
                Return "พื้นที่ท้ายกระดาษหรือยอดรวม"
            Case Else
                Return "พื้นที่ส่วนรายงาน"
        End Select
    End Function

    ''' <summary>
    ''' Converts to millimetres with at most two decimals, e.g. 1 inch gives "25.4". Any failed
    ''' conversion gives an empty string instead of an exception.
    ''' </summary>
    Private Function UnitToMmText(unitValue As Telerik.Reporting.Drawing.Unit) As String
        Try
            Return unitValue.ChangeType(Telerik.Reporting.Drawing.UnitType.Mm).Value.ToString("0.##", CultureInfo.InvariantCulture)
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Unlike UnitToMmText, this keeps the unit's own scale, so 10 pt gives "10".
    ''' </summary>
    Private Function UnitValueText(unitValue As Telerik.Reporting.Drawing.Unit) As String
        Try
            Return unitValue.Value.ToString("0.##", CultureInfo.InvariantCulture)
        Catch
            Return ""
        End Try
    End Function

    Private Sub SaveLayoutRows(Optional showMessage As Boolean = True)
        ' A blank report name means nothing is saved and no message is shown.
        If String.IsNullOrWhiteSpace(txt_report_name.Text) Then Exit Sub

        Try
            ' Positions are renumbered before writing, so the stored sort_order always equals the
            ' row's place in the grid.
            Call UpdateSortOrderValues()

            For Each row As DataGridViewRow In DataGridView1.Rows
                If row.IsNewRow Then Continue For

                Dim itemName As String = Convert.ToString(row.Cells(GridColumnIndex.ItemName).Value).Trim()
                If itemName = "" Then Continue For

                ' One statement per row updates the existing record for this report and item, or
                ' inserts one if there is none. The Remark cell is written to both
                ' layout_description and remark, and blank or unparsable numeric cells become
                ' NULL.
                M_cd.Sql = "
                    IF EXISTS (
                        SELECT 1
                        FROM tbl_pipe_print_layout
                        WHERE report_name = N'" & txt_report_name.Text.Trim().Replace("'", "''") & "'
                          AND item_name = N'" & itemName.Replace("'", "''") & "'
                    )
                    BEGIN
                        UPDATE tbl_pipe_print_layout
                        SET
                            location_x_mm = " & SqlNullableDecimal(row.Cells(GridColumnIndex.LocationX).Value) & ",
                            location_y_mm = " & SqlNullableDecimal(row.Cells(GridColumnIndex.LocationY).Value) & ",
                            sort_order = " & SqlInteger(row.Cells(GridColumnIndex.SortOrder).Value) & ",
                            width_mm = " & SqlNullableDecimal(row.Cells(GridColumnIndex.Width).Value) & ",
                            height_mm = " & SqlNullableDecimal(row.Cells(GridColumnIndex.Height).Value) & ",
                            page_header_height_mm = " & SqlNullableDecimal(row.Cells(GridColumnIndex.PageHeaderHeight).Value) & ",
                            report_header_height_mm = " & SqlNullableDecimal(row.Cells(GridColumnIndex.ReportHeaderHeight).Value) & ",
                            font_size = " & SqlNullableDecimal(row.Cells(GridColumnIndex.FontSize).Value) & ",
                            is_active = " & SqlBit(row.Cells(GridColumnIndex.IsActive).Value) & ",
                            layout_description = N'" & Convert.ToString(row.Cells(GridColumnIndex.Remark).Value).Replace("'", "''") & "',
                            remark = N'" & Convert.ToString(row.Cells(GridColumnIndex.Remark).Value).Replace("'", "''") & "',
                            updated_at = GETDATE()
                        WHERE report_name = N'" & txt_report_name.Text.Trim().Replace("'", "''") & "'
                          AND item_name = N'" & itemName.Replace("'", "''") & "'
                    END
                    ELSE
                    BEGIN
                        INSERT INTO tbl_pipe_print_layout
                        (
                            report_name,
                            item_name,
                            sort_order,
                            location_x_mm,
                            location_y_mm,
                            width_mm,
                            height_mm,
                            page_header_height_mm,
                            report_header_height_mm,
                            font_size,
                            is_active,
                            layout_description,
                            remark,
                            created_at
                        )
                        VALUES
                        (
                            N'" & txt_report_name.Text.Trim().Replace("'", "''") & "',
                            N'" & itemName.Replace("'", "''") & "',
                            " & SqlInteger(row.Cells(GridColumnIndex.SortOrder).Value) & ",
                            " & SqlNullableDecimal(row.Cells(GridColumnIndex.LocationX).Value) & ",
                            " & SqlNullableDecimal(row.Cells(GridColumnIndex.LocationY).Value) & ",
                            " & SqlNullableDecimal(row.Cells(GridColumnIndex.Width).Value) & ",
                            " & SqlNullableDecimal(row.Cells(GridColumnIndex.Height).Value) & ",
                            " & SqlNullableDecimal(row.Cells(GridColumnIndex.PageHeaderHeight).Value) & ",
                            " & SqlNullableDecimal(row.Cells(GridColumnIndex.ReportHeaderHeight).Value) & ",
                            " & SqlNullableDecimal(row.Cells(GridColumnIndex.FontSize).Value) & ",
                            " & SqlBit(row.Cells(GridColumnIndex.IsActive).Value) & ",
                            N'" & Convert.ToString(row.Cells(GridColumnIndex.Remark).Value).Replace("'", "''") & "',
                            N'" & Convert.ToString(row.Cells(GridColumnIndex.Remark).Value).Replace("'", "''") & "',
                            GETDATE()
                        )
                    END
                "

                ' An exception from any row ends the loop at that row and goes to the error
                ' message below, so later rows are not written.
                M_cd.cmd_excuteNonquery()
            Next

            If showMessage Then
                M_cd.msg_ok("บันทึกค่าตำแหน่งรายงานเรียบร้อย", "สำเร็จ")
            End If
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกค่าตำแหน่งรายงานผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Turns a cell into a SQL decimal literal or NULL. It tries the invariant culture first, then
    ''' the current culture, and always writes the result in the invariant culture, so " 7.5 "
    ''' becomes 7.5 and "abc" or an empty cell becomes NULL.
    ''' </summary>
    Private Function SqlNullableDecimal(value As Object) As String
        If value Is Nothing Then Return "NULL"

        Dim textValue As String = value.ToString().Trim()
        If textValue = "" Then Return "NULL"

        Dim number As Decimal = 0
        If Not Decimal.TryParse(textValue, NumberStyles.Any, CultureInfo.InvariantCulture, number) Then
            If Not Decimal.TryParse(textValue, number) Then Return "NULL"
        End If

        Return number.ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' An unparsable or missing value is written as 0, never NULL.
    ''' </summary>
    Private Function SqlInteger(value As Object) As String
        If value Is Nothing Then Return "0"

        Dim number As Integer = 0
        Integer.TryParse(value.ToString(), number)
        Return number.ToString()
    End Function

    ''' <summary>
    ''' The checkbox cell holds a Boolean whose text "True" parses to 1. Nothing or any text that is
    ''' not a Boolean gives 0.
    ''' </summary>
    Private Function SqlBit(value As Object) As String
        If value Is Nothing Then Return "0"

        Dim boolValue As Boolean = False
        Boolean.TryParse(value.ToString(), boolValue)
        Return If(boolValue, "1", "0")
    End Function

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        ' A press on the headers or on empty space gives a negative row index and cancels any
        ' pending drag.
        Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        If hit.RowIndex < 0 Then
            DragSourceRowIndex = -1
            Exit Sub
        End If

        DragSourceRowIndex = hit.RowIndex
        DataGridView1.Rows(DragSourceRowIndex).Selected = True
    End Sub

    Private Sub DataGridView1_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseMove
        ' Dragging starts only while the left button is held after a press on a row. DoDragDrop
        ' does not return until the drop finishes or is cancelled.
        If e.Button <> MouseButtons.Left OrElse DragSourceRowIndex < 0 Then Exit Sub

        DataGridView1.DoDragDrop(DataGridView1.Rows(DragSourceRowIndex), DragDropEffects.Move)
    End Sub

    Private Sub DataGridView1_DragOver(sender As Object, e As DragEventArgs) Handles DataGridView1.DragOver
        ' Every position over the grid accepts the move; DragDrop decides where the row actually
        ' goes.
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub DataGridView1_DragDrop(sender As Object, e As DragEventArgs) Handles DataGridView1.DragDrop
        If DragSourceRowIndex < 0 OrElse DragSourceRowIndex >= DataGridView1.Rows.Count Then Exit Sub

        ' The drop point comes in screen coordinates and must be converted before hit testing.
        Dim clientPoint As Point = DataGridView1.PointToClient(New Point(e.X, e.Y))
        Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(clientPoint.X, clientPoint.Y)
        Dim targetRowIndex As Integer = hit.RowIndex

        ' A drop outside any row targets the position after the last row.
        If targetRowIndex < 0 Then targetRowIndex = DataGridView1.Rows.Count
        ' Dropping a row on itself changes nothing.
        If targetRowIndex = DragSourceRowIndex Then Exit Sub

        ' The cell values are copied into the clone one by one before the original row is removed.
        Dim sourceRow As DataGridViewRow = DirectCast(DataGridView1.Rows(DragSourceRowIndex).Clone(), DataGridViewRow)
        For i As Integer = 0 To DataGridView1.Rows(DragSourceRowIndex).Cells.Count - 1
            sourceRow.Cells(i).Value = DataGridView1.Rows(DragSourceRowIndex).Cells(i).Value
        Next

        DataGridView1.Rows.RemoveAt(DragSourceRowIndex)
        ' Removing the source shifts every later row up by one. With rows A B C D E, dragging B
        ' onto D gives a target of 3, then 2, and the result is A C B D E, so the moved row always
        ' lands just before the row it was dropped on. Dropping B onto C leaves the order
        ' unchanged.
        If targetRowIndex > DragSourceRowIndex Then targetRowIndex -= 1
        DataGridView1.Rows.Insert(targetRowIndex, sourceRow)
        DataGridView1.ClearSelection()
        DataGridView1.Rows(targetRowIndex).Selected = True

        ' The sort numbers and colours are rebuilt because both depend on each row's position and
        ' item.
        Call UpdateSortOrderValues()
        Call ApplyLayoutCellStyle()
        DragSourceRowIndex = -1
    End Sub

    ''' <summary>
    ''' Writes 1-based positions into the SortOrder column; this is the only source of sort_order at
    ''' save time.
    ''' </summary>
    Private Sub UpdateSortOrderValues()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).IsNewRow Then Continue For
            DataGridView1.Rows(i).Height = 30
            DataGridView1.Rows(i).Cells(GridColumnIndex.SortOrder).Value = (i + 1).ToString()
        Next
    End Sub

    ''' <summary>
    ''' All cells are greyed first, then the always-relevant columns are set to white, and the value
    ''' columns that apply to the row's item are highlighted.
    ''' </summary>
    Private Sub ApplyLayoutCellStyle()
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For

            For Each cell As DataGridViewCell In row.Cells
                cell.Style.BackColor = Color.Gainsboro
                cell.Style.ForeColor = Color.DimGray
            Next

            Call MarkBaseLayoutCell(row, GridColumnIndex.SortOrder)
            Call MarkBaseLayoutCell(row, GridColumnIndex.ItemName)
            Call MarkBaseLayoutCell(row, GridColumnIndex.IsActive)
            Call MarkBaseLayoutCell(row, GridColumnIndex.Remark)

            Dim itemName As String = Convert.ToString(row.Cells(GridColumnIndex.ItemName).Value).Trim()
            ' Section rows highlight only the column their defaults use, and DetailSection1
            ' highlights none. Every other item, including any unmatched section name, highlights
            ' location, size and font.
            Select Case itemName
                Case "PageHeaderSection1", "PageFooterSection1"
                    Call MarkActiveLayoutCell(row, GridColumnIndex.Height)
                Case "DetailSection1"
                Case "ReportHeaderSection1"
                    Call MarkActiveLayoutCell(row, GridColumnIndex.PageHeaderHeight)
                Case "detail"
                    Call MarkActiveLayoutCell(row, GridColumnIndex.ReportHeaderHeight)
                Case "pageHeaderSection1"
                    Call MarkActiveLayoutCell(row, GridColumnIndex.PageHeaderHeight)
                Case "pageFooterSection1"
                    Call MarkActiveLayoutCell(row, GridColumnIndex.Height)
                Case Else
                    Call MarkActiveLayoutCell(row, GridColumnIndex.LocationX)
                    Call MarkActiveLayoutCell(row, GridColumnIndex.LocationY)
                    Call MarkActiveLayoutCell(row, GridColumnIndex.Width)
                    Call MarkActiveLayoutCell(row, GridColumnIndex.Height)
                    Call MarkActiveLayoutCell(row, GridColumnIndex.FontSize)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Both marking helpers ignore column indexes the row does not have, so a grid with fewer
    ''' columns does not throw.
    ''' </summary>
    Private Sub MarkBaseLayoutCell(row As DataGridViewRow, columnIndex As Integer)
        If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Exit Sub

        row.Cells(columnIndex).Style.BackColor = Color.White
        row.Cells(columnIndex).Style.ForeColor = Color.Black
    End Sub

    Private Sub MarkActiveLayoutCell(row As DataGridViewRow, columnIndex As Integer)
        If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Exit Sub

        row.Cells(columnIndex).Style.BackColor = Color.LightGoldenrodYellow
        row.Cells(columnIndex).Style.ForeColor = Color.Blue
    End Sub
End Class
