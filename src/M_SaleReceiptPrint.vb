' Builds a SaleReceiptData from either the new-sale form or the saved-sale detail form, fills in
' sale status, due date, logo and warranty terms from the database, and then renders it in one of
' three ways: GDI+ drawing for an A4 page, GDI+ drawing for an 80mm thermal roll, or a Telerik
' report preview. PrintReceiptPage is the PrintPage driver. It builds the data once per
' SaleReceiptPrintState, draws the body on the first page, and flows the warranty text across
' later pages, keeping its position in that state object. PrintReceipt reads the receipt-type
' setting, picks preview, direct print or report, and then calls the caller's serial-number
' callbacks. All amounts travel as display text and are parsed only when they are drawn.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

''' <summary>
''' Holds no fields of its own. Everything that must survive between PrintPage calls lives in the
''' SaleReceiptPrintState that the caller passes in.
''' </summary>
Public Module M_SaleReceiptPrint

    ''' <summary>
    ''' Copies the text shown on the new-sale form as it is, so amounts stay strings until a
    ''' renderer calls CDbl on them. The title is worked out from the sale's database status and the
    ''' settings, not read from the form.
    ''' </summary>
    Public Function BuildFromNewSale(source As frm_New_Sale) As SaleReceiptData
        Dim data As New SaleReceiptData
        data.TotalPrice = source.Txt_Total_Price.Text
        data.BillId = source.txt_SA_ID.Text
        data.ShopName = source.Lbl_shp_Name.Text
        data.ShopAddress = source.Lbl_shp_Address.Text
        data.ShopAddress2 = source.Lbl_shp_Address2.Text
        data.ShopPhone = source.Lbl_shp_Phone.Text
        data.ShopEmail = source.Lbl_shp_Email.Text
        data.ShopTaxId = source.Lbl_TaxID.Text
        data.CustomerName = source.Lbl_Cus_Name.Text
        data.CustomerAddress = source.Lbl_Cus_Address.Text
        data.CustomerAddress2 = source.Lbl_Cus_Address2.Text
        data.CustomerPhone = source.Lbl_Cus_Phone.Text
        data.CustomerEmail = source.Lbl_Cus_Email.Text
        data.CustomerTaxId = source.Lbl_Taxinvoice.Text
        data.TotalQuantity = source.Lbl_Total_Qty.Text
        data.Remark = source.Combo_Remark.Text
        data.VatType = source.Vat_Type.Text
        data.Discount = source.Txt_Total_Nex_discount.Text
        data.BeforeVat = source.txt_Total_SaleNex_Ex_Vat.Text
        data.Vat = source.Txt_Vat.Text
        data.GrandTotal = source.Txt_Total_Sale_Vat.Text
        data.Cash = source.txt_Money_Cas.Text
        data.Credit = source.txt_Money_Credit.Text
        data.Change = source.txt_Money_Chang.Text
        data.CustomerId = source.txt_Cus_ID.Text
        data.ShopId = source.Lbl_shp_ID.Text
        data.PrintRemark = source.Chk_Print_Remark_to_Receipe.Checked
        ' Package rows replace product rows on A4 only when this setting reads exactly "ON". The
        ' thermal layout always prints Items.
        data.PrintPackages = My.Settings.Chk_Print_Reclipe_PK = "ON"
        ' The receipt date comes from the receipt picker, while the thermal date comes from the
        ' sale picker, so the two printouts can show different dates for the same bill.
        data.ReceiptDate = GetdateStart(source.DateTimePicker2_Receipet.Value)
        data.ThermalDate = GetdateStart(source.DateTimePicker1_Sale.Value)
        ' The cashier shown on the thermal slip is whoever is signed in on the main form now, not
        ' the user stored with the sale.
        data.Cashier = Frm_main.StatusLabel_Username.Text
        data.ComputerName = My.Computer.Name
        ' False means the thermal VAT line appears only when VatType is "Ex vat" (compared
        ' case-insensitively).
        data.ShowVatOnThermal = False
        ' A4Offset is a horizontal shift applied to the whole A4 drawing; zero leaves the layout
        ' at its fixed columns.
        data.A4Offset = 0

        ' Both lists are always copied. The A4 layout picks one of them by PrintPackages, and the
        ' ListViews use different column layouts, which CopyRows handles.
        data.Items = CopyRows(source.ListView1, False)
        data.Packages = CopyRows(source.ListView2, True)
        ' Must run before SetReceiptTitle, because the title depends on the IsDeliveryNote flag
        ' that this call reads from tb_Sale.
        LoadPrintMetadata(data)
        SetReceiptTitle(data)
        Return data
    End Function

    ''' <summary>
    ''' Same mapping as BuildFromNewSale, but from the saved-sale detail form. Cashier and machine
    ''' name come from the values stored on the form, the thermal date equals the receipt date, and
    ''' the VAT line is always printed on thermal.
    ''' </summary>
    Public Function BuildFromSaleDetail(source As frm_Sale_Detail) As SaleReceiptData
        Dim data As New SaleReceiptData
        data.TotalPrice = source.Txt_Total_Price.Text
        data.BillId = source.txt_SA_ID.Text
        data.ShopName = source.Lbl_shp_Name.Text
        data.ShopAddress = source.Lbl_shp_Address.Text
        data.ShopAddress2 = source.Lbl_shp_Address2.Text
        data.ShopPhone = source.Lbl_shp_Phone.Text
        data.ShopEmail = source.Lbl_shp_Email.Text
        data.ShopTaxId = source.Lbl_TaxID.Text
        data.CustomerName = source.Lbl_Cus_Name.Text
        data.CustomerAddress = source.Lbl_Cus_Address.Text
        data.CustomerAddress2 = source.Lbl_Cus_Address2.Text
        data.CustomerPhone = source.Lbl_Cus_Phone.Text
        data.CustomerEmail = source.Lbl_Cus_Email.Text
        data.CustomerTaxId = source.Lbl_Cus_Tax_ID.Text
        data.TotalQuantity = source.txt_Total_Qty.Text
        data.Remark = source.Lbl_Remark_Bill.Text
        data.VatType = source.Vat_Type.Text
        data.Discount = source.Txt_Total_DiscountNex.Text
        data.BeforeVat = source.txt_Total_SaleNex_Ex_Vat.Text
        data.Vat = source.Txt_Vat.Text
        data.GrandTotal = source.Txt_Total_Sale_Vat.Text
        data.Cash = source.Lbl_Money.Text
        data.Credit = source.Lbl_Money_Credid.Text
        data.Change = source.Lbl_Money_Chang.Text
        data.CustomerId = source.Lbl_Cus_id.Text
        data.ShopId = source.Lbl_shp_ID.Text
        data.PrintRemark = source.Chk_Print_Remark_to_Receipe.Checked
        data.PrintPackages = My.Settings.Chk_Print_Reclipe_PK = "ON"
        data.ReceiptDate = GetdateStart(source.DateTimePicker2_Receipet.Value)
        data.ThermalDate = data.ReceiptDate
        data.Cashier = source.Txt_Cascear.Text
        data.ComputerName = source.Txt_PC_name.Text
        ' True forces the VAT row onto the thermal slip even for VAT types other than "Ex vat".
        data.ShowVatOnThermal = True
        ' Shifts the A4 drawing 30 units right. PrintReceiptPage adds the same amount to the
        ' warranty left edge, because the translation is undone before the warranty is drawn.
        data.A4Offset = 30

        data.Items = CopyRows(source.ListView1, False)
        data.Packages = CopyRows(source.ListView2, True)
        ' The title is taken from the detail form afterwards instead of calling SetReceiptTitle. A
        ' delivery-note status therefore changes the A4 title only if the form already shows it,
        ' but the thermal layout still switches to its fixed delivery-note heading.
        LoadPrintMetadata(data)
        data.TitleThai = source.Txt_Bil_Head1.Text
        data.TitleEnglish = source.Lbl_Bil_Head2.Text
        Return data
    End Function

    ''' <summary>
    ''' Turns ListView rows into receipt lines using fixed sub-item positions. Product rows are
    ''' number 0, code 1, description 2, unit 3, quantity 4, price 5, total 6 and discount 8.
    ''' Package rows have no unit and use quantity 3, price 5, discount 6 and total 7. A row with
    ''' fewer sub-items than the highest index read makes the SubItems indexer throw.
    ''' </summary>
    Private Function CopyRows(list As ListView, packages As Boolean) As List(Of SaleReceiptLine)
        Dim lines As New List(Of SaleReceiptLine)
        For Each row As ListViewItem In list.Items
            ' The three indices depend only on the packages flag, so they are the same for every
            ' row in a call.
            Dim qtyIndex As Integer = If(packages, 3, 4)
            Dim discountIndex As Integer = If(packages, 6, 8)
            Dim totalIndex As Integer = If(packages, 7, 6)
            lines.Add(New SaleReceiptLine With {
                      .Number = row.SubItems(0).Text,
                      .Code = row.SubItems(1).Text,
                      .Description = row.SubItems(2).Text,
                      .Unit = If(packages, "", row.SubItems(3).Text),
                      .Quantity = row.SubItems(qtyIndex).Text,
                      .Price = row.SubItems(5).Text,
                      .Discount = row.SubItems(discountIndex).Text,
                      .Total = row.SubItems(totalIndex).Text
                  })
        Next
        ' An empty ListView gives an empty list. The renderers then draw no rows but still draw
        ' the headers and footer.
        Return lines
    End Function

    ''' <summary>
    ''' Adds database facts that the forms do not show. Quotes in the ids are doubled before being
    ''' concatenated into the SQL text. The sale lookup and the warranty lookup are outside the Try,
    ''' so their failures reach the caller; only the logo lookup is guarded.
    ''' </summary>
    Private Sub LoadPrintMetadata(data As SaleReceiptData)
        Dim safeShopId = data.ShopId.Replace("'", "''")
        Dim safeBillId = data.BillId.Replace("'", "''")
        Dim saleInfo = executeSql("SELECT SA_Status, SA_Pay_Date FROM tb_Sale WHERE Shop_ID='" _
                                  & safeShopId & "' AND SA_ID='" & safeBillId & "'")
        ' With no matching sale row, IsDeliveryNote and PaymentDueDate keep their defaults, so the
        ' document prints as an ordinary receipt with no due date.
        If saleInfo.Rows.Count > 0 Then
            ' Delivery-note mode is chosen only when the status text equals "DELIVERY NOTE"
            ' exactly. It suppresses the warranty, the footer logo and the receipt signature
            ' block.
            data.IsDeliveryNote = CStr(saleInfo.Rows(0)("SA_Status")) = "DELIVERY NOTE"
            ' A null SA_Pay_Date becomes an empty string through ToString, so the thermal due-date
            ' line prints with nothing after the label.
            data.PaymentDueDate = saleInfo.Rows(0)("SA_Pay_Date").ToString()
        End If

        Try
            Dim shop = executeSql("SELECT pic, Zis_Pic_X, Zis_Pic_Y FROM tb_Shop WHERE Shop_ID='" _
                                  & safeShopId & "'")
            ' A missing shop row or a null picture leaves Logo Nothing. The A4 layout then falls
            ' back to text-only shop details, and the thermal footer logo is skipped.
            If shop.Rows.Count > 0 AndAlso Not IsDBNull(shop.Rows(0)("pic")) Then
                data.Logo = CType(shop.Rows(0)("pic"), Byte())
                ' The logo's display size comes from the shop row; the bytes are not inspected
                ' here.
                data.LogoWidth = CInt(shop.Rows(0)("Zis_Pic_Y"))
                data.LogoHeight = CInt(shop.Rows(0)("Zis_Pic_X"))
            End If
        Catch
            ' Clears Logo when any step fails. This includes the size conversions that run after
            ' the bytes were already assigned, so a logo is never kept without a valid size.
            data.Logo = Nothing
        End Try

        ' PrintEnabled and Terms drive DrawWarranty, the paginated warranty in PrintReceiptPage,
        ' and the report footer text box.
        Dim warrantySettings = LoadWarrantySettings(data.ShopId)
        data.PrintWarranty = warrantySettings.PrintEnabled
        data.WarrantyTerms = warrantySettings.Terms
    End Sub

    ''' <summary>
    ''' Picks one of three title pairs. Delivery note wins first; otherwise, if the title setting
    ''' equals the tax-invoice text, the tax-invoice pair is used; any other setting value gives the
    ''' plain receipt pair.
    ''' </summary>
    Private Sub SetReceiptTitle(data As SaleReceiptData)
        If data.IsDeliveryNote Then
            data.TitleThai = "ใบส่งสินค้า/ใบแจ้งหนี้"
            data.TitleEnglish = "DELIVERY NOTE"
        ElseIf My.Settings.Title_Bill_Receipe = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
            data.TitleThai = "ใบกำกับภาษี/ใบเสร็จรับเงิน"
            data.TitleEnglish = "TAXINVOICE/RECEIPET"
        Else
            data.TitleThai = "ใบเสร็จรับเงิน"
            data.TitleEnglish = "RECEIPET"
        End If
    End Sub

