' Lists sale deposits for the current shop within a date range, filtered by status and a free-text
' search, and lets the user preview a receipt or edit a deposit from a per-row button menu. Load
' builds the grid, sets the month range and status choices, then calls LoadDepositList, which the
' search button and Enter key also call. One SQL query returns detail rows together with per-day
' subtotal rows and a grand-total row. Each grid row's Tag keeps the query's IsTotalRow so that
' CurrentDepositRow can reject total rows. The menu handlers act only on the row CurrentDepositRow
' returns, and editing reloads the list after its dialog closes.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frm_sale_deposit_list

    ''' <summary>
    ''' Stays False until Load has set the pickers and status, so LoadDepositList does nothing
    ''' before then and never queries with unset inputs.
    ''' </summary>
    Private _formLoaded As Boolean = False

    Private Sub frm_sale_deposit_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetupDepositGrid()

        ' Defaults to the whole current month, for example the 1st through the 31st.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        ComboBox_Deposit_Status.Items.Clear()
        ComboBox_Deposit_Status.Items.AddRange(New Object() {"ทั้งหมด", "ใช้งาน", "ยกเลิก"})
        ' The first item must match the literal in the query's status test exactly, because that
        ' value turns the status filter off.
        ComboBox_Deposit_Status.Text = "ทั้งหมด"

        _formLoaded = True
        LoadDepositList()
    End Sub

    Private Function ActiveConnection() As SqlConnection
        M_cn.connect()
        ' Calls M_cn.connect first, then returns Cn when the setting is empty and Cn2 otherwise.
        If My.Settings.Swicht_ConnectionString_Control = "" Then Return Cn
        Return Cn2
    End Function

    Private Sub SetupDepositGrid()
        With DataGridView1
            .Columns.Clear()
            .Rows.Clear()
            .ReadOnly = True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeRows = False
            ' Users can reorder columns but not rows, because every text column is NotSortable.
            .AllowUserToOrderColumns = True
            .AutoGenerateColumns = False
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .RowHeadersVisible = False
        End With

        Dim btnColumn As New DataGridViewButtonColumn()
        btnColumn.Name = "Action"
        btnColumn.HeaderText = "..."
        btnColumn.Text = "..."
        btnColumn.UseColumnTextForButtonValue = True
        btnColumn.Width = 45
        btnColumn.SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns.Add(btnColumn)

        AddGridColumn("RowNo", "ลำดับ", 55, DataGridViewContentAlignment.MiddleCenter)
        AddGridColumn("Deposit_Date", "วันที่รับมัดจำ", 110)
        AddGridColumn("Deposit_ID", "เลขที่มัดจำ", 95)
        AddGridColumn("SA_ID", "เลขที่บิลขาย", 120)
        AddGridColumn("Cus_ID", "รหัสลูกค้า", 90)
        AddGridColumn("Cus_Name", "ชื่อลูกค้า/รายการรวม", 190)
        AddGridColumn("Car_RegNo", "ทะเบียนรถ", 90)
        AddGridColumn("Payment_Method", "วิธีชำระ", 100)
        AddGridColumn("Payment_Ref", "เลขอ้างอิง", 120)
        AddGridColumn("Deposit_Amount", "เงินมัดจำ", 115, DataGridViewContentAlignment.MiddleRight)
        AddGridColumn("Deposit_Status", "สถานะ", 90)
        AddGridColumn("Created_By", "ผู้บันทึก", 100)
        AddGridColumn("Deposit_Remark", "หมายเหตุ", 180)
    End Sub

    Private Sub AddGridColumn(name As String, headerText As String, width As Integer,
                              Optional alignment As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft)
        Dim c As New DataGridViewTextBoxColumn()
        c.Name = name
        c.HeaderText = headerText
        c.Width = width
        ' Sorting stays off because the subtotal rows are placed inline by the query's ORDER BY,
        ' and re-sorting would separate them from their day.
        c.SortMode = DataGridViewColumnSortMode.NotSortable
        c.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(c)
    End Sub

    Private Sub LoadDepositList()
        ' Returns early if Load has not finished, as explained at the field.
        If Not _formLoaded Then Return
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Detail rows have IsTotalRow 0. Each day gets one subtotal row with IsTotalRow 1. A
            ' single grand-total row uses IsTotalRow 2 and the date 9999-12-31 so that it sorts
            ' last. An aggregate with no GROUP BY still returns one row, so an empty result shows
            ' just a grand total of 0. An empty search matches every row.
            Dim sql As String =
                "
