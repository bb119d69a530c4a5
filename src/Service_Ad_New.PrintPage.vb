' Prints a quotation for the bill in txt_Bil_ID as the PrintPage handler of PrintDocument1.
' My.Settings.Print_Receipt picks one of two layouts: an A4 page with an original and a copy, or a
' narrow slip. Both layouts get the shop, customer and bill header from one SQL query through
' M_cdreport.executeSql. They get the item rows from ListView1 and the totals from the form's text
' boxes. Both read only Rows(0) of the query, so the bill must exist for the shop shown in
' Frm_main before printing. The total boxes must also hold numeric text, because CDbl is applied
' to them while drawing.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.IO
Partial Public Class Service_Ad_New
    Inherits DevExpress.XtraEditors.XtraForm

    'ใบเสนอราคา
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Everything is drawn on one page. HasMorePages is never set, so each print job ends after
        ' this page. With the A4 setting, the original fills the top half and a copy shifted 550
        ' down fills the bottom half. Item rows past the fifth push the original's totals, and the
        ' copy with them, down by 22 a row, so from about seven rows on the end of the copy runs
        ' past the sheet. Any other setting value, including empty, prints the narrow slip.
        If My.Settings.Print_Receipt = "กระดาษA4" Then
            ' Holds the x positions of the A4 columns, chosen by index; element 0 is not set. The
            ' values do not rise with the index (X(10)=640 but X(11)=600), so pick a position by
            ' looking it up, not by assuming order.
            Dim X(17) As Integer
            X(1) = 60 ' สำหรับใส่หัวข้อ 1
            X(2) = 100 ' สำหรับใส่หัวข้อ 2
            X(3) = 140 ' สำหรับใส่หัวข้อ 3
            X(4) = 220 ' สำหรับใส่หัวข้อ 4
            X(5) = 270 ' สำหรับใส่หัวข้อ 5
            X(6) = 320 ' สำหรับใส่หัวข้อ 6
            X(7) = 370 ' สำหรับใส่หัวข้อ 7
            X(8) = 420 ' สำหรับใส่หัวข้อ 8
            X(9) = 550 ' สำหรับใส่หัวข้อ 9
            X(10) = 640 ' สำหรับใส่หัวข้อ 10
            X(11) = 600 ' สำหรับใส่หัวข้อ 11
            X(12) = 660 ' สำหรับใส่หัวข้อ 12
            X(13) = 700 ' สำหรับใส่หัวข้อ 13
            X(14) = 720 ' สำหรับใส่หัวข้อ 14
            X(15) = 760 ' สำหรับใส่หัวข้อ 15
            X(16) = 780 ' สำหรับใส่หัวข้อ 16
            X(17) = 800 ' สำหรับใส่หัวข้อ 17
            ' Creates the five A4 fonts. They are disposed at the end of this branch, so any font
            ' added here needs a matching Dispose there.
            Dim font As New Font("cordia new", 20, FontStyle.Bold)
            Dim font2 As New Font("cordia new", 16, FontStyle.Bold)
            Dim font3 As New Font("Cordia new", 14, FontStyle.Bold)
            Dim font15 As New Font("Cordia new", 14)
            Dim font12 As New Font("Cordia new", 12)

            ' Draws the gray "original" marker in the top right at X(13)=700. The copy draws its
            ' own marker at the same x, moved down by PmsYNew.
            e.Graphics.DrawString("ต้นฉบับ", font2, Brushes.Gray, X(13), 20)
            e.Graphics.DrawString("ใบเสนอราคา", font, Brushes.Black, X(11) + 20, 40)
            ' Fetches the bill joined to its shop and customer, keyed by the bill number and the
            ' shop id on the main form's status label. Single quotes are doubled before each value
            ' is spliced into its SQL literal. Date_Bil_TH is the bill date formatted by the
            ' server's format function with the 'TH' argument. Only Rows(0) is read below: no
            ' match throws on first use, and a duplicate match prints its first row.
            Dim DT_Shop As DataTable = M_cdreport.executeSql("SELECT format(Date_Bil,'dd MMMM yyyy','TH')as Date_Bil_TH, * FROM tb_Myservice TBM inner join tb_Shop TBS ON TBM.Shop_ID=TBS.Shop_ID inner join tb_Customer TBC ON TBM.Cus_ID=TBC.Cus_ID where TBM.Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND TBS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
            ' Reads the logo size as Double and rounds it to Integer. CInt rounds halves to even,
            ' so 120.5 gives 120 and 121.5 gives 122.
            Dim Zis_Pic_X As Integer = CInt(CDbl(DT_Shop.Rows(0)("Zis_Pic_X")))
            Dim Zis_Pic_Y As Integer = CInt(CDbl(DT_Shop.Rows(0)("Zis_Pic_Y")))
            Dim PmsY As Integer = 50
            'แยกข้อความ
            If My.Settings.Logo_to_Bill = "ON" Then
                ' DirectCast fails when Pic holds DBNull, and Image.FromStream fails on bytes that
                ' are not an image. Either failure sends control to the Catch, which draws the
                ' shop block at X(1) without a logo. The Catch goes on from whatever PmsY the Try
                ' had reached when it failed.
                Try
                    Dim img As Byte() = DirectCast(DT_Shop.Rows(0)("Pic"), Byte())
                    ' Disposes the image before its stream, because Using disposes in reverse
                    ' order. The stream therefore stays open for as long as the image is drawn.
                    Using ms As New MemoryStream(img), logo As Image = Image.FromStream(ms)
                        ' Draws the logo at (30,30) at the stored size. The shop text then moves
                        ' right to X(3)=140 to clear it.
                        e.Graphics.DrawImage(logo, 30, 30, Zis_Pic_X, Zis_Pic_Y)
                    End Using
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Name").ToString(), font2, Brushes.Black, X(3), PmsY)
                    PmsY = PmsY + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address").ToString & "", font15, Brushes.Black, X(3), PmsY)
                    PmsY = PmsY + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address2").ToString & "", font15, Brushes.Black, X(3), PmsY)
                    PmsY = PmsY + 20
                    e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Shop_Phone").ToString & "", font15, Brushes.Black, X(3), PmsY)
                    ' Prints the tax id only when the column is not empty. It goes at X(5)=270,
                    ' beside the phone number on the same line.
                    If DT_Shop.Rows(0)("Shop_Tax_ID") <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & DT_Shop.Rows(0)("Shop_Tax_ID").ToString & "", font15, Brushes.Black, X(5), PmsY)
                    End If
                Catch ex As Exception
                    ' Draws the fallback block. It uses X(1) for the text and X(4) for the tax id,
                    ' the same positions as the no-logo branch below.
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Name").ToString(), font2, Brushes.Black, X(1), PmsY)
                    PmsY = PmsY + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address").ToString & "", font15, Brushes.Black, X(1), PmsY)
                    PmsY = PmsY + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address2").ToString & "", font15, Brushes.Black, X(1), PmsY)
                    PmsY = PmsY + 20
                    e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Shop_Phone").ToString & "", font15, Brushes.Black, X(1), PmsY)
                    If DT_Shop.Rows(0)("Shop_Tax_ID") <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & DT_Shop.Rows(0)("Shop_Tax_ID").ToString & "", font15, Brushes.Black, X(4), PmsY)
                    End If
                End Try
            Else
                ' Draws the shop block when logos are off: left-aligned at X(1)=60, with the tax
                ' id at X(4)=220.
                e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Name").ToString(), font2, Brushes.Black, X(1), PmsY)
                PmsY = PmsY + 20
                e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address").ToString & "", font15, Brushes.Black, X(1), PmsY)
                PmsY = PmsY + 20
                e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address2").ToString & "", font15, Brushes.Black, X(1), PmsY)
                PmsY = PmsY + 20
                e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Shop_Phone").ToString & "", font15, Brushes.Black, X(1), PmsY)
                If DT_Shop.Rows(0)("Shop_Tax_ID") <> "" Then
                    e.Graphics.DrawString("เลขผู้เสียภาษี : " & DT_Shop.Rows(0)("Shop_Tax_ID").ToString & "", font15, Brushes.Black, X(4), PmsY)
                End If
            End If

            ' Draws the bill number, date and employee in the right column X(11)=600 at fixed y
            ' 80, 100 and 140. None of these move with the shop block. The employee line shares
            ' y=140 with the customer name at the left.
            e.Graphics.DrawString("เลขที่/Bil No : " & DT_Shop.Rows(0)("Bil_ID").ToString & "", font3, Brushes.Black, X(11), 80)
            e.Graphics.DrawString("วันที่/Date : " & DT_Shop.Rows(0)("Date_Bil_TH").ToString & "", font15, Brushes.Black, X(11), 100)
            e.Graphics.DrawString("ผู้ทำรายการ : " & DT_Shop.Rows(0)("EM_Name").ToString & "", font15, Brushes.Black, X(11), 140)

            'ชื่อผู้ลูกค้า
            Dim PmsY0 As Integer = 140
            ' Draws the customer block at the left at fixed y 140, 160, 180 and 200. It ends above
            ' the table header at 230.
            e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & DT_Shop.Rows(0)("Cus_Name_Last").ToString & "", font15, Brushes.Black, X(1), PmsY0)
            PmsY0 = PmsY0 + 20
            e.Graphics.DrawString("ที่อยู่/Address : " & DT_Shop.Rows(0)("Cus_Address").ToString & "", font15, Brushes.Black, X(1), PmsY0)
            PmsY0 = PmsY0 + 20
            e.Graphics.DrawString(DT_Shop.Rows(0)("Cus_Address2").ToString & "", font15, Brushes.Black, X(1), PmsY0)
            PmsY0 = PmsY0 + 20
            e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Cus_Phone").ToString & "", font15, Brushes.Black, X(1), PmsY0)

            ' Sets the table header's y. A rule is drawn along its top edge, with the Thai
            ' headings on that line and the English ones 15 lower.
            Dim PmsY1 As Integer = 230

            e.Graphics.DrawLine(Pens.Black, X(1), PmsY1, 780, PmsY1)
            e.Graphics.DrawString("ลำดับ", font15, Brushes.Black, X(1), PmsY1)
            e.Graphics.DrawString("รหัสสินค้า", font15, Brushes.Black, X(2), PmsY1)
            e.Graphics.DrawString("ชื่อสินค้า-บริการ", font15, Brushes.Black, X(4), PmsY1)

            ' Passes the alignment per column: Center for quantity at X(9)=550 and unit price at
            ' X(10)=640, Far for the line total at X(15)=760. The item rows below use the same x
            ' and alignment for each column.
            FormatString_mini_TH(e.Graphics, "จำนวน", X(9), PmsY1, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "ราคา/หน่วย", X(10), PmsY1, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "รวมราคา", X(15), PmsY1, StringAlignment.Far)

            Dim PmsY2 As Integer = PmsY1 + 15
            e.Graphics.DrawString("No", font12, Brushes.Black, X(1), PmsY2)
            e.Graphics.DrawString("Item Code", font12, Brushes.Black, X(2), PmsY2)
            e.Graphics.DrawString("Description", font12, Brushes.Black, X(4), PmsY2)

            FormatString_mini_EN(e.Graphics, "Qty", X(9), PmsY2, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Unit Price", X(10), PmsY2, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Total Price", X(15), PmsY2, StringAlignment.Far)

            ' Draws the rule under the headings at 265 (230 + 15 + 20). The first item row at 267
            ' sits just below it.
            e.Graphics.DrawLine(Pens.Black, X(1), PmsY2 + 20, 780, PmsY2 + 20)
            Dim i As Integer
            ' Steps PmsY2 by 22 before each row is drawn. Rows therefore start at 267, and the
            ' final PmsY2 is the y of the last row, or 245 when the list is empty.
            For i = 0 To ListView1.Items.Count - 1
                PmsY2 = PmsY2 + 22 'เว้น
                'การแบ่งข้อมูลสินค้า
                Dim DD(8) As String
                With ListView1
                    ' Maps subitems to columns: 0 to number, 2 to code, 3 to description, 4 to
                    ' quantity, 6 to unit price and 7 to line total. Subitems 1 and 5 are not
                    ' printed. Every item needs at least eight subitems, or indexing throws. The
                    ' texts print exactly as they appear in the list, with no number formatting.
                    DD(1) = .Items(i).SubItems(0).Text
                    DD(2) = .Items(i).SubItems(2).Text
                    DD(3) = .Items(i).SubItems(3).Text
                    DD(4) = .Items(i).SubItems(4).Text
                    DD(5) = .Items(i).SubItems(6).Text
                    DD(6) = .Items(i).SubItems(7).Text
                End With
                FormatString(e.Graphics, DD(1), X(1), PmsY2, StringAlignment.Near)
                FormatString(e.Graphics, DD(2), X(2), PmsY2, StringAlignment.Near)
                FormatString(e.Graphics, DD(3), X(4), PmsY2, StringAlignment.Near)
                FormatString(e.Graphics, DD(4), X(9), PmsY2, StringAlignment.Center)
                FormatString(e.Graphics, DD(5), X(10), PmsY2, StringAlignment.Center)
                FormatString(e.Graphics, DD(6), X(15), PmsY2, StringAlignment.Far)
            Next

            PmsY2 = Math.Max(380, PmsY2 + 25)
            ' The totals start at 380, or 25 below the last row when the rows reach past it. Rows
            ' land at 267, 289, 311, 333 and 355, so five fit above 380. A sixth row, at 377, moves
            ' the totals to 402, and the cut line and the copy move down with them.
            Dim PmsY3 As Integer = PmsY2

            ' Draws the rule at the same y as the first totals line, so the labels hang from it.
            e.Graphics.DrawLine(Pens.Black, X(1), PmsY3, 780, PmsY3)

            ' The match is exact and case-sensitive. Only the text "NonVat" gives three lines
            ' (total, discount, grand total). Any other value, empty included, gives five lines,
            ' which adds the total after discount and the VAT. The grand total lands 40 below the
            ' start for "NonVat" and 80 below it otherwise.
            If Me.Txt_Type_Vat.Text = "NonVat" Then
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", X(12), PmsY3, StringAlignment.Far)
                ' Parses the text box with CDbl in the current culture, so empty or non-numeric
                ' text throws. "#,##0.00" turns 1234.5 into "1,234.50", and two spaces and the
                ' baht unit follow. The labels align Far to X(12)=660 and the values align Far to
                ' X(15)=760.
                FormatString(e.Graphics, CDbl(Me.Txt_Total_Price.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)
                PmsY3 = PmsY3 + 20

                FormatString(e.Graphics, "ส่วนลด(Discount)", X(12), PmsY3, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Discount.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)

                PmsY3 = PmsY3 + 20
                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", X(12), PmsY3, StringAlignment.Far)
                FormatString_total(e.Graphics, CDbl(Me.Txt_Total_Price_Vat_Next.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)
            Else
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", X(12), PmsY3, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Total_Price.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)
                PmsY3 = PmsY3 + 20

                FormatString(e.Graphics, "ส่วนลด(Discount)", X(12), PmsY3, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Discount.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)
                PmsY3 = PmsY3 + 20

                ' The total after discount and the VAT amount are shown as the text boxes hold
                ' them. Nothing here computes them, and the 7 % in the label is fixed text.
                FormatString(e.Graphics, "รวมราคาหลังส่วนลด(Total Sale)", X(12), PmsY3, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Total_Price_Next.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)
                PmsY3 = PmsY3 + 20

                FormatString(e.Graphics, "ภาษีมูลค่าเพิ่ม(Vat 7 %)", X(12), PmsY3, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Vat.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)

                PmsY3 = PmsY3 + 20
                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", X(12), PmsY3, StringAlignment.Far)
                FormatString_total(e.Graphics, CDbl(Me.Txt_Total_Price_Vat_Next.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3, StringAlignment.Far)
            End If


            ' Creates the helper that turns the grand total into words for the amount line. The
            ' copy uses the same instance.
            Dim Mythb As New M_gn.MoneyExt


            ' Draws the amount in words on the same line as the grand total, left-aligned from
            ' X(1). It draws no new line and does not move PmsY3 first.
            FormatString_total(e.Graphics, "รวมเป็นเงิน ( " & Mythb.NumberToThaiWord(CDbl(Me.Txt_Total_Price_Vat_Next.Text)) & " )", X(1), PmsY3, StringAlignment.Near)
            PmsY3 = PmsY3 + 30

            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ผู้เสนอราคา", X(2), PmsY3, StringAlignment.Near)
            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ผู้อนุมัติ", X(9) - 40, PmsY3, StringAlignment.Near)
            PmsY3 = PmsY3 + 30

            ' Draws the date blanks 30 below the signatures. With VAT they fall at PmsY2+140, and
            ' without VAT at PmsY2+100.
            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", X(2), PmsY3, StringAlignment.Near)
            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", X(9) - 40, PmsY3, StringAlignment.Near)
            'blหมายเหตุ
            Select Case Txt_Bil_Remark.Text
                ' An empty remark adds nothing. Any other text goes 30 lower. With VAT that lands
                ' at PmsY2+170, only 10 above the cut line at PmsY2+180, and the cut line does not
                ' move for it.
                Case ""
                Case Else
                    PmsY3 = PmsY3 + 30
                    FormatString_total(e.Graphics, "หมายเหตุ : " & Txt_Bil_Remark.Text, X(1), PmsY3, StringAlignment.Near)
            End Select

            ' This is the cut line between original and copy, 180 below the start of the totals
            ' (560 when they start at 380). It runs from 0 (X(1) minus 60) to 850, wider than the
            ' table rules that end at 780.
            e.Graphics.DrawLine(Pens.Black, X(1) - 60, PmsY2 + 180, 850, PmsY2 + 180)

            'กำหนดบรรทัด
            Dim PmsYNew As Integer = PmsY2 + 170
            ' Every y in the copy is the original's y plus PmsYNew, which is PmsY2+170. The copy
            ' marker therefore sits at PmsYNew+20, matching the original's 20, and the title sits
            ' at PmsYNew+40, matching 40.
            e.Graphics.DrawString("สำเนา", font2, Brushes.Gray, X(13), PmsYNew + 20)
            e.Graphics.DrawString("ใบเสนอราคา", font, Brushes.Black, X(11) + 20, PmsYNew + 40)
            ' Mirrors the original's PmsY = 50 for the copy's shop block.
            Dim PmsYNew1 As Integer = PmsYNew + 50
            If My.Settings.Logo_to_Bill = "ON" Then
                ' Uses the same logo fallback as the original. A bad or missing Pic makes the
                ' Catch redraw the block at X(1) from the copy's current PmsYNew1.
                Try
                    Dim img As Byte() = DirectCast(DT_Shop.Rows(0)("Pic"), Byte())
                    Using ms As New MemoryStream(img), logo As Image = Image.FromStream(ms)
                        ' Places the logo at PmsYNew+30, the original's y of 30 moved by the copy
                        ' offset. Its size is the same stored size.
                        e.Graphics.DrawImage(logo, 30, PmsYNew + 30, Zis_Pic_X, Zis_Pic_Y)
                    End Using
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Name").ToString(), font2, Brushes.Black, X(3), PmsYNew1)
                    PmsYNew1 = PmsYNew1 + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address").ToString & "", font15, Brushes.Black, X(3), PmsYNew1)
                    PmsYNew1 = PmsYNew1 + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address2").ToString & "", font15, Brushes.Black, X(3), PmsYNew1)
                    PmsYNew1 = PmsYNew1 + 20
                    e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Shop_Phone").ToString & "", font15, Brushes.Black, X(3), PmsYNew1)
                    If DT_Shop.Rows(0)("Shop_Tax_ID") <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & DT_Shop.Rows(0)("Shop_Tax_ID").ToString & "", font15, Brushes.Black, X(5), PmsYNew1)
                    End If
                Catch ex As Exception
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Name").ToString(), font2, Brushes.Black, X(1), PmsYNew1)
                    PmsYNew1 = PmsYNew1 + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address").ToString & "", font15, Brushes.Black, X(1), PmsYNew1)
                    PmsYNew1 = PmsYNew1 + 20
                    e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address2").ToString & "", font15, Brushes.Black, X(1), PmsYNew1)
                    PmsYNew1 = PmsYNew1 + 20
                    e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Shop_Phone").ToString & "", font15, Brushes.Black, X(1), PmsYNew1)
                    If DT_Shop.Rows(0)("Shop_Tax_ID") <> "" Then
                        e.Graphics.DrawString("เลขผู้เสียภาษี : " & DT_Shop.Rows(0)("Shop_Tax_ID").ToString & "", font15, Brushes.Black, X(4), PmsYNew1)
                    End If
                End Try
            Else
                e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Name").ToString(), font2, Brushes.Black, X(1), PmsYNew1)
                PmsYNew1 = PmsYNew1 + 20
                e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address").ToString & "", font15, Brushes.Black, X(1), PmsYNew1)
                PmsYNew1 = PmsYNew1 + 20
                e.Graphics.DrawString(DT_Shop.Rows(0)("Shop_Address2").ToString & "", font15, Brushes.Black, X(1), PmsYNew1)
                PmsYNew1 = PmsYNew1 + 20
                e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Shop_Phone").ToString & "", font15, Brushes.Black, X(1), PmsYNew1)
                If DT_Shop.Rows(0)("Shop_Tax_ID") <> "" Then
                    e.Graphics.DrawString("เลขผู้เสียภาษี : " & DT_Shop.Rows(0)("Shop_Tax_ID").ToString & "", font15, Brushes.Black, X(4), PmsYNew1)
                End If
            End If

            ' Mirrors the original's right-column header lines at 80, 100 and 140, each moved by
            ' PmsYNew.
            e.Graphics.DrawString("เลขที่/Bil No : " & DT_Shop.Rows(0)("Bil_ID").ToString & "", font3, Brushes.Black, X(11), PmsYNew + 80)
            e.Graphics.DrawString("วันที่/Date : " & DT_Shop.Rows(0)("Date_Bil_TH").ToString & "", font15, Brushes.Black, X(11), PmsYNew + 100)
            e.Graphics.DrawString("ผู้ทำรายการ : " & DT_Shop.Rows(0)("EM_Name").ToString & "", font15, Brushes.Black, X(11), PmsYNew + 140)

            'ชื่อผู้ลูกค้า
            Dim PmsY0New As Integer = PmsYNew + 140
            ' Mirrors the original's customer block from 140 downward, moved by PmsYNew.
            e.Graphics.DrawString("ชื่อลูกค้า/Customer : " & DT_Shop.Rows(0)("Cus_Name_Last").ToString & "", font15, Brushes.Black, X(1), PmsY0New)
            PmsY0New = PmsY0New + 20
            e.Graphics.DrawString("ที่อยู่/Address : " & DT_Shop.Rows(0)("Cus_Address").ToString & "", font15, Brushes.Black, X(1), PmsY0New)
            PmsY0New = PmsY0New + 20
            e.Graphics.DrawString(DT_Shop.Rows(0)("Cus_Address2").ToString & "", font15, Brushes.Black, X(1), PmsY0New)
            PmsY0New = PmsY0New + 20
            e.Graphics.DrawString("Tel : " & DT_Shop.Rows(0)("Cus_Phone").ToString & "", font15, Brushes.Black, X(1), PmsY0New)

            ' This is the original's 230 plus the copy's offset, 780 when the offset is 550.
            Dim PmsY1New As Integer = PmsYNew + 230

            e.Graphics.DrawLine(Pens.Black, X(1), PmsY1New, 780, PmsY1New)
            e.Graphics.DrawString("ลำดับ", font15, Brushes.Black, X(1), PmsY1New)
            e.Graphics.DrawString("รหัสสินค้า", font15, Brushes.Black, X(2), PmsY1New)
            e.Graphics.DrawString("ชื่อสินค้า-บริการ", font15, Brushes.Black, X(4), PmsY1New)

            FormatString_mini_TH(e.Graphics, "จำนวน", X(9), PmsY1New, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "ราคา/หน่วย", X(10), PmsY1New, StringAlignment.Center)
            FormatString_mini_TH(e.Graphics, "รวมราคา", X(15), PmsY1New, StringAlignment.Far)

            ' Sets the English headings 15 below the copy's header rule, as in the original.
            Dim PmsY2New As Integer = PmsY1New + 15
            e.Graphics.DrawString("No", font12, Brushes.Black, X(1), PmsY2New)
            e.Graphics.DrawString("Item Code", font12, Brushes.Black, X(2), PmsY2New)
            e.Graphics.DrawString("Description", font12, Brushes.Black, X(4), PmsY2New)

            FormatString_mini_EN(e.Graphics, "Qty", X(9), PmsY2New, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Unit Price", X(10), PmsY2New, StringAlignment.Center)
            FormatString_mini_EN(e.Graphics, "Total Price", X(15), PmsY2New, StringAlignment.Far)

            e.Graphics.DrawLine(Pens.Black, X(1), PmsY2New + 20, 780, PmsY2New + 20)
            ' Reuses i and the same subitem-to-column map as the original loop. A change to either
            ' loop has to be made in both.
            For i = 0 To ListView1.Items.Count - 1
                PmsY2New = PmsY2New + 22 'เว้น
                Dim DD(8) As String
                With ListView1
                    DD(1) = .Items(i).SubItems(0).Text
                    DD(2) = .Items(i).SubItems(2).Text
                    DD(3) = .Items(i).SubItems(3).Text
                    DD(4) = .Items(i).SubItems(4).Text
                    DD(5) = .Items(i).SubItems(6).Text
                    DD(6) = .Items(i).SubItems(7).Text
                End With
                FormatString(e.Graphics, DD(1), X(1), PmsY2New, StringAlignment.Near)
                FormatString(e.Graphics, DD(2), X(2), PmsY2New, StringAlignment.Near)
                FormatString(e.Graphics, DD(3), X(4), PmsY2New, StringAlignment.Near)
                FormatString(e.Graphics, DD(4), X(9), PmsY2New, StringAlignment.Center)
                FormatString(e.Graphics, DD(5), X(10), PmsY2New, StringAlignment.Center)
                FormatString(e.Graphics, DD(6), X(15), PmsY2New, StringAlignment.Far)
            Next

            PmsY2New = Math.Max(PmsYNew + 380, PmsY2New + 25)
            ' The copy's totals start as the original's do: at the original's 380 plus the copy's
            ' offset (930 when the offset is 550), or 25 below the last row when the rows reach
            ' past it. Any change to the original's layout has to be repeated in the copy with that
            ' offset.
            Dim PmsY3New As Integer = PmsY2New

            ' Draws the rule at the top of the copy's totals. It uses the same x range, X(1) to
            ' 780, as the original.
            e.Graphics.DrawLine(Pens.Black, X(1), PmsY3New, 780, PmsY3New)

            ' Uses the same exact "NonVat" test as the original. The two halves of the page can
            ' only disagree if the text box changes between the two tests.
            If Me.Txt_Type_Vat.Text = "NonVat" Then
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", X(12), PmsY3New, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Total_Price.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)
                PmsY3New = PmsY3New + 20

                FormatString(e.Graphics, "ส่วนลด(Discount)", X(12), PmsY3New, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Discount.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)

                PmsY3New = PmsY3New + 20
                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", X(12), PmsY3New, StringAlignment.Far)
                FormatString_total(e.Graphics, CDbl(Me.Txt_Total_Price_Vat_Next.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)
            Else
                FormatString(e.Graphics, "รวมราคาสินค้า(Total Price)", X(12), PmsY3New, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Total_Price.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)
                PmsY3New = PmsY3New + 20

                FormatString(e.Graphics, "ส่วนลด(Discount)", X(12), PmsY3New, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Discount.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)
                PmsY3New = PmsY3New + 20

                FormatString(e.Graphics, "รวมราคาหลังส่วนลด(Total Sale)", X(12), PmsY3New, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Total_Price_Next.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)
                PmsY3New = PmsY3New + 20

                FormatString(e.Graphics, "ภาษีมูลค่าเพิ่ม(Vat 7 %)", X(12), PmsY3New, StringAlignment.Far)
                FormatString(e.Graphics, CDbl(Me.Txt_Vat.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)
                PmsY3New = PmsY3New + 20

                FormatString_total(e.Graphics, "รวมมูลค่าทั้งสิ้น(Gran Total)", X(12), PmsY3New, StringAlignment.Far)
                FormatString_total(e.Graphics, CDbl(Me.Txt_Total_Price_Vat_Next.Text).ToString("#,##0.00") & "  บาท", X(15), PmsY3New, StringAlignment.Far)
            End If


            ' Draws the copy's amount in words. It sits on the copy's grand total line and uses
            ' the same helper instance.
            FormatString_total(e.Graphics, "รวมเป็นเงิน ( " & Mythb.NumberToThaiWord(CDbl(Me.Txt_Total_Price_Vat_Next.Text)) & " )", X(1), PmsY3New, StringAlignment.Near)
            PmsY3New = PmsY3New + 30

            ' Places the signature lines at the same x positions as the original's: X(2) and
            ' X(9)-40.
            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ผู้เสนอราคา", X(2), PmsY3New, StringAlignment.Near)
            FormatString_total(e.Graphics, "ลงเชื่อ/Sign .................................ผู้อนุมัติ", X(9) - 40, PmsY3New, StringAlignment.Near)
            PmsY3New = PmsY3New + 30

            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", X(2), PmsY3New, StringAlignment.Near)
            FormatString_total(e.Graphics, "วันที่/Date (............../............../............)", X(9) - 40, PmsY3New, StringAlignment.Near)

            'blหมายเหตุ
            Select Case Txt_Bil_Remark.Text
                Case ""
                Case Else
                    PmsY3New = PmsY3New + 30
                    FormatString_total(e.Graphics, "หมายเหตุ : " & Txt_Bil_Remark.Text, X(1), PmsY3New, StringAlignment.Near)
            End Select

            ' Disposes the fonts created for this branch. The brushes and pens are the shared
            ' Brushes and Pens members, so they are not disposed here.
            font.Dispose()
            font2.Dispose()
            font3.Dispose()
            font15.Dispose()
            font12.Dispose()

            'ใบเล็ก
        Else
            ' Sets the slip's x positions. The rules end at 285, and the right-aligned amounts end
            ' at X(8)=285. Element 0 is not set.
            Dim X(10) As Integer
            X(1) = 5 ' สำหรับใส่หัวข้อ 1
            X(2) = 20 ' สำหรับใส่หัวข้อ 2
            X(3) = 90 ' สำหรับใส่หัวข้อ 3
            X(4) = 150 ' สำหรับใส่หัวข้อ 4
            X(5) = 180 ' สำหรับใส่หัวข้อ 5
            X(6) = 205 ' สำหรับใส่หัวข้อ 6
            X(7) = 250 ' สำหรับใส่หัวข้อ 7
            X(8) = 285 ' สำหรับใส่หัวข้อ 8
            X(9) = 330 ' สำหรับใส่หัวข้อ 9
            X(10) = 370 ' สำหรับใส่หัวข้อ 10

            Dim font As New Font("cordia new", 14, FontStyle.Bold)
            Dim font3 As New Font("Cordia new", 14)
            Dim font12 As New Font("Cordia new", 12)

            ' Starts the slip from y = 10. Its header lines fall at 10, 28, 46, 64, 89, 122, 142,
            ' 162 and 182.
            Dim PmsY As Integer = 10
            ' Runs the same query as the A4 branch, and only Rows(0) is read. A bill that does not
            ' exist for the current shop throws on the first row access.
            Dim DT_Shop As DataTable = M_cdreport.executeSql("SELECT format(Date_Bil,'dd MMMM yyyy','TH')as Date_Bil_TH, * FROM tb_Myservice TBM inner join tb_Shop TBS ON TBM.Shop_ID=TBS.Shop_ID inner join tb_Customer TBC ON TBM.Cus_ID=TBC.Cus_ID where TBM.Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND TBS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")

            'แยกข้อความ
            FormatString_mini_TH(e.Graphics, DT_Shop.Rows(0)("Shop_Name").ToString() & "", X(4), PmsY, StringAlignment.Center)
            ' Centres each shop line on X(4)=150, 18 apart.
            PmsY = PmsY + 18
            FormatString_mini_TH(e.Graphics, DT_Shop.Rows(0)("Shop_Address").ToString & "", X(4), PmsY, StringAlignment.Center)
            PmsY = PmsY + 18
            FormatString_mini_TH(e.Graphics, DT_Shop.Rows(0)("Shop_Address2").ToString & "", X(4), PmsY, StringAlignment.Center)
            PmsY = PmsY + 18
            FormatString_mini_TH(e.Graphics, "Tel. " & DT_Shop.Rows(0)("Shop_Phone").ToString & "", X(4), PmsY, StringAlignment.Center)
            PmsY = PmsY + 25

            ' Draws the title at 89, 25 below the phone line, then moves 33 down to the bill
            ' number at 122.
            FormatString_14_Bold(e.Graphics, "ใบเสนอราคา", X(4), PmsY, StringAlignment.Center)
            PmsY = PmsY + 33

            FormatString_mini_TH(e.Graphics, "เลขที่ : " & DT_Shop.Rows(0)("Bil_ID").ToString & "", X(1), PmsY, StringAlignment.Near)
            PmsY = PmsY + 20
            FormatString_mini_TH(e.Graphics, "วันที่ : " & DT_Shop.Rows(0)("Date_Bil_TH").ToString & "", X(1), PmsY, StringAlignment.Near)
            PmsY = PmsY + 20
            FormatString_mini_TH(e.Graphics, "ผู้ทำรายการ : " & DT_Shop.Rows(0)("EM_Name").ToString & "", X(1), PmsY, StringAlignment.Near)
            PmsY = PmsY + 20
            FormatString_mini_EN(e.Graphics, "ชื่อลูกค้า : " & DT_Shop.Rows(0)("Cus_Name_Last").ToString & "", X(1), PmsY, StringAlignment.Near)
            ' The table rules at 205 and 225 and the reset of PmsY to 202 are fixed values. The y
            ' the header reached (182 for the customer line) is not used for them, so a taller
            ' header would overlap the table.
            e.Graphics.DrawLine(Pens.Black, X(1), 205, 285, 205)
            PmsY = 202
            FormatString_mini_TH(e.Graphics, "จ/น", X(1), PmsY, StringAlignment.Near)
            FormatString_mini_TH(e.Graphics, "      รายการ", X(2), PmsY, StringAlignment.Near)
            FormatString_mini_TH(e.Graphics, "รวมราคา", X(8), PmsY, StringAlignment.Far)
            e.Graphics.DrawLine(Pens.Black, X(1), 225, 285, 225)
            ' Moves PmsY to 207. Each row adds 20 before it is drawn, so rows fall at 227, 247,
            ' 267 and so on.
            PmsY = PmsY + 5
            Dim i As Integer
            For i = 0 To ListView1.Items.Count - 1
                PmsY = PmsY + 20
                Dim DD(8) As String
                With ListView1
                    ' Converts the subitem text implicitly to Double, so empty or non-numeric text
                    ' throws. Prie is read but not printed. Net, from subitem 6, is the amount
                    ' printed at the right.
                    Dim Prie As Double = .Items(i).SubItems(5).Text
                    Dim Net As Double = .Items(i).SubItems(6).Text
                    ' Formats the quantity from subitem 4 with "#0", which drops the decimals, so
                    ' 2.00 prints as 2. The description comes from subitem 3.
                    DD(1) = CDbl(.Items(i).SubItems(4).Text).ToString("#0")
                    DD(2) = .Items(i).SubItems(3).Text
                    DD(5) = Net.ToString("#,##0.00")
                End With

                FormatString_mini_TH(e.Graphics, DD(1), X(1), PmsY, StringAlignment.Near)
                FormatString_mini_TH(e.Graphics, DD(2), X(2), PmsY, StringAlignment.Near)
                FormatString_mini_TH(e.Graphics, DD(5), X(8), PmsY, StringAlignment.Far)

            Next
            ' Places the totals 25 below the last row. With three items the rows end at 267, so
            ' the totals rule and the "รวม" line sit at 292.
            PmsY = PmsY + 25
            e.Graphics.DrawLine(Pens.Black, X(1), PmsY, 285, PmsY)
            FormatString_mini_TH(e.Graphics, "รวม", X(6), PmsY, StringAlignment.Far)
            ' Prints the total as the raw text box text. The discount and the net total below go
            ' through CDbl and "#,##0.00" instead.
            FormatString_mini_TH(e.Graphics, Txt_Total_Price.Text & "", X(8), PmsY, StringAlignment.Far)
            PmsY = PmsY + 20
            FormatString_mini_TH(e.Graphics, "ส่วนลด   ", X(6), PmsY, StringAlignment.Far)
            FormatString_mini_TH(e.Graphics, CDbl(Me.Txt_Discount.Text).ToString("#,##0.00") & "", X(8), PmsY, StringAlignment.Far)
            PmsY = PmsY + 20
            FormatString_mini_TH(e.Graphics, "รวมสุทธิ", X(6), PmsY, StringAlignment.Far)
            ' Prints the net total in the bold helper, at the same right edge X(8) as the other
            ' amounts.
            FormatString_14_Bold(e.Graphics, CDbl(Me.Txt_Total_Price_Vat_Next.Text).ToString("#,##0.00") & "", X(8), PmsY, StringAlignment.Far)
            'Blหมายเหตุ

            Select Case Txt_Bil_Remark.Text
                ' Prints a non-empty remark 20 below the net total, from X(1).
                Case ""
                Case Else
                    PmsY = PmsY + 20
                    FormatString_total(e.Graphics, "หมายเหตุ : " & Txt_Bil_Remark.Text, X(1), PmsY, StringAlignment.Near)
            End Select


            ' Draws the centred "not a receipt" footer 30 below the last line drawn, whether that
            ' line is the remark or the net total.
            PmsY = PmsY + 30
            FormatString_mini_TH(e.Graphics, "*** ไม่ใช่ใบเสร็จรับเงิน ***", X(4), PmsY, StringAlignment.Center)
            ' Disposes the slip fonts, in the same way as the end of the A4 branch.
            font.Dispose()
            font3.Dispose()
            font12.Dispose()
        End If

    End Sub
End Class