#Region "A4 rendering"

    ''' <summary>
    ''' Wraps the A4 body in a saved graphics state so the A4Offset translation applies only to this
    ''' drawing. The returned y is unaffected by the horizontal shift, so PrintReceiptPage can
    ''' continue below it in page coordinates. With includeWarranty, the warranty text is drawn
    ''' without any page-bottom check.
    ''' </summary>
    Public Function DrawReceiptA4(g As Graphics, data As SaleReceiptData, Optional includeWarranty As Boolean = True) As Single
        Dim state = g.Save()
        Try
            g.TranslateTransform(data.A4Offset, 0)
            Dim bodyBottom = DrawA4Core(g, data)
            If includeWarranty Then
                Return DrawWarranty(g, data, 20, bodyBottom, 760, False)
            End If
            Return bodyBottom
        Finally
            ' Restoring in Finally keeps a later PrintPage step, or the caller's own drawing, free
            ' of the offset even when drawing throws.
            g.Restore(state)
        End Try
    End Function

    ''' <summary>
    ''' Lays out the A4 page top to bottom: title and shop block, bill number and date, customer
    ''' block from y 140, a two-row table header at y 270, one row per line, the totals, then the
    ''' signature area. It returns a y just below the last text. TotalPrice is turned into a Double
    ''' here, so text that is not a number throws before anything is drawn.
    ''' </summary>
    Private Function DrawA4Core(g As Graphics, data As SaleReceiptData) As Single
        Dim Total_Price As Double = data.TotalPrice
        ' Column positions are indexed from 1, and index 0 is unused. They are not in
        ' left-to-right order: x(11) is 590, which is left of x(10) at 600.
        Dim x(17) As Integer
        x(1) = 20 : x(2) = 60 : x(3) = 100 : x(4) = 170
        x(5) = 230 : x(6) = 280 : x(7) = 330 : x(8) = 470
        x(9) = 530 : x(10) = 600 : x(11) = 590 : x(12) = 670
        x(13) = 680 : x(14) = 700 : x(15) = 770 : x(16) = 790 : x(17) = 840

        ' หัวเรื่อง
        Using bill_title As New Font("Cordia New", 18, FontStyle.Bold),
          shop_name_fnt As New Font("Cordia New", 16, FontStyle.Bold),
          normal_fnt As New Font("Cordia New", 14),
          mini_fnt As New Font("Cordia New", 12)

            ' The title pair sits in the right-hand block at x 590. The English title is indented
            ' with spaces so it lines up under the Thai one.
            g.DrawString(data.TitleThai, bill_title, Brushes.Black, x(11), 10)
            g.DrawString("      " & data.TitleEnglish, normal_fnt, Brushes.Black, x(11), 30)

            ' A missing logo is thrown on purpose so that the Catch branch draws the text-only
            ' layout. Shop lines then start at x 20 instead of 140, beside where the logo would
            ' be. Any error while decoding or drawing the image also lands in the text-only
            ' branch.
            Try
                If data.Logo Is Nothing Then Throw New InvalidOperationException("No shop logo")
                ' The MemoryStream has to stay open while the Image is in use, which is why both
                ' are disposed together after DrawImage.
                Using ms As New MemoryStream(data.Logo),
                      img As Image = Image.FromStream(ms)
                    ' The logo is stretched to the size read from tb_Shop, at the fixed corner
                    ' (20, 15).
                    g.DrawImage(img, 20, 15, data.LogoWidth, data.LogoHeight)
                End Using
                g.DrawString(data.ShopName, shop_name_fnt, Brushes.Black, x(3) + 40, 20)
                g.DrawString(If(data.ShopAddress, ""), normal_fnt, Brushes.Black, x(3) + 40, 40)
                g.DrawString(If(data.ShopAddress2, ""), normal_fnt, Brushes.Black, x(3) + 40, 60)
                g.DrawString("Tel : " & If(data.ShopPhone, ""), normal_fnt, Brushes.Black, x(3) + 40, 80)
                g.DrawString("Email : " & If(data.ShopEmail, ""), normal_fnt, Brushes.Black, x(3) + 40, 100)
                ' The tax-id line is always at the left margin in both branches, so it cannot
                ' collide with the logo.
                If data.ShopTaxId <> "" Then
                    g.DrawString("เลขประจำตัวผู้เสียภาษี : " & data.ShopTaxId & " (สำนักงานใหญ่)", normal_fnt, Brushes.Black, x(1), 120)
                End If
            Catch ex As Exception
                g.DrawString(data.ShopName, shop_name_fnt, Brushes.Black, x(1), 20)
                g.DrawString(If(data.ShopAddress, ""), normal_fnt, Brushes.Black, x(1), 40)
                g.DrawString(If(data.ShopAddress2, ""), normal_fnt, Brushes.Black, x(1), 60)
                g.DrawString("Tel : " & If(data.ShopPhone, ""), normal_fnt, Brushes.Black, x(1), 80)
                g.DrawString("Email : " & If(data.ShopEmail, ""), normal_fnt, Brushes.Black, x(1), 100)
                If data.ShopTaxId <> "" Then
                    g.DrawString("เลขประจำตัวผู้เสียภาษี : " & data.ShopTaxId & " (สำนักงานใหญ่)", normal_fnt, Brushes.Black, x(1), 120)
                End If
            End Try

            ' หัวบิล
            Dim bill_no As String = data.A4BillNumber
            ' A4 uses A4BillNumber and the thermal slip uses ThermalBillNumber, so the bill number
            ' can be formatted differently per layout.
            g.DrawString("เลขที่ขาย/Bil No : " & If(bill_no, ""), normal_fnt, Brushes.Black, x(11), 70)
            g.DrawString("วันที่/Date : " & If(data.ReceiptDate, ""), normal_fnt, Brushes.Black, x(11), 90)

            g.DrawString("ชื่อลูกค้า/Customer : " & If(data.CustomerName, ""), normal_fnt, Brushes.Black, x(1), 140)
            g.DrawString("ที่อยู่/Address : " & If(data.CustomerAddress, ""), normal_fnt, Brushes.Black, x(1), 160)
            g.DrawString(If(data.CustomerAddress2, ""), normal_fnt, Brushes.Black, x(1), 180)
            g.DrawString("Tel : " & If(data.CustomerPhone, ""), normal_fnt, Brushes.Black, x(1), 200)
            g.DrawString("Email : " & If(data.CustomerEmail, ""), normal_fnt, Brushes.Black, x(1), 220)
            ' The customer's tax-id line appears only when the shop has a tax id, whatever the
            ' customer's own value is.
            If data.ShopTaxId <> "" Then
                g.DrawString("เลขประจำตัวผู้เสียภาษี : " & If(data.CustomerTaxId, ""), normal_fnt, Brushes.Black, x(1), 240)
            End If

            ' หัวตาราง
            Dim y_po As Integer = 270
            ' Horizontal rules run from x 20 to 780 and frame the item table.
            g.DrawLine(Pens.Black, x(1), y_po, 780, y_po)
            g.DrawString("ลำดับ", normal_fnt, Brushes.Black, x(1), y_po)
            g.DrawString(If(data.PrintPackages, "รหัสแพ็คเกจ", "รหัสสินค้า"), normal_fnt, Brushes.Black, x(2), y_po)
            g.DrawString(If(data.PrintPackages, "ชื่อรายการชุดสินค้า", "ชื่อสินค้า"), normal_fnt, Brushes.Black, x(4), y_po)
            ' For packages there is no unit column, so the quantity column moves into its place at
            ' x 530; product rows put quantity at x 470.
            Dim qtyHdrX As Integer = If(data.PrintPackages, x(9), x(8))
            FormatString_mini_TH(g, If(data.PrintPackages, "จำนวนชุด", "จำนวน"), qtyHdrX, y_po, StringAlignment.Center)
            If Not data.PrintPackages Then FormatString_mini_TH(g, "หน่วยนับ", x(9), y_po, StringAlignment.Center)
            FormatString_mini_TH(g, "ราคา/หน่วย", x(10), y_po, StringAlignment.Center)
            FormatString_mini_TH(g, "ส่วนลด/บาท", x(12), y_po, StringAlignment.Center)
            FormatString_mini_TH(g, "รวมราคา", x(15), y_po, StringAlignment.Far)

            Dim y_po2 As Integer = y_po + 15
            g.DrawString("No", mini_fnt, Brushes.Black, x(1), y_po2)
            g.DrawString("Item Code", mini_fnt, Brushes.Black, x(2), y_po2)
            g.DrawString("Description", mini_fnt, Brushes.Black, x(4), y_po2)
            FormatString_mini_EN(g, "Qty", qtyHdrX, y_po2, StringAlignment.Center)
            If Not data.PrintPackages Then FormatString_mini_EN(g, "Unit", x(9), y_po2, StringAlignment.Center)
            FormatString_mini_EN(g, "Price", x(10), y_po2, StringAlignment.Center)
            FormatString_mini_EN(g, "Discount", x(12), y_po2, StringAlignment.Center)
            FormatString_mini_EN(g, "Total Price", x(15), y_po2, StringAlignment.Far)

            ' The rule under the two header rows lands at y 305 (270 + 15 + 20).
            g.DrawLine(Pens.Black, x(1), y_po2 + 20, 780, y_po2 + 20)

            'Print_Items
            Dim y_item As Integer = y_po2
            ' Each row first moves 22 down, so with the header at 285 the first row's top is at
            ' 307.
            For Each item As SaleReceiptLine In If(data.PrintPackages, data.Packages, data.Items)
                y_item += 22

                ' The description column starts at x 150 for products and x 170 for packages. Its
                ' width stops 25 short of the quantity column: 470 − 150 − 25 = 295 for products,
                ' and 530 − 170 − 25 = 335 for packages.
                Dim codeLeft As Integer = x(4) - If(data.PrintPackages, 0, 20)
                Dim codeWidth As Integer = qtyHdrX - codeLeft - 25
                ' The wrapped height of the description decides the row height, with a minimum of
                ' 22. A description that needs two lines therefore pushes every later row down.
                Dim descriptionHeight As Integer = Math.Max(22, CInt(Math.Ceiling(g.MeasureString(item.Description, normal_fnt, codeWidth).Height)))

                FormatString(g, item.Number, x(1), y_item, StringAlignment.Near)

                Using codeFormat As New StringFormat()
                    codeFormat.Trimming = StringTrimming.EllipsisCharacter
                    codeFormat.FormatFlags = StringFormatFlags.NoWrap
                    ' The code cell starts 20 left of x(2) for products. Both cases end up 105
                    ' wide (150 − 40 − 5 and 170 − 60 − 5), and one line is forced, with an
                    ' ellipsis when it is too long.
                    Dim codeX As Integer = x(2) - If(data.PrintPackages, 0, 20)
                    g.DrawString(item.Code, normal_fnt, Brushes.Black, New RectangleF(codeX, y_item, codeLeft - codeX - 5, descriptionHeight), codeFormat)

                    ' Clearing NoWrap lets the description wrap inside its measured rectangle,
                    ' which uses the same width as the measurement above.
                    codeFormat.FormatFlags = 0
                    codeFormat.Trimming = StringTrimming.Word
                    g.DrawString(item.Description, normal_fnt, Brushes.Black, New RectangleF(codeLeft, y_item, codeWidth, descriptionHeight), codeFormat)
                End Using

                FormatString(g, item.Quantity, qtyHdrX, y_item, StringAlignment.Center)
                If Not data.PrintPackages Then FormatString(g, item.Unit, x(9), y_item, StringAlignment.Center)
                FormatString(g, item.Price, x(10), y_item, StringAlignment.Center)
                FormatString(g, item.Discount, x(12), y_item, StringAlignment.Center)
                ' Only the total is parsed and reformatted with thousands separators. Quantity,
                ' price and discount are printed as the form showed them, and a total that is not
                ' a number throws.
                FormatString(g, CDbl(item.Total).ToString("#,##0.00"), x(15), y_item, StringAlignment.Far)

                ' Together with the +22 at the top of the loop, the next row starts a full
                ' descriptionHeight below this one. For example, a 44-high description adds 22
                ' here and 22 more next time round.
                y_item += descriptionHeight - 22
            Next

            ' Leaves 25 below the last row before the closing rule. With no rows this gives y 310.
            y_item += 25
            g.DrawLine(Pens.Black, x(1), y_item, 780, y_item)

            ' Footer
            Dim y_footer As Integer = y_item + 2

            ' Totals use a label right-aligned at x 650 and an amount right-aligned at x 770. This
            ' pattern repeats for every footer row.
            FormatString(g, "รวมราคาสินค้า(Total Price) :", x(13) - 30, y_footer, StringAlignment.Far)
            FormatString(g, Total_Price.ToString("#,##0.00") & "  บาท", x(15), y_footer, StringAlignment.Far)

            ' The total quantity shares the first footer line, at the left.
            FormatString(g, "รวมจำนวน  ", x(2), y_footer, StringAlignment.Near)
            FormatString(g, data.TotalQuantity & "   ", x(2) + 80, y_footer, StringAlignment.Near)

            ' The remark, when printed, shares its line with the discount row on the right.
            y_footer += 20

            If data.PrintRemark Then
                FormatString(g, "หมายเหตุ : " & data.Remark, x(1), y_footer, StringAlignment.Near)
            End If

            ' The VAT types are tested with = against the two exact strings. The thermal and
            ' report code compare case-insensitively instead.
            If data.VatType = "Ex vat" Or data.VatType = "in vat" Then
                ' ลด
                FormatString(g, "ส่วนลด(Discount) :", x(13) - 30, y_footer, StringAlignment.Far)
                ' Discount is printed as the form's text, while the other amounts are reformatted
                ' from CDbl.
                FormatString(g, data.Discount & "  บาท", x(15), y_footer, StringAlignment.Far)
                y_footer += 20

                ' ก่อนภาษี
                FormatString(g, "รวมราคาก่อนภาษี(Total Sale) :", x(13) - 30, y_footer, StringAlignment.Far)
                FormatString(g, CDbl(data.BeforeVat).ToString("#,##0.00") & "  บาท", x(15), y_footer, StringAlignment.Far)
                y_footer += 20

                'Vat  7 %
                FormatString(g, "ภาษีมูลค่าเพิ่ม(Vat 7 %) :", x(13) - 30, y_footer, StringAlignment.Far)
                FormatString(g, CDbl(data.Vat).ToString("#,##0.00") & "  บาท", x(15), y_footer, StringAlignment.Far)
                ' The extra 2 units give the bold grand-total line room.
                y_footer += 22

                ' Total
                FormatString_total(g, "รวมมูลค่าทั้งสิ้น(Gran Total) :", x(13) - 30, y_footer, StringAlignment.Far)
                FormatString_total(g, CDbl(data.GrandTotal).ToString("#,##0.00") & "  บาท", x(15), y_footer, StringAlignment.Far)

                ' Thai Text
                Dim mn As New M_gn.MoneyExt
                ' The amount in words is drawn at the left margin on the same line as the grand
                ' total, using NumberToThaiWord on the parsed GrandTotal.
                FormatString_total(g, "รวมเป็นเงิน ( " & mn.NumberToThaiWord(CDbl(data.GrandTotal)) & " )", x(1), y_footer, StringAlignment.Near)

            Else
                ' ลด
                FormatString(g, "ส่วนลด(Discount) :", x(13) - 30, y_footer, StringAlignment.Far)
                ' Without VAT only the discount and grand total are shown, and the totals block is
                ' two rows shorter.
                FormatString(g, data.Discount & "  บาท", x(15), y_footer, StringAlignment.Far)
                y_footer += 22
                ' Total
                FormatString_total(g, "รวมมูลค่าทั้งสิ้น(Gran Total) :", x(13) - 30, y_footer, StringAlignment.Far)
                FormatString_total(g, CDbl(data.GrandTotal).ToString("#,##0.00") & "  บาท", x(15), y_footer, StringAlignment.Far)

                ' Thai Text
                Dim mn As New M_gn.MoneyExt
                FormatString_total(g, "รวมเป็นเงิน ( " & mn.NumberToThaiWord(CDbl(data.GrandTotal)) & " )", x(1), y_footer, StringAlignment.Near)
            End If

            ' Sign
            If data.IsDeliveryNote Then
                ' The signature area starts 60 below the totals. Delivery notes get sender and
                ' receiver lines at x 60 and 530; receipts get receiver and authorised-person
                ' lines, the second moved left to 490.
                y_footer += 60
                FormatString(g, "ลงชื่อ/Sign .................................ผู้ส่งสินค้า", x(2), y_footer, StringAlignment.Near)
                FormatString(g, "ลงชื่อ/Sign .................................ผู้รับสินค้า", x(9), y_footer, StringAlignment.Near)
                y_footer += 40
                FormatString(g, "วันที่/Date (............../............../............)", x(2), y_footer, StringAlignment.Near)
                FormatString(g, "วันที่/Date (............../............../............)", x(9), y_footer, StringAlignment.Near)
                y_footer += 40
                ' The closing note starts at x 430 and sits under the receiver's column.
                FormatString(g, "ได้รับสินค้าครบสมบรูณ์ตามรายการในเอกสารเป็นที่เรียบร้อยแล้ว ", x(8) - 40, y_footer, StringAlignment.Near)
            Else
                y_footer += 60
                FormatString(g, "ลงชื่อ/Sign .................................ผู้รับเงิน", x(2), y_footer, StringAlignment.Near)
                FormatString(g, "ลงชื่อ/Sign .................................ผู้รับมอบอำนาจ", x(9) - 40, y_footer, StringAlignment.Near)
                y_footer += 40
                FormatString(g, "วันที่/Date (............../............../............)", x(2), y_footer, StringAlignment.Near)
                FormatString(g, "วันที่/Date (............../............../............)", x(9) - 40, y_footer, StringAlignment.Near)
                y_footer += 40
                FormatString(g, "หมายเหตุ  ใบเสร็จรับเงินจะสมบูรณ์ต่อเมื่อ มีลายเซ็นผู้รับเงิน ผู้รับมอบอำนาจ และได้รับเงินตามเช็คธนาคารเรียบร้อยแล้ว ", x(1), y_footer, StringAlignment.Near)
            End If

            ' Adds 30 of spacing, so a caller that continues with warranty text starts clear of
            ' the last line.
            Return y_footer + 30
        End Using
    End Function

