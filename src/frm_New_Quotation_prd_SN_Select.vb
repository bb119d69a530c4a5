' Lets the user pick one product's serial number and hand it to the quotation serial form. Each
' change of the search text re-queries tb_Product_Serieal for the current shop and product and
' refills ListView1. Double-clicking a row rechecks that the serial is still in RECIVE status,
' then adds it to frm_New_Quotation_prd_SN's ListView1 unless that serial is already listed, and
' closes this picker. Both lists keep the serial in column 3, and the duplicate test depends on
' that.
Imports DevExpress.XtraEditors

Public Class frm_New_Quotation_prd_SN_Select
    '''คำสั่งให้ 2 บรรทัดเป็นสีต่างกัน ที่  ListView1 เดี๋ยวใช้สุดๆ ลืมแน่ๆ ***** 
    Friend Sub Color_Lisistview1()
        ' Rows are coloured in pairs, so the bound is Count - 2. With 5 rows, i runs 0 and 2,
        ' colouring rows 0 to 3 and leaving row 4 as it was; with 0 or 1 rows the loop does not
        ' run.
        Dim ListView_nu As Integer = ListView1.Items.Count - 2
        For i As Integer = 0 To ListView_nu Step 2
            ListView1.Items.Item(i).BackColor = Color.White
            ListView1.Items.Item(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Dim i As Integer
        ' FocusedItem is the double-clicked row; its columns 1 to 3 hold the product ID, name and
        ' serial.
        i = ListView1.FocusedItem.Index
        Dim pid As String = ListView1.Items.Item(i).SubItems.Item(1).Text
        Dim prd_name As String = ListView1.Items.Item(i).SubItems.Item(2).Text
        Dim prd_sn As String = ListView1.Items.Item(i).SubItems.Item(3).Text
        Dim Main_frm_New_Quotation_prd_SN As frm_New_Quotation_prd_SN
        ' Uses the default instance of the quotation serial form.
        Main_frm_New_Quotation_prd_SN = frm_New_Quotation_prd_SN
        ' Checks the serial again when it is chosen, so one no longer in RECIVE status since the
        ' list was filled is refused.
        Sql = "Select Count (*) from tb_Product_Serieal where prd_SN='" & Replace(prd_sn, "'", "''") & "' AND Prd_ID='" & Replace(pid, "'", "''") & "' AND Prd_SN_Status='RECIVE'"
        If cmd_excuteScalar() > 0 Then
            ' Case-insensitive search for the serial in the target list; Nothing means it is not
            ' listed yet.
            Dim itemx As ListViewItem = Main_frm_New_Quotation_prd_SN.ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) String.Equals(lv.SubItems(3).Text, prd_sn, StringComparison.OrdinalIgnoreCase))
            If Main_frm_New_Quotation_prd_SN.ListView1.Items.Count = 0 Then
                ''''update serial item
                Dim item(4) As String
                item(0) = Main_frm_New_Quotation_prd_SN.ListView1.Items.Count + 1
                item(1) = Main_frm_New_Quotation_prd_SN.Txt_Prd_Id.Text
                item(2) = Main_frm_New_Quotation_prd_SN.Txt_Prd_Name.Text
                item(3) = prd_sn.ToString()
                Dim itx As ListViewItem
                itx = New ListViewItem(item)
                Main_frm_New_Quotation_prd_SN.ListView1.Items.Add(itx)

            ElseIf itemx Is Nothing Then

                Dim item(4) As String
                item(0) = Main_frm_New_Quotation_prd_SN.ListView1.Items.Count + 1
                item(1) = Main_frm_New_Quotation_prd_SN.Txt_Prd_Id.Text
                item(2) = Main_frm_New_Quotation_prd_SN.Txt_Prd_Name.Text
                item(3) = prd_sn.ToString()
                Dim itx As ListViewItem
                itx = New ListViewItem(item)
                Main_frm_New_Quotation_prd_SN.ListView1.Items.Add(itx)

            Else
                msg_confirm("หมายเลขซีเรียลนี้มีในรายการแล้ว (ซ้ำ) ! ", "แจ้งเตือน")
                Exit Sub
            End If

        Else
            msg_confirm("รายการสินค้า  " & prd_name & " ไม่พบหมายเลข Serial นี้  หรือ อาจมีการขายไปแล้ว !", "แจ้งเตือน")
            Exit Sub
        End If

        Main_frm_New_Quotation_prd_SN.Color_Listview1()

        Main_frm_New_Quotation_prd_SN = Nothing
        Me.Close()

    End Sub

    Private Sub txt_Scan_Barcode_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' Runs on each keystroke. The LIKE pattern matches the text anywhere in the serial, so an
        ' empty box lists every serial of the product in this shop.
        Sql = "select * from tb_Product_Serieal where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND Prd_ID='" & Replace(Lbl_Prd_ID.Text, "'", "''") & "' AND prd_SN like '%" & Replace(txt_Search.Text, "'", "''") & "%'"
        Dim ds As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        Dim i As Integer
        For i = 0 To ds.Rows.Count - 1
            Dim itemx As ListViewItem

            Dim item(5) As String
            ' Row numbers start at 1 and follow the order in which the query returns rows.
            item(0) = ListView1.Items.Count + 1
            item(1) = (ds.Rows(i).Item("Prd_ID"))
            item(2) = ds.Rows(i).Item("prd_Name")
            item(3) = ds.Rows(i).Item("prd_SN")
            item(4) = ds.Rows(i).Item("prd_SN_Status")

            itemx = New ListViewItem(item)
            ListView1.Items.Add(itemx)
        Next
        Color_Lisistview1()
    End Sub
End Class
