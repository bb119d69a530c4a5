' A sales bill history screen that fills user, status and date filters when it loads and then
' shows the matching bills in DataGridView1. The form's Activated event, the Enter key in the
' search box, the search button and a change in either combo box all call Filter_Date. Filter_Date
' builds one SQL text from the controls, runs it through M_cn and rebuilds the grid row by row,
' with a gray total row after each day's bills. Each M_cn call here is preceded by assigning
' M_cn.Sql. The export button copies the grid's headers and cell values into a new Excel workbook
' through COM interop and saves it.
Imports System.IO ' ต้อง Import เพื่อใช้ตรวจสอบ Path ของไฟล์
Public Class frm_Sale_bill_hist
    ''' <summary>
    ''' The user combo is filled first because its value decides the user filter. The Activated
    ''' event then runs the first query after loading.
    ''' </summary>
    Private Sub frm_Sale_bill_hist_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If M_gn.Chk(2) = "1" Then  ' เช็คสิทธิ์ตรวจสอบ หากเป็น admin สามารถเลือกได้ ถ้าไม่ใช่จะถูกล็อค และ set user ยูเซอร์ตัวเอง เฉพาะผู้ใช้ที่ login เข้าใช้งาน
            M_cn.Sql = "select Username from tb_User_Account"
            M_cn.cmd_excuteComboBoxAndListBox(ComboBox_Username)
            ComboBox_Username.Items.Add("ทั้งหมด")
            ' "ทั้งหมด" (all) is added after the names from the database, so it is the last item.
            ' Filter_Date treats this exact text as having no user condition.
            ComboBox_Username.Text = "ทั้งหมด"
            ComboBox_Username.Enabled = True
        Else
            ' For other users the only choice is the name shown on the main form's status label.
            ' The combo is disabled, so Filter_Date always adds a User_Name condition for that
            ' user.
            ComboBox_Username.Items.Add(Frm_main.StatusLabel_Username.Text)
            ComboBox_Username.Text = Frm_main.StatusLabel_Username.Text
            ComboBox_Username.Enabled = False
        End If

        'Search by Date
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today())
        'Combox_sa_status
        M_cn.Sql = "SELECT DISTINCT SA_Status FROM tb_Sale ORDER BY SA_Status"
        M_cn.cmd_excuteComboBoxAndListBox(ComboBox_Status)
        ComboBox_Status.Items.Add("ทั้งหมด")
        ComboBox_Status.Text = "ทั้งหมด"

        'กำหนดการแสดงผลของ DataGridView แยกต่างหาก
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .ReadOnly = True
        End With
    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains focus, so the grid reloads after the user
    ''' returns from another form.
    ''' </summary>
    Private Sub frm_Sale_bill_hist_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Filter_Date()
    End Sub

    Private Sub txt_Search_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Search.GotFocus
        ' This placeholder text must match the same string in the Leave handler and in Filter_Date
        ' exactly. If it is changed, all three places must change together.
        If txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ทะเบียน" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' An empty box gets the gray placeholder back. Filter_Date clears it again before searching.
    ''' </summary>
    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        If txt_Search.Text = "" Then
            txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ทะเบียน"
            txt_Search.ForeColor = Color.Gray
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then ' เข้าเงื่อนไขเมื่อกดปุ่ม Enter
            e.Handled = True ' ป้องกันเสียงบี๊บเวลากด Enter
            Cursor.Current = Cursors.WaitCursor
            Filter_Date()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        Filter_Date()
    End Sub
    ''' <summary>
    ''' The handler's name differs, but it is bound to ComboBox_Status.
    ''' </summary>
    Private Sub Combox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Status.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Filter_Date()
    End Sub
    Private Sub ComboBox_Username_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Username.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Filter_Date()
    End Sub

    ''' <summary>
    ''' Declared Friend so other forms in the same assembly can refresh this grid. The four
    ''' fragments fill {0} to {3} in both halves of the UNION ALL, so the bill rows and the daily
    ''' total rows are filtered the same way.
    ''' </summary>
    Friend Sub Filter_Date()
        ' Clearing the placeholder makes each LIKE pattern '%%', which matches any non-null value,
        ' so an empty search does not narrow the result.
        If txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ทะเบียน" Then txt_Search.Text = ""
        Cursor.Current = Cursors.WaitCursor
        ' Single quotes in the shop ID are doubled before being placed inside the literal. BETWEEN
        ' is inclusive at both ends.
        Dim SQL_Shop_ID As String = "TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND TS.FT_Date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
        ' User
        Dim sql_user_Tech As String = ""
        ' Each optional fragment starts with "AND" so it can follow the shop and date condition
        ' directly. It stays an empty string when the combo is blank or shows "ทั้งหมด".
        If Not String.IsNullOrEmpty(ComboBox_Username.Text) AndAlso ComboBox_Username.Text <> "ทั้งหมด" Then
            sql_user_Tech = "AND TS.User_Name='" & ComboBox_Username.Text.Replace("'", "''") & "'"
        End If

        Dim SQL_Status = ""
        If Not String.IsNullOrEmpty(ComboBox_Status.Text) AndAlso ComboBox_Status.Text <> "ทั้งหมด" Then
            SQL_Status = "AND TS.SA_Status='" & ComboBox_Status.Text.Replace("'", "''") & "'"
        End If
        ' The search text is OR'd across customer last name, car registration number and bill ID.
        ' This fragment is always present, and it is cleaned with M_gn.CleanTextinput rather than
        ' by doubling quotes.
        Dim SQL_txt_Search = "AND (TCUS.Cus_Name_Last like '%" & M_gn.CleanTextinput(txt_Search.Text) & "%' OR C.Car_RegNo like '%" & M_gn.CleanTextinput(txt_Search.Text) & "%' OR SA_ID like '%" & M_gn.CleanTextinput(txt_Search.Text) & "%')"
        ' CTE_Header holds the filtered sales joined to car and customer. The two detail CTEs join
        ' each bill's package names and product names with CR+LF through FOR XML PATH, and
        ' STUFF(...,1,2,'') removes the leading CR+LF. The second half returns one row per FT_Date
        ' with a bill count and IsTotalRow = 1. Sorting by yyyyMMdd and then IsTotalRow places
        ' each day's total after its bills, ordered by SA_ID. For example, two bills on one day
        ' give two bill rows and then "dd MMM yy : 2 คัน".
        M_cn.Sql = String.Format("
            WITH CTE_Header AS (
                SELECT
                    FORMAT(TS.FT_Date, 'yyyyMMdd', 'TH') AS yyyyMMdd, 
                    FORMAT(TS.FT_Date, 'dd MMM yy', 'TH') AS FT_DateTH,
                    FORMAT(TS.Car_Date_RV, 'dd MMM yy', 'TH') AS Car_Date_rvTH,
                    TS.SA_Date, TS.SA_ID, TS.Cus_ID, TS.Cus_Name,
                    TS.SA_Status, TS.Delivery_Date,
                    TS.PO_Date_RV, TS.User_Name, TS.PC_name, TS.SA_Remark,
                    TS.Shop_ID, TS.SA_Pay_Date, TS.Car_Mile,
                    TS.User_Tech1, TS.User_Tech2, TS.User_Tech3,
                    TS.DL_ID,
                    C.Car_EngNo, C.Car_RegNo, C.Car_Bran, C.Car_Model, C.Car_Color, C.Car_Vin,
                    TCUS.Grp_Cus_Name, TCUS.Cus_Name_Last, TCUS.Cus_Address,
                    TCUS.Cus_Address2, TCUS.Cus_Phone, TCUS.Cus_Phone2, TCUS.Cus_Email,
                    0 AS IsTotalRow,
                    0 AS SortOrder,
                    N'' AS TotalRowName
                FROM dbo.tb_Sale AS TS
                INNER JOIN dbo.tb_Car AS C ON TS.Car_Vin = C.Car_Vin
                INNER JOIN dbo.tb_Customer AS TCUS ON TS.Cus_ID = TCUS.Cus_ID
                LEFT JOIN dbo.tb_Customer AS Tinsuran ON TS.insuran_id = Tinsuran.Cus_ID
                WHERE {0} {1} {2} {3}
            ),

            CTE_Detail_pk AS (
				SELECT SA_ID,
					   STUFF((
						   SELECT CHAR(13) + CHAR(10) + LTRIM(RTRIM(PK_Name))
						   FROM tb_Sale_Detail_PK b
						   WHERE b.SA_ID = a.SA_ID
						   FOR XML PATH(''), TYPE
					   ).value('.', 'NVARCHAR(MAX)'), 1, 2, '') AS PK_Name
				FROM tb_Sale_Detail_PK a
				GROUP BY SA_ID
			),

			-- CTE สำหรับ Detail_service
			CTE_Detail_service AS (
				SELECT SA_ID,
					   STUFF((
						   SELECT CHAR(13) + CHAR(10) + LTRIM(RTRIM(Prd_Name))
						   FROM tb_Sale_Detail b
						   WHERE b.SA_ID = a.SA_ID
						   FOR XML PATH(''), TYPE
					   ).value('.', 'NVARCHAR(MAX)'), 1, 2, '') AS Prd_Name
				FROM tb_Sale_Detail a
				GROUP BY SA_ID
			)

            -- รวมผลลัพธ์
			SELECT 
				H.yyyyMMdd,
				H.FT_DateTH,
				H.Car_Date_rvTH,
				H.SA_Date,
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
				D.PK_Name,
				S.Prd_Name,
				H.IsTotalRow,
				H.SortOrder,
				H.TotalRowName
			FROM CTE_Header H
			LEFT JOIN CTE_Detail_pk D ON H.SA_ID = D.SA_ID
			LEFT JOIN CTE_Detail_service S ON H.SA_ID = S.SA_ID

            UNION ALL

            -- แถวรวมยอดต่อวัน
            SELECT
                FORMAT(TS.FT_Date, 'yyyyMMdd', 'TH') AS yyyyMMdd,
                NULL AS FT_DateTH,
                NULL AS Car_Date_rvTH,
                NULL AS SA_Date,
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
                NULL AS PK_Name,
				NULL AS Prd_Name,
                1 AS IsTotalRow,
                1 AS SortOrder,
                N'' + FORMAT(TS.FT_Date, 'dd MMM yy', 'TH') + N' : ' + CAST(COUNT(SA_ID) AS NVARCHAR) + N' คัน' AS TotalRowName
            FROM dbo.tb_Sale AS TS
            INNER JOIN dbo.tb_Car AS C ON TS.Car_Vin = C.Car_Vin
            INNER JOIN dbo.tb_Customer AS TCUS ON TS.Cus_ID = TCUS.Cus_ID
            WHERE {0} {1} {2} {3}
            GROUP BY TS.FT_Date
            ORDER BY yyyyMMdd, IsTotalRow, SortOrder, SA_ID
            ", SQL_Shop_ID, sql_user_Tech, SQL_Status, SQL_txt_Search)
        ' Result rows map to grid rows by the same index i, so the grid keeps the SQL ORDER BY.
        Dim msg_dt As DataTable = M_cn.cmd_excuteTeDataTable()

        With Me.DataGridView1
            ' Existing rows are cleared because the loop addresses each new row as .Rows(i), which
            ' only lines up when the grid starts empty.
            .Rows.Clear()
            If msg_dt.Rows.Count > 0 Then
                For i As Integer = 0 To msg_dt.Rows.Count - 1
                    .Rows.Add()
                    ' Total rows leave column 0 blank. They put the label in column 1 and the
                    ' day's text in column 2, and bold every cell from column 1 onward.
                    If msg_dt.Rows(i).Item("SortOrder").ToString = 1 Then  ' จากที่ใช้ Union All จะเอาค่า 1 บรรทัดใต้คำสั่ง Select เป็นเงื่อนไข
                        .Rows(i).Height = 25
                        .Rows(i).Cells(1).Value = "ยอดเข้าบริการ"
                        .Rows(i).Cells(2).Value = msg_dt.Rows(i).Item("TotalRowName").ToString()
                        For j As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(j).Style.BackColor = Color.LightGray
                            If j >= 1 Then
                                .Rows(i).Cells(j).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                            End If
                        Next
                    Else
                        .Rows(i).Height = 40
                        ' The number counts every grid row, total rows included, so it skips at
                        ' each total. For example, bills at i = 0 and 1 with a total at i = 2 make
                        ' the next bill show 4.
                        .Rows(i).Cells(0).Value = (i + 1)
                        .Rows(i).Cells(1).Value = msg_dt.Rows(i).Item("FT_DateTH").ToString()
                        .Rows(i).Cells(2).Value = msg_dt.Rows(i).Item("SA_ID").ToString()
                        .Rows(i).Cells(3).Value = msg_dt.Rows(i).Item("Cus_Name").ToString()
                        ' Model and colour are shown in one cell joined by "-".
                        .Rows(i).Cells(4).Value = msg_dt.Rows(i).Item("Car_Model").ToString() & "-" & msg_dt.Rows(i).Item("Car_Color").ToString()
                        .Rows(i).Cells(5).Value = msg_dt.Rows(i).Item("Car_RegNo").ToString()
                        .Rows(i).Cells(6).Value = msg_dt.Rows(i).Item("Car_Vin").ToString()
                        .Rows(i).Cells(7).Value = msg_dt.Rows(i).Item("Car_EngNo").ToString()
                        ' Mileage is formatted by M_gn.SafeToDoubleString with two decimals and a
                        ' thousands separator, then " กม." is appended.
                        .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(msg_dt.Rows(i).Item("Car_Mile"), "#,##0.00") & " กม."
                        ' The package and product cells can hold several CR+LF-separated lines,
                        ' which the wrap mode and 40-pixel row height display. A bill with no
                        ' details gets DBNull from the LEFT JOIN, which ToString turns into an
                        ' empty cell.
                        .Rows(i).Cells(9).Value = msg_dt.Rows(i).Item("PK_Name").ToString()
                        .Rows(i).Cells(10).Value = msg_dt.Rows(i).Item("Prd_Name").ToString()
                        Dim curent_status As String = msg_dt.Rows(i).Item("SA_Status").ToString()
                        .Rows(i).Cells(11).Value = curent_status
                        ' Bill IDs are blue by default. NEW turns the bill ID and status green,
                        ' and Canceled turns every cell in the row gray.
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        ' Status
                        If curent_status = "NEW" Then
                            .Rows(i).Cells(2).Style.ForeColor = Color.Green
                            .Rows(i).Cells(11).Style.ForeColor = Color.Green
                        ElseIf curent_status = "Canceled" Then
                            For j As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(j).Style.ForeColor = Color.Gray  ' เปลี่ยนสีข้อความ
                            Next
                        End If
                    End If
                Next
            End If
        End With
        Cursor.Current = Cursors.Default ' เปลี่ยนสัญลักษณ์ให้ปกติ
    End Sub
    ''' <summary>
    ''' FilterIndex 1 is .xlsx and 2 is .xls. Export_To_Excel uses it to add an extension only when
    ''' the typed name has none.
    ''' </summary>
    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel 97-2003 (*.xls)|*.xls"
        SaveFileDialog1.FilterIndex = 1 ' ค่าเริ่มต้นเป็น .xlsx
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' ใช้ FilterIndex เพื่ออ้างอิงว่าผู้ใช้เลือกประเภทไฟล์ไหน
            Export_To_Excel(SaveFileDialog1.FileName, SaveFileDialog1.FilterIndex)
        End If
    End Sub

    ''' <summary>
    ''' The export copies the grid's displayed cell values, not the query result, so total rows and
    ''' formatted text such as " กม." are written as shown. Headers go to Excel row 1 and data
    ''' starts at row 2, with both rows and columns 1-based in Excel.
    ''' </summary>
    Private Sub Export_To_Excel(filePath As String, filterIndex As Integer)
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            Dim dgv As DataGridView = DataGridView1

            ' ตรวจสอบนามสกุลไฟล์ (กรณีผู้ใช้ไม่พิมพ์มา)
            Dim extension As String = System.IO.Path.GetExtension(filePath)
            ' A name that already has an extension keeps it, even if it differs from the selected
            ' filter.
            If String.IsNullOrWhiteSpace(extension) Then
                If filterIndex = 1 Then
                    filePath &= ".xlsx"  ' ใช้ .xlsx
                ElseIf filterIndex = 2 Then
                    filePath &= ".xls"   ' ใช้ .xls
                End If
            End If

            ' เปลี่ยน cursor เป็นนาฬิกาทราย
            Cursor.Current = Cursors.WaitCursor

            ' A new Excel instance is started through COM, so Excel must be installed on the
            ' machine running this.
            xlApp = New Microsoft.Office.Interop.Excel.Application
            xlWorkBook = xlApp.Workbooks.Add()
            xlWorkSheet = xlWorkBook.ActiveSheet

            ' ส่ง Header
            For col As Integer = 0 To dgv.Columns.Count - 1
                xlWorkSheet.Cells(1, col + 1) = dgv.Columns(col).HeaderText
            Next

            ' ส่ง Data
            For row As Integer = 0 To dgv.Rows.Count - 1
                For col As Integer = 0 To dgv.Columns.Count - 1
                    xlWorkSheet.Cells(row + 2, col + 1) = dgv.Rows(row).Cells(col).Value
                Next
            Next

            ' บันทึกไฟล์
            xlWorkBook.SaveAs(filePath)
            ' Close(False) closes without another save prompt, and Quit ends the Excel instance.
            ' References are then released from sheet to workbook to application.
            xlWorkBook.Close(False)
            xlApp.Quit()

            releaseObject(xlWorkSheet)
            releaseObject(xlWorkBook)
            releaseObject(xlApp)

            ' คืน cursor กลับ
            Cursor.Current = Cursors.Default

            M_cn.msg_ok("ส่งออกไฟล์สำเร็จ: " & vbCrLf & filePath, "สำเร็จ")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Quit_Excel receives whichever COM objects were created before the failure, with the
            ' rest still Nothing, plus releaseObject as the release routine.
            Quit_Excel(xlApp, xlWorkBook, xlWorkSheet, AddressOf releaseObject)
            MsgBox("เกิดข้อผิดพลาด: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ReleaseComObject lowers the runtime wrapper's reference count on the COM object. Because obj
    ''' is passed ByVal, setting it to Nothing clears only the local copy. Any exception is
    ''' swallowed, and GC.Collect in Finally runs whether the release succeeded or not.
    ''' </summary>
    Private Sub releaseObject(obj As Object)
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
