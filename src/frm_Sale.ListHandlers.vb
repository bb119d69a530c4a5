' Drives the sale bill list on frm_Sale: searching and filtering bills into ListView1, finding
' bills by product serial in ListView2, cancelling, restoring, deleting and exporting bills, and
' checking their customer IDs. Every database call goes through Sl_Command, which opens the
' connection and binds name/value pairs; Sl_Execute runs updates and deletes, and Sl_Table runs
' queries. Pick_Bill copies the focused row's bill ID, customer ID and status into the form fields
' SA_ID, Cus_ID and Status_Bill, which the menu handlers read afterwards. Most handlers that
' change a bill end by rerunning Search_data_bill. The red back color set by the customer-ID check
' is what the name fix and the bulk delete later select on.
Imports System.Data.SqlClient

''' <summary>
''' Handlers of the sale bill list: filters, the bill menus (cancel, restore, delete, export) and
''' the customer-ID checks.
''' </summary>
Partial Public Class frm_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This text is both the placeholder and a marker: Search_data_bill treats a box holding
    ''' exactly this text as empty, and the focus handlers swap it in and out.
    ''' </summary>
    Private Const Search_Hint As String = "เลขที่บิล/ชื่อลูกค้า เบอร์โทรศัพท์"

    Private Function Sl_Command(text As String, args() As Object) As SqlCommand
        connect()
        ' The command uses Cn when the setting Swicht_ConnectionString_Control is empty, and Cn2
        ' otherwise.
        Dim c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        For i = 0 To args.Length - 1 Step 2
            c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Return c
    End Function

    Private Function Sl_Execute(text As String, ParamArray args() As Object) As Integer
        Using c = Sl_Command(text, args)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' A query with no matching rows gives an empty table, not Nothing, so callers can loop over
    ''' Rows directly.
    ''' </summary>
    Private Function Sl_Table(text As String, ParamArray args() As Object) As DataTable
        Dim Tb As New DataTable
        Using da As New SqlDataAdapter(Sl_Command(text, args))
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    ''' <summary>The focused bill's ID, customer and status (columns 2, 3 and 11).</summary>
    Private Function Pick_Bill() As Boolean
        ' With no focused row this shows an error and returns False, and SA_ID, Cus_ID and
        ' Status_Bill keep their earlier values.
        If ListView1.FocusedItem Is Nothing Then msg_error("กรุณาเลือกรายการบิลขาย !", "ผิดพลาด") : Return False
        ' These subitem indexes follow the column order built in Search_data_bill: 2 is SA_ID, 3
        ' is Cus_ID and 11 is SA_Status.
        SA_ID = ListView1.FocusedItem.SubItems(2).Text
        Cus_ID = ListView1.FocusedItem.SubItems(3).Text
        Status_Bill = ListView1.FocusedItem.SubItems(11).Text
        Return True
    End Function

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' The check for a focused row keeps Pick_Bill from showing its error while the selection
        ' is being cleared.
        If ListView1.FocusedItem IsNot Nothing Then Pick_Bill()
    End Sub

    Private Sub ListView1_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseClick
        If ListView1.FocusedItem IsNot Nothing Then Pick_Bill()
    End Sub

    ''' <summary>An open bill (NEW, DELIVERY NOTE) goes back to the sale screen; others show their detail.</summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If Not Pick_Bill() Then Return
        ' The status match is exact and case-sensitive; any other status opens the detail view.
        If Status_Bill = "NEW" OrElse Status_Bill = "DELIVERY NOTE" Then Get_Tofrm_New_Sale() Else GetData_totexbox()
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The context menu stays closed when no row has focus.
        e.Cancel = ListView1.FocusedItem Is Nothing
    End Sub

    Private Sub frm_Sale_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ListView1.Items.Clear() : ListView2.Items.Clear()
    End Sub