#End Region

#Region "Thermal rendering"

    ''' <summary>
    ''' Draws the 80mm slip. It has a centred shop header around x 150, bill details at the left,
    ''' and one line per item from Items only (package rows are never used here). The footer amounts
    ''' are right-aligned at x 285, and the payment block depends on the sign of Change. With
    ''' includeWarranty, the warranty and footer logo follow without any page-bottom check. The
    ''' return value is the y below everything drawn.
    ''' </summary>
    Public Function DrawReceipt80mm(g As Graphics, data As SaleReceiptData, Optional includeWarranty As Boolean = True) As Single
        ' ตำแหน่งคอลัมน์ (80mm)
        Dim x(10) As Integer
        x(1) = 5 : x(2) = 20 : x(3) = 90 : x(4) = 150 : x(5) = 180
        x(6) = 205 : x(7) = 250 : x(8) = 285 : x(9) = 330 : x(10) = 370

        ' หัวเรื่อง
        Using item_fnt_mini As New Font("Cordia new", 12, FontStyle.Bold)

            ' Shop Name
            Dim y As Integer = 10
            ' Centre alignment at x 150 centres each header line on that point, so long shop names
            ' spread both ways from it.
            FormatString_Normal(g, data.ShopName, x(4), y, StringAlignment.Center)

            ' Address 1
            y += 18
            FormatString_Normal(g, data.ShopAddress, x(4), y, StringAlignment.Center)

            ' Address 2
            y += 18
            FormatString_Normal(g, data.ShopAddress2, x(4), y, StringAlignment.Center)

            ' Phone
            y += 18
            FormatString_Normal(g, "Tel. " & data.ShopPhone, x(4), y, StringAlignment.Center)

            'CG
            y += 25 '13
            ' Delivery notes always get the fixed delivery heading, overriding TitleThai and
            ' TitleEnglish. This matters for the detail form, where those come from the form.
            If data.IsDeliveryNote Then
                FormatString_fnt_14_bold(g, "ใบส่งสินค้า/ใบแจ้งหนี้", x(4), y, StringAlignment.Center)
                y += 14
                FormatStringMini(g, "DELIVERY ORDER", x(4), y, StringAlignment.Center)
            Else
                FormatString_fnt_14_bold(g, data.TitleThai, x(4), y, StringAlignment.Center)
                y += 14
                FormatStringMini(g, data.TitleEnglish, x(4), y, StringAlignment.Center)
            End If

            ' หัวบิล 
            y += 20
            ' Uses ThermalDate, which for the new-sale form is the sale date rather than the
            ' receipt date.
            FormatString_Normal(g, "วันที่ : " & data.ThermalDate, x(1), y, StringAlignment.Near)

            y += 20
            FormatString_fnt_14_bold(g, "เลขที่ : " & data.ThermalBillNumber, x(1), y, StringAlignment.Near)

            y += 20
            FormatString_Normal(g, "แคชแชียร์ : " & data.Cashier, x(1), y, StringAlignment.Near)

            y += 20
            Dim pcName As String = data.ComputerName
            FormatString_Normal(g, "เลขประจำเครื่อง : ( " & pcName & " )", x(1), y, StringAlignment.Near)

            y += 20
            FormatString_Normal(g, "ชื่อลูกค้า : " & data.CustomerName, x(1), y, StringAlignment.Near)
            ' The divider runs 5 to 285, the printable width used for the whole slip.
            g.DrawLine(Pens.Black, x(1), y + 20, 285, y + 20)

            ' รายละเอียดสินค้า
            y += 22
            FormatString_Normal(g, "จ/น", x(1), y, StringAlignment.Near)
            FormatString_Normal(g, "      รายการ", x(2), y, StringAlignment.Near)
            FormatString_Normal(g, "รวมราคา", x(8), y, StringAlignment.Far)
            g.DrawLine(Pens.Black, x(1), y + 38 - 3, 285, y + 38 - 3)

            y += 20
            ' Reads Quantity, Description and Total from each item. Quantity and Total must parse
            ' as numbers, or the conversion throws partway through drawing.
            For i As Integer = 0 To data.Items.Count - 1
                ' "#0" drops decimals by rounding, so a quantity of 2.4 prints as 2.
                Dim item_qty As String = CDbl(data.Items(i).Quantity).ToString("#0")
                Dim item_name As String = data.Items(i).Description
                Dim item_price As Double = CDbl(data.Items(i).Total)

                ' Leaves 215 for the item name (285 − 20 − 50), keeping wrapped text clear of the
                ' right-aligned price.
                Dim w_longname As Integer = x(8) - x(2) - 50
                Dim h_longname As Integer = CInt(g.MeasureString(item_name.ToString(), item_fnt_mini, w_longname).Height)
                ' At least 20 tall, so one-line names keep the normal row pitch while long names
                ' take as many lines as they wrap to.
                Dim h1 = Math.Max(20, h_longname)  ' ถ้าเป็น String เดียว

                Dim rectF1 As New RectangleF(x(2), y, w_longname, h1)
                FormatString_Normal(g, item_qty, x(1), y, StringAlignment.Near)
                Using drawFormat As New StringFormat()
                    drawFormat.Trimming = StringTrimming.Word
                    g.DrawString(item_name.ToString(), item_fnt_mini, Brushes.Black, rectF1, drawFormat)
                End Using
                y += h1
                ' y has already moved past the row, so the price is drawn at y − h1, level with
                ' the first line of the name.
                FormatString_Normal(g, item_price.ToString("#,##0.00"), x(8), y - h1, StringAlignment.Far)

            Next

            ' Footer
            Dim y_fooder As Integer = y + 5
            g.DrawLine(Pens.Black, x(1), y_fooder, 285, y_fooder)
            ' CInt rounds the quantity text to a whole number with banker's rounding, so "2.5"
            ' shows as 2.
            FormatString_Normal(g, "( " & CInt(data.TotalQuantity) & " )", x(1), y_fooder, StringAlignment.Near)
            ' The subtotal is drawn exactly as the form's text, without reformatting.
            FormatString_Normal(g, data.TotalPrice, x(8), y_fooder, StringAlignment.Far)

            y_fooder += 20
            FormatString_Normal(g, "รวมส่วนลด   ", x(1), y_fooder, StringAlignment.Near)
            FormatString_Normal(g, data.Discount, x(8), y_fooder, StringAlignment.Far)

            ' ===== VAT =====
            If String.Equals(data.VatType, "Ex vat", StringComparison.OrdinalIgnoreCase) OrElse data.ShowVatOnThermal Then
                ' The VAT row appears when VatType is "Ex vat" in any letter case, or when the
                ' data came from the detail form.
                y_fooder += 20
                FormatString_Normal(g, "ภาษีมูลค่าเพิ่ม(Vat 7 %)   ", x(1), y_fooder, StringAlignment.Near)
                FormatString(g, CDbl(data.Vat).ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)
            End If

            y_fooder += 22
            FormatString_Normal(g, "รวมมูลค่าทั้งสิ้น(Gran Total)   ", x(1), y_fooder, StringAlignment.Near)
            FormatString_Normal(g, CDbl(data.GrandTotal).ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)

            ' ===== เงิน =====
            Dim cash As Double = CDbl(data.Cash)
            Dim credit As Double = CDbl(data.Credit)
            Dim change As Double = CDbl(data.Change)

            ' A negative Change is treated as an unpaid balance. The same figure is printed under
            ' the outstanding label, followed by the due date from tb_Sale, and no thank-you line
            ' is printed. Zero or positive change takes the change-and-thank-you branch. For
            ' example, a Change of −400 prints −400.00 under the outstanding label.
            If change < 0 Then
                y_fooder += 20
                FormatString_Normal(g, "เงินสด", x(1), y_fooder, StringAlignment.Near)
                FormatString_Normal(g, cash.ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)

                y_fooder += 20
                FormatString_Normal(g, "เครดิต", x(1), y_fooder, StringAlignment.Near)
                FormatString_Normal(g, credit.ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)

                y_fooder += 20
                FormatString_Normal(g, "คงค้างชำระ", x(1), y_fooder, StringAlignment.Near)
                FormatString_Normal(g, change.ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)

                ' This is empty when the sale row was missing or had no pay date, and only the
                ' label is printed then.
                Dim payDate As String = data.PaymentDueDate
                y_fooder += 20
                FormatString_Normal(g, "ครบกำหนดวันชำระ : " & payDate, x(1), y_fooder, StringAlignment.Near)
            Else
                y_fooder += 20
                FormatString_Normal(g, "เงินสด", x(1), y_fooder, StringAlignment.Near)
                FormatString_Normal(g, cash.ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)

                y_fooder += 20
                FormatString_Normal(g, "เครดิต", x(1), y_fooder, StringAlignment.Near)
                FormatString_Normal(g, credit.ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)

                y_fooder += 20
                FormatString_Normal(g, "เงินทอน", x(1), y_fooder, StringAlignment.Near)
                FormatString_Normal(g, change.ToString("#,##0.00"), x(8), y_fooder, StringAlignment.Far)

                y_fooder += 20
                FormatString_Normal(g, "*** ขอบคุณที่ใช้บริการ ***", x(4), y_fooder, StringAlignment.Center)
            End If

            ' A 30 gap separates the payment block from the warranty or the end of the slip.
            Dim bottomY As Single = y_fooder + 30
            If includeWarranty Then
                ' The warranty goes at x 5 with width 280. Then the logo is drawn with an
                ' unlimited bottom, so it can never be refused. DrawThermalFooterLogo moves
                ' bottomY past the logo by reference, so the returned value includes it.
                bottomY = DrawWarranty(g, data, 5, bottomY, 280, True)
                DrawThermalFooterLogo(g, data, bottomY, Single.MaxValue)
                Return bottomY
            End If

            Return bottomY
        End Using
    End Function

#End Region

#Region "Shared warranty rendering"

    ''' <summary>
    ''' Draws all warranty terms in one pass with no page-bottom check; PrintReceiptPage is the
    ''' paginating alternative. It returns y unchanged when warranty printing is off, for delivery
    ''' notes, or when there are no terms. Each term is drawn as consecutive lines, and y advances
    ''' 18 per line on thermal and 20 on A4.
    ''' </summary>
    Public Function DrawWarranty(g As Graphics, data As SaleReceiptData, x As Single, y As Single, width As Single, thermal As Boolean) As Single
        If Not data.PrintWarranty OrElse data.IsDeliveryNote OrElse data.WarrantyTerms.Count = 0 Then
            Return y
        End If

        Using font As New Font("Cordia New", If(thermal, 12, 14), If(thermal, FontStyle.Bold, FontStyle.Regular))
            For i As Integer = 0 To data.WarrantyTerms.Count - 1
                Dim readOffset = 0
                ' An empty term never enters the loop, so it adds no blank line.
                While readOffset < data.WarrantyTerms(i).Length
                    ' DrawWarrantyLine returns how many characters it consumed and throws when
                    ' none fit, so this loop always moves forward.
                    readOffset += DrawWarrantyLine(g, data.WarrantyTerms(i).Substring(readOffset), font, x, y, width)
                    y += If(thermal, 18, 20)
                End While
            Next
        End Using
        Return y
    End Function

    ''' <summary>
    ''' Returns True when the logo is drawn, and also when there is none to draw (delivery note or
    ''' no bytes), so callers can treat True as "done". It returns False without drawing when the
    ''' logo would cross bottom. On success, y advances by reference past the logo.
    ''' </summary>
    Private Function DrawThermalFooterLogo(g As Graphics, data As SaleReceiptData, ByRef y As Single, bottom As Single) As Boolean
        If data.IsDeliveryNote OrElse data.Logo Is Nothing OrElse data.Logo.Length = 0 Then
            Return True
        End If

        ' Invalid image bytes make Image.FromStream throw out of this method; nothing here catches
        ' it.
        Using ms As New MemoryStream(data.Logo),
              src As Image = Image.FromStream(ms)
            ' Scales to fit a 140 × 140 box while keeping the aspect ratio. A 280 × 140 image gets
            ' scale 0.5 and is drawn 140 × 70, and a small image is enlarged the same way.
            Dim scale As Single = Math.Min(140.0F / src.Width, 140.0F / src.Height)
            Dim drawWidth As Single = src.Width * scale
            Dim drawHeight As Single = src.Height * scale

            ' The logo needs 10 of spacing plus its height above bottom. Returning False leaves y
            ' untouched, which PrintReceiptPage relies on to detect that nothing was drawn.
            If y + 10 + drawHeight > bottom Then
                Return False
            End If

            ' Centres the logo within the 5–280 printable band: x = 5 + (280 − width) / 2.
            g.DrawImage(src, 5 + (280 - drawWidth) / 2, y + 10, drawWidth, drawHeight)
            y += 10 + drawHeight
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Draws as much of text as fits on one line of the given width and returns the number of
    ''' characters consumed, so callers can resume from that offset. It throws
    ''' InvalidOperationException with a Thai message when not even one character fits.
    ''' </summary>
    Private Function DrawWarrantyLine(g As Graphics, text As String,
                                      font As Font, x As Single, y As Single, width As Single) As Integer
        Using sf As New StringFormat(StringFormatFlags.LineLimit)
            ' The layout box is one "Ag" line high, and LineLimit stops the measurement from
            ' counting a second, partly visible line.
            Dim lineHeight As Single = g.MeasureString("Ag", font).Height
            Dim charsFitted As Integer
            Dim linesFilled As Integer
            g.MeasureString(text, font, New SizeF(width, lineHeight), sf, charsFitted, linesFilled)
            If charsFitted = 0 Then
                Throw New InvalidOperationException("พื้นที่กระดาษไม่พอสำหรับพิมพ์เงื่อนไขการรับประกัน")
            End If
            ' When the cut falls inside a word (the characters on both sides of the cut are not
            ' whitespace), the line is shortened back to just after the last space. For example,
            ' fitting "one two t" from "one two three" backs up to "one two " and returns 8, so
            ' the next line starts at "three".
            If charsFitted < text.Length AndAlso
               Not Char.IsWhiteSpace(text(charsFitted - 1)) AndAlso
               Not Char.IsWhiteSpace(text(charsFitted)) Then
                ' This searches backward over the whole fitted prefix. A space found only at index
                ' 0, or none at all, keeps the mid-word cut, so a single word wider than the line
                ' still makes progress.
                Dim wordBoundary = text.LastIndexOf(" "c, charsFitted - 1, charsFitted)
                If wordBoundary > 0 Then charsFitted = wordBoundary + 1
            End If
            ' A CR or LF at the end of the fitted run is still counted as consumed, so it is not
            ' carried to the next line, but it is not drawn.
            Dim lineText As String = text.Substring(0, charsFitted).TrimEnd(ControlChars.Cr, ControlChars.Lf)
            ' NoWrap is set because the text was already cut to one line. Drawing at a point with
            ' wrapping would have no width to wrap against anyway.
            sf.FormatFlags = StringFormatFlags.NoWrap
            g.DrawString(lineText, font, Brushes.Black, New PointF(x, y), sf)
            Return charsFitted
        End Using
    End Function

#End Region

#Region "PrintPage pagination"

    ''' <summary>
    ''' PrintPage body that spreads one receipt over as many pages as needed. The first call builds
    ''' the data and draws the body without warranty. Warranty lines then flow until the bottom
    ''' margin, and the term index and character offset are kept in state so the next page resumes
    ''' mid-term. Thermal jobs end with the footer logo, possibly on a page of its own. Nothing here
    ''' resets state, so each print job needs a state whose Data is Nothing and whose flags are
    ''' cleared.
    ''' </summary>
    Public Sub PrintReceiptPage(e As PrintPageEventArgs, state As SaleReceiptPrintState,
                                buildData As Func(Of SaleReceiptData), thermal As Boolean)
        If state.Data Is Nothing Then
            ' Building only when Data is Nothing means later pages of the same job reuse the data
            ' and do not query the database or read the form again.
            state.Data = buildData()
        End If
        Dim data = state.Data
        ' This is captured before BodyPrinted is set, so it is False on the body page and True on
        ' every continuation page. It is used to tell "try the next page" apart from "a fresh page
        ' cannot fit this".
        Dim mustFit = state.BodyPrinted
        ' Continuation pages start at the top margin. The first page replaces this with the body's
        ' bottom.
        Dim y As Single = If(thermal, 10, 20)

        If Not state.BodyPrinted Then
            ' The built-in warranty is turned off so that it is drawn below with page-bottom
            ' checks instead of running off the page.
            y = If(thermal, DrawReceipt80mm(e.Graphics, data, includeWarranty:=False),
                   DrawReceiptA4(e.Graphics, data, includeWarranty:=False))
            state.BodyPrinted = True
        End If

        e.HasMorePages = False
        ' Delivery notes end after the body, with no warranty and no logo.
        If data.IsDeliveryNote Then Exit Sub

        ' A4 needs A4Offset added here because DrawReceiptA4 has already restored the untranslated
        ' transform.
        Dim left As Single = If(thermal, 5, 20 + data.A4Offset)
        Dim width As Single = If(thermal, 280, 760)
        ' The bottom limit is the page edge minus 10 on thermal or 30 on A4. For example, a page
        ' whose bounds end at 1169 gives 1139.
        Dim bottom As Single = e.PageBounds.Bottom - If(thermal, 10, 30)

        Using font As New Font("Cordia New", If(thermal, 12, 14), If(thermal, FontStyle.Bold, FontStyle.Regular))
            Dim lineSpacing As Single = If(thermal, 18, 20)
            ' This is the same one-line height that DrawWarrantyLine measures, so the fit test
            ' here agrees with what that call can draw.
            Dim lineHeight As Single = e.Graphics.MeasureString("Ag", font).Height

            ' If warranty text remains but not even one line fits below the body, the whole
            ' warranty moves to the next page. On a continuation page the same situation would
            ' repeat forever, so it throws.
            If data.PrintWarranty AndAlso state.WarrantyIndex < data.WarrantyTerms.Count AndAlso
               y + lineHeight > bottom Then
                If mustFit Then Throw New InvalidOperationException("พื้นที่กระดาษไม่พอสำหรับพิมพ์เงื่อนไขการรับประกัน")
                e.HasMorePages = True
                Exit Sub
            End If

            While data.PrintWarranty AndAlso state.WarrantyIndex < data.WarrantyTerms.Count
                Dim remaining = data.WarrantyTerms(state.WarrantyIndex).Substring(state.WarrantyTextOffset)
                ' A term that is empty, or already fully consumed, just moves the position to the
                ' next term.
                If remaining.Length = 0 Then
                    state.WarrantyIndex += 1
                    state.WarrantyTextOffset = 0
                    Continue While
                End If
                Dim availableHeight = bottom - y
                ' The loop stops without drawing a clipped line. WarrantyIndex and
                ' WarrantyTextOffset stay where they are for the next page.
                If availableHeight < lineHeight Then
                    Exit While
                End If
                Dim charsUsed = DrawWarrantyLine(e.Graphics, remaining, font, left, y, width)
                y += lineSpacing
                ' The offset is relative to the whole term, which is why remaining is cut again
                ' from the term on each pass.
                state.WarrantyTextOffset += charsUsed
                If state.WarrantyTextOffset >= data.WarrantyTerms(state.WarrantyIndex).Length Then
                    state.WarrantyIndex += 1
                    state.WarrantyTextOffset = 0
                End If
            End While
        End Using

        ' More pages are requested only while some warranty term remains unfinished.
        e.HasMorePages = data.PrintWarranty AndAlso state.WarrantyIndex < data.WarrantyTerms.Count

        ' The thermal logo is tried once, after all warranty text, against the real page bottom.
        ' If it does not fit, another page is requested. The check for y = 10 catches a
        ' continuation page where nothing was drawn and the logo still would not fit, meaning it
        ' can never fit on a page of this size.
        If thermal AndAlso Not e.HasMorePages AndAlso Not state.FooterLogoPrinted Then
            state.FooterLogoPrinted = DrawThermalFooterLogo(e.Graphics, data, y, bottom)
            e.HasMorePages = Not state.FooterLogoPrinted
            If mustFit AndAlso e.HasMorePages AndAlso y = 10 Then
                Throw New InvalidOperationException("พื้นที่กระดาษไม่พอสำหรับพิมพ์โลโก้")
            End If
        End If
    End Sub

#End Region

#Region "Formatting"

    ''' <summary>
    ''' Every helper below creates and disposes its own font and StringFormat per call. Alignment is
    ''' relative to the point: Near starts the text at x, Center centres it on x, and Far ends it at
    ''' x. This one draws 14-point bold, used for the A4 grand total and amount in words.
    ''' </summary>
    Public Sub FormatString_total(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 14, FontStyle.Bold)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 14-point regular, used for A4 table cells and most footer rows, plus the thermal VAT amount.
    ''' </summary>
    Public Sub FormatString(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 14, FontStyle.Regular)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Despite the name, this uses the same 14-point regular font as FormatString. It is used for
    ''' the A4 Thai column headers.
    ''' </summary>
    Public Sub FormatString_mini_TH(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 14, FontStyle.Regular)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 12-point regular, used for the A4 English header row under the Thai one.
    ''' </summary>
    Public Sub FormatString_mini_EN(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 12, FontStyle.Regular)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 12-point bold, used for nearly every line of the thermal slip.
    ''' </summary>
    Public Sub FormatString_Normal(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 12, FontStyle.Bold)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 14-point bold, used for the thermal title and bill number.
    ''' </summary>
    Public Sub FormatString_fnt_14_bold(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 14, FontStyle.Bold)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Same 12-point bold font as FormatString_Normal.
    ''' </summary>
    Public Sub FormatStringMini_Heard(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 12, FontStyle.Bold)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' 11-point bold, used for the thermal English title line.
    ''' </summary>
    Public Sub FormatStringMini(g As Graphics, text As String, x As Integer, y As Integer, alignment As StringAlignment)
        Using item_fnt As New Font("Cordia New", 11, FontStyle.Bold)
            Using fmt As New StringFormat()
                fmt.Alignment = alignment
                g.DrawString(text, item_fnt, Brushes.Black, x, y, fmt)
            End Using
        End Using
    End Sub

