' Filters the shop's product list in ListView1 and drives two side panels: stock-cut links in
' ListView2 and serial numbers in ListView3. Each panel opens when its check box is ticked.
' Ticking one of those boxes unticks the other filter boxes, whose own handlers then hide their
' panels, and reruns both searches. Pd_Command binds @Shop_ID plus name/value pairs, and
' Pd_Execute runs a statement and returns the affected row count. The link menu items act on the
' row selected in ListView2 (column 1 is the product, column 2 the linked product) and refresh the
' list afterwards.
Imports System.Data.SqlClient

''' <summary>
''' Handlers of the product list: filters, the side lists of stock-cut links (ListView2) and
''' serial numbers (ListView3), and the list menus.
''' </summary>
Partial Public Class frm_Product
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The arguments are a plain array of name/value pairs, so callers without a ParamArray pass an
    ''' array explicitly, or New Object() {} for none.
    ''' </summary>
    Private Function Pd_Command(text As String, args() As Object) As SqlCommand
        connect()
        Dim c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        For i = 0 To args.Length - 1 Step 2
            c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Return c
    End Function

    Private Function Pd_Execute(text As String, ParamArray args() As Object) As Integer
        ' The command is disposed after it runs, and the affected row count is returned so callers
        ' can tell when nothing matched.
        Using c = Pd_Command(text, args)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The product's stock-cut links, filtered by the link search box and status.</summary>
    Private Sub Search_Link()
        ' The combo index maps to a status: 0 gives "" (all), 1 "link", 2 "New" and 3 "Unit". A
        ' missing selection (-1) is clamped to 0.
        Dim Status As String = {"", "link", "New", "Unit"}(Math.Max(0, Combo_Status_Link.SelectedIndex))
        Dim Tb As New DataTable
        ' An empty @Status disables the status test through @Status=''. The search text is wrapped
        ' in % so it matches anywhere in the product ID, linked ID or linked name.
        Using da As New SqlDataAdapter(Pd_Command("select * from tb_Product_Link where Shop_ID=@Shop_ID AND (Prd_ID like @Text OR prd_ID_link like @Text OR prd_Name_link like @Text) AND (@Status='' OR prd_Status_Link=@Status) order by Prd_ID",
                                                  {"@Text", "%" & Txt_searchLink_Prd.Text.Trim & "%", "@Status", Status}))
            da.Fill(Tb)
        End Using
        ListView2.Items.Clear()
        For Each r As DataRow In Tb.Rows
            ListView2.Items.Add(New ListViewItem({(ListView2.Items.Count + 1).ToString, r("Prd_ID").ToString, r("prd_ID_link").ToString, r("prd_Name_link").ToString,
                                                 r("prd_Unit_link").ToString, r("prd_Amount_link").ToString, r("prd_Status_Link").ToString}))
        Next
    End Sub

    ''' <summary>The shop's products in ListView1, filtered by group, search text and the ticked filter box.</summary>
    Friend Sub Search_Product()
        ' Each ticked box appends one fixed AND clause; for example, low stock plus serial gives "
        ' AND Prd_Qty<=CAST(Prd_Low AS decimal(18,2)) AND Prd_SN='1'". The low-stock test casts
        ' Prd_Low so it compares as a number.
        Dim Filter As String = If(Chk_Prd_Low.Checked, " AND Prd_Qty<=CAST(Prd_Low AS decimal(18,2))", "") & If(Chk_Prd_Link.Checked, " AND Prd_Link=1", "") &
            If(Chk_Prd_SN.Checked, " AND Prd_SN='1'", "") & If(Chk_Open_Price_Sale_IF.Checked, " AND Prd_Open_Price_Sale_IF=1", "")
        Dim Tb As New DataTable
        ' The group entry ทั้งหมด maps to an empty @Grp, which the (@Grp='' OR ...) test treats as
        ' every group.
        Using da As New SqlDataAdapter(Pd_Command("select * from tb_Product where Shop_ID=@Shop_ID AND (@Grp='' OR Prd_Grp_Name=@Grp) AND (Prd_ID like @Text OR Prd_Name like @Text OR Prd_Detail like @Text)" & Filter & " order by Prd_ID",
                                                  {"@Grp", If(Combo_grp.Text = "ทั้งหมด", "", Combo_grp.Text), "@Text", "%" & txt_Search.Text.Trim & "%"}))
            da.Fill(Tb)
        End Using
        ListView1.Items.Clear()
        For Each r As DataRow In Tb.Rows
            ' Val turns missing or non-numeric values into 0. The derived columns are quantity
            ' times units per box, times cost and times sale; a quantity of 3 with 12 per box and
            ' a cost of 10 gives 36 and 30.00.
            Dim Qty As Double = Val(r("Prd_Qty").ToString), Inbox As Double = Val(r("Prd_QtyInbox").ToString), Cos As Double = Val(r("Prd_Cos").ToString), Sale As Double = Val(r("Prd_Sale").ToString)
            ListView1.Items.Add(New ListViewItem({(ListView1.Items.Count + 1).ToString, r("Prd_Date").ToString, r("Prd_ID").ToString, r("Prd_Name").ToString, r("Prd_Detail").ToString,
                Qty.ToString("#,##0.00"), r("Prd_Unit").ToString, Inbox.ToString("#,##0"), (Qty * Inbox).ToString("#,##0"), Cos.ToString("#,##0.00"), Sale.ToString("#,##0.00"),
                (Qty * Cos).ToString("#,##0.00"), (Qty * Sale).ToString("#,##0.00"), r("Prd_Grp_ID").ToString, r("Prd_Grp_Name").ToString, If(r("Prd_Srv").ToString = "1", "บริการ", "สินค้า"),
                r("Prd_Low").ToString, Val(r("Prd_Discount").ToString).ToString("#,##0.00"), Val(r("Prd_Point").ToString).ToString("#,##0.00"),
                If(r("Prd_Chk_Stock").ToString = "True", "หน่วยย่อยสุด(ใช้คำนวนสต็อก)", "หน่วย ลัง/แพ็ค"), If(r("Prd_SN").ToString = "1", "มี SerialNumber", "ไม่มี SerialNumber"),
                If(r("Prd_Open_Price_Sale_IF").ToString = "True", Chk_Open_Price_Sale_IF.Text, ""), Val(r("Prd_CosAVG").ToString).ToString("#,##0.00")}))
        Next
        ' Low-stock coloring is applied only while the low-stock filter is on.
        If Chk_Prd_Low.Checked Then Check_Amount_Low_Stock_Color()
    End Sub

    ''' <summary>Serial numbers of the shop in ListView3, filtered by the serial search box and status.</summary>
    Private Sub Search_SN()
        Dim Tb As New DataTable
        ' The status "" or "ALL" shows serials of every status.
        Using da As New SqlDataAdapter(Pd_Command("select * from tb_Product_Serieal where Shop_ID=@Shop_ID AND (Prd_ID like @Text OR Prd_SN like @Text OR prd_Name like @Text) AND (@Status IN ('','ALL') OR Prd_SN_Status=@Status) order by Prd_ID, Prd_SN",
                                                  {"@Text", "%" & Txt_Search_SN.Text.Trim & "%", "@Status", Combo_Status_SN.Text}))
            da.Fill(Tb)
        End Using
        ListView3.Items.Clear()
        For Each r As DataRow In Tb.Rows
            ListView3.Items.Add(New ListViewItem({(ListView3.Items.Count + 1).ToString, r("Prd_ID").ToString, r("prd_Name").ToString, r("Prd_SN").ToString, r("Prd_SN_Status").ToString}))
        Next
    End Sub

    Private Sub Chk_Prd_Link_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Prd_Link.CheckedChanged
        ' A width of 0 hides the panel. Unticking the box only hides it and skips the searches.
        GroupControl2.Width = If(Chk_Prd_Link.Checked, 600, 0)
        If Not Chk_Prd_Link.Checked Then Return
        ' Clearing the other boxes fires their own CheckedChanged handlers, which collapse their
        ' panels, so only one side panel stays open.
        Chk_Prd_Low.Checked = False : Chk_Prd_SN.Checked = False : Chk_Open_Price_Sale_IF.Checked = False
        Search_Product()
        Search_Link()
    End Sub

    Private Sub Chk_Prd_SN_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Prd_SN.CheckedChanged
        GroupControl3_Serial.Width = If(Chk_Prd_SN.Checked, 500, 0)
        If Not Chk_Prd_SN.Checked Then Return
        Chk_Prd_Low.Checked = False : Chk_Prd_Link.Checked = False : Chk_Open_Price_Sale_IF.Checked = False
        Search_Product()
        Search_SN()
    End Sub

    Private Sub Link_Filter_Changed(sender As Object, e As EventArgs) Handles Combo_Status_Link.SelectedIndexChanged, Txt_searchLink_Prd.TextChanged
        Search_Link()
    End Sub

    Private Sub SN_Filter_Changed(sender As Object, e As EventArgs) Handles Combo_Status_SN.SelectedIndexChanged, Txt_Search_SN.TextChanged
        Search_SN()
    End Sub

    Private Sub Combo_grp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_grp.SelectedIndexChanged
        ' Searching only while the form is visible keeps a group change made before the form is
        ' shown from querying.
        If Visible Then Search_Product()
    End Sub

    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3.Click
        PlaySoundEffect_Click()
        Txt_searchLink_Prd.Text = ""
        Combo_Status_Link.SelectedIndex = 0
        Search_Link()
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        If ListView1.SelectedItems.Count = 0 OrElse Not Chk_Prd_Link.Checked Then Return
        ' With the link panel open, clicking a product copies its ID into the link search, and
        ' that box's TextChanged reruns Search_Link.
        Txt_searchLink_Prd.Text = ListView1.SelectedItems(0).SubItems(2).Text
    End Sub

    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        txt_Search.SelectAll()
    End Sub

    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        txt_Search.Text = txt_Search.Text.Trim
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' Clearing the box reloads the unfiltered list.
        If txt_Search.Text = "" Then Search_Product()
    End Sub

    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        PlaySoundEffect_Click()
        If ListView1.SelectedItems.Count = 0 Then msg_error("กรุณาเลือก รายการ !", "ผิดพลาด") : Return
        Dim Prd_ID As String = ListView1.SelectedItems(0).SubItems(2).Text
        If confirm("คุณต้องการลบสินค้า " & ListView1.SelectedItems(0).SubItems(3).Text & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' The product's link rows are deleted first. If the product delete then affects no row, an
        ' error is shown and the list row stays.
        Pd_Execute("delete from tb_Product_Link where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Prd_ID", Prd_ID)
        If Pd_Execute("delete from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Prd_ID", Prd_ID) = 0 Then msg_error("ลบข้อมูล ไม่สำเร็จ !", "ผิดพลาด") : Return
        ListView1.SelectedItems(0).Remove()
        PlaySoundEffect_Delete()
    End Sub

#Region "List menu"
    Private Sub ToolStrip_print_Barcode_Click(sender As Object, e As EventArgs) Handles ToolStrip_print_Barcode.Click
        If ListView1.SelectedItems.Count = 0 Then msg_error("กรุณาเลือก รายการ !", "ผิดพลาด") : Return
        Using f As New frm_PrintBarcode_prd()
            f.LoadProduct(ListView1.SelectedItems(0).SubItems(2).Text, ListView1.SelectedItems(0).SubItems(3).Text)
            f.ShowDialog()
        End Using
    End Sub

    Private Sub ImportExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportExcelToolStripMenuItem.Click, ImportProductLinkFormExcelToolStripMenuItem.Click
        frm_Prd_Import_Excel.ShowDialog()
        Search_Product()
    End Sub

    Private Sub ExportExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportExcelToolStripMenuItem.Click
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim excel As New Microsoft.Office.Interop.Excel.Application()
        excel.Workbooks.Add()
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = excel.ActiveWorkbook
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.ActiveSheet
        ' Headers go in sheet row 1 and items from row 2, with 1-based cells. A column beyond an
        ' item's sub-item count leaves that cell blank.
        For c = 0 To ListView1.Columns.Count - 1
            worksheet.Cells(1, c + 1) = ListView1.Columns(c).Text
            For r = 0 To ListView1.Items.Count - 1
                If c < ListView1.Items(r).SubItems.Count Then worksheet.Cells(r + 2, c + 1) = ListView1.Items(r).SubItems(c).Text
            Next
        Next
        ' The workbook is saved to the chosen path before Excel is closed and quit.
        workbook.SaveAs(SaveFileDialog1.FileName)
        excel.Workbooks.Close()
        excel.Quit()
        msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
    End Sub

    Private Sub PointSetting_Click(sender As Object, e As EventArgs) Handles PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem.Click
        frm_Product_Setting.ShowDialog()
        Search_Product()
    End Sub
#End Region

#Region "Link menu"
    ''' <summary>
    ''' After showing the message, the method returns Nothing, so callers only have to test for
    ''' Nothing; Remove_Row_Click uses ?. for that.
    ''' </summary>
    Private Function Pick_Link() As ListViewItem
        If ListView2.SelectedItems.Count = 0 Then msg_error("กรุณาเลือก รายการเชื่อมโยง !", "ผิดพลาด") : Return Nothing
        Return ListView2.SelectedItems(0)
    End Function

    Private Sub ToolStrip_Open_Lis_Prd_Click(sender As Object, e As EventArgs) Handles ToolStrip_Open_Lis_Prd.Click
        Dim Link = Pick_Link()
        If Link Is Nothing Then Return
        ' The product is looked up only in the rows ListView1 currently shows, by the ID in column
        ' 2, so a product hidden by the filters is reported as not found.
        Dim Item = ListView1.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.SubItems(2).Text = Link.SubItems(1).Text)
        If Item Is Nothing Then msg_error("ไม่พบสินค้า " & Link.SubItems(1).Text & " ในรายการ !", "ผิดพลาด") : Return
        Item.Selected = True : Item.Focused = True
        Get_Listview_toTexbox()
    End Sub

    ''' <summary>Sets Prd_Link on exactly the products that have link rows.</summary>
    Private Sub Reset_Link_Click(sender As Object, e As EventArgs) Handles ResetเปนสนคาทมการเชอมโชงการตดสตอกToolStripMenuItem.Click
        ' One statement recomputes the flag for every product of the shop: 1 if it has any link
        ' row, otherwise 0.
        Pd_Execute("Update tb_Product Set Prd_Link=CASE WHEN Prd_ID IN (select Prd_ID from tb_Product_Link where Shop_ID=@Shop_ID) THEN 1 ELSE 0 END where Shop_ID=@Shop_ID", New Object() {})
        msg_ok("ปรับสถานะสินค้าที่มีการเชื่อมโยงการตัดสต็อก สำเร็จ", "สำเร็จ")
        Search_Product()
    End Sub

    Private Sub Remove_Row_Click(sender As Object, e As EventArgs) Handles ลบออกจากรายการToolStripMenuItem.Click
        ' This only removes the row from the display. The database is unchanged, so the next
        ' Search_Link shows it again.
        Pick_Link()?.Remove()
    End Sub

    Private Sub Remove_Link_Click(sender As Object, e As EventArgs) Handles เอาการเชอมโยงการตดสตอกออกToolStripMenuItem.Click
        Dim Link = Pick_Link()
        If Link Is Nothing OrElse confirm("คุณต้องการเอาการเชื่อมโยง " & Link.SubItems(2).Text & " ออก ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        Pd_Execute("delete from tb_Product_Link where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID AND prd_ID_link=@Link", "@Prd_ID", Link.SubItems(1).Text, "@Link", Link.SubItems(2).Text)
        ' Prd_Link is cleared only when the product has no link rows left; a product that had two
        ' links keeps the flag after one is removed.
        Pd_Execute("Update tb_Product Set Prd_Link=0 where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID AND Prd_ID NOT IN (select Prd_ID from tb_Product_Link where Shop_ID=@Shop_ID)", "@Prd_ID", Link.SubItems(1).Text)
        Search_Link()
    End Sub

    Private Sub Set_Link_Status(Status As String)
        Dim Link = Pick_Link()
        If Link Is Nothing Then Return
        ' The status is set on the single product/linked-product pair, using the same values
        ' ("Unit", "link") that Search_Link filters on.
        Pd_Execute("Update tb_Product_Link Set prd_Status_Link=@Status where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID AND prd_ID_link=@Link", "@Status", Status, "@Prd_ID", Link.SubItems(1).Text, "@Link", Link.SubItems(2).Text)
        Search_Link()
    End Sub

    Private Sub Set_Unit_Click(sender As Object, e As EventArgs) Handles ตงคาหนวยยอยสดใชนบสตอกToolStripMenuItem.Click
        Set_Link_Status("Unit")
    End Sub

    Private Sub Cancel_Unit_Click(sender As Object, e As EventArgs) Handles ยกเลกหนวยยอยสดไมใชนบสตอกToolStripMenuItem.Click
        Set_Link_Status("link")
    End Sub

    Private Sub Delete_Orphan_Links_Click(sender As Object, e As EventArgs) Handles ลบหมายเลขเชอมโยงทไมมหมายเลขหรอรายการสนคาในระบบToolStripMenuItem.Click
        If confirm("คุณต้องการลบหมายเลขเชื่อมโยงที่ไม่มีสินค้าในระบบ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' Removes every link whose product or linked product no longer exists in tb_Product for
        ' this shop, and reports the number of deleted rows.
        Dim n As Integer = Pd_Execute("delete from tb_Product_Link where Shop_ID=@Shop_ID AND (prd_ID_link NOT IN (select Prd_ID from tb_Product where Shop_ID=@Shop_ID) OR Prd_ID NOT IN (select Prd_ID from tb_Product where Shop_ID=@Shop_ID))", New Object() {})
        msg_ok("ลบหมายเลขเชื่อมโยง " & n & " รายการ", "สำเร็จ")
        Search_Link()
    End Sub
#End Region

End Class
