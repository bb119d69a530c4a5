''' <summary>
''' Lists serial claims in a grid, filtered by date range, shop, status and free text, and opens a
''' chosen claim in its own dialog. The Load handler reads the current user's account to decide
''' whether the shop selector offers every shop or only the user's own, then runs the first search.
''' Every filter change goes through Search_Data, which calls ReadSerialClaims and copies each
''' result row into the grid, keeping the source DataRow in the row's Tag. Three flags share one
''' role: while any is set, searches are skipped, which stops handlers from firing searches during
''' setup, during a running load, or while a claim dialog is open.
''' </summary>
Public Class frm_Serial_Claim_list
    ''' <summary>
    ''' Stays True until Load finishes, so the ValueChanged and SelectedIndexChanged events raised
    ''' while the filters are filled in do not start searches; if Load fails first, searching stays
    ''' disabled.
    ''' </summary>
    Dim initializing As Boolean = True
    Dim loading As Boolean
    Dim managing As Boolean

    Private Sub ClaimListLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Try
            DataGridView1.AutoGenerateColumns = False
            DateTimePicker1.Value = GetFirstDayOfMonth(Today)
            DateTimePicker2.Value = GetLastDayOfMonth(Today)

            ' Exactly one active account row is required; zero or several rows end setup with a
            ' warning.
            Dim actor As DataTable = ClaimQuery(
                "SELECT Shop_ID,Chk_12,Chk_15 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'",
                "@actor", Frm_main.Lbl_Username.Text)
            If actor.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน")

            Dim userShop As DataRow = actor.Rows(0)
            ' Only a user of shop S01 who has Chk_12 or Chk_15 set to "1" may pick any shop;
            ' everyone else is locked to their own shop.
            Dim canSeeAll As Boolean = Convert.ToString(userShop("Shop_ID")) = "S01" AndAlso (Convert.ToString(userShop("Chk_12")) = "1" OrElse Convert.ToString(userShop("Chk_15")) = "1")
            ' When @all is 1 every shop is returned, otherwise only the user's shop matches.
            Dim shops As DataTable = ClaimQuery(
                "SELECT Shop_ID,Shop_Name FROM tb_Shop WHERE @all=1 OR Shop_ID=@shop ORDER BY Shop_Name", "@all", canSeeAll, "@shop", userShop("Shop_ID"))
            If canSeeAll Then
                ' The blank Shop_ID row lets Search_Data pass an empty shop, which the claim query
                ' treats as no shop filter.
                Dim allShop As DataRow = shops.NewRow()
                allShop("Shop_ID") = ""
                allShop("Shop_Name") = "ทั้งหมด"
                shops.Rows.InsertAt(allShop, 0)
            End If
            Txt_Shop_Name.DisplayMember = "Shop_Name"
            Txt_Shop_Name.ValueMember = "Shop_ID"
            Txt_Shop_Name.DataSource = shops
            Txt_Shop_Name.Enabled = canSeeAll
            If shops.Rows.Count > 0 Then Txt_Shop_Name.SelectedIndex = 0
            ComboBox_status.SelectedIndex = 0
            initializing = False
            Search_Data()
        Catch ex As Exception
            ' Disabling the filter group keeps the form from being used after a failed setup.
            GroupBox1.Enabled = False
            MessageBox.Show(ex.Message, "รายการเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Friend Function ReadSerialClaims(dateFrom As Date, dateTo As Date, shop As String, state As String, search As String) As DataTable
        ' Whole dates are compared, so a range ending on the same day it starts is accepted.
        If dateFrom.Date > dateTo.Date Then Throw New InvalidOperationException("วันที่เริ่มต้นต้องไม่เกินวันที่สิ้นสุด")
        ' OBJECT_ID yields NULL when the table does not exist, so both checks stop with a message
        ' before the main query can fail on a missing table.
        Dim schemaState As DataTable = ClaimQuery("SELECT OBJECT_ID('dbo.TB_AW_Claim_Serial','U') AS Ready")
        If schemaState.Rows(0).IsNull("Ready") Then Throw New InvalidOperationException("ยังไม่ได้ติดตั้งระบบเคลม Serial กรุณาติดต่อสำนักงานใหญ่")
        Dim transferReady As DataTable = ClaimQuery("SELECT OBJECT_ID('dbo.TB_AW_Claim_Transfer','U') AS Ready")
        If transferReady.Rows(0).IsNull("Ready") Then Throw New InvalidOperationException("กรุณาติดตั้ง migration 20261016_serial_claim_transfers ก่อนใช้งาน")

        ' The EXISTS clause repeats the shop permission rule on the server, so a row is returned
        ' only if the user belongs to its shop or has the S01 rights. The end date is widened by
        ' one day with a strict less-than: for a range from the 1st to the 31st, a claim created
        ' on the 31st at 23:59 is still included. An APPROVED claim shows a different status text
        ' depending on whether a transfer bill exists.
        Dim sql As String = "SELECT c.*,t.Transfer_Bill,p.P_Name,ISNULL(s.Shop_Name,c.Shop_ID) AS ShopText,b.Actor_ID AS CreatedBy,
            CASE c.Claim_Kind WHEN 'CUSTOMER' THEN N'เคลมลูกค้า' ELSE N'เคลมสต็อกสาขา' END AS KindText,
            CASE c.Status WHEN 'OPEN' THEN N'รอตรวจ' WHEN 'APPROVED' THEN CASE WHEN t.Transfer_Bill IS NULL THEN N'อนุมัติ / รอชิ้นทดแทน' ELSE N'รอสาขารับโอนทดแทน' END
                WHEN 'FULFILLED' THEN N'ส่งมอบแล้ว' WHEN 'REJECTED' THEN N'ไม่อนุมัติ / คืนชิ้นเดิม' WHEN 'CANCELLED' THEN N'ยกเลิก' ELSE c.Status END AS StatusText
            FROM TB_AW_Claim_Serial c LEFT JOIN TB_AW_Claim_Transfer t ON t.Claim_ID=c.Claim_ID LEFT JOIN TB_Product p ON p.P_ID=c.Product_ID
            LEFT JOIN tb_Shop s ON s.Shop_ID=c.Shop_ID LEFT JOIN TB_AW_Claim_Batch b ON b.Request_Key=c.Request_Key
            WHERE EXISTS(SELECT 1 FROM tb_User_Account a WHERE a.Username=@actor AND a.Status=N'ทำงาน'
                AND (a.Shop_ID=c.Shop_ID OR (a.Shop_ID=N'S01' AND (a.Chk_15=N'1' OR a.Chk_12=N'1'))))
                AND c.CreatedAt>=@from AND c.CreatedAt<DATEADD(DAY,1,@to)
                AND (@shop=N'' OR c.Shop_ID=@shop) AND (@state='' OR c.Status=@state)
                AND (c.Claim_Bill LIKE @search OR c.Old_Serial LIKE @search OR c.New_Serial LIKE @search OR c.Prepared_Serial LIKE @search OR t.Transfer_Bill LIKE @search OR c.Product_ID LIKE @search OR p.P_Name LIKE @search)
            ORDER BY c.CreatedAt DESC,c.Claim_ID DESC"
        ' The search text is wrapped in % wildcards, so a blank search becomes "%%" and matches
        ' any non-null value in the searched columns.
        Dim input As DataTable = ClaimQuery(sql, "@actor", Frm_main.Lbl_Username.Text, "@from", dateFrom.Date, "@to", dateTo.Date, "@shop", shop, "@state", state, "@search", "%" & search.Trim & "%")
        Return input
    End Function

    Friend Sub Search_Data()
        ' Skipping here, rather than queueing, means changes made during a load or an open dialog
        ' are only picked up by the next search.
        If initializing OrElse loading OrElse managing Then Exit Sub
        loading = True
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim dateFrom As Date = DateTimePicker1.Value.Date
            Dim dateTo As Date = DateTimePicker2.Value.Date
            Dim shop As String = Convert.ToString(Txt_Shop_Name.SelectedValue)
            Dim search As String = txt_Search.Text.Trim
            Dim state As String = ""
            ' Index 0 leaves state empty, which the query reads as every status; indexes 1 to 5
            ' map to the stored status codes.
            Select Case ComboBox_status.SelectedIndex
                Case 1 : state = "OPEN"
                Case 2 : state = "APPROVED"
                Case 3 : state = "FULFILLED"
                Case 4 : state = "REJECTED"
                Case 5 : state = "CANCELLED"
            End Select
            Dim input As DataTable = ReadSerialClaims(dateFrom, dateTo, shop, state, search)
            With DataGridView1
                ' The grid is unbound (AutoGenerateColumns is off), so rows are cleared and
                ' refilled by hand on every search.
                .Rows.Clear()
                For index As Integer = 0 To input.Rows.Count - 1
                    .Rows.Add()
                    .Rows(index).Cells("Column12").Value = index + 1
                    .Rows(index).Cells("Column1").Value = input.Rows(index)("CreatedAt")
                    .Rows(index).Cells("Column2").Value = input.Rows(index)("Claim_Bill")
                    .Rows(index).Cells("Column8").Value = input.Rows(index)("ShopText")
                    .Rows(index).Cells("Column3").Value = input.Rows(index)("KindText")
                    .Rows(index).Cells("ColProductID").Value = input.Rows(index)("Product_ID")
                    .Rows(index).Cells("Column4").Value = input.Rows(index)("P_Name")
                    .Rows(index).Cells("Column5").Value = input.Rows(index)("Old_Serial")
                    .Rows(index).Cells("Column6").Value = input.Rows(index)("StatusText")
                    .Rows(index).Cells("Column9").Value = input.Rows(index)("Symptom")
                    ' Branch-stock claims show a fixed label instead of an expiry; other kinds
                    ' show Original_Expiry as dd/MM/yyyy, or "-" when it is NULL.
                    .Rows(index).Cells("Column13").Value = If(Convert.ToString(input.Rows(index)("Claim_Kind")) = "BRANCH_STOCK", "เริ่มเมื่อขาย", If(input.Rows(index).IsNull("Original_Expiry"), "-", Convert.ToDateTime(input.Rows(index)("Original_Expiry")).ToString("dd/MM/yyyy")))
                    .Rows(index).Cells("Column7").Value = input.Rows(index)("New_Serial")
                    .Rows(index).Cells("ColTransferBill").Value = input.Rows(index)("Transfer_Bill")
                    .Rows(index).Cells("ColPreparedSerial").Value = input.Rows(index)("Prepared_Serial")
                    .Rows(index).Cells("Column10").Value = input.Rows(index)("Decision_Note")
                    .Rows(index).Cells("ColApprovedAt").Value = input.Rows(index)("ApprovedAt")
                    .Rows(index).Cells("ColHandedOverAt").Value = input.Rows(index)("HandedOverAt")
                    .Rows(index).Cells("ColCreatedBy").Value = input.Rows(index)("CreatedBy")
                    ' The DataRow kept in Tag is what FormatClaimCell reads for the raw status and
                    ' OpenClaimAtRow reads for Claim_ID.
                    .Rows(index).Tag = input.Rows(index)
                Next
            End With
            ' The count uses thousands grouping, so 1234 rows read as "1,234".
            GroupControl1.Text = "รายการเคลม Serial · " & input.Rows.Count.ToString("#,##0") & " ชิ้น · ล่าสุดอยู่บน"
        Catch ex As Exception
            ' Clearing on failure keeps rows from an earlier search from appearing to match the
            ' new filters.
            DataGridView1.Rows.Clear()
            GroupControl1.Text = "รายการเคลม Serial · โหลดไม่สำเร็จ"
            MessageBox.Show(ex.Message, "รายการเคลม Serial", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            loading = False
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FilterChanged(sender As Object, e As EventArgs) Handles Btn_Search.Click, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged, Txt_Shop_Name.SelectedIndexChanged, ComboBox_status.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub SearchEnter(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The key press is suppressed so Enter is not passed on to the text box after the
            ' search starts.
            e.SuppressKeyPress = True
            Search_Data()
        End If
    End Sub

    Private Sub FormatClaimCell(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex < 0 Then Exit Sub
        If DataGridView1.Columns(e.ColumnIndex).Name = "Column12" Then
            ' The row number is recomputed from the displayed position at paint time, so it stays
            ' 1, 2, 3 down the grid even after the rows are reordered.
            e.Value = (e.RowIndex + 1).ToString
            e.FormattingApplied = True
        ElseIf DataGridView1.Columns(e.ColumnIndex).Name = "Column6" Then
            Dim row As DataRow = TryCast(DataGridView1.Rows(e.RowIndex).Tag, DataRow)
            If row Is Nothing Then Exit Sub
            ' The raw Status code is used rather than the displayed text, because APPROVED maps to
            ' two different texts; any code not listed, such as CANCELLED, gets grey.
            Select Case Convert.ToString(row("Status"))
                Case "OPEN"
                    e.CellStyle.BackColor = Color.MistyRose
                    e.CellStyle.ForeColor = Color.DarkRed
                Case "APPROVED"
                    e.CellStyle.BackColor = Color.LightBlue
                    e.CellStyle.ForeColor = Color.DarkBlue
                Case "FULFILLED"
                    e.CellStyle.BackColor = Color.Honeydew
                    e.CellStyle.ForeColor = Color.DarkGreen
                Case "REJECTED"
                    e.CellStyle.BackColor = Color.Moccasin
                    e.CellStyle.ForeColor = Color.Maroon
                Case Else
                    e.CellStyle.BackColor = Color.Gainsboro
                    e.CellStyle.ForeColor = Color.DimGray
            End Select
            ' Matching the selection colours keeps the status colour visible when the row is
            ' selected.
            e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
            e.CellStyle.SelectionForeColor = e.CellStyle.ForeColor
        End If
    End Sub

    Private Sub ManageClicked(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso DataGridView1.Columns(e.ColumnIndex).Name = "Column11" Then
            OpenClaimAtRow(e.RowIndex)
        End If
    End Sub

    Friend Sub OpenClaimAtRow(index As Integer)
        ' Ignored while a dialog is already open or when the index lies outside the grid.
        If managing OrElse index < 0 OrElse index >= DataGridView1.Rows.Count Then Exit Sub
        Dim row As DataRow = TryCast(DataGridView1.Rows(index).Tag, DataRow)
        If row Is Nothing Then Exit Sub
        Dim claimId As Long = Convert.ToInt64(row("Claim_ID"))
        managing = True
        Try
            Using manage As New frm_Serial_Claim
                manage.InitialClaimID = claimId
                manage.ShowDialog(Me)
            End Using
        Finally
            ' managing is reset before the refresh because Search_Data exits while it is set;
            ' being in Finally, the grid reloads even if the dialog throws.
            managing = False
            Search_Data()
        End Try
    End Sub

End Class
