' Shows a balance of raw-material stock for each material and location, counted from the start of
' the data up to a chosen date, and can write that grid to an Excel file. The first time the form
' is activated it fills the location list and runs Get_Data_To_GridView1. After that, the date,
' location, search box and search button each rerun that same method, which builds one T-SQL
' query, refills the grid and adds a totals row. The export button copies the grid cell by cell
' into a new Excel workbook through COM interop, then releases the COM objects.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class frm_material_raw_stock_balance_by_date

    ''' <summary>
    ''' Set on the first Activated event and never reset, so the location list is filled and the
    ''' first load runs only once per form instance.
    ''' </summary>
    Private isActivatedLoaded As Boolean = False

    Private Sub frm_material_raw_stock_balance_by_date_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first load therefore shows the balance up to today.
        DateTimePicker1.Value = Today

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            ' Column 0 holds the running row number that Get_Data_To_GridView1 writes, so a narrow
            ' fixed width is enough.
            .Columns(0).Width = 40
        End With

    End Sub

    Private Sub frm_material_raw_stock_balance_by_date_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Only the first activation fills the locations and loads the report, so a later one keeps
        ' the chosen location and does not reload.
        If isActivatedLoaded Then Exit Sub
        isActivatedLoaded = True
        ' The query goes into the shared Sql variable, and the call below takes no query argument,
        ' so Sql must be set before that call.
        Sql = "select Distinct location from tbl_material_stock  Order by location ASC"
        cmd_excuteComboBoxAndListBox(Combo_location)
        ' This literal is added after the database values, so it is the last item.
        ' Get_Data_To_GridView1 skips the location filter when it is the selected text.
        Combo_location.Items.Add("ทั้งหมด")
        Combo_location.Text = "ทั้งหมด"

        Get_Data_To_GridView1()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If DateTimePicker1.Focus() = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Reloads only when the user changes the combo. Setting Combo_location.Text during
        ' activation does not start a second load, because the combo is not focused then.
        If Combo_location.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter. Marking the key as handled stops the character from reaching the text
        ' box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Friend, so other code in the project can ask this form to refresh.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()

        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' This text goes straight into the @date_to literal below, so it must be a date
                ' string that SQL Server can read.
                Dim DateForMatSql As String = GetdateStart(DateTimePicker1.Value)
                Dim SearchSql As String = real_escape_string(Txt_Search.Text)
                Dim location As String = real_escape_string(Combo_location.Text)

                ' Each search term is a substring match on code, name, spec or size. An empty box
                ' gives LIKE '%%', which matches any non-null value. A material whose four columns
                ' are all NULL is still left out.
                Dim filterForLocationSql As String =
"
                AND (
                    MTR.material_code LIKE '%" & SearchSql & "%'
                    OR MTR.material_name LIKE '%" & SearchSql & "%'
                    OR MTR.material_spec LIKE '%" & SearchSql & "%'
                    OR MTR.material_size LIKE '%" & SearchSql & "%'
                )
            "
                ' The check uses the raw combo text, while the escaped copy is the one put into
                ' the SQL.
                If Combo_location.Text <> "ทั้งหมด" Then
                    filterForLocationSql &=
"
                    AND ISNULL(LOC.location, '') = '" & location & "'
                "
                End If

                ' @date_from is fixed far in the past, so the balance adds up every movement up to
                ' the chosen day. Using bill_date < DATEADD(DAY, 1, @date_to) takes in the whole
                ' of that day, whatever the time. Example: in 100 and out 30 gives total_balance
                ' 70. A material with two non-empty locations gives two rows. A material with none
                ' gives one row, shown as '-', and that row matches only stock whose location is
                ' blank or NULL.
                Sql =