#End Region

#Region "Report preview"

    ''' <summary>
    ''' Shows a Telerik receipt, with or without a logo report class. Bank info is loaded first,
    ''' then the report's text boxes are set from the data, then the report is bound to a
    ''' SqlDataSource for this shop and bill and shown modally. The wait cursor is reset in Finally
    ''' even when a named field is missing and ConfigureReceiptReport throws.
    ''' </summary>
    Public Sub PreviewReceiptReport(data As SaleReceiptData, Optional useLogo As Boolean = False)
        Cursor.Current = Cursors.WaitCursor

        Try
            Dim report As Report
            If useLogo Then
                report = New Print_RECIEPET_Pic
            Else
                report = New Print_RECIEPET
            End If

            ' Must come before ConfigureReceiptReport, because ShowBank decides whether the bank
            ' fields are visible there.
            LoadReceiptBankInfo(data)
            ConfigureReceiptReport(report, data)

            Dim sqlDataSource As New SqlDataSource
            ' An empty connection-switch setting selects Cn_Report, and any other value selects
            ' Cn_Report2. The Lao and serial previews make the same choice.
            sqlDataSource.ConnectionString = If(My.Settings.Swicht_ConnectionString_Control = "",
                                                Cn_Report, Cn_Report2)
            ' All joins are inner joins, so a sale whose customer, shop, detail rows or user
            ' account cannot be matched produces an empty report.
            sqlDataSource.SelectCommand =
                "SELECT * FROM tb_Customer " _
                & "INNER JOIN tb_Sale ON tb_Customer.Cus_ID = tb_Sale.Cus_ID " _
                & "INNER JOIN tb_Shop ON tb_Sale.Shop_ID = tb_Shop.Shop_ID " _
                & "INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID " _
                & "INNER JOIN tb_User_Account ON tb_Sale.User_Name = tb_User_Account.Username " _
                & "WHERE tb_Sale.Shop_ID='" & data.ShopId.Replace("'", "''") _
                & "' AND tb_Sale.SA_ID='" & data.BillId.Replace("'", "''") & "'"

            report.DataSource = sqlDataSource
            ShowReport(report)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Copies titles, shop text, VAT figures, the amount in words and bank details into named text
    ''' boxes, and toggles their visibility. Every name listed must exist in the report, because
    ''' ReportTextBox throws otherwise. The warranty footer is configured first.
    ''' </summary>
    Public Sub ConfigureReceiptReport(report As Report, data As SaleReceiptData)
        ConfigureWarrantyReport(report, data)

        SetReportText(report, "Txt_Title_Bil1", data.TitleThai)
        SetReportText(report, "Txt_Title_Bil2", data.TitleEnglish)
        SetReportText(report, "Txt_Shop_Name", data.ShopName)
        SetReportText(report, "Txt_Shop_Add", data.ShopAddress)

        ' The shop's tax id counts as missing when it is empty, "xxx" or "-". In that case every
        ' tax-related field, the customer's included, is hidden.
        Dim hasTaxInfo = data.ShopTaxId <> "" AndAlso data.ShopTaxId <> "xxx" AndAlso data.ShopTaxId <> "-"
        For Each fieldName In New String() {"Txt_Shop_Tax_id", "Lbl_Tax_Cus", "Txt_Tax_cus", "T1", "T11", "T2", "T22", "T3", "T33", "T4", "T44"}
            ReportTextBox(report, fieldName).Visible = hasTaxInfo
        Next

        ' The same two VAT types as the GDI+ layouts, compared case-insensitively here.
        Dim hasVat = String.Equals(data.VatType, "Ex vat", StringComparison.OrdinalIgnoreCase) _
                     OrElse String.Equals(data.VatType, "in vat", StringComparison.OrdinalIgnoreCase)
        For Each fieldName In New String() {"Lbl_Vat", "Lbl_total_Vat_Next", "Txt_Vat", "Txt_total_Vat_Next"}
            ReportTextBox(report, fieldName).Visible = hasVat
        Next
        SetReportText(report, "Txt_Vat", data.Vat)
        SetReportText(report, "Txt_total_Vat_Next", data.GrandTotal)
        ' Without VAT, the "before VAT" box shows the grand total and its label is changed to a
        ' net grand-total label, so the report still has one final amount row.
        SetReportText(report, "Txt_Total_Ex_Vat", If(hasVat, data.BeforeVat, data.GrandTotal))
        If Not hasVat Then SetReportText(report, "Lbl_Total_Ex_Vat", "รวมราคาสุทธิ(Grand Total) :")

        Dim mn As New M_gn.MoneyExt
        ' The amount in words uses the parsed GrandTotal, so text that is not a number throws
        ' before the report is shown.
        SetReportText(report, "Txt_Total_TEXT", "( " & mn.NumberToThaiWord(CDbl(data.GrandTotal)) & " )")
        ReportTextBox(report, "Txt_Remark").Visible = data.PrintRemark

        ' The bank name and number are shown only for customers flagged for it. Their values are
        ' written only in that case.
        For Each fieldName In New String() {"Lbl_BK_Name", "LBL_BK_Number", "Txt_BK_Name", "Txt_BK_Number"}
            ReportTextBox(report, fieldName).Visible = data.ShowBank
        Next
        If data.ShowBank Then
            SetReportText(report, "Txt_BK_Name", data.BankName)
            SetReportText(report, "Txt_BK_Number", data.BankNumber)
        End If
    End Sub

    ''' <summary>
    ''' Adds or refreshes one growing text box that holds all warranty terms, below the report
    ''' footer's existing content. An earlier box from a reused report instance is removed first,
    ''' and the footer height is set back to that box's top minus 0.25 cm, which undoes the growth
    ''' added below. For example, a 3 cm footer gets the box at 3.25 cm and grows to 4.25 cm; a
    ''' second run shrinks it back to 3 cm first.
    ''' </summary>
    Public Sub ConfigureWarrantyReport(report As Report, data As SaleReceiptData)
        ' Assumes the report has a top-level footer section. Indexing the empty result of Find
        ' throws otherwise.
        Dim footer = CType(report.Items.Find(GetType(ReportFooterSection), False)(0), ReportFooterSection)
        Dim existing = footer.Items.Find("ReceiptWarrantyText", False)
        If existing.Length > 0 Then
            Dim staleText = CType(existing(0), Telerik.Reporting.TextBox)
            footer.Height = staleText.Location.Y - Telerik.Reporting.Drawing.Unit.Cm(0.25)
            footer.Items.Remove(staleText)
        End If

        ' The box is removed before this test, so switching to a delivery note or turning off
        ' warranty clears text left from an earlier configuration.
        If Not data.PrintWarranty OrElse data.IsDeliveryNote OrElse data.WarrantyTerms.Count = 0 Then Exit Sub

        Dim warrantyText As New StringBuilder
        For i As Integer = 0 To data.WarrantyTerms.Count - 1
            ' The terms are joined with line breaks between them, with none before the first or
            ' after the last.
            If i > 0 Then warrantyText.AppendLine()
            warrantyText.Append(data.WarrantyTerms(i))
        Next

        ' The height is converted to centimetres so that the 0.25 cm gap and the 1 cm box size can
        ' be added as plain numbers.
        Dim nextTop = footer.Height.ChangeType(Telerik.Reporting.Drawing.UnitType.Cm).Value + 0.25
        Dim warrantyBox As New Telerik.Reporting.TextBox With {
            .Name = "ReceiptWarrantyText",
            .Value = warrantyText.ToString(),
            .CanGrow = True,
            .CanShrink = True,
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(nextTop)),
            .Size = New Telerik.Reporting.Drawing.SizeU(report.Width, Telerik.Reporting.Drawing.Unit.Cm(1))
        }
        warrantyBox.Style.Font.Name = "Cordia New"
        warrantyBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14)
        footer.Items.Add(warrantyBox)
        ' The footer grows by the box's starting 1 cm height. CanGrow lets longer warranty text
        ' extend it further when the report is rendered.
        footer.Height = Telerik.Reporting.Drawing.Unit.Cm(nextTop + 1)
    End Sub

    ''' <summary>
    ''' ShowBank becomes True only when the customer's Cus_Print_Post is non-null and converts to 1.
    ''' Only then is the shop's bank name and number read, and null values become empty strings
    ''' through ToString.
    ''' </summary>
    Private Sub LoadReceiptBankInfo(data As SaleReceiptData)
        Dim customer = executeSql("SELECT Cus_Print_Post FROM tb_Customer WHERE Cus_ID='" _
                                  & data.CustomerId.Replace("'", "''") & "'")
        data.ShowBank = customer.Rows.Count > 0 AndAlso Not IsDBNull(customer.Rows(0)("Cus_Print_Post")) _
                        AndAlso CInt(customer.Rows(0)("Cus_Print_Post")) = 1
        If Not data.ShowBank Then Exit Sub

        Dim shop = executeSql("SELECT BK_Name, BK_Number FROM tb_Shop WHERE Shop_ID='" _
                              & data.ShopId.Replace("'", "''") & "'")
        If shop.Rows.Count > 0 Then
            data.BankName = shop.Rows(0)("BK_Name").ToString()
            data.BankNumber = shop.Rows(0)("BK_Number").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Searches every nested item of the report, not only the top level, and returns the first text
    ''' box whose name matches case-insensitively. An unknown name throws with the name in the
    ''' message.
    ''' </summary>
    Private Function ReportTextBox(report As Report, name As String) As Telerik.Reporting.TextBox
        For Each item In report.Items.Find(GetType(Telerik.Reporting.TextBox), True)
            If String.Equals(item.Name, name, StringComparison.OrdinalIgnoreCase) Then Return CType(item, Telerik.Reporting.TextBox)
        Next
        Throw New InvalidOperationException("Receipt report field not found: " & name)
    End Function

    Private Sub SetReportText(report As Report, name As String, value As String)
        ReportTextBox(report, name).Value = value
    End Sub

    ''' <summary>
    ''' Wraps the report instance as a report source, hands it to the preview form's viewer,
    ''' refreshes it, and blocks until the dialog closes.
    ''' </summary>
    Private Sub ShowReport(report As Report)
        Dim reportSource As New InstanceReportSource With {
            .ReportDocument = report
        }
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.ReportSource = reportSource
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.RefreshReport()
        frm_Repot_Print_Preview.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the Lao-language receipt report for the same shop and bill. It overrides two captions
    ''' with Lao literals and adds only the warranty footer. The tax, VAT and bank visibility rules
    ''' of ConfigureReceiptReport are not applied, so those fields keep the report's own settings.
    ''' </summary>
    Public Sub PreviewLaoReceipt(data As SaleReceiptData)
        Cursor.Current = Cursors.WaitCursor

        Try
            Dim sqlCm As String =
             "SELECT tb_Sale.SA_Date, tb_Sale.FT_Date,Time_Date, tb_Sale.SA_ID, tb_Sale.Cus_ID, tb_Customer.Cus_Name_Last, tb_Customer.Cus_Address, tb_Customer.Cus_Address2, tb_Customer.Cus_Phone, " _
             & "tb_Customer.Cus_Email, tb_Customer.Cus_Tax_ID, tb_Shop.Shop_Name, tb_Shop.Shop_Detail, tb_Shop.Shop_Address, tb_Shop.Shop_Address2, tb_Shop.Shop_Phone, tb_Shop.Shop_Email,tb_Shop.Pic, tb_Shop.Shop_Tax_ID, " _
             & "tb_Sale_Detail.Prd_ID, tb_Sale_Detail.Prd_Name, tb_Sale_Detail.Prd_Unit, tb_Sale_Detail.Prd_Qty, tb_Sale_Detail.Prd_Sale, tb_Sale_Detail.prd_Discount, tb_Sale_Detail.PK_ID, " _
             & "tb_Sale_Detail.Prd_Point, tb_Sale_Detail.Prd_Cos, tb_Sale_Detail.Total_Prd_Cos, tb_Sale_Detail.Total_Prd_SaleNex, tb_Sale_Detail.Total_prd_Discount, tb_Sale_Detail.Total_Prd_Point, tb_Sale.SA_Qty, " _
             & "tb_Sale.SA_Total_Sale, tb_Sale.SA_Discount, tb_Sale.SA_Total_SaleNex, tb_Sale.SA_Total_Cos, tb_Sale.SA_Status, tb_Sale.SA_Recive_Money, tb_Sale.SA_Rv_Credit_Money, tb_Sale.SA_Ton_Money, " _
             & "tb_Sale.Vat_Persen, tb_Sale.SA_Remark, tb_Sale.PC_name, tb_Sale.User_Name, tb_User_Account.FirstName, tb_User_Account.LastName, tb_Sale.SA_Discou_Bill FROM tb_Customer " _
             & "INNER JOIN tb_Sale ON tb_Customer.Cus_ID = tb_Sale.Cus_ID " _
             & "INNER JOIN tb_Shop ON tb_Sale.Shop_ID = tb_Shop.Shop_ID " _
             & "INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID " _
             & "INNER JOIN tb_User_Account ON tb_Sale.User_Name = tb_User_Account.Username " _
             & "Where tb_Sale.Shop_ID='" & data.ShopId.Replace("'", "''") _
             & "' AND tb_Sale.SA_ID ='" & data.BillId.Replace("'", "''") & "'"

            Dim report As New Print_RECIEPET_LAO()
            Dim sqlDataSource1 As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = sqlCm
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = sqlCm
            End If
            report.Txt_Title_Bil1.Value = "ໃບບິນຮັບເງິນ"
            report.Txt_Money.Value = "ຜູ້ຮັບເງິນ"
            ConfigureWarrantyReport(report, data)
            report.DataSource = sqlDataSource1

            ShowReport(report)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows the serial-number report for the bill. The shop is joined through each serial row's
    ''' Shop_ID, and the report gets no field or warranty configuration from the receipt data.
    ''' </summary>
    Public Sub PreviewReceiptSerialNumbers(data As SaleReceiptData)
        Cursor.Current = Cursors.WaitCursor

        Try
            Dim Cmd As String =
            "SELECT   " _
          & "tb_Sale.Cus_ID, tb_Customer.Cus_Name_Last, tb_Customer.Cus_Address, tb_Customer.Cus_Address2, " _
          & "tb_Customer.Cus_Phone, tb_Customer.Cus_Email, " _
          & "tb_Sale.SA_Date, tb_Sale.FT_Date, tb_Sale.SA_ID, " _
          & "tb_Sale_Prd_serieal.Prd_ID, tb_Sale_Prd_serieal.Prd_Name, tb_Sale_Prd_serieal.Prd_SN, tb_Sale.Shop_ID,TSH.Shop_Name,TSH.Shop_Address,TSH.Shop_Address2,TSH.Shop_Phone,TSH.Shop_Email " _
          & "FROM     tb_Customer INNER JOIN " _
          & "tb_Sale ON tb_Customer.Cus_ID = tb_Sale.Cus_ID INNER JOIN " _
          & "tb_Sale_Prd_serieal ON tb_Sale.SA_ID = tb_Sale_Prd_serieal.SA_ID " _
          & "Inner join tb_Shop TSH ON tb_Sale_Prd_serieal.Shop_ID=TSH.Shop_ID Where tb_Sale.Shop_ID='" & data.ShopId.Replace("'", "''") & "' AND tb_Sale.SA_ID ='" & data.BillId.Replace("'", "''") & "'"
            Dim report As New Print_RECIEPET_RIALNUMBER()
            Dim sqlDataSource1 As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = Cmd
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = Cmd
            End If
            report.DataSource = sqlDataSource1
            ShowReport(report)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Print actions"

    ''' <summary>
    ''' Acts on the receipt-type setting. The A4 document setting (also used when the setting is
    ''' empty) either prints through the print dialog or previews; the large-list report runs
    ''' reportPreview; the Lao report runs only when allowed and supplied; 80mm previews or prints
    ''' copies; and the no-receipt value can optionally preview the 80mm document. An unrecognised
    ''' setting does nothing. Afterwards, every branch except Lao and no-receipt runs a
    ''' serial-number callback.
    ''' </summary>
    Public Sub PrintReceipt(documentA4 As PrintDocument, document80 As PrintDocument,
                            preview As PrintPreviewDialog, dialog As PrintDialog,
                            reportPreview As Action, laoPreview As Action,
                            serialA4 As Action, serial80 As Action,
                            Optional directA4 As Boolean = False,
                            Optional preview80 As Boolean = False,
                            Optional allowLao As Boolean = True,
                            Optional useThermalCopies As Boolean = True,
                            Optional previewWhenDisabled As Boolean = False)
        Dim receiptType As String = My.Settings.Print_Type_Receipe
        Dim needsSerialPrinting = False

        Select Case receiptType
            Case "", "กระดาษ A4 Print Document(กรณีรายการไม่เกิน15)"
                If directA4 Then
                    dialog.Document = documentA4
                    ' The dialog is seeded with the document's printer settings and copied back
                    ' after OK, so the printer and page range the user chose are what Print uses.
                    dialog.PrinterSettings = documentA4.PrinterSettings
                    dialog.AllowSomePages = True
                    If dialog.ShowDialog = DialogResult.OK Then
                        documentA4.PrinterSettings = dialog.PrinterSettings
                        documentA4.Print()
                    End If
                Else
                    PreviewDocument(documentA4, preview, New Size(900, 600))
                End If
                ' For the A4 types the serial step runs whether or not the user cancelled the
                ' print dialog.
                needsSerialPrinting = True
            Case "กระดาษ A4 Print Report(กรณีรายการมาก)"
                reportPreview.Invoke()
                needsSerialPrinting = True
            Case "กระดาษ A4 Print Report(ใบบินรับเงินลาว)"
                If allowLao AndAlso laoPreview IsNot Nothing Then
                    laoPreview.Invoke()
                End If
            Case "กระดาษ Lable 80mm"
                If preview80 Then
                    PreviewDocument(document80, preview, New Size(600, 600))
                Else
                    Dim copies As Integer = 1
                    If useThermalCopies AndAlso My.Settings.Print_qty_Receipe <> "" Then
                        ' Copies are the setting's number rounded down, so "2.7" prints twice and
                        ' 0 prints nothing. A setting that is not a number throws, while an empty
                        ' one keeps a single copy.
                        copies = CInt(Math.Floor(CDbl(My.Settings.Print_qty_Receipe)))
                    End If
                    For i As Integer = 1 To copies
                        ' Each Print call is a separate job that fires PrintPage from the first
                        ' page again.
                        document80.Print()
                    Next
                End If
                needsSerialPrinting = True
            Case "**ไม่มีการพิมพ์ใบเสร็จ**"
                If previewWhenDisabled Then PreviewDocument(document80, preview, New Size(600, 600))
        End Select

        If needsSerialPrinting Then
            ' The 80mm type uses serial80; the A4 types use serialA4. Either callback may be
            ' Nothing and is then skipped.
            If receiptType = "กระดาษ Lable 80mm" Then
                If serial80 IsNot Nothing Then serial80.Invoke()
            ElseIf serialA4 IsNot Nothing Then
                serialA4.Invoke()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the preview window's client size and 100% zoom before showing it modally. The preview
    ''' renders the document through its PrintPage handler like a real print.
    ''' </summary>
    Private Sub PreviewDocument(document As PrintDocument, preview As PrintPreviewDialog, size As Size)
        preview.Document = document
        preview.ClientSize = size
        preview.PrintPreviewControl.Zoom = 1
        preview.ShowDialog()
    End Sub

#End Region

End Module
