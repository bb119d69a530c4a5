' Lists the current shop's installment sale bills for a date range, with a subtotal row per month
' and a grand total, and lets the user open a bill's payments to add, edit or print them.
' Filter_Date turns the date pickers, user and status combos and search box into a WHERE clause,
' runs one query through the shared Sql variable and fills DataGridView1, tagging each bill row
' with its SA_ID and SA_Status. A click on a bill row copies those into the form fields and
' get_bill_payment fills DataGridView2 with that bill's payments. A click on a payment row stores
' Install_ID, Pay_ID and the row index, which the context menu's Opening handler and its create,
' edit and print actions then read. Each query is assigned to Sql immediately before
' cmd_excuteTeDataTable is called. The export button copies DataGridView1 cell by cell into a new
' Excel workbook over COM interop.
Imports System.IO
Imports Microsoft.Office.Interop
Imports Excel = Microsoft.Office.Interop.Excel


Public Class frm_payment_list
    ''' <summary>
    ''' Bill selected in DataGridView1, taken from the row's Tag tuple in DataGridView1_CellClick_1;
    ''' reset to Nothing on every valid click before the Tag is read.
    ''' </summary>
    Dim SA_ID As String = Nothing
    ''' <summary>
    ''' Status of the selected bill, filled from the same Tag tuple as SA_ID.
    ''' </summary>
    Dim SA_Status As String = Nothing
    ''' <summary>
    ''' Installment of the payment row last clicked in DataGridView2; Btn_pm_create_Click loads the
    ''' installment by this key.
    ''' </summary>
    Dim Install_ID As String
    ''' <summary>
    ''' Payment of the row last clicked in DataGridView2; it is an empty string for an installment
    ''' that has no payments yet, which the print and edit guards reject.
    ''' </summary>
    Dim Pay_ID As String
    ''' <summary>
    ''' Row index of the last DataGridView2 click; -1 until then, which keeps the edit item disabled
    ''' in ContextMenuStrip1_Opening.
    ''' </summary>
    Private SelectedRowIndex As Integer = -1
    ''' <summary>
    ''' Set just before an Activated-triggered load and cleared only at the very end of Filter_Date,
    ''' so a load that throws leaves it set and stops later activations from reloading.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub payment_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When Chk(2) returns "1", every user name from tb_User_Account is offered plus the all
        ' entry; otherwise the combo is locked to the logged-in user, so Filter_Date always
        ' narrows to that name.
        If Chk(2) = "1" Then
            Sql = "select Username from tb_User_Account"
            cmd_excuteComboBoxAndListBox(ComboBox_Username)
            ComboBox_Username.Items.Add("ทั้งหมด")
            ComboBox_Username.Text = "ทั้งหมด"
            ComboBox_Username.Enabled = True
        Else
            ComboBox_Username.Items.Add(Frm_main.StatusLabel_Username.Text)
            ComboBox_Username.Text = Frm_main.StatusLabel_Username.Text
            ComboBox_Username.Enabled = False
        End If
        ' The default range starts from a day computed from last month and ends with one computed
        ' from the current month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddMonths(-1))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        ' The all entry is not a status value; Filter_Date leaves the status condition out when it
        ' is chosen.
        Dim Options() As String = {"INSTALLMENT", "RECEIPET", "ทั้งหมด"}
        With ComboBox_Status
            .Items.Clear()
            .Items.AddRange(Options)
            .Text = "ทั้งหมด"
        End With

        With DataGridView1 'จัดหัวคอลัม
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Columns 4 to 10 hold model and colour, registration, VIN, engine number, mileage,
            ' package names and product names as filled in Filter_Date; their visibility is reset
            ' there from Check_columEx on each load.
            .Columns.Item(0).Width = 40I
            .ReadOnly = True

            ' ซ่อนคอลัมน์ Index 4 ถึง 10
            For colIndex As Integer = 4 To 10
                .Columns(colIndex).Visible = False
            Next

        End With


        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns.Item(1).Width = 40I
            .ReadOnly = True

        End With

    End Sub

    Private Sub frm_Sale_bill_hist_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipped while a load runs or after one failed, so closing its error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        ' Because Filter_Date clears the flag only after it succeeds, each later activation
        ' reloads the list again.
        LoadErrorShown = True
        Call Filter_Date()
    End Sub

    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        ' The grey text acts as a placeholder: it is cleared on focus here and put back on Leave
        ' when the box is empty, and Filter_Date also clears it so it is never searched for.
        If txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ทะเบียน" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        If txt_Search.Text = "" Then
            txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ทะเบียน"
            txt_Search.ForeColor = System.Drawing.Color.Gray
            Exit Sub
        Else
            txt_Search.ForeColor = Color.Black
        End If

    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled stops the key reaching the text box before the list
        ' is reloaded.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Cursor.Current = Cursors.WaitCursor
            Filter_Date()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor

        Filter_Date()

    End Sub

    ''' <summary>
    ''' Every filter control reloads the list immediately instead of waiting for the search button.
    ''' </summary>
    Private Sub Combox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Status.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Filter_Date()
    End Sub

    Private Sub ComboBox_Username_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Username.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Filter_Date()
    End Sub

    Private Sub Check_columEx_CheckedChanged(sender As Object, e As EventArgs) Handles Check_columEx.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        Filter_Date()
    End Sub

    Friend Sub Filter_Date()


        ' After this the box stays empty until it loses focus, when txt_Search_Leave restores the
        ' placeholder.
        If txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ทะเบียน" Then
            txt_Search.Text = ""
        End If

        Cursor.Current = Cursors.WaitCursor

        ' Shop and date range are always applied; both picker values pass through
        ' M_gn.GetdateStart before being quoted into the SQL text.
        Dim StartDate As String = "TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text &
                  "' AND TS.FT_Date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
                  "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        Dim SelectedUserName As String = ""

        If Not String.IsNullOrEmpty(ComboBox_Username.Text) AndAlso ComboBox_Username.Text <> "ทั้งหมด" Then
            ' Single quotes are doubled so a name containing one stays inside the SQL string
            ' literal.
            SelectedUserName = "AND TS.User_Name='" & ComboBox_Username.Text.Replace("'", "''") & "'"
        End If

        Dim SelectedSA_Status As String = ""

        If Not String.IsNullOrEmpty(ComboBox_Status.Text) AndAlso ComboBox_Status.Text <> "ทั้งหมด" Then
            SelectedSA_Status = "AND TS.SA_Status='" & ComboBox_Status.Text.Replace("'", "''") & "'"
        End If

        ' This condition is always present; with an empty box each LIKE becomes '%%', which
        ' matches every non-null value, so it narrows nothing.
        Dim Search2 = "AND (TCUS.Cus_Name_Last like '%" & M_gn.CleanTextinput(txt_Search.Text) & "%' OR C.Car_RegNo like '%" & M_gn.CleanTextinput(txt_Search.Text) & "%' OR TS.SA_ID like '%" & M_gn.CleanTextinput(txt_Search.Text) & "%')"
        ' CTE_Header applies the four filters in slot {0} to {3}; the two detail CTEs join each
        ' bill's package and product names into one CRLF-separated text, with STUFF cutting the
        ' leading CRLF; CTE_payment sums payments per bill. The INNER JOIN to CTE_payment keeps
        ' only bills that have an installment record. Sorting on yyyyMM then IsTotalRow places
        ' each month's summary row after its bills. Example: a bill of 10,000 with payments of
        ' 3,000 and 2,000 gives Paid_Total 5,000 and Balance_amount 5,000.
        Sql = String.Format("
            WITH CTE_Header AS (
    SELECT
        FORMAT(TS.FT_Date, 'yyyyMM', 'TH') AS yyyyMM, 
        FORMAT(TS.FT_Date, 'dd MMM yy', 'TH') AS FT_DateTH,
        FORMAT(TS.Car_Date_RV, 'dd MMM yy', 'TH') AS Car_Date_rvTH,
        TS.FT_Date, TS.SA_ID, TS.Cus_ID, TS.Cus_Name,
        TS.SA_Status, TS.Delivery_Date,
        TS.PO_Date_RV, TS.User_Name, TS.PC_name, TS.SA_Remark,
        TS.Shop_ID, TS.SA_Pay_Date, TS.Car_Mile,
        TS.User_Tech1, TS.User_Tech2, TS.User_Tech3,
        TS.DL_ID,
        C.Car_EngNo, C.Car_RegNo, C.Car_Bran, C.Car_Model, C.Car_Color, C.Car_Vin,
        TCUS.Grp_Cus_Name, TCUS.Cus_Name_Last, TCUS.Cus_Address,
        TCUS.Cus_Address2, TCUS.Cus_Phone, TCUS.Cus_Phone2, TCUS.Cus_Email,
        (TS.SaleEx_Vat + TS.S_Vat) AS Gran_total,
        0 AS IsTotalRow,
        0 AS SortOrder,
        N'' AS TotalRowName
    FROM dbo.tb_Sale AS TS
    INNER JOIN dbo.tb_Car AS C ON TS.Car_Vin = C.Car_Vin
    INNER JOIN dbo.tb_Customer AS TCUS ON TS.Cus_ID = TCUS.Cus_ID
    WHERE {0} {1} {2} {3}     -- ★ ใช้เงื่อนไขตรงนี้
),

CTE_Detail_pk AS (
    SELECT SA_ID,
           STUFF((SELECT CHAR(13)+CHAR(10)+LTRIM(RTRIM(PK_Name))
                  FROM tb_Sale_Detail_PK b
                  WHERE b.SA_ID = a.SA_ID
                  FOR XML PATH(''), TYPE).value('.', 'NVARCHAR(MAX)'), 1, 2, '') AS PK_Name
    FROM tb_Sale_Detail_PK a
    GROUP BY SA_ID
),

CTE_Detail_service AS (
    SELECT SA_ID,
           STUFF((SELECT CHAR(13)+CHAR(10)+LTRIM(RTRIM(Prd_Name))
                  FROM tb_Sale_Detail b
                  WHERE b.SA_ID = a.SA_ID
                  FOR XML PATH(''), TYPE).value('.', 'NVARCHAR(MAX)'), 1, 2, '') AS Prd_Name
    FROM tb_Sale_Detail a
    GROUP BY SA_ID
),

CTE_payment AS (
    SELECT tph.SA_ID,
           SUM(Pay_Amount) AS Paid_Total
    FROM tb_Sale_Installment tph
    LEFT JOIN tb_Sale_Installment_Payment tpi ON tph.Install_ID = tpi.Install_ID
    GROUP BY tph.SA_ID
)

-- ★★★★★ MAIN RESULT ★★★★★
SELECT 
    H.yyyyMM,
    H.FT_DateTH,
    H.Car_Date_rvTH,
    H.FT_Date,
    H.SA_ID,
    H.Cus_ID,
    H.Cus_Name,
    H.SA_Status,
    H.Delivery_Date,
    H.PO_Date_RV,
    H.User_Name,
    H.PC_name,
    H.SA_Remark,
    H.Shop_ID,
    H.SA_Pay_Date,
    H.Car_Mile,
    H.User_Tech1,
    H.User_Tech2,
    H.User_Tech3,
    H.DL_ID,
    H.Car_EngNo,
    H.Car_RegNo,
    H.Car_Bran,
    H.Car_Model,
    H.Car_Color,
    H.Car_Vin,
    H.Grp_Cus_Name,
    H.Cus_Name_Last,
    H.Cus_Address,
    H.Cus_Address2,
    H.Cus_Phone,
    H.Cus_Phone2,
    H.Cus_Email,
    ISNULL(H.Gran_total,0) AS Gran_total,
    ISNULL(P.Paid_Total,0) AS Paid_Total,
    ISNULL(H.Gran_total,0)-ISNULL(P.Paid_Total,0) AS Balance_amount,
    D.PK_Name,
    S.Prd_Name,
    H.IsTotalRow,
    H.SortOrder,
    H.TotalRowName
FROM CTE_Header H
LEFT JOIN CTE_Detail_pk D   ON H.SA_ID = D.SA_ID
LEFT JOIN CTE_Detail_service S ON H.SA_ID = S.SA_ID
INNER JOIN CTE_payment P     ON H.SA_ID = P.SA_ID

UNION ALL

-- ★★★★★ MONTH SUMMARY ★★★★★
SELECT
    H.yyyyMM,
    NULL AS FT_DateTH,
    NULL AS Car_Date_rvTH,
    NULL AS FT_Date,
    NULL AS SA_ID,
    NULL AS Cus_ID,
    NULL AS Cus_Name,
    NULL AS SA_Status,
    NULL AS Delivery_Date,
    NULL AS PO_Date_RV,
    NULL AS User_Name,
    NULL AS PC_name,
    NULL AS SA_Remark,
    NULL AS Shop_ID,
    NULL AS SA_Pay_Date,
    NULL AS Car_Mile,
    NULL AS User_Tech1,
    NULL AS User_Tech2,
    NULL AS User_Tech3,
    NULL AS DL_ID,
    NULL AS Car_EngNo,
    NULL AS Car_RegNo,
    NULL AS Car_Bran,
    NULL AS Car_Model,
    NULL AS Car_Color,
    NULL AS Car_Vin,
    NULL AS Grp_Cus_Name,
    NULL AS Cus_Name_Last,
    NULL AS Cus_Address,
    NULL AS Cus_Address2,
    NULL AS Cus_Phone,
    NULL AS Cus_Phone2,
    NULL AS Cus_Email,

    SUM(H.Gran_total) AS Gran_total,
    SUM(ISNULL(P.Paid_Total,0)) AS Paid_Total,
    SUM(H.Gran_total) - SUM(ISNULL(P.Paid_Total,0)) AS Balance_amount,

    NULL AS PK_Name,
    NULL AS Prd_Name,
    1 AS IsTotalRow,
    1 AS SortOrder,

    LEFT(H.yyyyMM,4)+'/'+RIGHT(H.yyyyMM,2)
        + N' : ' + CAST(COUNT(*) AS NVARCHAR(10)) + N' คัน' AS TotalRowName

FROM CTE_Header H
INNER JOIN CTE_payment P ON H.SA_ID = P.SA_ID
GROUP BY H.yyyyMM

ORDER BY yyyyMM, IsTotalRow, SortOrder, SA_ID
            ", StartDate, SelectedUserName, SelectedSA_Status, Search2)
        ' Runs the statement just assigned to Sql; the rows arrive already interleaved with the
        ' month summaries.
        Dim DtStart As DataTable = cmd_excuteTeDataTable()

        With DataGridView1
            ' Clearing first keeps Rows(i) aligned with DtStart row i as each Add appends one row.
            .Rows.Clear()
            Dim Rowcount, col As Integer
            Dim TotalGran_total As Double = 0
            Dim TotalPaid_amount As Double = 0
            Dim TotalBalance_amount As Double = 0

            For colIndex As Integer = 4 To 10
                DataGridView1.Columns(colIndex).Visible = Check_columEx.Checked
            Next

            If DtStart.Rows.Count > 0 Then
                For i = 0 To DtStart.Rows.Count - 1
                    .Rows.Add()
                    ' Summary rows have a NULL SA_ID, so their tuple holds an empty string, which
                    ' DataGridView1_CellClick_1 treats as no bill.
                    .Rows(i).Tag = Tuple.Create(
                        DtStart.Rows(i)("SA_ID").ToString(),
                        DtStart.Rows(i)("SA_Status").ToString()
                    )

                    ' SortOrder 1 marks a month summary row from the second half of the UNION.
                    If DtStart.Rows(i)("SortOrder").ToString = 1 Then
                        .Rows(i).Height = 25
                        .Rows(i).Cells(1).Value = "บิลผ่อนชำระ"

                        .Rows(i).Cells(2).Value = DtStart.Rows(i)("TotalRowName").ToString()  '//แสดงวันที่ 
                        For col = 0 To .Columns.Count - 1
                            .Rows(i).Cells(col).Style.BackColor = Color.LightGray
                            If col >= 1 Then
                                .Rows(i).Cells(col).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            End If
                        Next


                        ' The grand total adds only the month summary rows, so each bill is
                        ' counted once.
                        TotalGran_total += CDbl(DtStart.Rows(i)("Gran_total"))
                        TotalPaid_amount += CDbl(DtStart.Rows(i)("Paid_Total"))
                        TotalBalance_amount += CDbl(DtStart.Rows(i)("Balance_amount"))
                    Else
                        .Rows(i).Height = 30
                        ' The running number is the result index plus one, so summary rows use up
                        ' numbers: with two bills in the first month, its summary is index 2 and
                        ' the next month's first bill shows 4.
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = DtStart.Rows(i)("FT_DateTH").ToString
                        .Rows(i).Cells(2).Value = DtStart.Rows(i)("SA_ID").ToString
                        .Rows(i).Cells(3).Value = DtStart.Rows(i)("Cus_Name").ToString
                        .Rows(i).Cells(4).Value = DtStart.Rows(i)("Car_Model").ToString & "-" & DtStart.Rows(i)("Car_Color").ToString
                        .Rows(i).Cells(5).Value = DtStart.Rows(i)("Car_RegNo").ToString
                        .Rows(i).Cells(6).Value = DtStart.Rows(i)("Car_Vin").ToString
                        .Rows(i).Cells(7).Value = DtStart.Rows(i)("Car_EngNo").ToString
                        .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(DtStart.Rows(i)("Car_Mile"), "#,##0.00") & " กม."
                        .Rows(i).Cells(9).Value = DtStart.Rows(i)("PK_Name").ToString
                        .Rows(i).Cells(10).Value = DtStart.Rows(i)("Prd_Name").ToString
                        Dim statusServiceBill = DtStart.Rows(i)("SA_Status").ToString
                        .Rows(i).Cells(11).Value = statusServiceBill
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue

                        'สถานะบิล
                        If statusServiceBill = "RECEIPET" Then
                            .Rows(i).Cells(2).Style.ForeColor = Color.Green
                            .Rows(i).Cells(11).Style.ForeColor = Color.Green
                        ElseIf statusServiceBill = "INSTALLMENT" Then
                            .Rows(i).Cells(11).Style.BackColor = Color.Orange
                        End If

                        .Rows(i).Cells(12).Style.ForeColor = Color.Red
                        .Rows(i).Cells(13).Style.ForeColor = Color.Green
                        .Rows(i).Cells(14).Style.ForeColor = Color.Blue

                        ' A balance at or below zero means the bill is fully paid or overpaid, so
                        ' all three amounts turn green.
                        If CDbl(DtStart.Rows(i)("Balance_amount")) <= 0 Then
                            .Rows(i).Cells(12).Style.ForeColor = Color.Green
                            .Rows(i).Cells(13).Style.ForeColor = Color.Green
                            .Rows(i).Cells(14).Style.ForeColor = Color.Green
                        End If
                    End If

                    ' Both bill and summary rows get their amounts here, formatted with thousands
                    ' separators and two decimals, so 12345.5 shows as 12,345.50.
                    .Rows(i).Cells(12).Value = CDbl(DtStart.Rows(i)("Gran_total")).ToString("#,##0.00")
                    .Rows(i).Cells(13).Value = CDbl(DtStart.Rows(i)("Paid_Total")).ToString("#,##0.00")
                    .Rows(i).Cells(14).Value = CDbl(DtStart.Rows(i)("Balance_amount")).ToString("#,##0.00")

                Next
            End If

            ' The grand total row is added even when the query returns nothing, then it shows
            ' zeros; it has no Tag, so clicking it shows the no-installment message.
            Rowcount = DataGridView1.Rows.Add
            With DataGridView1.Rows(Rowcount)
                .Height = 30

                .DefaultCellStyle.BackColor = Color.LightGray ' สีพื้นหลังของทั้งแถว
                .DefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Bold)

                .Cells(1).Value = "รวมทั้งหมด"
                .Cells(12).Value = TotalGran_total.ToString("#,##0.00")
                .Cells(13).Value = TotalPaid_amount.ToString("#,##0.00")
                .Cells(14).Value = TotalBalance_amount.ToString("#,##0.00")

                .Cells(12).Style.ForeColor = Color.Red
                .Cells(13).Style.ForeColor = Color.Green
                .Cells(14).Style.ForeColor = Color.Blue

                If TotalBalance_amount <= 0 Then
                    .Cells(12).Style.ForeColor = Color.Green
                    .Cells(13).Style.ForeColor = Color.Green
                    .Cells(14).Style.ForeColor = Color.Green
                End If

            End With

        End With

        Cursor.Current = Cursors.Default
        ' Clearing the flag re-enables reloading on the next activation.
        LoadErrorShown = False

    End Sub

    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click

        ' เลือกตำแหน่งและชื่อไฟล์ Excel ที่ต้องการบันทึก
        SaveFileDialog1.Title = "Save Excel File"
        ' FilterIndex 1 is .xlsx and 2 is .xls; Export_To_Excel uses it to add a missing
        ' extension.
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel 97-2003 (*.xls)|*.xls"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Export_To_Excel(SaveFileDialog1.FileName, SaveFileDialog1.FilterIndex)
        End If
    End Sub

    ''' <summary>
    ''' Opens a hidden Excel instance, writes the header texts to row 1 and every DataGridView1 cell
    ''' from row 2 down, including the hidden columns and the summary rows, saves, and releases the
    ''' COM objects in reverse order of creation.
    ''' </summary>
    Private Sub Export_To_Excel(filePath As String, filterIndex As Integer)
        Dim excelApp As Excel.Application = Nothing
        Dim newWorkbook As Excel.Workbook = Nothing
        Dim newWorksheet As Excel.Worksheet = Nothing

        Try
            Dim Dtg = DataGridView1

            Dim extension As String = Path.GetExtension(filePath)
            ' Only a path with no extension gets one; a name already ending in another extension
            ' is saved as typed.
            If String.IsNullOrWhiteSpace(extension) Then
                If filterIndex = 1 Then
                    filePath &= ".xlsx"
                ElseIf filterIndex = 2 Then
                    filePath &= ".xls"
                End If
            End If

            Cursor.Current = Cursors.WaitCursor

            'สร้างแอปพลิเคชั่น Excel
            excelApp = New Excel.Application()
            newWorkbook = excelApp.Workbooks.Add()
            newWorksheet = newWorkbook.ActiveSheet

            ' เขียน Headers
            With Dtg
                For i As Integer = 0 To Dtg.Columns.Count - 1
                    newWorksheet.Cells(1, i + 1) = Dtg.Columns(i).HeaderText
                Next

                ' เขียนข้อมูลจาก DataGridView
                For i As Integer = 0 To Dtg.Rows.Count - 1
                    For j As Integer = 0 To Dtg.Columns.Count - 1
                        ' Cell values are the strings put in the grid, so amounts arrive already
                        ' formatted with separators and two decimals.
                        newWorksheet.Cells(i + 2, j + 1) = Dtg.Rows(i).Cells(j).Value
                    Next
                Next
            End With
            newWorkbook.SaveAs(filePath)
            newWorkbook.Close(False)
            excelApp.Quit()

            releaseObject(newWorksheet)
            releaseObject(newWorkbook)
            releaseObject(excelApp)

            Cursor.Current = Cursors.Default

            msg_ok("ส่งออกไฟล์สำเร็จ: " & vbCrLf & filePath, "สำเร็จ")

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Any of the three objects may still be Nothing, depending on where the failure
            ' happened, when they are passed to Quit_Excel along with releaseObject.
            Quit_Excel(excelApp, newWorkbook, newWorksheet, AddressOf releaseObject)
            MsgBox("เกิดข้อผิดพลาด: " & ex.Message)
        End Try
    End Sub
    Private Sub releaseObject(obj As Object)
        Try
            ' ReleaseComObject drops the runtime-callable wrapper's reference so the Excel process
            ' can exit, and the Finally block runs a collection after each release.
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks report index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

        Dim rowData As DataGridViewRow = DataGridView1.Rows(e.RowIndex)


        ' Clearing first means a click on a summary or grand total row leaves no bill selected
        ' from an earlier click.
        SA_ID = Nothing
        SA_Status = Nothing
        If rowData.Tag IsNot Nothing Then
            Dim idStatus = TryCast(rowData.Tag, Tuple(Of String, String))
            If idStatus IsNot Nothing AndAlso Not String.IsNullOrEmpty(idStatus.Item1) Then
                SA_ID = idStatus.Item1
                SA_Status = idStatus.Item2
                ' SA_ID must be set before this call because get_bill_payment builds its WHERE
                ' clause from it.
                get_bill_payment()

                GroupControl2.Text = "บิลชำระของ เลขที่บริการ: " & SA_ID
                GroupControl2.ForeColor = Color.Blue
                Exit Sub
            End If
        End If
        GroupControl2.Text = "*** ไม่มีรายการผ่อนชำระ ***"
        GroupControl2.ForeColor = Color.Red
        DataGridView2.Rows.Clear()
    End Sub

    Friend Sub get_bill_payment()

        Cursor.Current = Cursors.WaitCursor
        ' If turns a Nothing SA_ID into an empty string before quotes are doubled, which then
        ' matches no bill.
        Dim wheree = "SA_ID='" & If(SA_ID, "").Replace("'", "''") & "'"

        ' The LEFT JOIN returns one row per payment, or a single row with NULL payment fields when
        ' the installment has none, so Pay_Amount falls back to 0. The next due date moves
        ' Last_Pay_Date one month ahead and uses Due_Day, capped at that month's last day: with
        ' Due_Day 30 and a last payment in January of a leap year, February has 29 days, so the
        ' day becomes 29.
        Sql = String.Format("
            SELECT 
            tbh.Install_ID, 
            SA_ID, 
            SA_Total, 
            Paid_Total, 
            Balance_amount, 
            Pay_ID, 
            Receipt_No, 
            FORMAT(Pay_Date,'dd MMM yy','TH') AS Pay_DateTH,
            ISNULL(Pay_Amount, 0) AS Pay_Amount, 
            Remark,
            Due_Day,

            -- Next Due Date
            Next_Due_Date =
                DATEFROMPARTS(
                    YEAR(DATEADD(MONTH, 1, Last_Pay_Date)),
                    MONTH(DATEADD(MONTH, 1, Last_Pay_Date)),
                    CASE 
                        WHEN Due_Day > DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                            THEN DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                        ELSE Due_Day
                    END
                ),

            FORMAT(
                DATEFROMPARTS(
                    YEAR(DATEADD(MONTH, 1, Last_Pay_Date)),
                    MONTH(DATEADD(MONTH, 1, Last_Pay_Date)),
                    CASE 
                        WHEN Due_Day > DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                            THEN DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                        ELSE Due_Day
                    END
                ),
                'dd MMM yy','TH'
            ) AS Next_Due_DateTH

        FROM dbo.tb_Sale_Installment tbh 
        LEFT JOIN tb_Sale_Installment_Payment tbi 
    ON tbh.Install_ID = tbi.Install_ID
            WHERE {0}
            ORDER BY tbi.Pay_ID
            ", wheree)

        Dim table1 As DataTable = cmd_excuteTeDataTable()

        With DataGridView2
            .Rows.Clear()

            Dim TotalPayAmount As Double = 0

            If table1.Rows.Count > 0 Then
                Dim Rowcount As Integer
                For i = 0 To table1.Rows.Count - 1
                    .Rows.Add()
                    ' Pay_ID becomes an empty string for an installment without payments, since
                    ' the NULL value converts to "".
                    .Rows(i).Tag = Tuple.Create(table1.Rows(i)("Install_ID").ToString(), table1.Rows(i)("Pay_ID").ToString())

                    .Rows(i).Height = 28
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = table1.Rows(i)("Receipt_No").ToString
                    .Rows(i).Cells(3).Value = table1.Rows(i)("Pay_DateTH").ToString
                    .Rows(i).Cells(4).Value = CDbl(table1.Rows(i)("Pay_Amount")).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = table1.Rows(i)("Remark").ToString
                    .Rows(i).Cells(6).Value = CDbl(table1.Rows(i)("Balance_amount")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = table1.Rows(i)("Next_Due_DateTH").ToString

                    ' รวมยอดชำระ
                    TotalPayAmount += CDbl(table1.Rows(i)("Pay_Amount"))
                Next

                'แถวสรุป
                Rowcount = DataGridView2.Rows.Add  'เพิ่มแถวใหม่
                With DataGridView2.Rows(Rowcount)
                    .Height = 28
                    ' กำหนดสีพื้นหลังและฟอนต์ของแถว
                    .DefaultCellStyle.BackColor = Color.LightGray
                    .DefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Bold)

                    'ไม่ใส่เลขลำดับ เป็นช่องว่าง
                    Dim emptyCell As New DataGridViewTextBoxCell()
                    ' Cell 0 is replaced with a plain text cell so the summary row shows nothing
                    ' in that column.
                    emptyCell.Value = ""
                    .Cells(0) = emptyCell : If .Cells.Count > .DataGridView.ColumnCount Then .Cells.RemoveAt(1)

                    ' กำหนดข้อความสรุป
                    .Cells(3).Value = "รวมยอดชำระ"
                    .Cells(4).Value = TotalPayAmount.ToString("#,##0.00")
                End With

            End If

        End With

    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        With DataGridView2
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            ' Stored before the Tag check so ContextMenuStrip1_Opening can tell whether the latest
            ' payment row was clicked.
            SelectedRowIndex = e.RowIndex

            Dim row As DataGridViewRow = .Rows(e.RowIndex)

            If row.Tag IsNot Nothing Then
                ' Only the tuples set in get_bill_payment are stored as Tags here; the summary row
                ' has none and takes the Else branch.
                Dim Installment As Tuple(Of String, String) = CType(row.Tag, Tuple(Of String, String))
                Install_ID = Installment.Item1
                Pay_ID = Installment.Item2
                ' The menu opens only from the column headed "..." and at the mouse position, so
                ' Install_ID and Pay_ID are always set from this row before any menu action runs.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim MenuPosition As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(MenuPosition)
                End If
            Else
                Pay_ID = Nothing
                Install_ID = Nothing
            End If
        End With

    End Sub

    ''' <summary>
    ''' All three items start disabled with a text giving the reason, and each is enabled only when
    ''' its condition below holds.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        'สร้างบิลรับชำระ
        Btn_pm_create.Enabled = False   ' ปิดปุ่ม
        Btn_pm_create.Text = "1. สร้างใบรับชำระ(จำกัดสิทธิ์)"

        btn_print_receipet.Enabled = False
        btn_print_receipet.Text = "2. พิมพ์ใบเสร็จรับเงิน(ยอดชำระยังไม่ครบ)"

        btn_pm_edit.Enabled = False   ' ปิดปุ่ม
        btn_pm_edit.Text = "3. แก้ไขข้อมูล(สามารถแก้ไขได้เฉพาะบิลล่าสุดเท่านั้น)"

        If Chk(19) = "1" Then
            Btn_pm_create.Enabled = True
            Btn_pm_create.Text = "1. สร้างใบรับชำระ"

        End If

        If SelectedRowIndex >= 0 Then

            ' Rows.Count - 2 is the row just above the summary row, the last payment: with three
            ' payments plus the summary there are four rows and only index 2 can be edited, and
            ' then only when Chk(20) returns "1".
            If SelectedRowIndex = DataGridView2.Rows.Count - 2 Then

                btn_pm_edit.Enabled = False   ' ปิดปุ่ม
                btn_pm_edit.Text = "3. แก้ไขข้อมูล(จำกัดสิทธิ์)"
                If Chk(20) = "1" Then
                    btn_pm_edit.Enabled = True
                    btn_pm_edit.Text = "3. แก้ไขข้อมูล"
                End If
            End If
        End If

        'พิมพ์ใบเสร็จรับเงิน
        Sql = String.Format("SELECT SA_Status FROM tb_Sale WHERE SA_ID='" & If(SA_ID, "").Replace("'", "''") & "'")
        Dim dt1 As DataTable = cmd_excuteTeDataTable()
        Dim SaleStatus As String = dt1.Rows(0)("SA_Status").ToString
        If SaleStatus = "RECEIPET" Then
            btn_print_receipet.Enabled = True
            btn_print_receipet.Text = "2. พิมพ์ใบเสร็จรับเงิน"
        End If

    End Sub

    Private Sub Btn_pm_create_Click(sender As Object, e As EventArgs) Handles Btn_pm_create.Click
        ' In Visual Basic a Nothing string equals "", so this also stops when no bill has been
        ' selected.
        If SA_ID = "" Then
            msg_confirm("ไม่พบเลขที่บริการ !", "แจ้งเตือน")
            Exit Sub
        End If

        With frm_create_payment
            .txt_SA_ID.Text = SA_ID

            ' Sorting by Pay_ID descending puts the newest payment first, so Rows(0) carries the
            ' latest Paid_Total and Balance_amount for the installment.
            Sql = "SELECT 
                tph.Install_ID,
				SA_ID,
				tph.Cus_ID,
				cs.Cus_Name_Last,
				tpi.Pay_ID,
				Paid_Total,
				Balance_amount,
				Due_Day
				FROM tb_Sale_Installment tph
				LEFT JOIN tb_Sale_Installment_Payment tpi ON tph.Install_ID=tpi.Install_ID
				LEFT JOIN tb_Customer cs ON tph.Cus_ID=cs.Cus_ID
                where tph.Install_ID='" & If(Install_ID, "").Replace("'", "''") & "' ORDER BY Pay_ID DESC"
            Dim dt1 As DataTable = cmd_excuteTeDataTable()

            .InstallID = dt1.Rows(0)("Install_ID").ToString
            .PaidTotal = dt1.Rows(0)("Paid_Total").ToString

            .DateTimePicker1.Value = Today
            .txt_cus_id.Text = dt1.Rows(0)("Cus_ID").ToString
            .txt_cus_name.Text = dt1.Rows(0)("Cus_Name_Last").ToString
            'เลือกวันที่ครบกำหนดชำระ
            Dim option2() As String = {"1", "5", "10", "15", "20", "25", "30"}
            With .Combo_Due_Day
                .Items.Clear()
                .Items.AddRange(option2)
                .Text = dt1.Rows(0)("Due_Day").ToString
            End With
            .Txt_Total_Balance_amount.Text = CDbl(dt1.Rows(0)("Balance_amount")).ToString("#,##0.00")
            .txt_payment_amount.Text = "0.00"

            .txt_remark.Text = ""
            .txt_payment_amount.Focus()
            .txt_payment_amount.SelectAll()
            ' CalcBalance runs only after the balance and the zero payment amount are set, so it
            ' starts from the loaded figures.
            .CalcBalance()
            .Btn_Confirm.Text = "ยืนยันการรับชำระ"
            .Btn_Confirm.ForeColor = Color.Blue
            .Text = "สร้างบิลรับชำระ"

            ' Shown modally, so this handler does not return until the payment form is closed.
            .ShowDialog()
        End With
    End Sub


    Private Sub btn_print_payment_Click(sender As Object, e As EventArgs) Handles btn_print_payment.Click
        If SA_ID = "" Then
            msg_confirm("ไม่พบเลขที่บริการ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' An installment without payments has an empty Pay_ID, so there is nothing to print.
        If Pay_ID = "" Then
            msg_confirm("ไม่พบเลขที่ชำระ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim printer As New M_payment.PrinterServiceBill()
        printer.Preview(SA_ID, Pay_ID)
    End Sub

    Private Sub btn_print_receipet_Click(sender As Object, e As EventArgs) Handles btn_print_receipet.Click
        ' No SA_ID check here, since the menu item is enabled only when the bill's status reads
        ' RECEIPET.
        Dim printer As New M_sale.PrinterSaleReceiptA4()
        printer.Preview(SA_ID, "")
    End Sub

    Private Sub btn_pm_edit_Click(sender As Object, e As EventArgs) Handles btn_pm_edit.Click
        If SA_ID = "" Then
            msg_confirm("ไม่พบเลขที่บริการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Pay_ID = "" Then
            msg_confirm("ไม่พบเลขที่ชำระ !", "แจ้งเตือน")
            Exit Sub
        End If

        With frm_create_payment
            .txt_SA_ID.Text = SA_ID

            Sql = "SELECT 
                tph.Install_ID, 
                SA_ID, tph.Cus_ID, 
                cs.Cus_Name_Last, 
                tpi.Pay_ID,
                Pay_Amount,
                Pay_Date,
                Paid_Total, 
                Balance_amount,
                Remark,
                Due_Day FROM tb_Sale_Installment tph 
                LEFT JOIN tb_Sale_Installment_Payment tpi ON tph.Install_ID=tpi.Install_ID 
                LEFT JOIN tb_Customer cs ON tph.Cus_ID=cs.Cus_ID 
                where tpi.Pay_ID='" & If(Pay_ID, "").Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            .PayID = dt.Rows(0)("Pay_ID").ToString
            .InstallID = dt.Rows(0)("Install_ID").ToString
            .PaidTotal = (dt.Rows(0)("Paid_Total") - dt.Rows(0)("Pay_Amount")).ToString

            ' The date value is assigned through its string form, relying on Visual Basic's
            ' implicit conversion back to a date.
            .DateTimePicker1.Value = dt.Rows(0)("Pay_Date").ToString
            .txt_cus_id.Text = dt.Rows(0)("Cus_ID").ToString
            .txt_cus_name.Text = dt.Rows(0)("Cus_Name_Last").ToString
            'เลือกวันที่ครบกำหนดชำระ
            Dim option2() As String = {"1", "5", "10", "15", "20", "25", "30"}
            With .Combo_Due_Day
                .Items.Clear()
                .Items.AddRange(option2)
                .Text = dt.Rows(0)("Due_Day").ToString
            End With
            .Txt_Total_Balance_amount.Text = CDbl(dt.Rows(0)("Balance_amount") + dt.Rows(0)("Pay_Amount")).ToString("#,##0.00")
            ' The amount starts at zero rather than the old payment, while the old remark is kept
            ' so it can be edited.
            .txt_payment_amount.Text = "0.00"

            .txt_remark.Text = dt.Rows(0)("Remark").ToString
            .txt_payment_amount.Focus()
            .txt_payment_amount.SelectAll()
            .CalcBalance()
            .Btn_Confirm.Text = "แก้ไขบิลรับชำระ"
            .Btn_Confirm.ForeColor = Color.Red
            .Text = "แก้ไขบิลรับชำระ"

            .ShowDialog()
        End With
    End Sub


End Class