"
                DECLARE @date_from DATE = '1900-01-01';
                DECLARE @date_to   DATE = '" & DateForMatSql & "';

                WITH LocationData AS
                (
                    SELECT DISTINCT
                        material_id,
                        location
                    FROM tbl_material_stock
                    WHERE ISNULL(location, '') <> ''
                ),
                StockData AS
                (
                    SELECT
                        material_id,
                        location,

                        SUM(ISNULL(quantity_in, 0)) AS quantity_in,
                        SUM(ISNULL(quantity_out, 0)) AS quantity_out,
                        SUM(ISNULL(quantity_in, 0) - ISNULL(quantity_out, 0)) AS total_balance,

                        SUM(ISNULL(quantity_coil_in, 0)) AS quantity_coil_in,
                        SUM(ISNULL(quantity_coil_out, 0)) AS quantity_coil_out,
                        SUM(ISNULL(quantity_coil_in, 0) - ISNULL(quantity_coil_out, 0)) AS total_balance_coil

                    FROM tbl_material_stock
                    WHERE bill_date >= @date_from
                      AND bill_date < DATEADD(DAY, 1, @date_to)

                    GROUP BY
                        material_id,
                        location
                )

                SELECT
                    ISNULL(LOC.location, '-') AS location,

                    MTR.material_id,
                    MTR.material_code,
                    MTR.material_name,
                    MTR.material_spec,
                    MTR.material_size,
                    MTR.material_width_mm,
                    MTR.material_weight_kg,
                    MTR.material_unit,
                    MTR.material_source,
                    MTR.material_supplier,

                    ISNULL(STK.quantity_in, 0) AS quantity_in,
                    ISNULL(STK.quantity_out, 0) AS quantity_out,
                    ISNULL(STK.total_balance, 0) AS total_balance,

                    ISNULL(STK.quantity_coil_in, 0) AS quantity_coil_in,
                    ISNULL(STK.quantity_coil_out, 0) AS quantity_coil_out,
                    ISNULL(STK.total_balance_coil, 0) AS total_balance_coil

                FROM tbl_material_raw MTR

                LEFT JOIN LocationData LOC
                    ON LOC.material_id = MTR.material_id

                LEFT JOIN StockData STK
                    ON STK.material_id = MTR.material_id
                    AND ISNULL(STK.location, '') = ISNULL(LOC.location, '')

                WHERE 1 = 1
                " & filterForLocationSql & "

                ORDER BY
                    LOC.location,
                    MTR.material_code;
                "

                ' The query also returns weight, unit, supplier and the coil columns, but only the
                ' columns below are shown.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Clearing first stops each reload from adding rows under the old ones.
                .Rows.Clear()

                For I As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(I).Height = 28

                    .Rows(I).Cells(0).Value = I + 1
                    .Rows(I).Cells(1).Value = dt.Rows(I)("location").ToString
                    .Rows(I).Cells(2).Value = dt.Rows(I)("material_code").ToString
                    .Rows(I).Cells(3).Value = dt.Rows(I)("material_name").ToString
                    .Rows(I).Cells(4).Value = dt.Rows(I)("material_spec").ToString
                    .Rows(I).Cells(5).Value = dt.Rows(I)("material_size").ToString
                    ' The format "#,##0" rounds to whole numbers and adds thousands separators, so
                    ' 1234.6 becomes "1,235". A NULL here would make CDbl throw, which lands in
                    ' the Catch.
                    .Rows(I).Cells(6).Value = CDbl(dt.Rows(I)("material_width_mm")).ToString("#,##0")
                    .Rows(I).Cells(7).Value = dt.Rows(I)("material_source").ToString
                    .Rows(I).Cells(8).Value = CDbl(dt.Rows(I)("quantity_in")).ToString("#,##0")
                    .Rows(I).Cells(9).Value = CDbl(dt.Rows(I)("quantity_out")).ToString("#,##0")
                    .Rows(I).Cells(10).Value = CDbl(dt.Rows(I)("total_balance")).ToString("#,##0")

                    .Rows(I).Cells(10).Style.BackColor = Color.LightSkyBlue
                Next

                ' The sums are taken before the totals row is added, so the totals row does not
                ' count itself.
                Dim SumColumn8 As Double = Sum_Column_DataGridView(DataGridView1, 8)
                Dim SumColumn9 As Double = Sum_Column_DataGridView(DataGridView1, 9)
                Dim SumColumn10 As Double = Sum_Column_DataGridView(DataGridView1, 10)

                ' The count is read before Add, so it is the index of the row that Add appends.
                Dim row_genarate As Integer = .Rows.Count
                .Rows.Add()
                .Rows(row_genarate).Height = 25

                .Rows(row_genarate).Cells(7).Value = "ยอดรวม"
                .Rows(row_genarate).Cells(7).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Rows(row_genarate).Cells(8).Value = SumColumn8.ToString("#,##0")
                .Rows(row_genarate).Cells(9).Value = SumColumn9.ToString("#,##0")
                .Rows(row_genarate).Cells(10).Value = SumColumn10.ToString("#,##0")

                ' Every column of the totals row gets the grey bold style, including the empty
                ' ones.
                For H As Integer = 0 To .Columns.Count - 1
                    .Rows(row_genarate).Cells(H).Style.BackColor = Color.LightGray
                    .Rows(row_genarate).Cells(H).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            End With

        Catch ex As Exception
            ' On any error the user sees the message and the grid keeps whatever was written
            ' before the failure. The Finally restores the cursor on both paths.
            msg_confirm("โหลดรายการผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        ' FilterIndex counts from 1: 1 is .xlsx and 2 is .xls, the values Export_To_Excel checks.
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel 97-2003 (*.xls)|*.xls"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Export_To_Excel(SaveFileDialog1.FileName, SaveFileDialog1.FilterIndex)
        End If
    End Sub

    Private Sub Export_To_Excel(filePath As String, filterIndex As Integer)
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlWorkbook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlWorksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        Try
            With DataGridView1

                ' An extension is added only when the user typed none. A typed extension is kept
                ' as it is.
                Dim ext As String = System.IO.Path.GetExtension(filePath)
                If String.IsNullOrWhiteSpace(ext) Then
                    If filterIndex = 1 Then
                        filePath &= ".xlsx"
                    ElseIf filterIndex = 2 Then
                        filePath &= ".xls"
                    End If
                End If

                Cursor.Current = Cursors.WaitCursor
                xlApp = New Microsoft.Office.Interop.Excel.Application
                ' Turning off alerts lets SaveAs replace an existing file without asking.
                xlApp.DisplayAlerts = False
                xlWorkbook = xlApp.Workbooks.Add()
                xlWorksheet = CType(xlWorkbook.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)

                ' The two title rows are merged across as many sheet columns as the grid has
                ' columns.
                Dim lastCol As Integer = .Columns.Count
                xlWorksheet.Range(xlWorksheet.Cells(1, 1), xlWorksheet.Cells(1, lastCol)).Merge()
                xlWorksheet.Range(xlWorksheet.Cells(2, 1), xlWorksheet.Cells(2, lastCol)).Merge()

                xlWorksheet.Cells(1, 1).Value = "รายงาน" & Lbl_Title.Text
                xlWorksheet.Cells(2, 1).Value = "ข้อมูลถึงวันที่: " & DateTimePicker1.Value.ToString("dd/MM/yyyy")

                xlWorksheet.Range(xlWorksheet.Cells(1, 1), xlWorksheet.Cells(2, lastCol)).HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter

                xlWorksheet.Cells(1, 1).Font.Bold = True
                xlWorksheet.Cells(1, 1).Font.Size = 16
                xlWorksheet.Cells(2, 1).Font.Bold = True
                xlWorksheet.Cells(2, 1).Font.Size = 12
                xlWorksheet.Rows(1).RowHeight = 24
                xlWorksheet.Rows(2).RowHeight = 20

                ' Headers go in sheet row 4, with row 3 left blank.
                For col = 0 To .Columns.Count - 1
                    xlWorksheet.Cells(4, col + 1).Value = .Columns(col).HeaderText
                    xlWorksheet.Cells(4, col + 1).Font.Bold = True
                    xlWorksheet.Cells(4, col + 1).HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                Next

                ' Grid row r goes to sheet row r + 5, so grid row 0 lands in row 5. The totals row
                ' is a grid row, so it is exported too.
                For row = 0 To .Rows.Count - 1
                    If .Rows(row).IsNewRow Then Continue For
                    For col = 0 To .Columns.Count - 1
                        xlWorksheet.Cells(row + 5, col + 1).Value = .Rows(row).Cells(col).Value
                    Next
                Next

                xlWorksheet.Columns.AutoFit()

                ' The format follows the final extension, ignoring case. "report.XLS" is saved as
                ' xlExcel8, and any other extension as xlOpenXMLWorkbook.
                xlWorkbook.SaveAs(filePath, If(String.Equals(System.IO.Path.GetExtension(filePath), ".xls", StringComparison.OrdinalIgnoreCase), Microsoft.Office.Interop.Excel.XlFileFormat.xlExcel8, Microsoft.Office.Interop.Excel.XlFileFormat.xlOpenXMLWorkbook))
                ' The file is already saved, so Close(False) only stops Excel from asking to save.
                xlWorkbook.Close(False)
                xlApp.Quit()

                xlApp.DisplayAlerts = True
                Cursor.Current = Cursors.Default
                msg_ok("ส่งออกไฟล์สำเร็จ: " & vbCrLf & filePath, "สำเร็จ")
            End With

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' On failure, Excel is shut down if it was started. Errors while closing are swallowed
            ' so that the original message is still shown.
            If xlApp IsNot Nothing Then
                Try
                    If xlWorkbook IsNot Nothing Then xlWorkbook.Close(False)
                    xlApp.Quit()
                Catch
                End Try
            End If
            MsgBox("เกิดข้อผิดพลาด: " & ex.Message)
        Finally
            ' Released in reverse order of creation: sheet, then workbook, then application.
            If xlWorksheet IsNot Nothing Then releaseObject(xlWorksheet)
            If xlWorkbook IsNot Nothing Then releaseObject(xlWorkbook)
            If xlApp IsNot Nothing Then releaseObject(xlApp)
        End Try
    End Sub

    ''' <summary>
    ''' ReleaseComObject lowers the wrapper's COM reference count. GC.Collect runs in the Finally on
    ''' every call, whether or not the release threw.
    ''' </summary>
    Private Sub releaseObject(obj As Object)
        Try
            Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
