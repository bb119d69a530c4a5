' Runs a sale-bill entry form: products chosen in a separate picker land in DataGridView1, serial
' numbers sit in ListView2, and Calcultor_Total turns the grid into line amounts and bill totals
' under the chosen VAT mode. Grid edits, bill-discount typing, VAT-type changes and each confirmed
' row or serial removal end in Calcultor_Total, so the totals boxes show the last recalculation.
' Prd_ID and Prd_name are set by a cell click and read later by the product delete command. Saving
' checks fields, stock and prices in order, then passes the grand total to the payment dialog. The
' save button's caption decides between new-bill and edit-bill handling.
Partial Public Class frm_Bil_Sale_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Btn_Ad_Prd_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Prd.Click
        Adnew_Prd()
    End Sub

    Private Sub Btn_Ad_Prd2_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Prd2.Click
        Adnew_Prd()
    End Sub

    ''' <summary>
    ''' Shows the product picker modally under the wait cursor and passes it this form's shop id and
    ''' shop name. Both add-product buttons use this same path.
    ''' </summary>
    Private Sub Adnew_Prd()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        With frm_Product_Select
            .Text = "เปิดบิลขายสินค้า"
            .shop_id = Txt_Shop_ID.Text
            .Lbl_Shop_Name.Text = Txt_Shop_Name.Text
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The picker and bill list are used through their default instances, so their state lasts
    ''' beyond this form. Before closing, the form blanks the shop and staff fields and resets the
    ''' bill through Clear_TextBox. It then empties the picker's grid and re-runs the bill list's
    ''' search.
    ''' </summary>
    Private Sub frm_Bil_Recive_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Shop_ID.Text = ""
        Txt_Shop_Name.Text = ""
        Txt_EM_1.Text = ""
        Txt_EM_2.Text = ""
        Call Clear_TextBox()
        frm_Product_Select.DataGridView1.Rows.Clear()
        frm_Bil_Sale_List.Search_Data()

    End Sub

    ''' <summary>
    ''' Puts the form back into new-bill state. It blanks the bill number before calling
    ''' genarate_ID_Auto, empties the grid and serial list, zeroes both discount boxes and
    ''' recalculates from the empty grid. Restoring the save caption matters because btn_Save_Click
    ''' reads that text to pick the new-bill branch.
    ''' </summary>
    Private Sub Clear_TextBox()
        ResetSaleAudience()
        DateTimePicker1.Value = Today
        Txt_Bil_ID.Text = ""
        genarate_ID_Auto()
        Txt_DL_ID.Text = ""
        Txt_DL_Name.Text = ""
        DataGridView1.Rows.Clear()
        ListView2.Items.Clear()
        Txt_Discount_Bil.Text = "0.00"
        Txt_Total_Discount.Text = "0.00"
        Call Calcultor_Total()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

    End Sub

    ''' <summary>
    ''' Re-checks quantity (4), price (6) and discount percent (8) on every row, not only the edited
    ''' one. The first non-numeric cell gets focus and a warning, and the method stops before totals
    ''' are recomputed. Zero quantities pass here; btn_Save_Click later requires at least 1.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        With DataGridView1
            Try
                For i As Integer = 0 To .Rows.Count - 1
                    If Not IsNumeric(.Rows(i).Cells(4).Value) Then
                        .CurrentCell = .Rows(i).Cells(4)
                        msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not IsNumeric(.Rows(i).Cells(6).Value) Then
                        .CurrentCell = .Rows(i).Cells(6)
                        msg_confirm("กรุณาระบุราคาให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not IsNumeric(.Rows(i).Cells(8).Value) Then
                        .CurrentCell = .Rows(i).Cells(8)
                        msg_confirm("กรุณาระบุส่วนลด % ให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Next
            Catch ex As Exception
                msg_confirm("การระบุข้อมูลไม่ถูกต้อง !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End With
        Dim currentCell = DataGridView1.CurrentCell
        Dim priceColumnIndex = currentCell.ColumnIndex
        Dim productId As String = CStr(DataGridView1.Rows(currentCell.RowIndex).Cells(2).Value)
        ' Only an edit that ended in the price column goes through ValidateManualSalePrice. A
        ' rejected price keeps its value and is restyled, and the totals are not recalculated.
        If priceColumnIndex = 6 Then
            If Not ValidateManualSalePrice(productId, CDbl(DataGridView1.Rows(currentCell.RowIndex).Cells(6).Value)) Then
                UpdateSalePriceCellStyle(currentCell.RowIndex)
                Dim rejectedRowIndex As Integer = currentCell.RowIndex
                ' BeginInvoke delays the focus move until the grid has finished ending the current
                ' edit, and then returns focus to the rejected price cell.
                DataGridView1.BeginInvoke(New MethodInvoker(Sub() DataGridView1.CurrentCell = DataGridView1.Rows(rejectedRowIndex).Cells(6)))
                Exit Sub
            End If
        End If
        Call Calcultor_Total()

    End Sub

    ''' <summary>
    ''' Recalculates only while the text parses as a number. An empty box or a half-typed value
    ''' leaves the previous totals on screen.
    ''' </summary>
    Private Sub Txt_Discount_Bil_TextChanged(sender As Object, e As EventArgs) Handles Txt_Discount_Bil.TextChanged
        If IsNumeric(Txt_Discount_Bil.Text) Then
            Call Calcultor_Total()
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds every figure from the grid. It zeroes the running totals, then rewrites each row's
    ''' read-only flags, colours, formatted values and derived columns. It sums the rows and fills
    ''' the totals boxes by Txt_Vat_Type. It runs one database count per row.
    ''' </summary>
    Friend Sub Calcultor_Total()
        TotalQTY = 0
        TotalDiscount = 0
        TotalPrice = 0
        TotalPriceNext = 0
        TotalVat = 0
        DiscountList = 0

        With DataGridView1
            Dim productId As String
            For i As Integer = 0 To .RowCount - 1
                productId = CStr(.Rows(i).Cells(2).Value)
                ' CanEditSalePrice decides, per product, whether the price can be edited. Quantity
                ' is locked for serial-number stock products; Btn_DeleteSN_Click lowers their
                ' quantity by one for each serial entry removed.
                .Rows(i).Cells(6).ReadOnly = Not CanEditSalePrice(productId)
                Sql = "select count(P_ID) from TB_Product Where P_ID='" & Replace(productId, "'", "''") & "' AND P_Type='สต็อกซีเรียลนัมเบอร์'"
                If cmd_excuteScalar() > 0 Then
                    .Rows(i).Cells(4).ReadOnly = True
                Else
                    .Rows(i).Cells(4).ReadOnly = False
                End If

                .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                .Rows(i).Cells(6).Style.BackColor = Color.White
                .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                .Rows(i).Cells(8).Style.ForeColor = Color.Red

                ' Each value is reformatted to two decimals with group separators before the
                ' arithmetic below, which parses these strings back with CDbl.
                .Rows(i).Cells(4).Value = Format(CDbl(.Rows(i).Cells(4).Value), "###,###,##0.00")
                .Rows(i).Cells(6).Value = Format(CDbl(.Rows(i).Cells(6).Value), "###,###,##0.00")
                .Rows(i).Cells(8).Value = Format(CDbl(.Rows(i).Cells(8).Value), "###,###,##0.00")
                ' Called after the default price colours are set, so whatever it applies to the
                ' row takes precedence.
                UpdateSalePriceCellStyle(i)


                ' Derived columns: 7 is quantity times price, 9 is the per-unit discount from the
                ' percent in 8, 10 is that discount times quantity, and 11 is column 7 minus
                ' column 10. Example: quantity 2, price 150 and 10 percent give 300.00, 15.00,
                ' 30.00 and 270.00.
                .Rows(i).Cells(7).Value = (CDbl(.Rows(i).Cells(4).Value) * CDbl(.Rows(i).Cells(6).Value)).ToString("#,##0.00")
                Dim perdisccount As Double = CDbl(.Rows(i).Cells(8).Value) / 100
                .Rows(i).Cells(9).Value = (CDbl(.Rows(i).Cells(6).Value) * perdisccount).ToString("#,##0.00")
                .Rows(i).Cells(10).Value = (CDbl(.Rows(i).Cells(9).Value) * CDbl(.Rows(i).Cells(4).Value)).ToString("#,##0.00")
                .Rows(i).Cells(11).Value = (CDbl(.Rows(i).Cells(7).Value) - CDbl(.Rows(i).Cells(10).Value)).ToString("#,##0.00")


                ' Only quantity, gross (7) and line discount (10) are summed. The bill total is
                ' built from these sums, not from column 11.
                TotalQTY += CDbl(.Rows(i).Cells(4).Value)
                TotalPrice += CDbl(.Rows(i).Cells(7).Value)
                DiscountList += CDbl(.Rows(i).Cells(10).Value)
            Next
        End With

        Txt_Total_Qty.Text = TotalQTY.ToString("#,##0.00")
        Txt_Total_Price.Text = TotalPrice.ToString("#,##0.00")
        ' When the bill-end discount is numeric, its text is converted implicitly and added to the
        ' line discounts; otherwise only the line discounts count. Example: line discounts of 30
        ' plus a bill discount of 20 give 50.00.
        If IsNumeric(Txt_Discount_Bil.Text) Then
            TotalDiscount = DiscountList + Txt_Discount_Bil.Text
        Else
            TotalDiscount = DiscountList
        End If
        Txt_Total_Discount.Text = TotalDiscount.ToString("#,##0.00")

        TotalPriceNext = TotalPrice - TotalDiscount


        ' In Non-Vat mode TotalVat stays at the 0 set at the top. The price boxes show the
        ' discounted total and the VAT box shows 0.00.
        If Txt_Vat_Type.Text = "Non-Vat" Then
            TotalExVat = TotalPriceNext
            TotalNextvat = TotalExVat + TotalVat

            Txt_Total_PriceNext.Text = TotalExVat.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = TotalExVat.ToString("#,##0.00")
            Txt_Vat.Text = TotalVat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = TotalNextvat.ToString("#,##0.00")
            txt_Show_Price.Text = TotalNextvat.ToString("#,##0.00")

        ElseIf Txt_Vat_Type.Text = "in-Vat" Then

            ' In in-Vat mode the discounted total is treated as already including VAT and is
            ' split. With VatPersen at 7 and a total of 1,070, VAT is 1,070 × 7 / 107 = 70, the
            ' ex-VAT part is 1,000, and the grand total stays 1,070.
            TotalVat = TotalPriceNext * (VatPersen / 107)
            TotalExVat = TotalPriceNext - TotalVat
            TotalNextvat = TotalExVat + TotalVat

            Txt_Total_PriceNext.Text = TotalPriceNext.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = TotalExVat.ToString("#,##0.00")
            Txt_Vat.Text = TotalVat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = TotalNextvat.ToString("#,##0.00")
            txt_Show_Price.Text = TotalNextvat.ToString("#,##0.00")

        ElseIf Txt_Vat_Type.Text = "Ex-Vat" Then

            ' In Ex-Vat mode VAT is added on top. With VatPersen at 7 and 1,000, VAT is 70 and the
            ' grand total is 1,070, while the ex-VAT box shows the pre-VAT 1,000.
            TotalVat = TotalPriceNext * VatPersen / 100
            TotalExVat = TotalPriceNext - TotalVat
            TotalNextvat = TotalPriceNext + TotalVat
            Txt_Total_PriceNext.Text = TotalPriceNext.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = TotalPriceNext.ToString("#,##0.00")
            Txt_Vat.Text = TotalVat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = TotalNextvat.ToString("#,##0.00")
            txt_Show_Price.Text = TotalNextvat.ToString("#,##0.00")

        End If

        ' Colours the serial list in pairs, white then light yellow. The loop stops at Count - 2,
        ' so in an odd-length list the last item keeps whatever colour it had.
        For i As Integer = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(i).BackColor = Color.White
            ListView2.Items(i + 1).BackColor = Color.LightYellow
        Next

    End Sub


    Private Sub Txt_Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Vat_Type.SelectedIndexChanged

        Call Calcultor_Total()
    End Sub

    ''' <summary>
    ''' Blocking every key means the VAT type cannot be typed and changes only by selection, which
    ''' then triggers a recalculation.
    ''' </summary>
    Private Sub Txt_Vat_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Vat_Type.KeyPress
        e.Handled = True
    End Sub

    Private Sub Txt_Shop_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Shop_ID.ButtonClick
        With frm_Select_Shop
            .Text = "เลือกข้อมูลหน้าร้าน(หน้าขาย)"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' This one handler blocks typing in the shop, dealer, both employee and bill-number boxes, so
    ''' only code can change their text.
    ''' </summary>
    Private Sub Txt_Shop_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_DL_ID.KeyPress, Txt_EM_2.KeyPress, Txt_EM_1.KeyPress, Txt_Bil_ID.KeyPress, Txt_Shop_ID.KeyPress
        e.Handled = True
    End Sub


    ''' <summary>
    ''' The delete command is enabled only while an item is selected, because Btn_DeleteSN_Click
    ''' reads SelectedItems(0) without checking.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView2.SelectedItems.Count > 0 Then
            Btn_DeleteSN.Enabled = True
        Else
            Btn_DeleteSN.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Subitem 1 holds the product id used to match grid rows; subitem 3 holds the name shown in
    ''' the prompt.
    ''' </summary>
    Private Sub Btn_DeleteSN_Click(sender As Object, e As EventArgs) Handles Btn_DeleteSN.Click
        Dim PrdID As String = ListView2.SelectedItems(0).SubItems(1).Text
        Dim PrdName As String = ListView2.SelectedItems(0).SubItems(3).Text

        If confirm("  เอารายการ ( " & PrdName & " ) ออก ใช่หรือไม่ !", "ยืนยัน") = vbYes Then
            ListView2.SelectedItems(0).Remove()
            For i As Integer = 0 To ListView2.Items.Count - 1
                ListView2.Items(i).Text = i + 1.ToString
            Next

            ' Each removed serial entry lowers the matching product row's quantity by one, e.g.
            ' 3.00 becomes 2.00.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim productId As String = CStr(DataGridView1.Rows(i).Cells(2).Value)
                Dim currentqty As String = DataGridView1.Rows(i).Cells(4).Value
                If PrdID = productId Then
                    DataGridView1.Rows(i).Cells(4).Value = (CDbl(currentqty) - 1).ToString("#,##0.00")
                End If
            Next
            ' Walks backwards so that removing a row does not shift rows still to be checked. A
            ' row whose quantity reached 0, e.g. from 1.00, is dropped.
            For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
                If CDbl(DataGridView1.Rows(i).Cells(4).Value) = 0 Then
                    DataGridView1.Rows.Remove(DataGridView1.Rows(i))
                End If
            Next
            ' Column 1 holds the 1-based line number and is rewritten after removals.
            If DataGridView1.Rows.Count > 0 Then
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(i).Cells(1).Value = (i + 1)
                Next
            End If
            Call Calcultor_Total()
        End If

    End Sub

    ''' <summary>
    ''' Stores the clicked row's product id and name for Btn_DeletePrd_Click. It opens
    ''' ContextMenuStrip2 at the mouse when the clicked column's header text is "...". A header
    ''' click has RowIndex -1 and throws, and the empty Catch leaves the earlier Prd_ID and Prd_name
    ''' in place.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Try
            With DataGridView1
                Prd_ID = CStr(.Rows(e.RowIndex).Cells(2).Value)
                Prd_name = .Rows(e.RowIndex).Cells(3).Value

                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim p As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip2.Show(p)
                End If

            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The confirm prompt names Prd_name from the last cell click, but the row removed is the
    ''' grid's current row.
    ''' </summary>
    Private Sub Btn_DeletePrd_Click(sender As Object, e As EventArgs) Handles Btn_DeletePrd.Click
        Me.ContextMenuStrip1.Close()

        If confirm("ลบรายการ ( " & Prd_name & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(1).Value = i + 1
        Next

        For Each Item As ListViewItem In ListView2.Items
            Dim prdid = Item.SubItems(1).Text
            For Each subItem As ListViewItem In ListView2.Items
                If Prd_ID = prdid Then
                    ListView2.Items.Remove(Item)
                End If

            Next

        Next

        ' Renumbers the remaining serial entries from 1 in the item text.
        If ListView2.Items.Count > 0 Then
            For i As Integer = 0 To ListView2.Items.Count - 1
                ListView2.Items(i).Text = i + 1.ToString
            Next
        End If


        Call Calcultor_Total()

    End Sub

    ''' <summary>
    ''' Opens the customer picker modally under the wait cursor. Txt_DL_ID rejects typing, and
    ''' btn_Save_Click requires it to be filled.
    ''' </summary>
    Private Sub Txt_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_DL_ID.ButtonClick
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        With frm_Dealer_Select
            .Text = "เลือกรายชื่อลูกค้า(ขายสินค้า)"
            .Lbl_Title.Text = "เลือกรายชื่อลูกค้า"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure: audience, header fields, a
    ''' non-empty grid, per-row values, stock and price, then the bill discount. Only after all of
    ''' them do the new-bill checks or the payment dialog run.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateSaleAudience() Then
            Exit Sub
        End If

        'ตรวจว่ามีข้อมูลครบไหม
        If txt_Shop_ID.Text = "" Then
            msg_confirm("กรุณา ใส่รหัสหน้าร้าน !", "แจ้งเตือน")
            txt_Shop_ID.Focus()
            Exit Sub
        ElseIf txt_DL_ID.Text = "" Then
            msg_confirm("กรุณา ใส่รหัสลูกค้า !", "แจ้งเตือน")
            txt_DL_ID.Focus()
            Exit Sub
        ElseIf txt_Bil_ID.Text = "" Then
            msg_confirm("กรุณา ระบุเลขบิล !", "แจ้งเตือน")
            txt_Bil_ID.Focus()
            Exit Sub
        ElseIf DataGridView1.Rows.Count = 0 Then

            msg_confirm("กรุณา เพิ่มรายการสินค้า !", "แจ้งเตือน")
            Exit Sub

        End If

        'ตรวจเช็กข้อมูล DataGridview
        With DataGridView1
            Try
                ' Stock is read once for every product id in the grid, skipping the new-row
                ' placeholder and empty ids. Each row then filters this one table.
                Dim productIds As String() = (From r As DataGridViewRow In .Rows Where (Not r.IsNewRow AndAlso r.Cells(2).Value IsNot Nothing) Select pid = r.Cells(2).Value.ToString()).ToArray()
                Dim currentSaleStockData As DataTable =
                    M_Stock_Read.ReadSaleStockRows(M_Stock_Read.StockConnectionText(), M_Shop_Cycle.SessionCycleActor,
                                                   txt_Shop_ID.Text, productIds)

                ' Quantity must be numeric and at least 1 here, which is stricter than
                ' CellEndEdit, where 0 passes.
                For i As Integer = 0 To .Rows.Count - 1
                    If Not IsNumeric(.Rows(i).Cells(4).Value) OrElse CDbl(.Rows(i).Cells(4).Value) < 1 Then
                        .CurrentCell = .Rows(i).Cells(4)
                        msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not IsNumeric(.Rows(i).Cells(6).Value) Then
                        .CurrentCell = .Rows(i).Cells(6)
                        msg_confirm("กรุณาระบุราคาให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If Not IsNumeric(.Rows(i).Cells(8).Value) Then
                        .CurrentCell = .Rows(i).Cells(8)
                        msg_confirm("กรุณาระบุส่วนลด % ให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    'เลือกสินค้า ตรวจสอบข้อมูล สถานะสินค้าว่าพอไม๊
                    Dim productId As String = CStr(.Rows(i).Cells(2).Value)
                    ' Clone copies only the schema; rows whose P_ID matches ignoring case are then
                    ' imported. Anything other than exactly one match throws into the Catch below,
                    ' which shows the message and stops the save.
                    Dim currentSaleStock As DataTable = currentSaleStockData.Clone()
                    For Each stockRow As DataRow In currentSaleStockData.Rows
                        If String.Equals(Convert.ToString(stockRow("P_ID")), productId, StringComparison.OrdinalIgnoreCase) Then
                            currentSaleStock.ImportRow(stockRow)
                        End If
                    Next
                    If currentSaleStock.Rows.Count <> 1 Then
                        Throw New InvalidOperationException("ไม่พบยอดสต็อกของสินค้าในสาขานี้: " & productId)
                    End If
                    If Convert.ToString(currentSaleStock.Rows(0)("P_Type")) = "สต็อกซีเรียลนัมเบอร์" Then
                        ' Serial-number stock goes to ValidateSerialSaleStock, with the edit flag
                        ' taken from the save caption. An exception it throws lands in the same
                        ' Catch.
                        ValidateSerialSaleStock(productId, CDbl(.Rows(i).Cells(4).Value), btn_Save.Text = "แก้ไขข้อมูล")

                    Else

                        'ตรวจเช็กไม่ให้มาก กว่า
                        If Chk_20 = "0" Then
                            If CDbl(.Rows(i).Cells(4).Value) > CDbl(currentSaleStock.Rows(0)("T_Qty_Balacn_Next")) Then
                                .CurrentCell = .Rows(i).Cells(4)
                                msg_confirm("จำนวนไม่เพียงพอ ( " & currentSaleStock.Rows(0)("P_Name") & " )" & vbNewLine & vbNewLine & "ไม่สามารถตัดสต็อกขายได้ !", "แจ้งเตือน")
                                Exit Sub
                            End If
                        End If
                    End If
                    ' The caller adds no message of its own; a rejected price only moves focus to
                    ' the price cell.
                    If Not ValidateManualSalePrice(productId, CDbl(.Rows(i).Cells(6).Value)) Then
                        .CurrentCell = .Rows(i).Cells(6)
                        Exit Sub
                    End If
                Next
            Catch ex As Exception
                msg_confirm("การระบุข้อมูลไม่ถูกต้อง !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try

        End With
        ' ตรวจ text บอกข้อมูลที่แก้ไม่ถูกต้อง
        If Not IsNumeric(Txt_Discount_Bil.Text) Then
            Txt_Discount_Bil.Focus()
            Txt_Discount_Bil.SelectAll()
            msg_confirm("กรุณาระบุส่วนลดท้ายบิล ให้ถูกต้อก !", "แจ้งเตือน")
            Exit Sub
        End If
        ' ตรวจ บันทึกข้อมูลใหม่
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' A new bill is refused when a daily transfer not marked cancelled already exists for
            ' this shop on the bill date. The date goes through GetdateStart, and quotes in the
            ' shop id are doubled.
            Sql = "select FORMAT(Trf_Date_Sale,'dd MMM yy','TH')as Trf_Date_SaleTH," &
                    "Trf_Status from TB_Transfer_Money " &
                    "Where ISNULL(Trf_Status,N'')<>N'ยกเลิกส่งยอด' AND Trf_Date_Sale='" & GetdateStart(DateTimePicker1.Value) & "' AND Trf_Shop_ID='" & Replace(Txt_Shop_ID.Text, "'", "''") & "'"

            Dim Dt_Chk_Trasnfer As DataTable = cmd_excuteTeDataTable()
            If Dt_Chk_Trasnfer.Rows.Count > 0 Then
                msg_confirm(Txt_Shop_Name.Text & vbNewLine & vbNewLine &
                            "วันที่ " & Dt_Chk_Trasnfer.Rows(0)("Trf_Date_SaleTH").ToString & " ได้โอนยอดประจำวันแล้ว " & vbNewLine & vbNewLine &
                            "ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If


            ' On a duplicate bill id the user is asked to recheck, and either answer ends the
            ' method. The payment dialog opens only in the Else branch, when the id is unused.
            Sql = "select count (*) from TB_Bil_Sale where Bil_ID='" & Replace(txt_Bil_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                If msg_confirm_YesNo("รหัส ID บิลซ้ำ กรุณาเช็กข้อมูลบิลนี้ใหม่อีกครั้ง ?", "แจ้งเตือน") = vbNo Then
                    Exit Sub
                End If
            Else
                Call Open_frm_Money_Cash_Tranfer()
            End If


        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then

            Call Open_frm_Money_Cash_Tranfer()

        End If
    End Sub

    ''' <summary>
    ''' Passes the displayed grand total to the payment dialog, zeroes its received and change
    ''' boxes, and shows it modally. Both the new-bill and edit paths reach this.
    ''' </summary>
    Private Sub Open_frm_Money_Cash_Tranfer()

        With frm_Get_Money
            .txt_Total_Price.Text = txt_Show_Price.Text
            .Txt_Get_money.Text = "0.00"
            .Txt_Change.Text = "0.00"
            .ShowDialog()
        End With
    End Sub


End Class
