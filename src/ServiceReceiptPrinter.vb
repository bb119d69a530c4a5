' Shows a print preview of a service bill's receipt, but only after checking that the bill exists
' for the given shop and has the returned status. ShowPreview checks its input and loads two
' tables through LoadReceiptTable: the bill header joined with its shop and customer rows, and the
' bill's line items. It then hooks DrawReceipt to a PrintDocument's PrintPage event and opens a
' PrintPreviewDialog. DrawReceipt picks one of two layouts from the Print_Receipt setting: an A4
' page with an original half above a copy half, or a narrow slip. The FormatString helpers draw
' one aligned string each, creating and disposing their own font and StringFormat on every call.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO

Public Module ServiceReceiptPrinter

    ''' <summary>
    ''' Exact Status_Bil text a bill must hold before ShowPreview will print it. It is compared with
    ''' a plain string &lt;&gt;, so any difference in spacing or characters blocks printing. The
    ''' same text is also built into the refusal message.
    ''' </summary>
    Public Const ReturnedStatus As String = "รับสินค้ากลับแล้ว"

    ''' <summary>
    ''' Returns True only after the preview dialog has been shown and closed. Every refusal or
    ''' caught exception shows a message box over owner and returns False, so a caller can tell from
    ''' the result whether a preview appeared.
    ''' </summary>
    Public Function ShowPreview(owner As IWin32Window, bilId As String, shopId As String) As Boolean
        ' Nothing, empty and whitespace-only ids are turned away before any database work.
        If String.IsNullOrWhiteSpace(bilId) Then
            MessageBox.Show(owner, "กรุณาเลือกรายการ !", "ใบเสร็จรับเงิน", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Exceptions from either query, from the adapter fill or from setting up and showing the
        ' dialog all land in the Catch below.
        Try
            ' FORMAT with the TH culture gives a Thai day-month-year text in Date_Rcv_TH, which
            ' DrawReceipt prints as it is. The three star selections flatten all columns into one
            ' row that DrawReceipt reads by name. Shop_ID appears in both tb_Myservice and
            ' tb_Shop, and the adapter gives a repeated column name a numeric suffix in the
            ' DataTable.
            Dim query = "SELECT FORMAT(TBM.Date_Rcv, 'dd MMMM yyyy', 'TH') AS Date_Rcv_TH, TBM.*, TBS.*, TBC.* " &
                        "FROM tb_Myservice TBM " &
                        "INNER JOIN tb_Shop TBS ON TBM.Shop_ID = TBS.Shop_ID " &
                        "INNER JOIN tb_Customer TBC ON TBM.Cus_ID = TBC.Cus_ID " &
                        "WHERE TBM.Bil_ID = @Bil_ID AND TBM.Shop_ID = @Shop_ID"

            ' Because both joins are INNER, a bill whose shop or customer row is missing also
            ' returns no rows and is reported as not found.
            Dim Dat As DataTable = LoadReceiptTable(query, bilId, shopId)

            ' Fill leaves an empty table rather than Nothing when nothing matches, which is what
            ' makes this row count check enough.
            If Dat.Rows.Count = 0 Then
                MessageBox.Show(owner, "ไม่พบข้อมูลใบเสร็จรับเงิน !", "ใบเสร็จรับเงิน", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' Only the first row is checked. Shop_ID and Bil_ID together are expected to pick a
            ' single header row, and DrawReceipt likewise reads only Rows(0).
            If Dat.Rows(0)("Status_Bil").ToString() <> ReturnedStatus Then
                MessageBox.Show(owner, "พิมพ์ใบเสร็จรับเงินได้เฉพาะบิลที่มีสถานะ " & ReturnedStatus & " เท่านั้น !", "ใบเสร็จรับเงิน", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' Line items are loaded only after the status check passes. An empty result is
            ' accepted and simply gives receipts with no item rows.
            Dim items As DataTable = LoadReceiptTable("SELECT * FROM tb_Myservice_Sub WHERE Bil_ID = @Bil_ID AND Shop_ID = @Shop_ID", bilId, shopId)

            ' Both objects are disposed once ShowDialog returns, so the dialog must stay modal.
            ' The lambda captures Dat and items, which stay reachable for every page render the
            ' preview asks for.
            Using PD As New PrintDocument()
                Using PPV As New PrintPreviewDialog()
                    PD.DocumentName = "ใบเสร็จรับเงิน " & bilId
                    ' The handler ignores sender and redraws the full receipt on each PrintPage
                    ' call. Because DrawReceipt always sets HasMorePages to False, the receipt is
                    ' always a single page.
                    AddHandler PD.PrintPage, Sub(sender, e) DrawReceipt(e, Dat, items)
                    PPV.Document = PD
                    ' A 900 by 600 client area at zoom 1 shows the page at 100 percent.
                    PPV.ClientSize = New Size(900, 600)
                    PPV.PrintPreviewControl.Zoom = 1
                    ' Passing owner makes the preview modal to the calling window. Printing from
                    ' the dialog's own print button raises the same PrintPage handler again.
                    PPV.ShowDialog(owner)
                End Using
            End Using

            Return True
        Catch ex As Exception
            ' ex.Message goes on its own line, so the user sees the underlying SQL or conversion
            ' error text.
            MessageBox.Show(owner, "ไม่สามารถพิมพ์ใบเสร็จรับเงินได้ !" & vbCrLf & ex.Message, "ใบเสร็จรับเงิน", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Private Function LoadReceiptTable(query As String, bilId As String, shopId As String) As DataTable
        Dim cn As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)

        Using cmd As New SqlCommand(query, cn)
            ' The ids travel as parameters, never pasted into the SQL text. AddWithValue with
            ' String values sends them as NVarChar.
            cmd.Parameters.AddWithValue("@Bil_ID", bilId)
            cmd.Parameters.AddWithValue("@Shop_ID", shopId)

            Using da As New SqlDataAdapter(cmd)
                Dim dt As New DataTable()
                ' Fill adds the result columns to the new table by name, and DrawReceipt later
                ' indexes those names.
                da.Fill(dt)
                Return dt
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Draws the whole receipt in one PrintPage call. When Print_Receipt equals the A4 setting
    ''' text, the page gets two copies of the same receipt: an original starting near y=20 and a
    ''' copy offset by S=550. Each copy has a shop header, bill details, a customer block, an item
    ''' table, totals and signature lines. Any other setting value draws the narrow slip layout.
    ''' Coordinates use the Graphics page units, which default to hundredths of an inch when
    ''' printing.
    ''' </summary>
    Private Sub DrawReceipt(e As PrintPageEventArgs, Dat As DataTable, items As DataTable)
        If My.Settings.Print_Receipt = "กระดาษA4" Then

            ' X positions for the A4 layout, read from index 1 upward. The values do not rise with
            ' the index: ArrX(10) is 640 but ArrX(11) is 600. Choose columns by the index the
            ' existing calls use, rather than assuming a higher index lies further right.
            Dim ArrX(17) As Integer
            ArrX(1) = 60
            ArrX(2) = 100
            ArrX(3) = 140
            ArrX(4) = 220
            ArrX(5) = 270
            ArrX(6) = 320
            ArrX(7) = 370
            ArrX(8) = 420
            ArrX(9) = 550
            ArrX(10) = 640
            ArrX(11) = 600
            ArrX(12) = 660
            ArrX(13) = 700
            ArrX(14) = 720
            ArrX(15) = 760
            ArrX(16) = 780
            ArrX(17) = 800
            '               Font Text
            Using Bil_Font As Font = New Font("cordia new", 20, FontStyle.Bold),
                  Bil_Font_Topic As Font = New Font("cordia new", 16, FontStyle.Bold),
                  Bil_Font_Rcv As Font = New Font("Cordia new", 14, FontStyle.Bold),
                  Bil_Font_14 As Font = New Font("Cordia new", 14),
                  Bil_Font_12 As Font = New Font("Cordia new", 12)
            '                   พิมพ์ต้นฉบับ   
            'ข้อความบนหัว
            '                   Origins
            e.Graphics.DrawString("ต้นฉบับ", Bil_Font_Topic, Brushes.Gray, ArrX(13), 20)
            ' The gray label sits at ArrX(13)=700 on y=20, and the title at ArrX(11)+20=620 on
            ' y=40, just below and to its left.
            e.Graphics.DrawString("ใบเสร็จรับเงิน", Bil_Font, Brushes.Black, ArrX(11) + 20, 40)
            '                   รายละเอียดใบเสร็จ
            '                   เพิ่มสติ๊กเกอร์ข้อมูลบริษัท
            Dim PicX As Integer = CInt(CDbl(Dat.Rows(0)("Zis_Pic_X")))
            Dim PicY As Integer = CInt(CDbl(Dat.Rows(0)("Zis_Pic_Y")))
            ' SteemY is the running y for the shop block: name at 50, then address lines at 70 and
            ' 90, and phone at 110. The tax ID shares the phone's line.
            Dim SteemY = 50
            ' With the logo on, the shop text moves to ArrX(3)=140 to clear the image drawn at
            ' x=30, and the tax ID moves to ArrX(5)=270.
            If My.Settings.Logo_to_Bill = "ON" Then
                Try
                    ' DirectCast throws when Pic is DBNull, and FromStream throws on bytes that
                    ' are not an image. Either sends control to the Catch, which draws the
                    ' text-only header instead.
                    Dim BinaryData As Byte() = DirectCast(Dat.Rows(0)("Pic"), Byte())
                    Using logo As Drawing.Image = Drawing.Image.FromStream(New MemoryStream(BinaryData))
                        e.Graphics.DrawImage(logo, 30, 30, PicX, PicY)
                    End Using

                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Name").ToString, Bil_Font_Topic, Brushes.Black, ArrX(3), SteemY)
                    SteemY += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(3), SteemY)
                    SteemY += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(3), SteemY)
                    SteemY += 20
                    e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Shop_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(3), SteemY)

                    If Dat.Rows(0)("Shop_Tax_ID").ToString() <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & Dat.Rows(0)("Shop_Tax_ID").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(5), SteemY)
                    End If
                Catch ex As Exception
                    ' The Catch draws the same block as the logo-off branch: left margin
                    ' ArrX(1)=60, tax ID at ArrX(4)=220. A picture failure happens before SteemY
                    ' moves, so this block still starts at y=50.
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Name").ToString, Bil_Font_Topic, Brushes.Black, ArrX(1), SteemY)
                    SteemY += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemY)
                    SteemY += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemY)
                    SteemY += 20
                    e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Shop_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemY)

                    If Dat.Rows(0)("Shop_Tax_ID").ToString() <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & Dat.Rows(0)("Shop_Tax_ID").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(4), SteemY)
                    End If
                End Try
            Else
                ' Logo off: the same text block as the Catch branch, with nothing drawn at the
                ' image position.
                e.Graphics.DrawString(Dat.Rows(0)("Shop_Name").ToString, Bil_Font_Topic, Brushes.Black, ArrX(1), SteemY)
                SteemY += 20
                e.Graphics.DrawString(Dat.Rows(0)("Shop_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemY)
                SteemY += 20
                e.Graphics.DrawString(Dat.Rows(0)("Shop_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemY)
                SteemY += 20
                e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Shop_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemY)

                If Dat.Rows(0)("Shop_Tax_ID").ToString() <> "" Then
                    e.Graphics.DrawString("เลขผู้เสียภาษี : " & Dat.Rows(0)("Shop_Tax_ID").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(4), SteemY)
                End If
            End If

            '                 เพิ่มรายละเอียด 
            e.Graphics.DrawString("เลขที่/Bil No : " & Dat.Rows(0)("Bil_ID").ToString() & "", Bil_Font_Rcv, Brushes.Black, ArrX(11), 80)
            ' The right-hand detail column at ArrX(11)=600 has the bill number at y=80, the Thai
            ' date from the query at 100 and the employee at 140.
            e.Graphics.DrawString("วันที่/Date : " & Dat.Rows(0)("Date_Rcv_TH").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(11), 100)
            e.Graphics.DrawString("ผู้ทำรายการ : " & Dat.Rows(0)("EM_Name").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(11), 140)

            ' The customer block starts at 140, level with the employee line, and steps 20 per
            ' line down to the phone at 200. That leaves room before the table's header rule at
            ' 230.
            Dim SteemYS = 140
            e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & Dat.Rows(0)("Cus_Name_Last").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemYS)
            SteemYS += 20
            e.Graphics.DrawString("ที่อยู่/Address : " & Dat.Rows(0)("Cus_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemYS)
            SteemYS += 20
            e.Graphics.DrawString(Dat.Rows(0)("Cus_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemYS)
            SteemYS += 20
            e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Cus_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), SteemYS)

            ' The header rule is at 230 with the Thai titles on it. The English titles sit 15
            ' lower at 245, and a second rule is 20 below those at 265. All rules run from
            ' ArrX(1)=60 to a fixed x of 780.
            Dim Steem_Heder = 230
            e.Graphics.DrawLine(Pens.Black, ArrX(1), Steem_Heder, 780, Steem_Heder)
            e.Graphics.DrawString("ลำดับ", Bil_Font_14, Brushes.Black, ArrX(1), Steem_Heder)
            e.Graphics.DrawString("รหัสสินค้า", Bil_Font_14, Brushes.Black, ArrX(2), Steem_Heder)
            e.Graphics.DrawString("ชื่อสินค้า-บริการ", Bil_Font_14, Brushes.Black, ArrX(4), Steem_Heder)

            ' The StringFormat alignment decides which edge of the text xPos marks. Quantity and
            ' unit price are centred on ArrX(9)=550 and ArrX(10)=640. The total column uses Far,
            ' so its right edge sits at ArrX(15)=760.
            FormatString_mini_TH(e.Graphics, "จำนวน", ArrX(9), Steem_Heder, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "ราคา/หน่วย", ArrX(10), Steem_Heder, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "รวมราคา", ArrX(15), Steem_Heder, StringAlignment.Far)

            Dim Steem_Heder_En = Steem_Heder + 15
            e.Graphics.DrawString("No", Bil_Font_12, Brushes.Black, ArrX(1), Steem_Heder_En)
            e.Graphics.DrawString("Item Code", Bil_Font_12, Brushes.Black, ArrX(2), Steem_Heder_En)
            e.Graphics.DrawString("Description", Bil_Font_12, Brushes.Black, ArrX(4), Steem_Heder_En)

            FormatString_mini_EN(e.Graphics, "Qty", ArrX(9), Steem_Heder_En, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Unit Price", ArrX(10), Steem_Heder_En, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Total Price", ArrX(15), Steem_Heder_En, StringAlignment.Far)

            e.Graphics.DrawLine(Pens.Black, ArrX(1), Steem_Heder_En + 20, 780, Steem_Heder_En + 20)
            '                           เพิ่มคำสั่งปริ๊น สินค้า
            '                           ระบบการพิมพ์รายการสินค้า

            Dim Steem_List = Steem_Heder_En

            ' Each item adds 22 to Steem_List before drawing, so item n sits at 245+22n. The first
            ' item lands at 267, just under the rule at 265.
            For A = 0 To items.Rows.Count - 1
                Steem_List += 22
                ' Slots 1 to 6 hold the printed cells and are rebuilt for each row. The row number
                ' A + 1 is stored through implicit conversion to String.
                Dim PrintList(8) As String

                With items
                    PrintList(1) = A + 1
                    PrintList(2) = items.Rows(A)("Prd_ID").ToString()
                    PrintList(3) = items.Rows(A)("Detail_List").ToString()
                    PrintList(4) = items.Rows(A)("Qty_List").ToString()
                    PrintList(5) = items.Rows(A)("Price_Sale").ToString()
                    ' Price_Sale and Price_Sale_Next print as their raw ToString text, so their
                    ' number format follows the column type and the current culture. The totals
                    ' below use #,##0.00 instead.
                    PrintList(6) = items.Rows(A)("Price_Sale_Next").ToString()
                End With

                FormatString(e.Graphics, PrintList(1), ArrX(1), Steem_List, StringAlignment.Near)
                FormatString(e.Graphics, PrintList(2), ArrX(2), Steem_List, StringAlignment.Near)
                FormatString(e.Graphics, PrintList(3), ArrX(4), Steem_List, StringAlignment.Near)
                FormatString(e.Graphics, PrintList(4), ArrX(9), Steem_List, StringAlignment.Center)
                FormatString(e.Graphics, PrintList(5), ArrX(10), Steem_List, StringAlignment.Center)
                FormatString(e.Graphics, PrintList(6), ArrX(15), Steem_List, StringAlignment.Far)
            Next

            ' A 25-unit gap separates the last item from the totals rule.
            Steem_List += 25
            '                ยอดรวม 
            Dim Last As Integer = Math.Max(380, Steem_List)
            e.Graphics.DrawLine(Pens.Black, ArrX(1), Last, 780, Last)

            ' Only the exact Type_Vat text NonVat picks the three-line summary. Every other value,
            ' including empty, prints the five-line summary with the after-discount total and the
            ' VAT amount. The warranty line shares the first total line's y but is drawn at the
            ' left margin.
            If Dat.Rows(0)("Type_Vat").ToString() = "NonVat" Then
                ' CDate throws on a DBNull Date_End_Waranty, so each printed bill needs a warranty
                ' end date. Format D is the current culture's long date pattern.
                FormatString(e.Graphics, "ประกันงานซ่อม ( " & Dat.Rows(0)("Status_Waranty").ToString & Dat.Rows(0)("Qty_Waranty").ToString & " ) วันสิ้นสุด ( " & CDate(Dat.Rows(0)("Date_End_Waranty")).ToString("D", Globalization.CultureInfo.CurrentCulture) & " )", ArrX(1), Last, StringAlignment.Near)
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", ArrX(12), Last, StringAlignment.Far)
                ' Totals go through ToString before CDbl. A DBNull becomes an empty string, and
                ' CDbl then throws, so these columns must hold numbers. #,##0.00 renders 1234.5 as
                ' 1,234.50.
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Price").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)
                Last += 20
                FormatString(e.Graphics, "ส่วนลด(Discount)", ArrX(12), Last, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Discount").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)
                Last += 20
                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", ArrX(12), Last, StringAlignment.Far)
                ' Both branches end with Total_Price_Vat_Next as the grand total. The same value
                ' is spelled out in words just after.
                FormatString_total(e.Graphics, CDbl(Dat.Rows(0)("Total_Price_Vat_Next").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)

            Else
                FormatString(e.Graphics, "ประกันงานซ่อม ( " & Dat.Rows(0)("Status_Waranty").ToString & Dat.Rows(0)("Qty_Waranty").ToString & " ) วันสิ้นสุด ( " & CDate(Dat.Rows(0)("Date_End_Waranty")).ToString("D", Globalization.CultureInfo.CurrentCulture) & " )", ArrX(1), Last, StringAlignment.Near)
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", ArrX(12), Last, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Price").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)
                Last += 20
                FormatString(e.Graphics, "ส่วนลด(Discount)", ArrX(12), Last, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Discount").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)
                Last += 20
                FormatString(e.Graphics, "รวมราคาหลังส่วนลด(Total Sale)", ArrX(12), Last, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Price_Next").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)
                Last += 20
                ' The 7 % in the label is fixed text. The amount is read from Total_Vat and is not
                ' computed here.
                FormatString(e.Graphics, "ภาษีมูลค่าเพิ่ม(Vat 7 %)", ArrX(12), Last, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Vat").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)
                Last += 20
                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", ArrX(12), Last, StringAlignment.Far)
                FormatString_total(e.Graphics, CDbl(Dat.Rows(0)("Total_Price_Vat_Next").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last, StringAlignment.Far)
            End If

            ' One MoneyExt instance serves both halves. The amount in words is drawn on the same y
            ' as the grand total line, at the left margin.
            Dim T_Text As New MoneyExt()
            ' แปลงเลขเป็นภาษาไทย
            FormatString_total(e.Graphics, "รวมเป็นเงิน ( " & T_Text.NumberToThaiWord(CDbl(Dat.Rows(0)("Total_Price_Vat_Next").ToString)) & " )", ArrX(1), Last, StringAlignment.Near)

            Last += 30
            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ลูกค้า", ArrX(2), Last, StringAlignment.Near)
            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ผู้รับเงิน", ArrX(9) - 40, Last, StringAlignment.Near)
            Last += 30
            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", ArrX(2), Last, StringAlignment.Near)
            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", ArrX(9) - 40, Last, StringAlignment.Near)

            Dim Remark As String
            ' The remark is read once here and reused by the copy half. DBNull gives an empty
            ' string, which skips the line without moving Last.
            Remark = Dat.Rows(0)("Bil_Remark").ToString()
            If Remark <> "" Then
                Last += 30
                FormatString_total(e.Graphics, "หมายเหตุ : " & Remark, ArrX(1), Last, StringAlignment.Near)
            End If

            ' The divider between original and copy is fixed at y=560, running from x=0
            ' (ArrX(1)-60) to 850. It stays there however far the original's totals reached.
            e.Graphics.DrawLine(Pens.Black, ArrX(1) - 60, 560, 850, 560)
            '                           เพิ่มจำนวนสำเนา 1
            Dim S = 550
            ' Every copy coordinate is the original's plus S=550: label at 570, title at 590, bill
            ' number at 630, date at 650, employee at 690.
            e.Graphics.DrawString("สำเนา", Bil_Font_Topic, Brushes.Gray, ArrX(13), S + 20)
            e.Graphics.DrawString("ใบเสร็จรับเงิน", Bil_Font, Brushes.Black, ArrX(11) + 20, S + 40)

            '                         รายละเอียดใบเสร็จ
            '                   เพิ่มสติ๊กเกอร์ข้อมูลบริษัท
            Dim Tic As Integer = S + 50
            ' The copy's shop block starts at Tic=S+50=600, mirroring SteemY=50. Logo handling and
            ' its fallback follow the same rules as the original, and the picture bytes are
            ' decoded a second time.
            If My.Settings.Logo_to_Bill = "ON" Then
                Try
                    Dim BinaryData As Byte() = DirectCast(Dat.Rows(0)("Pic"), Byte())
                    Using logo As Drawing.Image = Drawing.Image.FromStream(New MemoryStream(BinaryData))
                        ' The copy's logo sits at y=580, which is 550 below the original's 30.
                        e.Graphics.DrawImage(logo, 30, S + 30, PicX, PicY)
                    End Using

                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Name").ToString, Bil_Font_Topic, Brushes.Black, ArrX(3), Tic)
                    Tic += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(3), Tic)
                    Tic += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(3), Tic)
                    Tic += 20
                    e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Shop_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(3), Tic)

                    If Dat.Rows(0)("Shop_Tax_ID").ToString() <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & Dat.Rows(0)("Shop_Tax_ID").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(5), Tic)
                    End If
                Catch ex As Exception
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Name").ToString, Bil_Font_Topic, Brushes.Black, ArrX(1), Tic)
                    Tic += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), Tic)
                    Tic += 20
                    e.Graphics.DrawString(Dat.Rows(0)("Shop_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), Tic)
                    Tic += 20
                    e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Shop_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), Tic)

                    If Dat.Rows(0)("Shop_Tax_ID").ToString() <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & Dat.Rows(0)("Shop_Tax_ID").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(4), Tic)
                    End If
                End Try
            Else
                e.Graphics.DrawString(Dat.Rows(0)("Shop_Name").ToString, Bil_Font_Topic, Brushes.Black, ArrX(1), Tic)
                Tic += 20
                e.Graphics.DrawString(Dat.Rows(0)("Shop_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), Tic)
                Tic += 20
                e.Graphics.DrawString(Dat.Rows(0)("Shop_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), Tic)
                Tic += 20
                e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Shop_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), Tic)

                If Dat.Rows(0)("Shop_Tax_ID").ToString() <> "" Then
                    e.Graphics.DrawString("เลขผู้เสียภาษี : " & Dat.Rows(0)("Shop_Tax_ID").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(4), Tic)
                End If
            End If

            '                 เพิ่มรายละเอียด 
            e.Graphics.DrawString("เลขที่/Bil No : " & Dat.Rows(0)("Bil_ID").ToString() & "", Bil_Font_Rcv, Brushes.Black, ArrX(11), S + 80)
            e.Graphics.DrawString("วันที่/Date : " & Dat.Rows(0)("Date_Rcv_TH").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(11), S + 100)
            e.Graphics.DrawString("ผู้ทำรายการ : " & Dat.Rows(0)("EM_Name").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(11), S + 140)

            ' The copy's customer block starts at 690, level with its employee line, and ends with
            ' the phone at 750.
            Dim ST = S + 140
            e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & Dat.Rows(0)("Cus_Name_Last").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), ST)
            ST += 20
            e.Graphics.DrawString("ที่อยู่/Address : " & Dat.Rows(0)("Cus_Address").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), ST)
            ST += 20
            e.Graphics.DrawString(Dat.Rows(0)("Cus_Address2").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), ST)
            ST += 20
            e.Graphics.DrawString("Tel : " & Dat.Rows(0)("Cus_Phone").ToString() & "", Bil_Font_14, Brushes.Black, ArrX(1), ST)

            ' The copy's header rule is at 780, its English titles at 795, and its rule under them
            ' at 815.
            Dim S_Heder = S + 230
            e.Graphics.DrawLine(Pens.Black, ArrX(1), S_Heder, 780, S_Heder)
            e.Graphics.DrawString("ลำดับ", Bil_Font_14, Brushes.Black, ArrX(1), S_Heder)
            e.Graphics.DrawString("รหัสสินค้า", Bil_Font_14, Brushes.Black, ArrX(2), S_Heder)
            e.Graphics.DrawString("ชื่อสินค้า-บริการ", Bil_Font_14, Brushes.Black, ArrX(4), S_Heder)

            FormatString_mini_TH(e.Graphics, "จำนวน", ArrX(9), S_Heder, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "ราคา/หน่วย", ArrX(10), S_Heder, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "รวมราคา", ArrX(15), S_Heder, StringAlignment.Far)

            Dim S_Heder_En = S_Heder + 15
            e.Graphics.DrawString("No", Bil_Font_12, Brushes.Black, ArrX(1), S_Heder_En)
            e.Graphics.DrawString("Item Code", Bil_Font_12, Brushes.Black, ArrX(2), S_Heder_En)
            e.Graphics.DrawString("Description", Bil_Font_12, Brushes.Black, ArrX(4), S_Heder_En)

            FormatString_mini_EN(e.Graphics, "Qty", ArrX(9), S_Heder_En, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Unit Price", ArrX(10), S_Heder_En, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Total Price", ArrX(15), S_Heder_En, StringAlignment.Far)

            e.Graphics.DrawLine(Pens.Black, ArrX(1), S_Heder_En + 20, 780, S_Heder_En + 20)
            '                           เพิ่มคำสั่งปริ๊น สินค้า
            '                           ระบบการพิมพ์รายการสินค้า

            Dim S_List = S_Heder_En

            ' The same item loop as the original, starting from 795, so copy item n sits at
            ' 795+22n.
            For A = 0 To items.Rows.Count - 1
                S_List += 22
                Dim PrintList_S(8) As String

                With items
                    PrintList_S(1) = A + 1
                    PrintList_S(2) = items.Rows(A)("Prd_ID").ToString()
                    PrintList_S(3) = items.Rows(A)("Detail_List").ToString()
                    PrintList_S(4) = items.Rows(A)("Qty_List").ToString()
                    PrintList_S(5) = items.Rows(A)("Price_Sale").ToString()
                    PrintList_S(6) = items.Rows(A)("Price_Sale_Next").ToString()
                End With

                FormatString(e.Graphics, PrintList_S(1), ArrX(1), S_List, StringAlignment.Near)
                FormatString(e.Graphics, PrintList_S(2), ArrX(2), S_List, StringAlignment.Near)
                FormatString(e.Graphics, PrintList_S(3), ArrX(4), S_List, StringAlignment.Near)
                FormatString(e.Graphics, PrintList_S(4), ArrX(9), S_List, StringAlignment.Center)
                FormatString(e.Graphics, PrintList_S(5), ArrX(10), S_List, StringAlignment.Center)
                FormatString(e.Graphics, PrintList_S(6), ArrX(15), S_List, StringAlignment.Far)
            Next

            S_List += 25
            '                ยอดรวม 
            Dim Last_S As Integer = Math.Max(930, S_List)
            e.Graphics.DrawLine(Pens.Black, ArrX(1), Last_S, 780, Last_S)

            ' The branch choice and row spacing match the original half exactly, so a change to
            ' one summary should be made to both.
            If Dat.Rows(0)("Type_Vat").ToString() = "NonVat" Then
                FormatString(e.Graphics, "ประกันงานซ่อม ( " & Dat.Rows(0)("Status_Waranty").ToString & Dat.Rows(0)("Qty_Waranty").ToString & " ) วันสิ้นสุด ( " & CDate(Dat.Rows(0)("Date_End_Waranty")).ToString("D", Globalization.CultureInfo.CurrentCulture) & " )", ArrX(1), Last_S, StringAlignment.Near)
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Price").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)
                Last_S += 20
                FormatString(e.Graphics, "ส่วนลด(Discount)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Discount").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)
                Last_S += 20
                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString_total(e.Graphics, CDbl(Dat.Rows(0)("Total_Price_Vat_Next").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)

            Else
                FormatString(e.Graphics, "ประกันงานซ่อม ( " & Dat.Rows(0)("Status_Waranty").ToString & Dat.Rows(0)("Qty_Waranty").ToString & " ) วันสิ้นสุด ( " & CDate(Dat.Rows(0)("Date_End_Waranty")).ToString("D", Globalization.CultureInfo.CurrentCulture) & " )", ArrX(1), Last_S, StringAlignment.Near)
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Price").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)
                Last_S += 20
                FormatString(e.Graphics, "ส่วนลด(Discount)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Discount").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)
                Last_S += 20
                FormatString(e.Graphics, "รวมราคาหลังส่วนลด(Total Sale)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Price_Next").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)
                Last_S += 20
                FormatString(e.Graphics, "ภาษีมูลค่าเพิ่ม(Vat 7 %)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Dat.Rows(0)("Total_Vat").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)
                Last_S += 20
                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", ArrX(12), Last_S, StringAlignment.Far)
                FormatString_total(e.Graphics, CDbl(Dat.Rows(0)("Total_Price_Vat_Next").ToString).ToString("#,##0.00") & "  บาท", ArrX(15), Last_S, StringAlignment.Far)
            End If
            ' แปกงเลขเป็นภาษาไทย
            FormatString_total(e.Graphics, "รวมเป็นเงิน ( " & T_Text.NumberToThaiWord(CDbl(Dat.Rows(0)("Total_Price_Vat_Next").ToString)) & " )", ArrX(1), Last_S, StringAlignment.Near)

            Last_S += 30
            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ลูกค้า", ArrX(2), Last_S, StringAlignment.Near)
            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ผู้รับเงิน", ArrX(9) - 40, Last_S, StringAlignment.Near)
            Last_S += 30
            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", ArrX(2), Last_S, StringAlignment.Near)
            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", ArrX(9) - 40, Last_S, StringAlignment.Near)

            ' Uses the Remark read for the original half.
            If Remark <> "" Then
                Last_S += 30
                FormatString_total(e.Graphics, "หมายเหตุ : " & Remark, ArrX(1), Last_S, StringAlignment.Near)
            End If
            End Using
        Else
            ' Slip coordinates: ArrX(1)=5 is the left margin, ArrX(4)=150 the centre line for
            ' centred text, ArrX(6)=205 the right edge of the total labels, and ArrX(8)=285 the
            ' right edge of amounts and rules.
            Dim ArrX(10) As Integer
            ArrX(1) = 5
            ArrX(2) = 20
            ArrX(3) = 90
            ArrX(4) = 150
            ArrX(5) = 180
            ArrX(6) = 205
            ArrX(7) = 250
            ArrX(8) = 285
            ArrX(9) = 330
            ArrX(10) = 370

            Using Bil_Font_Rcv As Font = New Font("cordia new", 14, FontStyle.Bold),
                  Bil_Font_14 As Font = New Font("Cordia new", 14),
                  Bil_Font_topic As Font = New Font("Cordia new", 12)
            ' PY steps down the slip header. Shop lines run every 18 from 10 to 64, the title is
            ' 25 lower at 89, and RECEIPT is 13 below at 102. Bill number, date and employee
            ' follow every 20 at 122, 142 and 162, and the customer name ends at 182.
            Dim PY As Integer = 10

            FormatString_mini_TH(e.Graphics, Dat.Rows(0)("Shop_Name").ToString() & "", ArrX(4), PY, StringAlignment.Center)
            PY += 18
            FormatString_mini_TH(e.Graphics, Dat.Rows(0)("Shop_Address").ToString() & "", ArrX(4), PY, StringAlignment.Center)
            PY += 18
            FormatString_mini_TH(e.Graphics, Dat.Rows(0)("Shop_Address2").ToString() & "", ArrX(4), PY, StringAlignment.Center)
            PY += 18
            FormatString_mini_TH(e.Graphics, "Tel. " & Dat.Rows(0)("Shop_Phone").ToString() & "", ArrX(4), PY, StringAlignment.Center)
            PY += 25
            FormatString_14_Bold(e.Graphics, "ใบเสร็จรับเงิน", ArrX(4), PY, StringAlignment.Center)
            PY += 13
            FormatString_mini_EN(e.Graphics, "   RECEIPT", ArrX(4), PY, StringAlignment.Center)
            PY += 20
            FormatString_mini_TH(e.Graphics, "เลขที่ : " & Dat.Rows(0)("Bil_ID").ToString & "", ArrX(1), PY, StringAlignment.Near)
            PY += 20
            FormatString_mini_TH(e.Graphics, "วันที่ : " & Dat.Rows(0)("Date_Rcv_TH").ToString & "", ArrX(1), PY, StringAlignment.Near)
            PY += 20
            FormatString_mini_TH(e.Graphics, "ผู้ทำรายการ : " & Dat.Rows(0)("EM_Name").ToString & "", ArrX(1), PY, StringAlignment.Near)
            PY += 20
            FormatString_mini_EN(e.Graphics, "ชื่อลูกค้า : " & Dat.Rows(0)("Cus_Name_Last").ToString & "", ArrX(1), PY, StringAlignment.Near)
            ' The rules at y=205 and 225 around the column titles at 202 are fixed numbers. They
            ' do not follow PY.
            e.Graphics.DrawLine(Pens.Black, ArrX(1), 205, 285, 205)

            Dim ColY As Integer = 202
            FormatString_mini_TH(e.Graphics, "จ/น", ArrX(1), ColY, StringAlignment.Near)
            FormatString_mini_TH(e.Graphics, "      รายการ", ArrX(2), ColY, StringAlignment.Near)
            FormatString_mini_TH(e.Graphics, "รวมราคา", ArrX(8), ColY, StringAlignment.Far)

            e.Graphics.DrawLine(Pens.Black, ArrX(1), 225, 285, 225)
            ' ColY becomes 207, and each item adds 20 before drawing. The first item lands at 227,
            ' just under the rule at 225.
            ColY += 5

            ' Each slip row prints the quantity, the description and the line total
            ' Price_Sale_Next. Item code and unit price do not appear on the slip.
            For A = 0 To items.Rows.Count - 1
                ColY += 20
                Dim PrintList_S(8) As String

                With items
                    ' Both values go through ToString and then CDbl, so a DBNull or non-numeric
                    ' text throws. #0 shows the quantity as a whole number, so 2.4 prints as 2.
                    Dim Prv1 As Double = CDbl(items.Rows(A)("Price_Sale_Next").ToString)
                    Dim QTY As Double = CDbl(items.Rows(A)("Qty_List").ToString)
                    PrintList_S(1) = QTY.ToString("#0")
                    PrintList_S(2) = items.Rows(A)("Detail_List").ToString()
                    PrintList_S(5) = Prv1.ToString("#,##0.00")
                End With

                FormatString_mini_TH(e.Graphics, PrintList_S(1), ArrX(1), ColY, StringAlignment.Near)
                FormatString_mini_TH(e.Graphics, PrintList_S(2), ArrX(2), ColY, StringAlignment.Near)
                FormatString_mini_TH(e.Graphics, PrintList_S(5), ArrX(8), ColY, StringAlignment.Far)
            Next
            ' The rule is 25 below the last item. Total, discount and net then follow every 20,
            ' with labels right-aligned at 205 and amounts at 285.
            ColY += 25
            e.Graphics.DrawLine(Pens.Black, ArrX(1), ColY, 285, ColY)
            FormatString_mini_TH(e.Graphics, "รวม", ArrX(6), ColY, StringAlignment.Far)
            ' Here CDbl gets the field itself, without ToString. A DBNull still throws.
            FormatString_mini_TH(e.Graphics, CDbl(Dat.Rows(0)("Total_Price")).ToString("#,##0.00"), ArrX(8), ColY, StringAlignment.Far)
            ColY += 20
            FormatString_mini_TH(e.Graphics, "ส่วนลด   ", ArrX(6), ColY, StringAlignment.Far)
            FormatString_mini_TH(e.Graphics, CDbl(Dat.Rows(0)("Total_Discount").ToString).ToString("#,##0.00") & "", ArrX(8), ColY, StringAlignment.Far)
            ColY += 20
            FormatString_mini_TH(e.Graphics, "รวมสุทธิ", ArrX(6), ColY, StringAlignment.Far)
            ' The net figure is Total_Price_Vat_Next, the column the A4 layout prints as its grand
            ' total. The slip shows no VAT lines, whatever Type_Vat holds.
            FormatString_14_Bold(e.Graphics, CDbl(Dat.Rows(0)("Total_Price_Vat_Next").ToString).ToString("#,##0.00") & "", ArrX(8), ColY, StringAlignment.Far)

            Dim Remark As String
            Remark = Dat.Rows(0)("Bil_Remark").ToString()
            ' An empty or DBNull remark adds no line and no spacing.
            If Remark <> "" Then
                ColY += 20
                FormatString_total(e.Graphics, "หมายเหตุ : " & Remark, ArrX(1), ColY, StringAlignment.Near)
            End If
            ' The thank-you line sits 30 below the last drawn line, centred on ArrX(4).
            ColY += 30
            FormatString_mini_TH(e.Graphics, "*** ขอบคุณที่ใช้บริการ ***", ArrX(4), ColY, StringAlignment.Center)
            End Using
        End If

        ' Always false, so the print job and the preview stop after this single page.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Draws one string in regular 14 point Cordia New. align decides whether xPos is the text's
    ''' left edge (Near), centre (Center) or right edge (Far). The text is drawn from yPos downward.
    ''' Used for the amount in words, the signature and date lines and the remarks.
    ''' </summary>
    Private Sub FormatString_total(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Using _font As Font = New Font("cordia new", 14)
            Using sf As StringFormat = New StringFormat()
                sf.Alignment = align
                g.DrawString(printString, _font, Brushes.Black, xPos, yPos, sf)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Draws the same way as FormatString_total. A change here reaches only the A4 item cells, the
    ''' warranty line and the total rows.
    ''' </summary>
    Private Sub FormatString(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Using _font As Font = New Font("cordia new", 14)
            Using sf As StringFormat = New StringFormat()
                sf.Alignment = align
                g.DrawString(printString, _font, Brushes.Black, xPos, yPos, sf)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The bold 14 point variant draws the slip's title and its net amount.
    ''' </summary>
    Private Sub FormatString_14_Bold(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Using _font As Font = New Font("cordia new", 14, FontStyle.Bold)
            Using sf As StringFormat = New StringFormat()
                sf.Alignment = align
                g.DrawString(printString, _font, Brushes.Black, xPos, yPos, sf)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Draws regular 14 point text. It handles the A4 Thai column titles and nearly all slip text,
    ''' so changing its font resizes most of the slip.
    ''' </summary>
    Private Sub FormatString_mini_TH(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Using _font As Font = New Font("cordia new", 14)
            Using sf As StringFormat = New StringFormat()
                sf.Alignment = align
                g.DrawString(printString, _font, Brushes.Black, xPos, yPos, sf)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Draws regular 12 point text. It handles the A4 English column titles and the slip's RECEIPT
    ''' and customer name lines.
    ''' </summary>
    Private Sub FormatString_mini_EN(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Using _font As Font = New Font("cordia new", 12)
            Using sf As StringFormat = New StringFormat()
                sf.Alignment = align
                g.DrawString(printString, _font, Brushes.Black, xPos, yPos, sf)
            End Using
        End Using
    End Sub

End Module
