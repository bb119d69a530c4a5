' Lists stock-transfer bills for a chosen date range, destination shop and search text, and lets
' the user receive a bill or set a received bill back to the transfer status. Load reads the
' user's Chk_12, Chk_15 and Chk_17 flags once; later handlers use them to enable the shop filter,
' show cost values and allow status rollback. Search_Data rebuilds ListView1 from QueryTable, and
' the other handlers read the focused or selected row's bill ID (sub-item 2) and status (sub-item
' 8). Receiving fills the frm_Bil_Tranfer_Ad default instance and shows it modally. Rollback runs
' several separate SQL commands in a fixed order and then refreshes the lists.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frm_Bil_Tranfer_List2
    ''' <summary>
    ''' Filled once in Load from the current user's account row and compared with "1" in every later
    ''' check; any other value counts as off.
    ''' </summary>
    Dim Chk_12 As String
    Dim Chk_15 As String
    Dim Chk_17 As String
    ''' <summary>
    ''' Guard used by Activated so that a search starting on activation is not run again while one
    ''' is in progress. Search_Data sets it back to False only at its very end, so a search that
    ''' throws leaves it True and stops later activations from searching.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_Bil_Tranfer_List2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        Sql = "select * from tb_User_Account where Username=@Username"
        ' Assumes the logged-in username matches exactly one account row; Rows(0) is read with no
        ' count check.
        Dim dt As DataTable = QueryTable(Sql, "@Username", Frm_main.Lbl_Username.Text)
        Chk_12 = dt.Rows(0)("Chk_12").ToString
        Chk_17 = dt.Rows(0)("Chk_17").ToString
        Chk_15 = dt.Rows(0)("Chk_15").ToString
        ' Only users with Chk_12 = "1" can change the shop filter; everyone else stays on the shop
        ' chosen below.
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

        ' A zero width hides the cost column rather than removing it, so sub-item indexes stay the
        ' same for every user.
        If Chk_15 = "1" Then
            ListView1.Columns(5).Width = 120
        Else
            ListView1.Columns(5).Width = 0
        End If
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' Added after the shop names are filled, so the all-shops entry is listed last.
        ' Search_Data compares the combo text with this exact string to choose the unfiltered
        ' query.
        Txt_Shop_Name.Items.Add("ทั้งหมด")
        Sql = "select * from tb_Shop Where Shop_ID=@Shop_ID"
        Dim DT2 As DataTable = QueryTable(Sql, "@Shop_ID", Frm_main.Lbl_ShopID.Text)
        ' Starts the filter on the main form's current shop. Rows(0) assumes that shop ID exists
        ' in tb_Shop.
        Txt_Shop_Name.Text = DT2.Rows(0)("shop_Name").ToString
    End Sub

    ''' <summary>
    ''' Runs a search each time the form is activated, unless the guard flag shows a search is
    ''' already running.
    ''' </summary>
    Private Sub frm_Bil_Tranfer_List2_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Call Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub
    ''' <summary>
    ''' This handler and the next one both handle txt_Search.KeyPress, so Enter reaches Search_Data
    ''' from each of them.
    ''' </summary>
    Private Sub txt_Search_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds ListView1 from the database: one row per bill, then zebra striping, then a grey
    ''' totals row. Callers are the search button, the Enter key, activation, the shop combo, the
    ''' rollback action, and the receive action when the bill was already received.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Dim Search_Text As String = txt_Search.Text
        Dim Shop_Name_Text As String = Txt_Shop_Name.Text

        ' The two queries differ only in the extra TSH2.Shop_Name = @ShopName term on every OR
        ' branch. The date range is therefore repeated in each branch, because AND binds tighter
        ' than OR. The search text may match the bill ID, the source shop name or the destination
        ' shop name.
        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            Sql = String.Format("SELECT TTF.Bil_Date, FORMAT(TTF.Bil_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH, TTF.Bil_ID, " & _
                                "TTF.Bil_T_Qty,TTF.Bil_T_PriceC, TTF.Bil_Remark,TTF.Bil_Status, " & _
                                "TSH.Shop_Name AS Shop_Name1, TSH.Shop_Phone AS Shop_Phone1, " & _
                                "TSH2.Shop_Name AS Shop_Name2, TSH2.Shop_Phone AS Shop_Phone2, " & _
                                "TTF.Bil_Shop_ID1, TTF.Bil_Shop_ID2 FROM     dbo.TB_Bil_Tranfer AS TTF INNER JOIN " & _
                                "dbo.tb_Shop AS TSH ON TTF.Bil_Shop_ID1 = TSH.Shop_ID INNER JOIN " & _
                                "dbo.tb_Shop AS TSH2 ON TTF.Bil_Shop_ID2 = TSH2.Shop_ID " & _
                                "Where TTF.Bil_Date Between @DateStart AND @DateEnd AND TTF.Bil_ID Like '%' + @Search + '%' OR " & _
                                "TTF.Bil_Date Between @DateStart AND @DateEnd AND TSH.Shop_Name Like '%' + @Search + '%' OR " & _
                                "TTF.Bil_Date Between @DateStart AND @DateEnd AND TSH2.Shop_Name Like '%' + @Search + '%'")
        Else
            Sql = String.Format("SELECT TTF.Bil_Date, FORMAT(TTF.Bil_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH, TTF.Bil_ID, " & _
                                "TTF.Bil_T_Qty,TTF.Bil_T_PriceC, TTF.Bil_Remark,TTF.Bil_Status, " & _
                                "TSH.Shop_Name AS Shop_Name1, TSH.Shop_Phone AS Shop_Phone1, " & _
                                "TSH2.Shop_Name AS Shop_Name2, TSH2.Shop_Phone AS Shop_Phone2, " & _
                                "TTF.Bil_Shop_ID1, TTF.Bil_Shop_ID2 FROM     dbo.TB_Bil_Tranfer AS TTF INNER JOIN " & _
                                "dbo.tb_Shop AS TSH ON TTF.Bil_Shop_ID1 = TSH.Shop_ID INNER JOIN " & _
                                "dbo.tb_Shop AS TSH2 ON TTF.Bil_Shop_ID2 = TSH2.Shop_ID " & _
                                "Where TSH2.Shop_Name=@ShopName AND TTF.Bil_Date Between @DateStart AND @DateEnd AND TTF.Bil_ID Like '%' + @Search + '%' OR " & _
                                "TSH2.Shop_Name=@ShopName AND TTF.Bil_Date Between @DateStart AND @DateEnd AND TSH.Shop_Name Like '%' + @Search + '%' OR " & _
                                "TSH2.Shop_Name=@ShopName AND TTF.Bil_Date Between @DateStart AND @DateEnd AND TSH2.Shop_Name Like '%' + @Search + '%'")
        End If
        ' @ShopName is passed for both queries; the all-shops query simply does not reference it.
        ' GetdateStart is applied to both picker values.
        Dim dt As DataTable = QueryTable(Sql, "@DateStart", GetdateStart(DateTimePicker1.Value), "@DateEnd", GetdateStart(DateTimePicker2.Value), "@Search", Search_Text, "@ShopName", Shop_Name_Text)
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim arr(9) As String

            ' Items were cleared just above, so the running count gives 1-based numbering and
            ' Items(i) below is the row just added.
            arr(0) = ListView1.Items.Count + 1 'ลำดับ
            arr(1) = dt.Rows(i)("Bil_DateTH").ToString
            arr(2) = dt.Rows(i)("Bil_ID").ToString
            arr(3) = dt.Rows(i)("Shop_Name1").ToString & "  โทร " & dt.Rows(i)("Shop_Phone1").ToString
            arr(4) = CDbl(dt.Rows(i)("Bil_T_Qty")).ToString("#,##0")
            ' Without the Chk_15 flag the cost cell holds "0.00", so the cost total in the summary
            ' row comes out as zero.
            If Chk_15 = "1" Then
                ListView1.Columns(5).Width = 120
                arr(5) = CDbl(dt.Rows(i)("Bil_T_PriceC")).ToString("#,##0.00")
            Else
                ListView1.Columns(5).Width = 0
                arr(5) = "0.00"
            End If

            arr(6) = dt.Rows(i)("Shop_Name2").ToString & "  โทร " & dt.Rows(i)("Shop_Phone2").ToString
            arr(7) = dt.Rows(i)("Bil_Remark").ToString
            arr(8) = dt.Rows(i)("Bil_Status").ToString
            Dim lsv As New ListViewItem(arr)
            ListView1.Items.Add(lsv)

            ' Needed so the per-cell ForeColor values below take effect instead of the item's own
            ' style.
            ListView1.Items(i).UseItemStyleForSubItems = False

            ' Rows still in the transfer status have quantity, cost and status in red; every other
            ' status is blue.
            If dt.Rows(i)("Bil_Status").ToString = "โอนสินค้า" Then
                ListView1.Items(i).SubItems(4).ForeColor = Color.Red 'จำนวน
                ListView1.Items(i).SubItems(5).ForeColor = Color.Red 'มูลค่าทุน
                ListView1.Items(i).SubItems(8).ForeColor = Color.Red 'สถานะ

            Else
                ListView1.Items(i).SubItems(4).ForeColor = Color.Blue 'จำนวน
                ListView1.Items(i).SubItems(5).ForeColor = Color.Blue 'มูลค่าทุน
                ListView1.Items(i).SubItems(8).ForeColor = Color.Blue 'สถานะ

            End If


        Next
        'Zerba Stripped Table
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For C As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(C).BackColor = Color.White
            Next

            For C As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items((i + 1)).SubItems(C).BackColor = Color.LightYellow
            Next
        Next
        'ผลรวม
        Dim Q As Double = (Sum_Column_Currency(ListView1, 4))
        Dim P As Double = (Sum_Column_Currency(ListView1, 5))
        ' Only the label and the two total cells are filled, so the bill ID cell is empty. The
        ' receive action uses that to ignore this row.
        Dim arr2(8) As String
        arr2(3) = "ยอดรวม "
        arr2(4) = Q.ToString("#,##0")
        arr2(5) = P.ToString("#,##0.00")
        Dim SumItem As New ListViewItem(arr2)
        ListView1.Items.Add(SumItem)

        For C As Integer = 0 To (ListView1.Columns.Count - 1)
            SumItem.SubItems(C).BackColor = Color.LightGray
        Next
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Arguments come in name/value pairs. With four extra arguments, the loop stops at i = 0 and i
    ''' = 2, which gives two parameters. A trailing odd argument is ignored. The connection choice
    ''' between Cn and Cn2 follows the same setting test that the rollback commands use.
    ''' </summary>
    Private Function QueryTable(query As String, ParamArray args() As Object) As DataTable
        connect()
        Dim command As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            command = New SqlCommand(query, Cn)
        Else
            command = New SqlCommand(query, Cn2)
        End If
        For i As Integer = 0 To args.Length - 2 Step 2
            command.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Dim table As New DataTable
        ' SqlDataAdapter.Fill opens and closes the command's connection itself if it is closed,
        ' and leaves an already open connection open.
        Using da As New SqlDataAdapter(command)
            da.Fill(table)
        End Using
        Return table
    End Function


    ''' <summary>
    ''' Shows the context menu first and then moves it to the cursor. Its Opening handler decides
    ''' which items are enabled from the focused row.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        ContextMenuStrip1.Show()
        ContextMenuStrip1.Location = New System.Drawing.Point(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub Btn_Open_Bill_RCV_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill_RCV.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' Uses the focused item, not the first selected one. Clicking the totals row gives an
            ' empty bill ID, and the next check exits.
            Dim Fc As Integer = ListView1.FocusedItem.Index
            Dim Bil_ID As String = ListView1.Items(Fc).SubItems(2).Text
            If Bil_ID.Trim = "" Then Exit Sub
            With frm_Bil_Tranfer_Ad
                Sql = "SELECT TTF.Bil_Date, TTF.Bil_ID, TTF.Bil_T_Qty, TTF.Bil_Remark,TTF.Bil_EM1,TTF.Bil_EM2, TSH.Shop_Name AS Shop_Name1, TSH2.Shop_Name AS Shop_Name2, TTF.Bil_Shop_ID1, TTF.Bil_Shop_ID2,TTF.Bil_Status FROM dbo.TB_Bil_Tranfer AS TTF INNER JOIN dbo.tb_Shop AS TSH ON TTF.Bil_Shop_ID1 = TSH.Shop_ID INNER JOIN dbo.tb_Shop AS TSH2 ON TTF.Bil_Shop_ID2 = TSH2.Shop_ID Where TTF.Bil_ID=@Bil_ID"
                Dim dt As DataTable = QueryTable(Sql, "@Bil_ID", Bil_ID)
                ' Rows(0) assumes the bill still exists. An already received bill only refreshes
                ' the list, so the stale status is replaced, and then shows a warning.
                If dt.Rows(0)("Bil_Status").ToString = "รับสินค้า" Then
                    Call Search_Data()
                    msg_confirm("บิลรับสินค้า (" & Bil_ID & " ) ได้ดำเนินการรับเข้าแล้วก่อนหน้านี้", "แจ้งเตือน")
                Else
                    If confirm("ต้องการรับเลขบิล ( " & Bil_ID & " )  คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                    ' Copies the header into the receive form: source and destination shop, bill
                    ' date, ID, both employees and the remark.
                    .Txt_Shop_ID1.Text = dt.Rows(0)("Bil_Shop_ID1").ToString
                    .Txt_Shop_Name1.Text = dt.Rows(0)("Shop_Name1").ToString
                    .Txt_Shop_ID2.Text = dt.Rows(0)("Bil_Shop_ID2").ToString
                    .Txt_Shop_Name2.Text = dt.Rows(0)("Shop_Name2").ToString
                    .DateTimePicker1.Value = dt.Rows(0)("Bil_Date").ToString
                    .Txt_Bil_ID.Text = dt.Rows(0)("Bil_ID").ToString
                    .Txt_EM_1.Text = dt.Rows(0)("Bil_EM1").ToString
                    .Txt_EM_2.Text = dt.Rows(0)("Bil_EM2").ToString
                    .Txt_Remark.Text = dt.Rows(0)("Bil_Remark").ToString

                    '---------------------------- Show คิดเป็นกี่ตัว แอดสินค้าตัวเดียว นับจำนวน กี่ตัวได้ ---------------------------------
                    Sql = "SELECT TTFS.BilS_ID,TTFS.BilS_Prd_ID,TPrd.P_Name,TPrd.P_Unit,SUM(TTFS.BilS_Qty)as BilS_Qty,TTFS.BilS_PriceC  FROM TB_Bil_Tranfer_Sub TTFS inner join TB_Product TPrd ON TTFS.BilS_Prd_ID=TPrd.P_ID Where TTFS.BilS_ID=@Bil_ID GROUP BY TTFS.BilS_ID,TTFS.BilS_Prd_ID,TPrd.P_Name,TPrd.P_Unit,TTFS.BilS_PriceC"
                    Dim dt1 As DataTable = QueryTable(Sql, "@Bil_ID", Bil_ID)
                    .ListView1.Items.Clear()
                    For i As Integer = 0 To dt1.Rows.Count - 1
                        Dim arr(6) As String
                        arr(0) = .ListView1.Items.Count + 1 'ลำดับ
                        arr(1) = dt1.Rows(i)("BilS_Prd_ID").ToString
                        arr(2) = dt1.Rows(i)("P_Name").ToString
                        arr(3) = CDbl(dt1.Rows(i)("BilS_Qty")).ToString("#,##0.00")
                        arr(4) = dt1.Rows(i)("P_Unit").ToString

                        If Chk_15 = "1" Then
                            arr(5) = CDbl(dt1.Rows(i)("BilS_PriceC")).ToString("#,##0.00")
                            ' The line value is cost × quantity. For example, cost 150 and
                            ' quantity 2 give "300.00". Without Chk_15 both cells are "0".
                            arr(6) = (CDbl(dt1.Rows(i)("BilS_PriceC")) * CDbl(dt1.Rows(i)("BilS_Qty"))).ToString("#,##0.00")
                        Else
                            arr(5) = 0
                            arr(6) = 0
                        End If


                        Dim lsv As New ListViewItem(arr)
                        .ListView1.Items.Add(lsv)
                    Next
                    '-----------------------------------------------------------------------------------------
                    Sql = "SELECT TTFS.BilS_ID,TTFS.BilS_Prd_ID,TPrd.P_Name,TPrd.P_Type,TTFS.BilS_SN FROM TB_Bil_Tranfer_Sub TTFS inner join TB_Product TPrd ON TTFS.BilS_Prd_ID=TPrd.P_ID Where TTFS.BilS_ID=@Bil_ID AND TPrd.P_Type='สต็อกซีเรียลนัมเบอร์'"
                    Dim dt2 As DataTable = QueryTable(Sql, "@Bil_ID", Bil_ID)
                    .ListView2.Items.Clear()
                    If dt2.Rows.Count > 0 Then
                        .Check_Serial_Show.Checked = True
                        .GroupControl2.Visible = True
                        For i As Integer = 0 To dt2.Rows.Count - 1
                            Dim arr(4) As String
                            arr(0) = .ListView2.Items.Count + 1 'ลำดับ
                            arr(1) = dt2.Rows(i)("BilS_Prd_ID").ToString
                            arr(2) = dt2.Rows(i)("P_Name").ToString
                            arr(3) = dt2.Rows(i)("BilS_SN").ToString
                            Dim lsv As New ListViewItem(arr)
                            .ListView2.Items.Add(lsv)
                        Next
                    End If
                    '--------------------------------------------------------------------------------------------------
                    .Calcultor_Total()
                    .Txt_EM_3.Items.Clear()
                    ' Receiver candidates are the destination shop's staff, with the current user
                    ' preselected by full name below.
                    Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Shop_ID=@Shop_ID ORDER BY Firt_Last ASC"
                    Dim dtEm As DataTable = QueryTable(Sql, "@Shop_ID", .Txt_Shop_ID2.Text)
                    For Each rowEm As DataRow In dtEm.Rows
                        .Txt_EM_3.Items.Add(rowEm(0).ToString)
                    Next
                    .Txt_EM_3.Text = Frm_main.Lbl_User_Ful_Name.Text
                    ' Locks the transferred header and the product list, and shows the receiving
                    ' employee and receive date, turning the form into a confirm-receipt dialog.
                    .Btn_Ad_Prd.Enabled = False
                    .Txt_Shop_ID1.Enabled = False
                    .Txt_Shop_ID2.Enabled = False
                    .Txt_Bil_ID.Enabled = False
                    .Txt_EM_2.Enabled = False
                    .Lbl_EM_3.Visible = True
                    .Txt_EM_3.Visible = True
                    .DateTimePicker1.Enabled = False
                    .Lbl_DateRCV.Visible = True
                    .DateTimePicker2_RCV.Visible = True
                    .DateTimePicker2_RCV.Value = Today
                    .Text = "ยืนยันรับสินค้า"
                    .Lbl_Title.Text = "ยืนยันรับสินค้า"
                    .btn_Save.Text = "ยืนยันรับสินค้า"
                    .btn_Save.ForeColor = Color.Red
                    ' Shown modally, so the list is not refreshed here until the dialog closes and
                    ' the form is activated again.
                    .ShowDialog()
                End If
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Enables menu items from the focused row's status: received bills can be printed and possibly
    ''' rolled back, any other status can only be received. If nothing is selected, the items keep
    ''' their previous state. Any exception disables all three.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            If ListView1.SelectedItems.Count > 0 Then
                Dim fc As Integer = ListView1.FocusedItem.Index
                Dim Bil_Status As String = ListView1.Items(fc).SubItems(8).Text
                If Bil_Status = "รับสินค้า" Then
                    Btn_Open_Bill_RCV.Enabled = False
                    Btn_Ptrin_Preview.Enabled = True
                    ' A received bill that M_Serial_Claim identifies as a claim-replacement
                    ' transfer can never be rolled back, even when Chk_17 = "1".
                    If M_Serial_Claim.IsClaimTransferBill(ListView1.Items(fc).SubItems(2).Text) Then
                        Btn_Return_Status.Text = "3. ใบโอนทดแทนเคลม (ห้ามกลับสถานะ)"
                        Btn_Return_Status.Enabled = False
                    ElseIf Chk_17 = "1" Then
                        Btn_Return_Status.Text = "3. Return คืนสถานะเป็น โอนสินค้า"
                        Btn_Return_Status.Enabled = True
                    Else
                        Btn_Return_Status.Text = "3. Return คืนสถานะเป็น โอนสินค้า (ไม่มีสิทธิ์ดำเนินการ)"
                        Btn_Return_Status.Enabled = False
                    End If
                Else
                    Btn_Open_Bill_RCV.Enabled = True
                    Btn_Ptrin_Preview.Enabled = False
                    Btn_Return_Status.Enabled = False
                End If
            End If
        Catch ex As Exception
            Btn_Open_Bill_RCV.Enabled = False
            Btn_Ptrin_Preview.Enabled = False
            Btn_Return_Status.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Shows the selected shop's ID in the label; the all-shops entry matches no shop row, so the
    ''' ID part is left empty. Then re-runs the search with the new filter.
    ''' </summary>
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        Sql = "select Shop_ID from tb_Shop where Shop_Name=@Shop_Name"
        Dim dtShop As DataTable = QueryTable(Sql, "@Shop_Name", Convert.ToString(Txt_Shop_Name.SelectedItem))
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & If(dtShop.Rows.Count > 0, dtShop.Rows(0)(0).ToString, "")
        Call Search_Data()
    End Sub

    Private Sub Btn_Ptrin_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Ptrin_Preview.Click
        If ListView1.SelectedItems.Count <> 1 Then Exit Sub       ' exactly 1 row → nothing else
        ' Reads the selected item rather than the focused one. An empty ID, as on the totals row,
        ' exits.
        Dim BilID = ListView1.SelectedItems(0).SubItems(2).Text.Trim
        If BilID = "" Then Exit Sub
        Try
            ' Delegates printing to frm_Bil_Tranfer_List and shows any error text in a warning
            ' instead of letting it escape.
            frm_Bil_Tranfer_List.PrintTransferPreview(BilID, Me, True)
        Catch ex As Exception
            msg_confirm("เปิดใบรับโอนไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a received bill back to the transfer status. Checks run first, then the user confirms,
    ''' then the serial records are reset, the in/out rows deleted and the bill status rewritten.
    ''' Any failed check shows its message and changes nothing.
    ''' </summary>
    Private Sub Btn_Return_Status_Click(sender As Object, e As EventArgs) Handles Btn_Return_Status.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim fc As Integer = ListView1.FocusedItem.Index
            Dim Bil_ID As String = ListView1.Items(fc).SubItems(2).Text
            Try
                M_Serial_Claim.AssertClaimTransferEditable(Bil_ID)
                Dim DT0 = M_Serial_Claim.ClaimQuery("SELECT Bil_Shop_ID1 FROM TB_Bil_Tranfer WHERE Bil_ID=@bill", "@bill", Bil_ID)
                ' Requires exactly one bill row, so that the source shop ID passed to the document
                ' guard is unambiguous.
                If DT0.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบใบโอนหรือเลขบิลซ้ำ กรุณาตรวจสอบ")
                M_Serial_Document_Guard.AssertSerialDocumentEditable("TRF", Convert.ToString(DT0.Rows(0)("Bil_Shop_ID1")), Bil_ID, Nothing, Nothing)
            Catch ex As Exception
                msg_confirm(ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try

            If confirm("คุณต้องการเปลี่ยนสถานะการรับ หมายเลขบิล ( " & Bil_ID & " )  คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Sql = "select Bil_Shop_ID2 from TB_Bil_Tranfer Where Bil_ID=@Bil_ID"
            Dim DT As DataTable = QueryTable(Sql, "@Bil_ID", Bil_ID)
            ' Rows(0) is taken from a second lookup of the same bill. The destination shop filters
            ' the in/out rows and the final status update.
            Dim Shop_ID As String = DT.Rows(0)("Bil_Shop_ID2").ToString

            Sql = "select * from TB_BilS_in_Out  Where BilS_ID=@BilS_ID AND BilS_Shop_ID=@BilS_Shop_ID"
            Dim dt1 As DataTable = QueryTable(Sql, "@BilS_ID", Bil_ID, "@BilS_Shop_ID", Shop_ID)
            ' A bill with no in/out rows for the destination shop is reported as having no items
            ' and is left unchanged.
            If dt1.Rows.Count > 0 Then
                For i = 0 To dt1.Rows.Count - 1
                    Dim PrdID As String = dt1.Rows(i)("BilS_Prd_ID").ToString
                    Dim PSN_SN As String = dt1.Rows(i)("BilS_SN").ToString
                    connect()
                    ' Each serial moved by the receipt is set to the destination shop with the
                    ' in-transit status value. An update that matches no serial record is passed
                    ' over silently.
                    Sql = "Update TB_Product_SN Set PSN_Shop_ID=@PSN_Shop_ID,PSN_Status=@PSN_Status Where PSN_SN=@PSN_SN AND PSN_P_ID=@PSN_P_ID"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("PSN_Shop_ID", Shop_ID)
                    cmd.Parameters.AddWithValue("PSN_Status", "ระหว่างโอน")
                    cmd.Parameters.AddWithValue("PSN_SN", PSN_SN)
                    cmd.Parameters.AddWithValue("PSN_P_ID", PrdID)
                    If cmd.ExecuteNonQuery = 0 Then
                    End If
                Next
                'ลบ
                connect()
                ' Deletes the bill's in/out rows for every shop, not only the destination shop.
                ' Zero deleted rows stops here with a failure message, after the serial updates
                ' above have already run.
                Sql = "delete TB_BilS_in_Out Where BilS_ID=@BilS_ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("BilS_ID", Bil_ID)
                If cmd.ExecuteNonQuery = 0 Then
                    msg_confirm("ดำเนินการไม่สำเร็จ !", "แจ้งเตือน")
                    Exit Sub
                End If
                connect()
                ' Also filtered on the destination shop. Zero rows updated stops with a failure
                ' message, and neither list is refreshed.
                Sql = "Update TB_Bil_Tranfer Set Bil_Status=@Bil_Status Where Bil_ID=@Bil_ID AND Bil_Shop_ID2=@Bil_Shop_ID2"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Bil_Status", "โอนสินค้า")
                cmd.Parameters.AddWithValue("Bil_ID", Bil_ID)
                cmd.Parameters.AddWithValue("Bil_Shop_ID2", Shop_ID)
                If cmd.ExecuteNonQuery = 0 Then
                    msg_confirm("ดำเนินการไม่สำเร็จ !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Refreshes this list, and the other transfer list only when it is visible, so
                ' both show the restored status.
                Call Search_Data()
                If frm_Bil_Tranfer_List.Visible = True Then
                    frm_Bil_Tranfer_List.Search_Data()
                End If
                msg_ok("ดำเนินการสำเร็จ", "สำเร็จ")
            Else
                msg_confirm("ไม่พบรายการสินค้า !", "แจ้งเตือน")
            End If
        End If
    End Sub

End Class