#Region "Filters"
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        PlaySoundEffect_Click()
        Search_data_bill()
    End Sub

    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles ComboBox_Status.SelectedIndexChanged, ComboBox_Username.SelectedIndexChanged
        ' The Visible check skips the searches fired while the form's load sets the status and
        ' user combos.
        If Visible Then Search_data_bill()
    End Sub

    Private Sub ComboBox_Username_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox_Username.KeyPress
        ' Every typed key is swallowed, so the user filter changes only through the list or
        ' through code.
        e.Handled = True
    End Sub

    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        If txt_Search.Text = Search_Hint Then txt_Search.Text = ""
    End Sub

    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        If txt_Search.Text.Trim = "" Then txt_Search.Text = Search_Hint
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True : Search_data_bill()
    End Sub

    Private Sub Chk_SN_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_SN_Show.CheckedChanged
        ' A width of 0 hides the serial panel.
        GroupControl2_Serial.Width = If(Chk_SN_Show.Checked, 500, 0)
    End Sub

    Private Sub Btn_search_Serial_Click(sender As Object, e As EventArgs) Handles Btn_search_Serial.Click
        ListView2.Items.Clear()
        ' The serial text is wrapped in % for a contains match, so an empty box lists every serial
        ' of the shop. The join matches on both SA_ID and Shop_ID.
        Dim Tb As DataTable = Sl_Table("select S.SA_Date,P.SA_ID,P.Prd_ID,P.Prd_Name,P.Prd_SN from tb_Sale_Prd_serieal P inner join tb_Sale S on S.SA_ID=P.SA_ID AND S.Shop_ID=P.Shop_ID where P.Shop_ID=@Shop_ID AND P.Prd_SN like @Prd_SN order by P.SA_ID",
                                       "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Prd_SN", "%" & Txt_search_Serial.Text.Trim & "%")
        For Each r As DataRow In Tb.Rows
            ' The first column is the count before the add plus one, so numbering starts at 1.
            ListView2.Items.Add(New ListViewItem({(ListView2.Items.Count + 1).ToString, r("SA_Date").ToString, r("SA_ID").ToString, r("Prd_ID").ToString, r("Prd_Name").ToString, r("Prd_SN").ToString}))
        Next
    End Sub

    Private Sub Txt_search_Serial_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_search_Serial.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True : Btn_search_Serial_Click(sender, e)
    End Sub

    Private Sub ListView2_Click(sender As Object, e As EventArgs) Handles ListView2.Click
        If ListView2.SelectedItems.Count = 0 Then Return
        ' The serial row's bill ID (subitem 2) is looked up among the rows now in ListView1; a
        ' bill left out by the current filters is not selected.
        Dim Bill = ListView1.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.SubItems(2).Text = ListView2.SelectedItems(0).SubItems(2).Text)
        If Bill Is Nothing Then Return
        Bill.Selected = True : Bill.Focused = True : Bill.EnsureVisible()
    End Sub
#End Region