WITH DepositBase AS (
    SELECT CAST(D.Deposit_Date AS date) AS DepositDateOnly,
           D.Deposit_ID, D.SA_ID,
           ISNULL(S.Cus_ID, N'') AS Cus_ID,
           ISNULL(CUS.Cus_Name_Last, ISNULL(S.Cus_Name, N'')) AS Cus_Name,
           ISNULL(C.Car_RegNo, N'') AS Car_RegNo,
           ISNULL(D.Payment_Method, N'') AS Payment_Method,
           ISNULL(D.Payment_Ref, N'') AS Payment_Ref,
           ISNULL(D.Deposit_Amount, 0) AS Deposit_Amount,
           ISNULL(D.Deposit_Status, N'') AS Deposit_Status,
           ISNULL(D.Created_By, N'') AS Created_By,
           ISNULL(D.Deposit_Remark, N'') AS Deposit_Remark
    FROM dbo.tb_Sale_Deposit D
    INNER JOIN dbo.tb_Sale S ON S.SA_ID=D.SA_ID
    LEFT JOIN dbo.tb_Customer CUS ON CUS.Cus_ID=S.Cus_ID
    LEFT JOIN dbo.tb_Car C ON C.Car_Vin=S.Car_Vin
    WHERE S.Shop_ID=@Shop_ID
      AND D.Deposit_Date>=@DateFrom AND D.Deposit_Date<@DateTo
      AND (@Deposit_Status=N'ทั้งหมด' OR D.Deposit_Status=@Deposit_Status)
      AND (@Search=N'' OR CONVERT(nvarchar(20), D.Deposit_ID) LIKE N'%' + @Search + N'%'
           OR D.SA_ID LIKE N'%' + @Search + N'%'
           OR ISNULL(CUS.Cus_Name_Last, ISNULL(S.Cus_Name, N'')) LIKE N'%' + @Search + N'%'
           OR ISNULL(C.Car_RegNo, N'') LIKE N'%' + @Search + N'%'
           OR ISNULL(D.Payment_Ref, N'') LIKE N'%' + @Search + N'%')
)
SELECT DepositDateOnly AS SortDate,
       FORMAT(DepositDateOnly, 'dd MMM yy', 'th-TH') AS Deposit_DateTH,
       CONVERT(nvarchar(20), Deposit_ID) AS Deposit_ID, SA_ID, Cus_ID, Cus_Name, Car_RegNo,
       Payment_Method, Payment_Ref, Deposit_Amount, Deposit_Status, Created_By, Deposit_Remark,
       0 AS IsTotalRow, N'' AS TotalRowName, Deposit_ID AS SortDepositID
FROM DepositBase
UNION ALL
SELECT DepositDateOnly, N'', N'', N'', N'', N'', N'', N'', N'', SUM(Deposit_Amount), N'', N'', N'',
       1, N'รวม ' + FORMAT(DepositDateOnly, 'dd MMM yy', 'th-TH'), 0
FROM DepositBase
GROUP BY DepositDateOnly
UNION ALL
SELECT CONVERT(date, '99991231'), N'', N'', N'', N'', N'', N'', N'', N'', ISNULL(SUM(Deposit_Amount), 0), N'', N'', N'',
       2, N'ยอดรวมทั้งหมด', 0
