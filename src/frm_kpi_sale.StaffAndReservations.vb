' Fills and colors the sales KPI grids for interest follow-ups and house reservations. Both use
' the date range from DateTimePicker1/2 and the employee picked in Combo_EM_Name.
' Get_datagridview2_Em_Name runs a dynamic pivot query that puts a target row first and one row
' per employee after it, colors each count against that target and appends a totals row.
' Get_datagridview_Reservation lists monthly reservation counts and writes a band label into
' column 8, which the CellPainting handlers turn into a colored cell. A click on a link cell
' stores the employee and the status or month in form fields, opens a context menu captioned from
' them, and the menu item passes them to a detail form.
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraExport
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Shapes
Imports Telerik.ReportViewer.WinForms

Partial Public Class frm_kpi_sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Paints column 7 of DataGridView1_Interested from the band label stored in that same cell.
    ''' Setting e.Handled skips the grid's own drawing, so the cell shows only what
    ''' Bar.PintaDegradado2 draws. It is called once with white and then once more with the color
    ''' for the matching label. A value matching none of the five labels gets only the white call.
    ''' The empty Catch keeps painting exceptions from reaching the user.
    ''' </summary>
    Private Sub DataGridView1_Interested_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1_Interested.CellPainting
        Try
            With DataGridView1_Interested
                Dim a As Double
                Dim b As Double

                ' Header cells (row or column index -1) are left to default painting.
                If ((e.RowIndex < 0) OrElse (e.ColumnIndex < 0)) Then
                    Return
                End If

                If (e.ColumnIndex = 7) Then
                    e.Handled = True

                    b = 100
                    a = 100
                    Dim bool As Integer = 7

                    Dim errors As Color = Color.Orange
                    errors = Color.White
                    Bar.PintaDegradado2(errors, e, a, b, Color.White)

                    If (.Rows(e.RowIndex).Cells(bool).Value = "น้อยที่สุด") Then
                        errors = Color.Red
                        Bar.PintaDegradado2(errors, e, a, b, Color.Red)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "น้อย") Then
                        errors = Color.OrangeRed
                        Bar.PintaDegradado2(errors, e, a, b, Color.OrangeRed)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "ปานกลาง") Then
                        errors = Color.Yellow
                        Bar.PintaDegradado2(errors, e, a, b, Color.Yellow)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "มาก") Then
                        errors = Color.LightGreen
                        Bar.PintaDegradado2(errors, e, a, b, Color.LightGreen)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "มากที่สุด") Then
                        errors = Color.Green
                        Bar.PintaDegradado2(errors, e, a, b, Color.Green)
                    End If


                End If

            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds DataGridView2_Interested by hand rather than binding it, so cell types and styles can
    ''' be set per cell. Row 0 holds the targets, the rows after it hold employees, and a totals row
    ''' is appended last. The per-cell coloring and the totals both read row 0 as the target for
    ''' each column, so the query's ORDER BY, which always sorts the target row first, must be kept.
    ''' </summary>
    Friend Sub Get_datagridview2_Em_Name()
        Cursor.Current = Cursors.WaitCursor

        ' The three STRING_AGG lists are all ordered by target_id, so the target row, the pivoted
        ' columns and the outer SELECT line up column for column in the UNION ALL. ISNULL turns an
        ' employee with no follow-ups for a status into 0 instead of NULL. Each output column is
        ' named after its target_id, and the click handler later reads that name back from the
        ' header. Dates and the name go in as quoted literals, with single quotes in the name
        ' doubled. @FullName becomes NULL for the all-employees choice, which turns off the name
        ' filter.
        M_cd.Sql = "
            DECLARE @columns NVARCHAR(MAX);  
            DECLARE @pivotColumns NVARCHAR(MAX);
            DECLARE @targetRow NVARCHAR(MAX);
            DECLARE @sql NVARCHAR(MAX);
            DECLARE @startDate DATE = '" & M_gn.GetdateStart(DateTimePicker1.Value) & "'; 
            DECLARE @endDate DATE = '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'; 
            DECLARE @FullName NVARCHAR(255) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'; -- ตัวแปรชื่อพนักงาน

            -- ตรวจสอบเงื่อนไข FullName จาก UI
            IF @FullName = 'ทั้งหมด'
                SET @FullName = NULL;

            -- ดึงข้อมูล pivotColumns, columns, และ targetRow
            SELECT 
                @pivotColumns = STRING_AGG(QUOTENAME(target_id), ',') WITHIN GROUP (ORDER BY target_id ASC), 
                @columns = STRING_AGG('ISNULL(' + QUOTENAME(target_id) + ', 0) AS ' + QUOTENAME(target_id), ',') WITHIN GROUP (ORDER BY target_id ASC), 
                @targetRow = STRING_AGG('MAX(CASE WHEN target_id = ''' + target_id + ''' THEN target_value ELSE 0 END) AS ' + QUOTENAME(target_id), ', ') WITHIN GROUP (ORDER BY target_id ASC)
            FROM 
                TB_Home_Interested_target
            WHERE 
                target_on_off = '1';

            -- สร้าง SQL ดั้งเดิม
            SET @sql = '
            SELECT 
                FullName AS [ชื่อ พนง.ขาย], -- เปลี่ยนชื่อหัวคอลัมน์
                ' + @columns + '
            FROM (
                -- เพิ่มแถวเป้าหมาย
                SELECT 
                    ''เป้าหมายที่วางไว้=>'' AS FullName, ' + @targetRow + '
                FROM TB_Home_Interested_target
                WHERE target_on_off = ''1''
                UNION ALL
                -- เพิ่มข้อมูลจริง
                SELECT 
                    CONCAT(Tus.FirstName, '' '', Tus.LastName) AS FullName, ' + @columns + '
                FROM 
                    (SELECT 
                        T1.IR_user_id,
                        Tus.FirstName,
                        Tus.LastName,
                        T2.target_id AS Follo_Status, 
                        COUNT(*) AS Status_Count
                     FROM 
                        TB_Home_Interested T1
					 INNER JOIN TB_Home_Interested_Detail Td ON T1.Rows_ID=Td.IR_ID
                     INNER JOIN TB_Home_Interested_target T2 ON Td.Follo_Status = T2.target_id
                     INNER JOIN tb_User_Account Tus ON T1.IR_user_id = Tus.user_id
                     WHERE 
                        T2.target_on_off = ''1''
                        AND Td.Follo_Date BETWEEN @startDate AND @endDate
                        AND (@FullName IS NULL OR (Tus.FirstName + '' '' + Tus.LastName) = @FullName)
                     GROUP BY 
                        T1.IR_user_id, T2.target_id, Tus.FirstName, Tus.LastName
                    ) AS PivotSource
                PIVOT
                (
                    MAX(Status_Count)
                    FOR Follo_Status IN (' + @pivotColumns + ')
                ) AS PivotTable
                LEFT JOIN 
                    tb_User_Account Tus
                ON 
                    PivotTable.IR_user_id = Tus.user_id
            ) AS CombinedResults
            ORDER BY 
                CASE WHEN FullName = ''เป้าหมายที่วางไว้=>'' THEN 0 ELSE 1 END, -- แสดงก่อนเสมอ
                CASE WHEN FullName = ''เป้าหมายที่วางไว้=>'' THEN NULL ELSE FullName END ASC; -- เรียงลำดับชื่อจากน้อยไปมาก
            ';

            -- ดำเนินการสร้าง SQL
            EXEC sp_executesql @sql, 
                               N'@startDate DATE, @endDate DATE, @FullName NVARCHAR(255)', 
                               @startDate, @endDate, @FullName;"

        ' Returns Nothing or an empty table when nothing matches, and the Else branch reports that
        ' to the user.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then

            With DataGridView2_Interested
                .Columns.Clear()


                .Rows.Clear()
                .Columns.Clear()

                ' เพิ่มคอลัมน์ลำดับ
                .Columns.Add("Sequence", "ลำดับ")

                ' สร้างคอลัมน์จาก DataTable
                For Each column As DataColumn In dt.Columns
                    .Columns.Add(column.ColumnName, column.ColumnName)
                Next

                ' เพิ่มแถวข้อมูลจาก DataTable
                Dim rowIndex As Integer = 0
                For Each row As DataRow In dt.Rows
                    Dim dataRow As New List(Of Object)

                    ' The counter starts at 0, so the target row is numbered 0 and employees are
                    ' numbered from 1.
                    dataRow.Add(rowIndex) ' ใส่ index
                    rowIndex += 1
                    For Each column As DataColumn In dt.Columns
                        dataRow.Add(row(column.ColumnName))
                    Next
                    .Rows.Add(dataRow.ToArray())
                Next

                ' จัดรูปแบบแถวเป้าหมาย
                With .Rows(0).DefaultCellStyle
                    .BackColor = SystemColors.ActiveCaption
                    .ForeColor = Color.Blue
                    .Alignment = DataGridViewContentAlignment.MiddleCenter
                End With
                For i = 0 To .Columns.Count - 1
                    If i = 0 Then
                        .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    ElseIf i = 1 Then
                        .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    Else
                        .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If

                Next


                Dim rowCount = .Rows.Count
                ' เปรียบเทียบข้อมูลแต่ละแถวกับแถวที่ 0 และทำเป็น Link Cell
                For rowIndex1 = 1 To rowCount - 1
                    Dim columnCount = .Columns.Count
                    For colIndex = 1 To columnCount - 1
                        Dim headerValue As Double
                        Dim rowValue As Double

                        ' ใช้ Double.TryParse เพื่อแปลงค่าให้เป็นตัวเลข
                        If Double.TryParse(.Rows(0).Cells(colIndex).Value?.ToString(), headerValue) AndAlso
                           Double.TryParse(.Rows(rowIndex1).Cells(colIndex).Value?.ToString(), rowValue) Then

                            If rowValue > 0 Then
                                ' ใช้ LinkCell แทน Button
                                Dim linkCell As New DataGridViewLinkCell()
                                linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                                linkCell.Value = .Rows(rowIndex1).Cells(colIndex).Value
                                ' Swapping in a new cell object is the only way to change a cell's
                                ' type. The count is copied onto the link cell first, so the value
                                ' survives the swap.
                                .Rows(rowIndex1).Cells(colIndex) = linkCell : If .Rows(rowIndex1).Cells.Count > .Rows(rowIndex1).DataGridView.ColumnCount Then .Rows(rowIndex1).Cells.RemoveAt(colIndex + 1) ' ใส่ LinkCell ลงใน DataGridView

                                ' เปลี่ยนสีลิงก์ตามเงื่อนไข
                                If rowValue < headerValue Then
                                    linkCell.LinkColor = Color.Red
                                    linkCell.VisitedLinkColor = Color.Red
                                    .Rows(rowIndex1).Cells(colIndex).Style.BackColor = Color.FromArgb(255, 255, 153) ' Light yellow
                                Else
                                    linkCell.LinkColor = Color.Blue
                                    linkCell.VisitedLinkColor = Color.Blue
                                    .Rows(rowIndex1).Cells(colIndex).Style.BackColor = Color.FromArgb(153, 255, 153) ' Light green
                                End If
                            Else
                                ' ในกรณีที่ rowValue = 0
                                .Rows(rowIndex1).Cells(colIndex).Style.BackColor = Color.FromArgb(255, 255, 153)
                                .Rows(rowIndex1).Cells(colIndex).Style.ForeColor = Color.Red
                            End If
                        End If
                    Next
                Next


                ' เพิ่มแถว "ผลรวม" ในชุดข้อมูล
                Dim totalRow As New DataGridViewRow()
                ' CreateCells gives the new row one cell per current column, so it must be built
                ' after all columns exist.
                totalRow.CreateCells(DataGridView2_Interested)

                ' ใส่ค่า "ผลรวม" ในคอลัมน์ที่ 1 ของแถวใหม่
                totalRow.Cells(1).Value = "ผลรวม"
                totalRow.Cells(1).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                ' คำนวณผลรวมของคอลัมน์ 2 เป็นต้นไป
                For colIndex = 2 To DataGridView2_Interested.Columns.Count - 1
                    Dim totalSum As Double = 0
                    Dim headerValue As Double

                    ' ใช้ Double.TryParse เพื่อแปลงค่าจาก Cells(0) เป็นตัวเลข
                    If Double.TryParse(DataGridView2_Interested.Rows(0).Cells(colIndex).Value?.ToString(), headerValue) Then

                        ' คำนวณผลรวมจากทุกแถว
                        For rowIndex = 1 To DataGridView2_Interested.Rows.Count - 1
                            Dim cellValue As Double
                            If Double.TryParse(DataGridView2_Interested.Rows(rowIndex).Cells(colIndex).Value?.ToString(), cellValue) Then
                                totalSum += cellValue
                            End If
                        Next

                        ' ใส่ผลรวมลงใน Cells ที่คำนวณได้
                        totalRow.Cells(colIndex).Value = totalSum
                        totalRow.Cells(colIndex).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                        totalRow.Cells(colIndex).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                        totalRow.Cells(colIndex).Style.BackColor = Color.LightGray


                        ' ตรวจสอบและกำหนดสีตัวอักษร
                        If totalSum < headerValue Then
                            totalRow.Cells(colIndex).Style.ForeColor = Color.Red
                        Else
                            totalRow.Cells(colIndex).Style.ForeColor = Color.Blue
                        End If


                    End If
                Next
                ' เพิ่มแถว "ผลรวม" ลงใน DataGridView
                DataGridView2_Interested.Rows.Add(totalRow)

                ' ตั้งค่าความกว้างคอลัมน์
                For j = 0 To .Columns.Count - 1
                    ' Only the counter and name columns get fixed widths, and the pivot columns
                    ' keep their default width.
                    If j = 0 Then
                        .Columns(j).Width = 50
                    ElseIf j = 1 Then
                        .Columns(j).Width = 300
                    End If

                Next

            End With


        Else
            MessageBox.Show("ไม่มีข้อมูลที่จะแสดง")
        End If
    End Sub

    Private Sub DataGridView2_Interested_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2_Interested.CellContentClick
        ' EM_name and Follo_Status are form-level fields shared with ContextMenuStrip2_Opening and
        ' btn_Shows_detail2_Click. They are set on any cell click, but the menu only opens for
        ' link cells. Follo_Status takes the column header, which is the target_id the query used
        ' as the column name.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView2_Interested
                EM_name = .Rows(e.RowIndex).Cells(1).Value?.ToString
                Follo_Status = .Columns(e.ColumnIndex).HeaderText
                Dim location As Point = New Point(MousePosition.X, MousePosition.Y)

                Dim selectedCell As DataGridViewCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)

                ' ใช้ TypeOf เพื่อตรวจสอบประเภท​
                If TypeOf selectedCell Is DataGridViewLinkCell Then

                    ContextMenuStrip2.Show(location)

                End If

            End With
        End If
    End Sub

    ''' <summary>
    ''' Runs just before the menu shows, so the caption reflects the fields set by the last click.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        btn_Shows_detail2.Text = "1. แสดงข้อมูล " & "(" & EM_name & ")" & " (" & Follo_Status & ")"
    End Sub

    ''' <summary>
    ''' Copies the date range, employee and status into the detail form and opens it modally. The
    ''' form's own picker values are overwritten each time.
    ''' </summary>
    Private Sub btn_Shows_detail2_Click(sender As Object, e As EventArgs) Handles btn_Shows_detail2.Click
        With frm_kpi_sale_Shows_detail
            .DateTimePicker1.Value = DateTimePicker1.Value
            .DateTimePicker2.Value = DateTimePicker2.Value
            .Txt_EM_Name.Text = EM_name
            .Txt_Status.Text = Follo_Status

            .ShowDialog()
        End With


    End Sub


    ''' <summary>
    ''' Fills DataGridView3_Reservation with one row per month, employee and target, followed by a
    ''' grand-total row. The cells are written by index (0 to 8), so they must match the grid's
    ''' designer column order. Columns 4 and 8 are also read by the click and paint handlers.
    ''' </summary>
    Private Sub Get_datagridview_Reservation()
        Cursor.Current = Cursors.WaitCursor

        ' Both ends of the range come from GetdateStart, and the bounds are placed in the SQL as
        ' quoted literals.
        Dim con_sale_date As String = "TR.Re_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        ' This local shadows the form field EM_name and holds a SQL filter fragment, not a name.
        ' It stays empty for the all-employees choice, so {1} adds nothing to the WHERE clause.
        Dim EM_name As String = ""
        If Combo_EM_Name.Text <> "ทั้งหมด" Then
            EM_name = " AND (Tus.FirstName + ' ' + Tus.LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
        End If


        ' String.Format fills {0} with the date condition and {1} with the optional name filter.
        ' Any literal brace added to this SQL must be doubled. Receipts are summed per sale id
        ' before the join, so each reservation matches at most one receipt row and its price is
        ' not repeated. Percentage_Achieved is capped at 100 on detail rows but not on the total
        ' row. For example, 3 reservations against a target of 4 give 75.00, while 6 against 4
        ' give 100. Because ORDER BY sorts on Year_Month text, the total row stays last only while
        ' every detail month sorts before next month.
        M_cd.Sql = String.Format("
                WITH CTE_Reservation AS (
                    SELECT 
                        FORMAT(TR.Re_date, 'yyyy MM', 'EN') AS Year_Month,
                        FORMAT(TR.Re_date, 'MMM yyyy', 'th-TH') AS Month_YearTH,
                        Tus.FirstName,
                        Tus.LastName,
                        CONCAT(Tus.FirstName, ' ', Tus.LastName) AS FullName,
                        TR.kpi_target_id,
                        COUNT(*) AS Reservation_Count,
                        SUM(TR.Re_Price) AS Re_Price,
                        SUM(ISNULL(Tiv.Bil_Tax_PriceSNext_Vat, 0)) AS Bil_Tax_PriceSNext_Vat
                    FROM TB_Reservation TR 
                        LEFT JOIN (SELECT Bil_Tax_SaleID, SUM(Bil_Tax_PriceSNext_Vat) AS Bil_Tax_PriceSNext_Vat FROM tbl_receipt GROUP BY Bil_Tax_SaleID) Tiv ON TR.Re_ID = Tiv.Bil_Tax_SaleID 
                        LEFT JOIN tb_User_Account Tus ON TR.User_EM = Tus.Username
                    WHERE 
                         {0} {1}
                    GROUP BY 
                        TR.kpi_target_id, 
                        Tus.FirstName, 
                        Tus.LastName, 
                        FORMAT(TR.Re_date, 'yyyy MM', 'EN'),
                        FORMAT(TR.Re_date, 'MMM yyyy', 'th-TH') 
                )
                SELECT 
                    CR.*,
                    Tg.target_detail,
                    Tg.target_value,
                    CASE 
                        WHEN Tg.target_value > 0 THEN 
                            CASE 
                                WHEN CAST(CR.Reservation_Count * 100.0 / Tg.target_value AS DECIMAL(10, 2)) > 100 THEN 100
                                ELSE CAST(CR.Reservation_Count * 100.0 / Tg.target_value AS DECIMAL(10, 2))
                            END
                        ELSE 0
                    END AS Percentage_Achieved -- ค่าเปอร์เซ็นต์ที่ทำได้ (ไม่เกิน 100%)
                FROM CTE_Reservation CR 
                INNER JOIN TB_Grand_Default_target Tg 
                    ON CR.kpi_target_id = Tg.target_id

                -- เพิ่มแถวผลรวม
                UNION ALL

                SELECT 
                    FORMAT(DATEADD(MONTH, 1, GETDATE()), 'yyyy MM', 'EN') AS Year_Month,--บวกเพิ่ม 1 เดือนเพื่อให้เรียงลงมาบันทัดสุดท้าย
                    'รวมทั้งหมด' AS Month_YearTH,
                    NULL AS FirstName,
                    NULL AS LastName,
                    NULL AS FullName,
                    NULL AS kpi_target_id,
                    SUM(CR.Reservation_Count) AS Reservation_Count,
                    SUM(CR.Re_Price) AS Re_Price,
                    SUM(CR.Bil_Tax_PriceSNext_Vat) AS Bil_Tax_PriceSNext_Vat,
                    NULL AS target_detail,
					SUM(Tg.target_value) AS target_value,
                    CAST(SUM(CR.Reservation_Count) * 100.0 / SUM(Tg.target_value) AS DECIMAL(10, 2)) AS Percentage_Achieved
                FROM CTE_Reservation CR
				INNER JOIN TB_Grand_Default_target Tg 
                ON CR.kpi_target_id = Tg.target_id

                ORDER BY 
                    Year_Month, -- เรียงลำดับตามเดือน-ปี
                    FirstName ASC;", con_sale_date, EM_name)

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Index of the band-label column that DataGridView3_Reservation_CellPainting reads as
        ' column 8.
        Dim autoclose As Short = 8

        With DataGridView3_Reservation
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                ' The group caption takes target_detail from the first row only.
                GroupBox_Reservation.Text = "1. KPI การเปิดใบจองบ้าน (" & dt.Rows(0)("target_detail").ToString() & ")"
                Try
                    For i = 0 To dt.Rows.Count - 1

                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i)("Month_YearTH").ToString
                        .Rows(i).Cells(2).Value = dt.Rows(i)("FullName").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i)("target_value").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i)("Reservation_Count").ToString

                        'ค่าเปอร์เซ็นต์ที่ทำได้
                        Dim percentageAchieved As String = If(IsDBNull(dt.Rows(i)("Percentage_Achieved")) OrElse
                     Not IsNumeric(dt.Rows(i)("Percentage_Achieved")), "",
                     CDbl(dt.Rows(i)("Percentage_Achieved")).ToString("#,##0.00") & " %")

                        .Rows(i).Cells(5).Value = percentageAchieved
                        .Rows(i).Cells(6).Value = If(IsDBNull(dt.Rows(i)("Re_Price")) OrElse
                    Not IsNumeric(dt.Rows(i)("Re_Price")), "",
                    CDbl(dt.Rows(i)("Re_Price")).ToString("#,##0.00"))

                        .Rows(i).Cells(7).Value = If(IsDBNull(dt.Rows(i)("Bil_Tax_PriceSNext_Vat")) OrElse
                    Not IsNumeric(dt.Rows(i)("Bil_Tax_PriceSNext_Vat")), "",
                    CDbl(dt.Rows(i)("Bil_Tax_PriceSNext_Vat")).ToString("#,##0.00"))


                        ' Only the total row has a NULL target_detail, so it takes the Else branch
                        ' and gets no band label and no link.
                        If dt.Rows(i)("target_detail") IsNot DBNull.Value Then
                            ' A non-numeric percentage throws here, and the Catch then stops
                            ' filling the remaining rows. The bands run 0–20, 20.01–40, 40.01–50,
                            ' 50.01–70 and 70.01–100. For example, 75.00 falls in the top band.
                            Dim percent As Double = dt.Rows(i)("Percentage_Achieved").ToString
                            'เก็บค่าไว้่เพื่อนำไปเทียบตอนระบายสี
                            If percent >= 0 And percent <= 20 Then
                                .Rows(i).Cells(autoclose).Value = "น้อยที่สุด"
                            ElseIf percent >= 20.01 And percent <= 40 Then
                                .Rows(i).Cells(autoclose).Value = "น้อย"
                            ElseIf percent >= 40.01 And percent <= 50 Then
                                .Rows(i).Cells(autoclose).Value = "ปานกลาง"
                            ElseIf percent >= 50.01 And percent <= 70 Then
                                .Rows(i).Cells(autoclose).Value = "มาก"
                            ElseIf percent >= 70.01 And percent <= 100 Then
                                .Rows(i).Cells(autoclose).Value = "มากที่สุด"
                            End If


                            Dim linkCell As New DataGridViewLinkCell
                            linkCell.Value = dt.Rows(i)("Reservation_Count").ToString
                            linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                            ' The count is shown as a link, colored red when it is below the row's
                            ' target.
                            If CDbl(dt.Rows(i)("Reservation_Count")) < CDbl(dt.Rows(i)("target_value")) Then
                                linkCell.LinkColor = Color.Red
                                linkCell.VisitedLinkColor = Color.Red
                            Else

                                linkCell.VisitedLinkColor = Color.Blue
                            End If
                            ' Swaps the count cell for the link cell, so clicks on column 4 can
                            ' detect it by type.
                            .Rows(i).Cells(4) = linkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(5)
                            .Rows(i).Cells(4).Style.BackColor = Color.LightGray

                        Else
                            ' Shades the whole total row gray from column 1 onward.
                            For v = 1 To .Columns.Count - 1



                                .Rows(i).Cells(v).Style.BackColor = Color.LightGray

                            Next


                        End If


                    Next


                Catch ex As Exception
                    ' A failure partway through leaves the rows added so far in the grid.
                    M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด! " & ex.Message, "แจ้งเตือน")
                End Try
            End If


        End With

    End Sub

    ''' <summary>
    ''' Paints the band label in column 8 the same way the interest grid paints column 7. e.Handled
    ''' suppresses default drawing, and a white call precedes the band color. Exceptions are
    ''' swallowed so a bad value cannot break the grid's painting.
    ''' </summary>
    Private Sub DataGridView3_Reservation_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView3_Reservation.CellPainting
        Try
            With DataGridView3_Reservation
                Dim a As Double
                Dim b As Double

                If ((e.RowIndex < 0) OrElse (e.ColumnIndex < 0)) Then
                    Return
                End If

                If (e.ColumnIndex = 8) Then
                    e.Handled = True

                    b = 100
                    a = 100
                    Dim bool As Integer = 8

                    Dim errors As Color = Color.Orange
                    errors = Color.White
                    Bar.PintaDegradado2(errors, e, a, b, Color.White)

                    If (.Rows(e.RowIndex).Cells(bool).Value = "น้อยที่สุด") Then
                        errors = Color.Red
                        Bar.PintaDegradado2(errors, e, a, b, Color.Red)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "น้อย") Then
                        errors = Color.OrangeRed
                        Bar.PintaDegradado2(errors, e, a, b, Color.OrangeRed)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "ปานกลาง") Then
                        errors = Color.Yellow
                        Bar.PintaDegradado2(errors, e, a, b, Color.Yellow)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "มาก") Then
                        errors = Color.LightGreen
                        Bar.PintaDegradado2(errors, e, a, b, Color.LightGreen)
                    ElseIf (.Rows(e.RowIndex).Cells(bool).Value = "มากที่สุด") Then
                        errors = Color.Green
                        Bar.PintaDegradado2(errors, e, a, b, Color.Green)
                    End If


                End If

            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only count-column clicks are handled. The total row has no link cell in column 4, so it
    ''' never opens the menu. EM_name takes the full name from column 2, and SelectMonthYear takes
    ''' the Thai month label from column 1.
    ''' </summary>
    Private Sub DataGridView3_Reservation_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3_Reservation.CellContentClick
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then
            With DataGridView3_Reservation
                EM_name = .Rows(e.RowIndex).Cells(2).Value
                SelectMonthYear = .Rows(e.RowIndex).Cells(1).Value?.ToString
                Dim location As Point = New Point(MousePosition.X, MousePosition.Y)

                Dim selectedCell As DataGridViewCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)

                ' ใช้ TypeOf เพื่อตรวจสอบประเภท​
                If TypeOf selectedCell Is DataGridViewLinkCell Then


                    ContextMenuStrip3.Show(location)


                End If

            End With


        End If
    End Sub

    ''' <summary>
    ''' Captions the menu item from the EM_name set by the last click in DataGridView3_Reservation.
    ''' </summary>
    Private Sub ContextMenuStrip3_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip3.Opening
        btn_Shows_Reservation_detail.Text = "1. แสดงข้อมูลใบจอง " & "(" & EM_name & ")"
    End Sub

End Class
