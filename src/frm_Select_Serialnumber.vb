''' <summary>
''' Lets the user pick serial numbers of one product at the current shop and pushes the checked ones
''' into whichever parent bill form opened this dialog, chosen by matching the form's caption to the
''' sale-bill or transfer-bill title. Search_Serial reads the shop ID from that parent, queries the
''' stock serial view and fills ListView1, relabelling serials with an open claim so they no longer
''' show the received status "รับเข้า". Btn_OK_Click only accepts checked rows carrying that status,
''' asks for confirmation, then calls ApplySelectedSaleSerials or ApplySelectedTransferSerials.
''' Txt_Prd_ID, the price labels and Lbl_Unit must be filled before the search or OK runs.
''' </summary>
Public Class frm_Select_Serialnumber
    Dim Count_ad As Integer
    Dim Prd_SN_check, Prd_SN_status As String
    Private Sub frm_Select_Serialnumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_Search_Serial.Text = ""
        Txt_Search_Serial.Focus()

        M_cd.Change_LANG_English()
    End Sub
    Private Sub Txt_Search_Serial_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Search_Serial.KeyPress
        ' Enter (character 13) runs the search and is marked handled so the text box does not
        ' process the key itself.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Serial()
        End If
    End Sub
    Friend Sub Search_Serial()
        Dim Shop_ID As String = ""

        ' The shop ID comes from the parent form named by the caption; if the caption matches
        ' neither title, Shop_ID stays empty and the query filters on an empty shop.
        If Me.Text = "เปิดบิลขายสินค้า" Then Shop_ID = frm_Bil_Sale_Ad.Txt_Shop_ID.Text
        If Me.Text = "เปิดบิลโอนสินค้า" Then Shop_ID = frm_Bil_Tranfer_Ad.Txt_Shop_ID1.Text

        ' With warranty features on, the CTE collects one row per serial that has a claim line in
        ' any of the three claim statuses, and the LEFT JOIN yields an empty claim column for
        ' serials without one. The other branch returns the same column set with an always-empty
        ' claim column, so the loop below needs no branch.
        If M_Stock_Read.WarrantyFeaturesEnabled(Nothing) Then
            ' Single quotes in every value are doubled before being placed inside the quoted
            ' literals, and the serial search text matches anywhere within PSN_SN.
            M_cd.Sql = "WITH cte AS (SELECT (BilS_SN) AS BilS_SN_Claim FROM TB_Bil_Claim_head_sub WHERE BilS_Status IN (N'ส่งเคลม',N'รับเคลม',N'เคลมลูกค้า') GROUP BY BilS_SN) 
               SELECT VPrd_SN.*, ISNULL(cte.BilS_SN_Claim, '')as BilS_SN_Claim 
               FROM View_Stock_Prd_SN VPrd_SN 
               LEFT JOIN cte ON VPrd_SN.PSN_SN = cte.BilS_SN_Claim Where VPrd_SN.Shop_ID='" & Shop_ID.Replace("'", "''") & "' AND VPrd_SN.P_ID='" & Txt_Prd_ID.Text.Replace("'", "''") & "' AND VPrd_SN.PSN_SN Like '%" & Txt_Search_Serial.Text.Replace("'", "''") & "%'"
        Else
            M_cd.Sql = "SELECT VPrd_SN.*,N'' AS BilS_SN_Claim FROM View_Stock_Prd_SN VPrd_SN WHERE VPrd_SN.Shop_ID='" & Shop_ID.Replace("'", "''") & "' AND VPrd_SN.P_ID='" & Txt_Prd_ID.Text.Replace("'", "''") & "' AND VPrd_SN.PSN_SN LIKE '%" & Txt_Search_Serial.Text.Replace("'", "''") & "%'"
        End If

        Dim DtS As DataTable = M_cd.cmd_excuteTeDataTable
        ListView1.Items.Clear()
        If DtS.Rows.Count > 0 Then
            For i = 0 To DtS.Rows.Count - 1
                Dim lstp(3) As String
                ' The number column is the running row count, so the first row shows " 1"; the
                ' list was just cleared, so this equals i + 1.
                lstp(0) = " " & ListView1.Items.Count + 1
                lstp(1) = DtS.Rows(i).Item("PSN_SN").ToString()
                lstp(2) = DtS.Rows(i).Item("PSN_Status").ToString()
                Dim Litm As New ListViewItem(lstp)
                ListView1.Items.Add(Litm)
                ' Rows alternate white and light yellow: even i (rows 1, 3, 5 as displayed) white,
                ' odd i light yellow.
                If i Mod 2 = 0 Then For ix = 0 To ListView1.Columns.Count - 1 : Litm.SubItems(ix).BackColor = Color.White : Next
                If i Mod 2 <> 0 Then For ix = 0 To ListView1.Columns.Count - 1 : Litm.SubItems(ix).BackColor = Color.LightYellow : Next

                ' Items(i) is the item just added, because the list was cleared before the loop;
                ' turning off the item style lets the status cell keep its own colours.
                ListView1.Items(i).UseItemStyleForSubItems = False
                If DtS.Rows(i).Item("BilS_SN_Claim").ToString() = "" Then
                    If DtS.Rows(i).Item("PSN_Status").ToString() = "รับเข้า" Then
                        ListView1.Items(i).SubItems(2).ForeColor = Color.Blue
                    Else
                        ListView1.Items(i).SubItems(2).ForeColor = Color.Red
                    End If
                Else
                    ' A serial with an open claim has its status text replaced, so the OK handler
                    ' and both apply methods reject it because the text is no longer "รับเข้า".
                    ListView1.Items(i).SubItems(2).Text = "ส่งเคลม"
                    ListView1.Items(i).SubItems(2).ForeColor = Color.Red
                End If
            Next
        End If
    End Sub
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Count_ad = 0
        Prd_SN_check = ""
        Prd_SN_status = ""
        ' Unchecked rows are ignored; the first checked row without the received status stops the
        ' whole action and names that serial in the warning.
        For i = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Checked Then
                If ListView1.Items(i).SubItems(2).Text = "รับเข้า" Then
                    Count_ad += 1
                Else
                    Count_ad = 0
                    Prd_SN_check = ListView1.Items(i).SubItems(1).Text
                    Prd_SN_status = ListView1.Items(i).SubItems(2).Text
                    M_cd.msg_confirm("จำนวน หรือ Serial ( " & Prd_SN_check & " ) อยู่ในสถานะ " & Prd_SN_status & " ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
        Next
        ' Reached with zero when nothing is checked, since every checked row either counts or
        ' exits above.
        If Count_ad <= 0 Then M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน") : Exit Sub

        If M_cd.confirm("ข้อมูล Serial จำนวน ( " & Count_ad & " )  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' Any exception from the apply methods is shown and the dialog stays open; DialogResult.OK
        ' is set only when the chosen apply step finished.
        If Me.Text = "เปิดบิลขายสินค้า" Then
            Try
                ApplySelectedSaleSerials(frm_Bil_Sale_Ad)
            Catch ex As Exception
                M_cd.msg_confirm("ไม่สามารถเพิ่ม Serial ได้: " & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        ElseIf Me.Text = "เปิดบิลโอนสินค้า" Then
            Try
                ApplySelectedTransferSerials(frm_Bil_Tranfer_Ad)
            Catch ex As Exception
                M_cd.msg_confirm("ไม่สามารถเพิ่ม Serial สำหรับโอน: " & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End If

        DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Friend Sub ApplySelectedSaleSerials(sale As frm_Bil_Sale_Ad)
        Dim PrdId As String = Txt_Prd_ID.Text.Trim()
        Dim PriceS As Decimal
        ' A missing product ID, an unparsable price label or a negative price stops the sale
        ' before anything in the parent form changes.
        If PrdId = "" OrElse Not Decimal.TryParse(Lbl_PriceS.Text, PriceS) OrElse PriceS < 0 Then
            Throw New InvalidOperationException("รหัสสินค้าหรือราคาขายไม่ถูกต้อง")
        End If
        ' Pending cell edits are committed first so the row search and the quantity written below
        ' see the grid's current values.
        If Not sale.DataGridView1.EndEdit() Then
            Throw New InvalidOperationException("กรุณาตรวจข้อมูลในช่องที่กำลังแก้ไขก่อนเลือก Serial")
        End If

        ' Serials are compared ignoring case. An existing blank or duplicate serial in the sale
        ' list, in column 3, aborts the operation. existingSerialCount counts only lines whose
        ' product ID in column 1 matches this product.
        Dim existingSerials As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim existingSerialCount As Integer = 0
        For Each existing As ListViewItem In sale.ListView2.Items
            Dim existingSerial As String = existing.SubItems(3).Text.Trim()
            If existingSerial = "" OrElse Not existingSerials.Add(existingSerial) Then
                Throw New InvalidOperationException("รายการขายเดิมมี Serial ว่างหรือซ้ำ กรุณาตรวจสอบก่อนเพิ่ม")
            End If
            If String.Equals(existing.SubItems(1).Text.Trim(), PrdId, StringComparison.OrdinalIgnoreCase) Then
                existingSerialCount += 1
            End If
        Next

        Dim newSerials As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim newItems As New List(Of ListViewItem)()
        For Each checked As ListViewItem In ListView1.CheckedItems
            Dim serial As String = checked.SubItems(1).Text.Trim()
            If serial = "" OrElse checked.SubItems(2).Text <> "รับเข้า" Then
                Throw New InvalidOperationException("Serial ไม่พร้อมขาย: " & serial)
            End If
            If existingSerials.Contains(serial) OrElse Not newSerials.Add(serial) Then
                Throw New InvalidOperationException("Serial มีในรายการขายแล้วหรือเลือกซ้ำ: " & serial)
            End If
            ' New line numbers continue after the existing ones: with 3 lines already present, the
            ' first checked serial gets 4 and the next 5.
            newItems.Add(New ListViewItem(New String() {(sale.ListView2.Items.Count + newItems.Count + 1).ToString(), PrdId, Txt_Prd_Name.Text, serial, PriceS.ToString("#,##0.00")}))
        Next
        If newItems.Count = 0 Then
            Throw New InvalidOperationException("กรุณาเลือก Serial อย่างน้อยหนึ่งเลข")
        End If

        Dim saleRow As DataGridViewRow = Nothing
        ' Exactly zero or one grid row may hold this product ID in column 2; a second match aborts
        ' so the quantity is written to one unambiguous row.
        For Each row As DataGridViewRow In sale.DataGridView1.Rows
            If row.IsNewRow Then Continue For
            If String.Equals(Convert.ToString(row.Cells(2).Value).Trim(), PrdId, StringComparison.OrdinalIgnoreCase) Then
                If saleRow IsNot Nothing Then
                    Throw New InvalidOperationException("สินค้ารหัสนี้มีหลายแถวในรายการขาย กรุณาตรวจสอบก่อนเพิ่ม Serial")
                End If
                saleRow = row
            End If
        Next

        Dim createdRow As Boolean = False
        Dim oldRowValues As Object() = Nothing
        ' A snapshot of every cell value in the matched row lets the catch block restore it if a
        ' later step throws.
        If saleRow IsNot Nothing Then oldRowValues = saleRow.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value).ToArray()

        sale.ListView2.BeginUpdate()
        sale.DataGridView1.SuspendLayout()
        Try
            sale.ListView2.Items.AddRange(newItems.ToArray())
            If saleRow Is Nothing Then
                saleRow = sale.DataGridView1.Rows(sale.DataGridView1.Rows.Add())
                createdRow = True
                saleRow.Height = 28
                ' The new row's number is the count of real rows, which already includes this one:
                ' with 2 existing rows it gets 3.
                saleRow.Cells(1).Value = sale.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(row) Not row.IsNewRow)
                saleRow.Cells(2).Value = PrdId
                saleRow.Cells(3).Value = Txt_Prd_Name.Text
                saleRow.Cells(5).Value = Lbl_Unit.Text
                saleRow.Cells(6).Value = PriceS.ToString("#,##0.00")
                saleRow.Cells(8).Value = "0.00"
                saleRow.Cells(9).Value = "0.00"
                saleRow.Cells(10).Value = "0.00"
            End If
            ' Quantity is the product's serial count after adding, e.g. 2 existing serials plus 3
            ' checked gives "5.00".
            saleRow.Cells(4).Value = (existingSerialCount + newItems.Count).ToString("#,##0.00")
            sale.DataGridView1.CurrentCell = saleRow.Cells(4)
            sale.Calcultor_Total()
        Catch
            For Each inserted As ListViewItem In newItems
                If inserted.ListView Is sale.ListView2 Then sale.ListView2.Items.Remove(inserted)
            Next
            If createdRow AndAlso saleRow IsNot Nothing Then
                sale.DataGridView1.Rows.Remove(saleRow)
            ElseIf saleRow IsNot Nothing AndAlso oldRowValues IsNot Nothing Then
                For i As Integer = 0 To oldRowValues.Length - 1
                    saleRow.Cells(i).Value = oldRowValues(i)
                Next
            End If
            Throw
        Finally
            ' Layout and list drawing resume on both the success and the failure path.
            sale.DataGridView1.ResumeLayout()
            sale.ListView2.EndUpdate()
        End Try
    End Sub

    Friend Sub ApplySelectedTransferSerials(transfer As frm_Bil_Tranfer_Ad)
        Dim PriceC As Decimal
        ' Unlike the sale path, a negative cost is not rejected here, and blank or duplicate
        ' serials are passed on as they are for the transfer form to handle.
        If Not Decimal.TryParse(Lbl_PriceC.Text, PriceC) Then Throw New InvalidOperationException("ต้นทุนไม่ถูกต้อง")

        Dim selectedSerials As New List(Of String)()
        For Each checked As ListViewItem In ListView1.CheckedItems
            If checked.SubItems(2).Text <> "รับเข้า" Then
                Throw New InvalidOperationException("Serial ไม่พร้อมโอน: " & checked.SubItems(1).Text)
            End If
            selectedSerials.Add(checked.SubItems(1).Text)
        Next

        transfer.AddTransferSerialSelection(Txt_Prd_ID.Text, Txt_Prd_Name.Text, Lbl_Unit.Text, PriceC, selectedSerials)
    End Sub

    Private Sub frm_Select_Serialnumber_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ListView1.Items.Clear()
    End Sub

End Class