#Region "Canceled bills"
    Private Sub Btn_Canceled_Click(sender As Object, e As EventArgs) Handles Btn_Canceled.Click
        If Not Pick_Bill() Then Return
        ' Only a NEW bill can be cancelled.
        If Status_Bill <> "NEW" Then msg_error("ยกเลิกได้เฉพาะบิลสถานะ NEW เท่านั้น !", "ผิดพลาด") : Return
        If confirm("คุณต้องการยกเลิกบิล " & SA_ID & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' Only the header status changes; the bill's lines stay in the database.
        Sl_Execute("Update tb_Sale Set SA_Status='Canceled' where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", SA_ID)
        Search_data_bill()
    End Sub

    Private Sub Btn_Show_Canceled_Click(sender As Object, e As EventArgs) Handles Btn_Show_Canceled.Click
        ComboBox_Status.Text = "Canceled"
        Search_data_bill()
    End Sub

    Private Sub Btn_Return_CanceledTO_New_Click(sender As Object, e As EventArgs) Handles Btn_Return_CanceledTO_New.Click
        If Not Pick_Bill() Then Return
        If Status_Bill <> "Canceled" Then msg_error("รายการนี้ไม่ใช่บิลที่ถูกยกเลิก !", "ผิดพลาด") : Return
        ' A restored bill always goes back to NEW, whatever its status was before it was
        ' cancelled.
        Sl_Execute("Update tb_Sale Set SA_Status='NEW' where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", SA_ID)
        Search_data_bill()
    End Sub

    ''' <summary>Removes every canceled bill of the shop with its lines, packages and serial links.</summary>
    Private Sub Btn_Delete_Sale_Bill_Cancled_Click(sender As Object, e As EventArgs) Handles Btn_Delete_Sale_Bill_Cancled.Click
        If confirm("คุณต้องการลบบิลที่ถูกยกเลิก (Canceled) ทั้งหมดออกจากระบบ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' Every canceled bill of the shop is removed, including bills outside the current date and
        ' search filters. The IDs are read in full before any delete runs.
        For Each r As DataRow In Sl_Table("select SA_ID from tb_Sale where Shop_ID=@Shop_ID AND SA_Status='Canceled'", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text).Rows
            Delete_Bill(r(0).ToString)
        Next
        Search_data_bill()
    End Sub

    ''' <summary>
    ''' Lines, packages and serial links are deleted before the tb_Sale header. tb_Sale_Detail_PK is
    ''' matched on SA_ID only.
    ''' </summary>
    Private Sub Delete_Bill(Bill As String)
        Dim Shop As String = Frm_main.StatusLbl_Shop_ID.Text
        Sl_Execute("delete from tb_Sale_Detail where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", Bill)
        Sl_Execute("delete from tb_Sale_Detail_PK where SA_ID=@SA_ID", "@SA_ID", Bill)
        Sl_Execute("delete from tb_Sale_Prd_serieal where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", Bill)
        Sl_Execute("delete from tb_Sale where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", Bill)
    End Sub

    Private Sub Btn_Export_To_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_To_Excel.Click
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim excel As New Microsoft.Office.Interop.Excel.Application()
        excel.Workbooks.Add(System.Reflection.Missing.Value)
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = excel.ActiveWorkbook
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.ActiveSheet
        ' Excel cells are 1-based, with headers in row 1 and data from row 2. A row with fewer
        ' subitems than columns leaves the extra cells blank.
        For c = 0 To ListView1.Columns.Count - 1
            worksheet.Cells(1, c + 1) = ListView1.Columns(c).Text
            For r = 0 To ListView1.Items.Count - 1
                If c < ListView1.Items(r).SubItems.Count Then worksheet.Cells(r + 2, c + 1) = ListView1.Items(r).SubItems(c).Text
            Next
        Next
        workbook.SaveAs(SaveFileDialog1.FileName)
        excel.Workbooks.Close()
        excel.Quit()
        msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
    End Sub
#End Region

#Region "Customer ID checks"
    ''' <summary>Marks red the bills whose customer ID is not in tb_Customer.</summary>
    Private Sub Btn_Check_data_Cus_id_Click(sender As Object, e As EventArgs) Handles Btn_Check_data_Cus_id.Click
        ' The IDs of every customer, from any shop, go into a set, and the check is an exact
        ' string match.
        Dim Known As New HashSet(Of String)(Sl_Table("select Cus_ID from tb_Customer", New Object() {}).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
        Dim n As Integer = 0
        For Each Bill As ListViewItem In ListView1.Items
            ' Every row is repainted, which replaces the alternating yellow from Search_data_bill
            ' with white or red.
            Bill.BackColor = If(Known.Contains(Bill.SubItems(3).Text), Color.White, Color.Red)
            If Bill.BackColor = Color.Red Then n += 1
        Next
        msg_ok("พบบิลที่รหัสลูกค้าไม่มีในระบบ " & n & " รายการ", "ตรวจสอบ")
    End Sub

    ''' <summary>For the red bills, takes the customer ID of the customer with the same name.</summary>
    Private Sub Btn_Reset_Chang_insert_Name_Click(sender As Object, e As EventArgs) Handles Btn_Reset_Chang_insert_Name.Click
        ' Each red row's name (subitem 4) is matched against Cus_Name_Last, and the first match
        ' wins. Otherwise the ID typed in txt_Cus_New_ID is used, but only if that box is shown;
        ' with neither, the row stays red.
        For Each Bill As ListViewItem In ListView1.Items.Cast(Of ListViewItem).Where(Function(i) i.BackColor = Color.Red)
            Dim Tb As DataTable = Sl_Table("select Cus_ID from tb_Customer where Cus_Name_Last=@Cus_Name", "@Cus_Name", Bill.SubItems(4).Text)
            Dim New_ID As String = If(Tb.Rows.Count > 0, Tb.Rows(0)(0).ToString, If(txt_Cus_New_ID.Visible, txt_Cus_New_ID.Text.Trim, ""))
            If New_ID = "" Then Continue For
            Sl_Execute("Update tb_Sale Set Cus_ID=@Cus_ID where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Cus_ID", New_ID, "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", Bill.SubItems(2).Text)
            ' The row is updated in place and turns white, so a later Btn_Delete_ALL skips it.
            Bill.SubItems(3).Text = New_ID : Bill.BackColor = Color.White
        Next
    End Sub

    Private Sub Btn_OPen_new_Cusid_Click(sender As Object, e As EventArgs) Handles Btn_OPen_new_Cusid.Click
        txt_Cus_New_ID.Visible = True : txt_Cus_New_ID.Enabled = True
        txt_Cus_New_ID.Select()
    End Sub

    Private Sub Btn_Delet_Bil_ID_Click(sender As Object, e As EventArgs) Handles Btn_Delet_Bil_ID.Click
        If Not Pick_Bill() Then Return
        If confirm("คุณต้องการลบบิล " & SA_ID & " ออกจากระบบ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        Delete_Bill(SA_ID)
        ' The row is removed without a new search, so the running numbers in column 0 keep their
        ' old values.
        ListView1.FocusedItem.Remove()
    End Sub

    Private Sub Btn_Delete_ALL_Click(sender As Object, e As EventArgs) Handles Btn_Delete_ALL.Click
        ' ToList takes a snapshot, so removing items inside the loop does not disturb the
        ' enumeration.
        Dim Red = ListView1.Items.Cast(Of ListViewItem).Where(Function(i) i.BackColor = Color.Red).ToList
        If Red.Count = 0 OrElse confirm("คุณต้องการลบบิลสีแดง " & Red.Count & " รายการออกจากระบบ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        For Each Bill In Red
            Delete_Bill(Bill.SubItems(2).Text)
            Bill.Remove()
        Next
    End Sub
#End Region

#Region "Bills"
    ''' <summary>
    ''' The shop's sale bills dated within DateTimePicker1-2, narrowed by status, user and the search
    ''' text (bill number, customer name or phone); "ทั้งหมด" and the hint text mean any.
    ''' </summary>
    Friend Sub Search_data_bill()
        ' A box holding the hint counts as empty, which gives the pattern "%%" and matches every
        ' bill ID.
        Dim Text As String = If(txt_Search.Text = Search_Hint, "", txt_Search.Text.Trim)
        ' Dates are compared by their date part with both ends inclusive. "ทั้งหมด" for status or
        ' user, or an empty user, turns that filter off. The left join keeps bills whose customer
        ' is missing, with a null name and phone.
        Dim Tb As DataTable = Sl_Table("select S.*, C.Cus_Name_Last, C.Cus_Phone from tb_Sale S left join tb_Customer C ON S.Cus_ID=C.Cus_ID where S.Shop_ID=@Shop_ID AND CAST(S.SA_Date AS date) Between @Date1 AND @Date2" &
            " AND (@Status=N'ทั้งหมด' OR S.SA_Status=@Status) AND (@User=N'ทั้งหมด' OR @User='' OR S.User_Name=@User) AND (S.SA_ID like @Text OR C.Cus_Name_Last like @Text OR C.Cus_Phone like @Text) order by S.SA_Date, S.SA_ID",
            "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Date1", DateTimePicker1.Value.Date, "@Date2", DateTimePicker2.Value.Date, "@Status", ComboBox_Status.Text, "@User", ComboBox_Username.Text, "@Text", "%" & Text & "%")
        ListView1.Items.Clear()
        For Each r As DataRow In Tb.Rows
            ' N parses with Val, so a null gives 0.00 and 1234.5 gives "1,234.50". D shows dates
            ' as dd/MM/yyyy and passes any other value through unchanged.
            Dim N As Func(Of String, String) = Function(c) Val(r(c).ToString).ToString("#,##0.00")
            Dim D As Func(Of String, String) = Function(c) If(IsDate(r(c)), CDate(r(c)).ToString("dd/MM/yyyy"), r(c).ToString)
            Dim Total As Double = Val(r("S_Ex_vat").ToString) + Val(r("S_Vat").ToString)
            ' Owed is Total minus cash received minus credit received plus SA_Ton_Money, floored
            ' at zero. Example: 1,000 + 70 VAT gives 1,070; with 500 received and Ton 30, that is
            ' 1,070 − 500 + 30 = 600.
            Dim Owed As Double = Math.Max(0, Total - Val(r("SA_Recive_Money").ToString) - Val(r("SA_Rv_Credit_Money").ToString) + Val(r("SA_Ton_Money").ToString))
            ' This column order sets the subitem indexes used across the form. Column 7 is the
            ' line discount plus the bill discount, and rows alternate white and light yellow by
            ' the count before the add.
            ListView1.Items.Add(New ListViewItem({(ListView1.Items.Count + 1).ToString, D("SA_Date"), r("SA_ID").ToString, r("Cus_ID").ToString, r("Cus_Name_Last").ToString, N("SA_Qty"), N("SA_Total_Sale"),
                (Val(r("SA_Discount").ToString) + Val(r("SA_Discou_Bill").ToString)).ToString("#,##0.00"), N("S_Ex_vat"), N("S_Vat"), Total.ToString("#,##0.00"), r("SA_Status").ToString,
                N("SA_Recive_Money"), N("SA_Rv_Credit_Money"), N("SA_Ton_Money"), D("SA_Pay_Date"), r("Cus_Phone").ToString, D("Receipet_Date"), N("SA_Discount"), N("SA_Discou_Bill"),
                r("User_Name").ToString, Owed.ToString("#,##0.00"), r("PO_Number").ToString, D("PO_Date_RV"), N("E_Point"), N("U_Point")}) With {.BackColor = If(ListView1.Items.Count Mod 2 = 0, Color.White, Color.LightYellow)})
        Next
    End Sub

    ''' <summary>Shows the focused bill in frm_Sale_Detail: a BILLING bill can take its money there, a paid one be printed again.</summary>
    Private Sub GetData_totexbox()
        If Not Pick_Bill() Then Return
        With frm_Sale_Detail
            .Load_Bill(SA_ID)
            ' The confirm button appears only for BILLING, so any other status opens the detail
            ' view read-only.
            .Btn_Confirm.Visible = Status_Bill = "BILLING"
            .Btn_Return_Bill.Visible = False
            ' No new search runs after the dialog closes, unlike the return path below.
            .ShowDialog()
        End With
    End Sub

    ''' <summary>Shows the focused RETURN bill in frm_Sale_Detail, where its goods go back to stock.</summary>
    Private Sub GetData_frm_Sale_Detail_Return_Bill()
        If Not Pick_Bill() Then Return
        With frm_Sale_Detail
            .Load_Bill(SA_ID)
            ' Confirm and preview are hidden here and only the return button is shown.
            .Btn_Confirm.Visible = False : .Btn_Preview.Visible = False : .Btn_Return_Bill.Visible = True
            .ShowDialog()
        End With
        ' The search reruns after the dialog closes so that the list picks up any status change
        ' made there.
        Search_data_bill()
    End Sub
#End Region

End Class
