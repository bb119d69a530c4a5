' Lists stock-receipt bills for a date range, a shop and a search text, and opens, prints or
' exports the chosen bill. Load fills the shop combo and applies the user's permission, while
' Activated, the Search button, Enter in the search box and a shop change all run Search_Data. The
' context menu enables Open Bill and Print Preview from the focused row and the user's flags. Most
' queries are built by assigning the shared Sql string and then calling a cmd_excute helper, so
' each assignment must come directly before its call. frm_Bil_Recive_Ad is filled either blank for
' a new bill or from the database for an existing one, and printing goes through parameterized
' queries.
Imports System.Runtime.InteropServices
Imports Telerik.Reporting.Processing
Public Class frm_Bil_Recive_List
    ''' <summary>
    ''' Set by Activated before it searches and cleared only at the very end of Search_Data, so a
    ''' nested activation does not start a second search while one is running. If Search_Data throws
    ''' before its last lines, the flag stays set and later activations no longer search.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' SQL literal, e.g. O'Neil
    ''' becomes O''Neil; Convert.ToString turns Nothing into an empty string.
    ''' </summary>
    Private Shared Function Quote_Sql(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    Private Sub frm_Bil_Recive_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        ' The cmd_excute helpers take no query argument and each one runs the text last assigned
        ' to Sql, so every assignment here must stay directly before its call.
        Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        Call cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' This item is appended after the shop names, and Search_Data tests for it to drop the
        ' shop filter.
        Txt_Shop_Name.Items.add("ทั้งหมด")
        Sql = "select * from tb_Shop Where Shop_ID='" & Quote_Sql(Frm_main.Lbl_ShopID.Text) & "'"
        Dim dtShop As DataTable = cmd_excuteTeDataTable()
        ' Rows(0) requires that the shop ID shown on Frm_main exists in tb_Shop; an empty result
        ' throws here.
        Txt_Shop_Name.Text = dtShop.Rows(0).Item("shop_Name").ToString
        Sql = "select * from tb_User_Account where Username='" & Quote_Sql(Frm_main.Lbl_Username.Text) & "'"
        Dim dtpermiss As DataTable = cmd_excuteTeDataTable()

        ' Chk_12 = "1" lets the user switch shops, and BuildReceiptReport uses the same flag to
        ' let such users open receipts of other shops.
        If dtpermiss.Rows(0).Item("Chk_12") = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

    End Sub

    Private Sub frm_Bil_Recive_List_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Prepares the default instance of frm_Bil_Recive_Ad for a new receipt and shows it
        ' modally. It gets the current shop, both employee lists limited to that shop's working
        ' staff and preset to the signed-in user, today's date, a generated bill ID and a blue
        ' save caption.
        With frm_Bil_Recive_Ad
            Sql = "select * from tb_Shop Where Shop_ID='" & Quote_Sql(Frm_main.Lbl_ShopID.Text) & "'"
            Dim dtShop As DataTable = cmd_excuteTeDataTable()
            .Txt_Shop_ID.Text = dtShop.Rows(0).Item("Shop_ID").ToString
            .Txt_Shop_Name.Text = dtShop.Rows(0).Item("shop_Name").ToString

            .Txt_EM_1.Items.Clear()
            ' The status literal keeps only employees marked as working, and Items.Clear before
            ' each fill stops names piling up when the form is opened again.
            Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Quote_Sql(Frm_main.Lbl_ShopID.Text) & "' ORDER BY Firt_Last ASC"
            cmd_excuteComboBoxAndListBox(.Txt_EM_1)
            .Txt_EM_1.Text = Frm_main.Lbl_User_Ful_Name.Text

            .Txt_EM_2.Items.Clear()
            Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Quote_Sql(Frm_main.Lbl_ShopID.Text) & "' ORDER BY Firt_Last ASC"
            cmd_excuteComboBoxAndListBox(.Txt_EM_2)
            .Txt_EM_2.Text = Frm_main.Lbl_User_Ful_Name.Text

            .DateTimePicker1.Value = Today
            .genarate_ID_Auto()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub txt_Search_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is Enter; setting Handled keeps the key from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' The all-shops item drops the shop filter, and any other name limits rows to that exact
        ' shop name.
        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            ' SQL AND binds tighter than OR, so the filter reads (date in range AND dealer name
            ' contains text) OR (date in range AND bill ID contains text). With an empty search
            ' box both patterns become '%%', so every bill in the range that has a dealer and a
            ' shop row is listed.
            Sql = String.Format("Select TRCV.Bil_Date,FORMAT(TRCV.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH" &
            ",TRCV.Bil_ID,TDL.DL_Name,TDL.DL_Phone,TRCV.Bil_T_Qty,TRCV.Bil_T_PriceCNext_Vat,TSH.Shop_Name " &
            "from TB_Bil_RCV TRCV inner join TB_Dealer TDL ON TRCV.Bil_DL_ID=TDL.DL_ID inner join tb_Shop TSH ON TRCV.Bil_Shop_ID=TSH.Shop_ID " &
            "Where TRCV.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' " &
            "AND TDL.DL_Name Like '%" & Quote_Sql(txt_Search.Text) & "%' OR TRCV.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' " &
            "AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TRCV.Bil_ID Like '%" & Quote_Sql(txt_Search.Text) & "%' ORDER BY TRCV.Bil_Date,TRCV.Bil_ID,TSH.Shop_Name ASC")
        Else
            ' Has the same two branches as the all-shops query, with the shop-name test repeated
            ' in each so neither side of the OR escapes the shop filter.
            Sql = String.Format("Select TRCV.Bil_Date,FORMAT(TRCV.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH" &
            ",TRCV.Bil_ID,TDL.DL_Name,TDL.DL_Phone,TRCV.Bil_T_Qty,TRCV.Bil_T_PriceCNext_Vat,TSH.Shop_Name " &
            "from TB_Bil_RCV TRCV inner join TB_Dealer TDL ON TRCV.Bil_DL_ID=TDL.DL_ID inner join tb_Shop TSH ON TRCV.Bil_Shop_ID=TSH.Shop_ID " &
            "Where TRCV.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' " &
            "AND TDL.DL_Name Like '%" & Quote_Sql(txt_Search.Text) & "%' AND TSH.Shop_Name='" & Quote_Sql(Txt_Shop_Name.Text) & "' OR TRCV.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' " &
            "AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TRCV.Bil_ID Like '%" & Quote_Sql(txt_Search.Text) & "%' AND TSH.Shop_Name='" & Quote_Sql(Txt_Shop_Name.Text) & "' ORDER BY TRCV.Bil_Date,TRCV.Bil_ID,TSH.Shop_Name ASC")
        End If
        Dim dt As DataTable = cmd_excuteTeDataTable()


        Me.ListView1.Items.Clear()
        For a As Integer = 0 To dt.Rows.Count - 1
            ' Column 0 is a running number taken from the current item count (1, 2, 3...).
            ' Quantity is shown without decimals and the price with two, and the seven cells match
            ' the seven columns Export_To_Excel copies.
            Dim A_row() As String = {(Me.ListView1.Items.Count + 1), dt.Rows(a).Item("Bil_DateTH").ToString, dt.Rows(a).Item("Bil_ID").ToString, dt.Rows(a).Item("DL_Name").ToString & "  โทร " & dt.Rows(a).Item("DL_Phone").ToString _
                                , CDbl(dt.Rows(a).Item("Bil_T_Qty")).ToString("#,##0"), CDbl(dt.Rows(a).Item("Bil_T_PriceCNext_Vat")).ToString("#,##0.00"), dt.Rows(a).Item("Shop_Name").ToString}
            Dim nrow As New ListViewItem(A_row)
            Me.ListView1.Items.Add(nrow)
        Next
        ' Rows are striped in pairs, white then light yellow. With an odd count the last data row
        ' falls outside every pair and keeps its default color, e.g. with 5 rows only rows 0 to 3
        ' are colored.
        For a As Integer = 0 To Me.ListView1.Items.Count - 2 Step 2
            For columncount As Integer = 0 To Me.ListView1.Columns.Count - 1
                Me.ListView1.Items(a).SubItems(columncount).BackColor = Color.White
            Next
            For columncount As Integer = 0 To Me.ListView1.Columns.Count - 1
                Me.ListView1.Items(a + 1).SubItems(columncount).BackColor = Color.LightYellow
            Next
        Next
        ' Totals are taken from the quantity and price columns before the summary row is added, so
        ' the summary itself is not counted.
        Dim sumQty_Row As Double = Sum_Column_Currency(Me.ListView1, 4)
        Dim sumTotal_Row As Double = Sum_Column_Currency(Me.ListView1, 5)

        'Summary Row.
        Dim Netpi() As String = {Nothing, Nothing, Nothing, "ยอดรวม ", sumQty_Row.ToString("#,##0"), sumTotal_Row.ToString("#,##0.00"), Nothing}
        ' The summary row leaves column 2 empty, and the context menu uses that empty cell to tell
        ' it apart from a bill row.
        Dim lvtot As New ListViewItem(Netpi)
        Me.ListView1.Items.Add(lvtot)
        For h As Integer = 0 To Me.ListView1.Columns.Count - 1
            lvtot.SubItems(h).BackColor = Color.LightGray
        Next
        ' Clearing the flag here lets the next activation search again.
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Get_Dat_Listview()
    End Sub

    Private Sub Get_Dat_Listview()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' The bill ID comes from column 2 of the focused row. The context menu disables this
            ' command when that cell is empty, as it is on the summary row.
            Dim activeListItems1 As Integer = ListView1.FocusedItem.Index
            Dim Bil_ID As String = ListView1.Items(activeListItems1).SubItems(2).Text
            With frm_Bil_Recive_Ad
                .BeginReceiptEditLoad(Bil_ID)
                ' Joins the receipt header to its dealer and shop; Rows(0) below throws if the
                ' bill no longer exists.
                Sql = "Select * from TB_Bil_RCV TRCV inner join TB_Dealer TDL ON TRCV.Bil_DL_ID=TDL.DL_ID " &
            "inner join tb_Shop TSH ON TRCV.Bil_Shop_ID=TSH.Shop_ID Where TRCV.Bil_ID='" & Quote_Sql(Bil_ID) & "'"
                Dim dtHD As DataTable = cmd_excuteTeDataTable()

                .Txt_Shop_ID.Text = dtHD.Rows(0).Item("Bil_Shop_ID").ToString
                .Txt_Shop_Name.Text = dtHD.Rows(0).Item("Shop_Name").ToString

                .DateTimePicker1.Value = CDate(dtHD.Rows(0).Item("Bil_Date").ToString)
                .Txt_Bil_ID.Text = dtHD.Rows(0).Item("Bil_ID").ToString
                .Txt_DL_ID.Text = dtHD.Rows(0).Item("DL_ID").ToString
                .Txt_DL_Name.Text = dtHD.Rows(0).Item("DL_Name").ToString
                .Txt_EM_1.Text = dtHD.Rows(0).Item("Bil_EM1").ToString
                .Txt_EM_2.Text = dtHD.Rows(0).Item("Bil_EM2").ToString
                .Txt_Remark.Text = dtHD.Rows(0).Item("Bil_Remark").ToString
                .Txt_Vat_Type.Text = dtHD.Rows(0).Item("Bil_Vat_Type").ToString
                ' Lines are grouped by product, unit and unit cost with quantities summed, so
                ' several in/out rows of one product at the same cost appear as one line.
                Sql = "Select Tinout.BilS_ID,Tinout.BilS_Prd_ID" &
                    ",Tprd.P_Name" &
                    ",SUM(Tinout.BilS_Qty_in)as BilS_Qty_in,TPrd.P_Unit,Tinout.BilS_PriceC from TB_Bil_RCV TRCV " &
                    "inner join TB_BilS_in_Out Tinout ON TRCV.Bil_ID=Tinout.BilS_ID " &
                    "inner join TB_Product TPrd ON Tinout.BilS_Prd_ID=Tprd.P_ID " &
                    "Where Tinout.BilS_ID='" & Quote_Sql(Bil_ID) & "' " &
                    "GROUP BY Tinout.BilS_ID,Tinout.BilS_Prd_ID,Tprd.P_Name,TPrd.P_Unit,Tinout.BilS_PriceC"
                Dim dtDT As DataTable = cmd_excuteTeDataTable()


                .ListView1.Items.Clear()
                For s As Integer = 0 To dtDT.Rows.Count - 1
                    ' The line total is quantity times cost, e.g. 3 at 10.50 gives 31.50; the last
                    ' cell is left empty.
                    Dim S_row() As String = {(.ListView1.Items.Count + 1), dtDT.Rows(s).Item("BilS_Prd_ID").ToString, dtDT.Rows(s).Item("P_Name").ToString _
                    , CDbl(dtDT.Rows(s).Item("BilS_Qty_in")).ToString("#,##0.00"), dtDT.Rows(s).Item("P_Unit").ToString, CDbl(dtDT.Rows(s).Item("BilS_PriceC")).ToString("#,##0.00") _
                    , CDbl(dtDT.Rows(s).Item("BilS_Qty_in") * dtDT.Rows(s).Item("BilS_PriceC")).ToString("#,##0.00"), Nothing}
                    Dim nRow As New ListViewItem(S_row)
                    .ListView1.Items.Add(nRow)
                Next

                ' Lists only products of the serial-number stock type, one row per in/out row with
                ' its serial taken from BilS_SN.
                Sql = "Select * from TB_Bil_RCV TRCV " &
                    "inner join TB_BilS_in_Out Tinout ON TRCV.Bil_ID=Tinout.BilS_ID " &
                    "inner join TB_Product TPrd ON Tinout.BilS_Prd_ID=Tprd.P_ID " &
                    "Where Tinout.BilS_ID='" & Quote_Sql(Bil_ID) & "' AND Tprd.P_Type='สต็อกซีเรียลนัมเบอร์'"
                Dim dtSL As DataTable = cmd_excuteTeDataTable()
                .ListView2.Items.Clear()
                For asl As Integer = 0 To dtSL.Rows.Count - 1
                    Dim S_rowSL() As String = {(.ListView2.Items.Count + 1), dtSL.Rows(asl).Item("BilS_Prd_ID").ToString, dtSL.Rows(asl).Item("P_Name").ToString _
                    , dtSL.Rows(asl).Item("BilS_SN").ToString, CDbl(dtSL.Rows(asl).Item("BilS_PriceC")).ToString("#,##0.00"), Nothing}
                    Dim nRowSL As New ListViewItem(S_rowSL)
                    .ListView2.Items.Add(nRowSL)
                Next
                .Calcultor_Total()

                ' The red edit caption marks an existing bill, unlike the blue save caption that
                ' Btn_Open_Click sets for a new one.
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                'เช็ค Serial Number ว่าขายไปแล้วหรือยัง
                Sql = "SELECT TinOut.BilS_ID,TPSN.PSN_SN,TPSN.PSN_Status " &
                      "FROM TB_Product_SN TPSN inner join TB_BilS_in_Out TinOut ON TPSN.PSN_SN=TinOut.BilS_SN " &
                      "Where TPSN.PSN_Status<>'รับเข้า' AND Tinout.BilS_ID='" & Quote_Sql(Bil_ID) & "'"
                ' If any serial on this bill has a status other than the received status, the
                ' alert label is shown and saving is disabled.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                If dt.Rows.Count > 0 Then
                    .Lbl_Arert.Visible = True
                    .btn_Save.Enabled = False
                End If
                ' Passes the filled form with the RCV document type, the trimmed shop ID and the
                ' bill ID to ShowGuardedSerialDocument; this method makes no ShowDialog call of
                ' its own.
                ShowGuardedSerialDocument(frm_Bil_Recive_Ad, "RCV", .Txt_Shop_ID.Text.Trim(), Bil_ID)
            End With
        Else
            ' When nothing is selected, only a warning is shown.
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' Quote_Sql converts SelectedItem to text. The label then shows the scalar result, and the
        ' list is searched again under the new shop choice.
        Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Quote_Sql(Txt_Shop_Name.SelectedItem) & "'"
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & cmd_excuteScalar()
        Search_Data()
    End Sub

    Friend Shared Function BuildReceiptReport(bill As String, Optional requireCostPermission As Boolean = False) As Report_Print_Preview_RCV
        Dim actor As String = Frm_main.Lbl_Username.Text
        ' Rows(0) requires an active account row for the user, so when the check is requested and
        ' no such row exists, this line throws.
        If requireCostPermission AndAlso Convert.ToString(ClaimQuery("SELECT Chk_15 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", actor).Rows(0)(0)) <> "1" Then
            Throw New InvalidOperationException("ต้องมีสิทธิ์ดูต้นทุนจึงเปิดพิมพ์บิลรับเข้าย้อนหลังได้")
        End If

        ' Prints only lines with positive received quantity that belong to the header's shop. The
        ' EXISTS clause limits results to active users of that shop or users with Chk_12 set, and
        ' the ordering by product, cost and serial groups the lines for the report.
        Dim query As String =
            "SELECT FORMAT(h.Bil_Date,'dd MMMM yyyy','TH') AS Bil_dateTH," &
            "h.*,l.*,p.*,d.*,s.* " &
            "FROM TB_Bil_RCV h " &
            "JOIN TB_BilS_in_Out l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID " &
            "JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID " &
            "JOIN TB_Dealer d ON d.DL_ID=h.Bil_DL_ID " &
            DocumentShopJoin("RCV", "h.Bil_Shop_ID", "h.Bil_ID", "s") & " " &
            "WHERE h.Bil_ID=@bill AND l.BilS_Qty_in>0 " &
            "AND EXISTS(SELECT 1 FROM tb_User_Account a WHERE a.Username=@actor AND a.Status=N'ทำงาน' AND (a.Shop_ID=h.Bil_Shop_ID OR a.Chk_12=N'1')) " &
            "ORDER BY l.BilS_Prd_ID,l.BilS_PriceC,l.BilS_SN"
        Dim dt = M_Print_Serial.ReadSerialPrintData(
            query, "BilS_Qty_in", "BilS_PriceC",
            "@bill", bill.Trim(),
            "@actor", actor)
        ' The query cannot tell a missing bill from a denied one, so one message covers both.
        If dt.Rows.Count = 0 Then
            Throw New InvalidOperationException("ไม่พบใบรับเข้า หรือไม่มีสิทธิ์เปิดเอกสาร")
        End If

        Dim report As New Report_Print_Preview_RCV() With {.DataSource = dt}
        Return report
    End Function

    Friend Shared Sub PrintReceiptPreview(bill As String, owner As Form, Optional requireCostPermission As Boolean = False)
        ' Both Using blocks dispose of the report and the preview form once the modal dialog
        ' closes; the report is wrapped in an InstanceReportSource and refreshed before the form
        ' is shown.
        Using report As Report_Print_Preview_RCV = BuildReceiptReport(bill, requireCostPermission)
            Using frm As New frm_Repot_Print_Preview()
                frm.ReportViewer_PrintPreview.ReportSource = New Telerik.Reporting.InstanceReportSource() With {
                    .ReportDocument = report
                }
                frm.ReportViewer_PrintPreview.RefreshReport()
                frm.ShowDialog(owner)
            End Using
        End Using
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim activeListItems1 As Integer = ListView1.FocusedItem.Index
            Dim Bil_ID As String = ListView1.Items(activeListItems1).SubItems(2).Text
            ' Uses the default instance of the preview form and builds the same query as
            ' BuildReceiptReport inline. No Chk_15 check or empty-result exception runs on this
            ' path.
            With frm_Repot_Print_Preview
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                Dim query As String =
                    "SELECT FORMAT(h.Bil_Date,'dd MMMM yyyy','TH') AS Bil_dateTH," &
                    "h.*,l.*,p.*,d.*,s.* " &
                    "FROM TB_Bil_RCV h " &
                    "JOIN TB_BilS_in_Out l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID " &
                    "JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID " &
                    "JOIN TB_Dealer d ON d.DL_ID=h.Bil_DL_ID " &
                    DocumentShopJoin("RCV", "h.Bil_Shop_ID", "h.Bil_ID", "s") & " " &
                    "WHERE h.Bil_ID=@bill AND l.BilS_Qty_in>0 " &
                    "AND EXISTS(SELECT 1 FROM tb_User_Account a WHERE a.Username=@actor AND a.Status=N'ทำงาน' AND (a.Shop_ID=h.Bil_Shop_ID OR a.Chk_12=N'1')) " &
                    "ORDER BY l.BilS_Prd_ID,l.BilS_PriceC,l.BilS_SN"
                Dim report As New Report_Print_Preview_RCV
                Dim dte = M_Print_Serial.ReadSerialPrintData(query, "BilS_Qty_in", "BilS_PriceC", "@bill", Bil_ID, "@actor", Frm_main.Lbl_Username.Text)
                report.DataSource = dte
                .ReportViewer_PrintPreview.ReportSource = report

                'Refresh the viewer
                .ReportViewer_PrintPreview.RefreshReport()

                'Display the form
                .ShowDialog()
            End With

        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Export_Excel.Enabled = True
            Dim activeListItems1 As Integer = ListView1.FocusedItem.Index
            ' When ConfigureSerialDocumentMenu returns True, the handler returns at once and
            ' leaves Btn_Open_Bill and Btn_Print_Preview as that call set them, so the permission
            ' logic below does not change them.
            If ListView1.Items(activeListItems1).SubItems(2).Text.Trim <> "" AndAlso
               ConfigureSerialDocumentMenu("RCV", ListView1.Items(activeListItems1).SubItems(2).Text.Trim(), Btn_Open_Bill, Btn_Print_Preview) Then
                Exit Sub
            End If
            ' Print Preview needs only a bill ID, while Open Bill also needs Chk_11 = "1" on the
            ' user's account.
            If ListView1.Items(activeListItems1).SubItems(2).Text <> "" Then
                Btn_Print_Preview.Enabled = True

                Sql = "select * from tb_User_Account where Username='" & Quote_Sql(Frm_main.Lbl_Username.Text) & "'"
                Dim dtpermiss As DataTable = cmd_excuteTeDataTable()
                If dtpermiss.Rows(0).Item("Chk_11") = "1" Then
                    Btn_Open_Bill.Enabled = True
                Else
                    Btn_Open_Bill.Enabled = False
                End If
            Else
                Btn_Open_Bill.Enabled = False
                Btn_Print_Preview.Enabled = False
            End If
        Else
            ' With no selection all three commands are disabled, Export included.
            Btn_Open_Bill.Enabled = False
            Btn_Print_Preview.Enabled = False
            Btn_Export_Excel.Enabled = False
        End If
    End Sub

    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        ' The export runs only when the user confirms the dialog, and Export_To_Excel reads the
        ' chosen FileName.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Call Export_To_Excel()
        End If
    End Sub

    Private Sub Export_To_Excel()
        Dim excelApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim workBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim workSheet1 As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
            ' An empty FileName ends the export before Excel is started.
            If SaveFileDialog1.FileName = "" Then
                Exit Sub
            End If

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' Code to export items from ListView to Excel
            excelApp = New Microsoft.Office.Interop.Excel.Application()
            excelApp.Workbooks.Add()

            workBook = excelApp.ActiveWorkbook
            workSheet1 = workBook.ActiveSheet

            Dim row = 1
            Dim col = 1
            ' Row 1 holds the headers, one cell per ListView column.
            For b As Integer = 0 To ListView1.Columns.Count - 1
                workSheet1.Cells(1, col) = ListView1.Columns(b).Text.ToString
                col += 1
            Next

            'Export row and column from ListView to Excel

            For i = 0 To ListView1.Items.Count - 1
                'Export row 
                workSheet1.Cells(i + 2, 1) = ListView1.Items.Item(i).Text.ToString
                'Export column
                workSheet1.Cells(i + 2, 2) = ListView1.Items.Item(i).SubItems(1).Text
                ' Each ListView item i goes to sheet row i + 2, e.g. the first item lands in row
                ' 2, filling cells 1 to 7 from its text and SubItems 1 to 6. The summary row is
                ' exported as the last row.
                workSheet1.Cells(i + 2, 3) = ListView1.Items.Item(i).SubItems(2).Text
                workSheet1.Cells(i + 2, 4) = ListView1.Items.Item(i).SubItems(3).Text
                workSheet1.Cells(i + 2, 5) = ListView1.Items.Item(i).SubItems(4).Text
                workSheet1.Cells(i + 2, 6) = ListView1.Items.Item(i).SubItems(5).Text
                workSheet1.Cells(i + 2, 7) = ListView1.Items.Item(i).SubItems(6).Text
            Next

            'Save the Workbook and quit the Excel Application
            workBook.SaveAs(SaveFileDialog1.FileName)
            ' Excel closes its workbooks and quits before the COM wrappers are released, worksheet
            ' first, then workbook, then application.
            excelApp.Workbooks.Close()
            excelApp.Quit()


            'release com object
            releaseObject(workSheet1)
            releaseObject(workBook)
            releaseObject(excelApp)
            excelApp = Nothing
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ" & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
        Catch ex As Exception
            ' On any failure Quit_Excel receives the objects created so far, any of which may
            ' still be Nothing, with releaseObject as the release callback.
            Quit_Excel(excelApp, workBook, workSheet1, AddressOf releaseObject)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            msg_confirm(ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' ReleaseComObject drops this wrapper's reference to the COM object, and any failure
            ' is caught so the caller can go on releasing the other objects.
            Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Finally forces a garbage collection whether or not the release succeeded.
            GC.Collect()
        End Try
    End Sub
End Class