FROM DepositBase
ORDER BY SortDate, IsTotalRow, SortDepositID"

            Dim dt As New DataTable()
            Using com As New SqlCommand(sql, ActiveConnection())
                com.Parameters.Add("@Shop_ID", SqlDbType.NVarChar, 50).Value = Frm_main.StatusLbl_Shop_ID.Text.Trim()
                com.Parameters.Add("@DateFrom", SqlDbType.DateTime).Value = DateTimePicker1.Value.Date
                ' Adding one day gives an exclusive upper bound, so a To date of the 31st becomes
                ' the 1st of the next month at midnight, and deposits made at any time on the 31st
                ' are included.
                com.Parameters.Add("@DateTo", SqlDbType.DateTime).Value = DateTimePicker2.Value.Date.AddDays(1)
                com.Parameters.Add("@Deposit_Status", SqlDbType.NVarChar, 20).Value = ComboBox_Deposit_Status.Text.Trim()
                com.Parameters.Add("@Search", SqlDbType.NVarChar, 100).Value = txt_search.Text.Trim()
                Using da As New SqlDataAdapter(com)
                    da.Fill(dt)
                End Using
            End Using

            ' Rows are cleared only after the fill succeeds, so a failed query leaves the previous
            ' list on screen.
            DataGridView1.Rows.Clear()
            Dim rowNo As Integer = 0
            For Each r As DataRow In dt.Rows
                Dim isTotalRow As Boolean = (Convert.ToInt32(r("IsTotalRow")) <> 0)
                ' Only detail rows are numbered, so subtotals do not take up a sequence number.
                If Not isTotalRow Then rowNo += 1

                ' The value order must follow the column order SetupDepositGrid created, with the
                ' Action button first.
                Dim idx As Integer = DataGridView1.Rows.Add(New Object() {
                    If(isTotalRow, "", "..."),
                    If(isTotalRow, "", rowNo.ToString()),
                    r("Deposit_DateTH").ToString(),
                    r("Deposit_ID").ToString(),
                    r("SA_ID").ToString(),
                    r("Cus_ID").ToString(),
                    If(isTotalRow, r("TotalRowName").ToString(), r("Cus_Name").ToString()),
                    r("Car_RegNo").ToString(),
                    r("Payment_Method").ToString(),
                    r("Payment_Ref").ToString(),
                    Convert.ToDecimal(r("Deposit_Amount")).ToString("#,##0.00"),
                    r("Deposit_Status").ToString(),
                    r("Created_By").ToString(),
                    r("Deposit_Remark").ToString()
                })

                Dim x As DataGridViewRow = DataGridView1.Rows(idx)
                x.Height = 28
                ' CurrentDepositRow reads this tag to refuse subtotal and grand-total rows.
                x.Tag = Convert.ToInt32(r("IsTotalRow"))
                If isTotalRow Then
                    x.DefaultCellStyle.BackColor = Color.LightGray
                    x.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                Else
                    ' The stripe follows rowNo, so detail rows alternate colours even when
                    ' subtotal rows fall between them.
                    x.DefaultCellStyle.BackColor = If(rowNo Mod 2 = 0, Color.LightYellow, Color.White)
                    ' The comparison uses the exact literal of the cancelled status item in the
                    ' combo box.
                    If r("Deposit_Status").ToString() = "ยกเลิก" Then x.DefaultCellStyle.ForeColor = Color.Gray
                End If
                x.Cells("Deposit_Amount").Style.ForeColor = If(isTotalRow, Color.Blue, Color.DarkOrange)
            Next
        Catch ex As Exception
            M_cn.msg_error("แสดงรายการมัดจำไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Function CurrentDepositRow() As DataGridViewRow
        If DataGridView1.CurrentRow Is Nothing Then Return Nothing
        ' A non-zero tag means a subtotal or grand-total row, and those rows have no deposit to
        ' act on.
        If Convert.ToInt32(DataGridView1.CurrentRow.Tag) <> 0 Then Return Nothing
        ' Total rows also carry an empty Deposit_ID, so this check covers a missing or untagged
        ' value as well.
        If DataGridView1.CurrentRow.Cells("Deposit_ID").Value Is Nothing OrElse
           DataGridView1.CurrentRow.Cells("Deposit_ID").Value.ToString() = "" Then Return Nothing
        Return DataGridView1.CurrentRow
    End Function

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        LoadDepositList()
    End Sub

    Private Sub txt_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is the Enter key, and marking the event handled stops the key from being
        ' processed further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            LoadDepositList()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> DataGridView1.Columns("Action").Index Then Return
        ' Moving the current cell to the clicked row makes CurrentRow that row, so
        ' CurrentDepositRow and the menu items act on it.
        DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells("Deposit_ID")
        If CurrentDepositRow() Is Nothing Then Return

        Dim rect As Rectangle = DataGridView1.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ' Opens the menu just below the clicked button cell, in grid coordinates.
        ContextMenuStrip1.Show(DataGridView1, New Point(rect.Left, rect.Bottom))
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The text is reset on every opening because an earlier opening may have changed it to the
        ' restricted label.
        btn_edit.Text = "2.แก้ไขข้อมูล"
        Dim hasRow As Boolean = CurrentDepositRow() IsNot Nothing
        btn_print_preview.Enabled = hasRow
        btn_edit.Enabled = hasRow

        M_cn.Sql = "SELECT Chk_9 FROM tb_User_Account WHERE Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        ' The permission is read fresh on each opening, and a value of 0 disables editing even
        ' when a valid row is selected.
        Dim permission As Double = CDbl(M_cn.cmd_excuteScalar())
        If permission = 0 Then
            btn_edit.Text = "2.แก้ไขข้อมูล(จำกัดสิทธิ์)"
            btn_edit.Enabled = False
        End If
    End Sub

    Private Sub btn_print_preview_Click(sender As Object, e As EventArgs) Handles btn_print_preview.Click
        Dim r As DataGridViewRow = CurrentDepositRow()
        If r Is Nothing Then Return
        Try
            Dim p As New PrinterSaleDepositReceipt()
            ' The Deposit_ID cell holds the text produced by the query's CONVERT, so it is parsed
            ' back to an integer here.
            p.Preview(Convert.ToInt32(r.Cells("Deposit_ID").Value))
        Catch ex As Exception
            M_cn.msg_error("แสดงตัวอย่างใบเสร็จรับเงินค่ามัดจำไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Dim r As DataGridViewRow = CurrentDepositRow()
        If r Is Nothing Then Return
        ' PrepareForDeposit must run before ShowDialog so that the dialog opens on this deposit
        ' and its sale.
        frm_sale_deposit.PrepareForDeposit(Convert.ToInt32(r.Cells("Deposit_ID").Value), r.Cells("SA_ID").Value.ToString())
        frm_sale_deposit.ShowDialog(Me)
        ' Reloads after the dialog closes so the list shows any changes, and the filters stay as
        ' they were.
        LoadDepositList()
    End Sub

End Class
