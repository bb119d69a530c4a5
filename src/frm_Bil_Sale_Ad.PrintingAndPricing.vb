' Saves new or edited sale bills, then queues a notification, prints a receipt and clears the
' form; it also draws the narrow receipt page and applies per-shop sale price rules. Insert_into
' and Update_Table both save through SaveSaleAtomic first, and only after that do they notify and
' print, either as an A4 preview or through PrintDocument1, whose PrintPage handler reads the
' bill, its items and the shop header back from the database by Txt_Bil_ID. The pricing helpers
' read one policy row from GetProductPricePolicy, and TryGetMinimumAllowedSalePrice turns that row
' into a price floor used both to colour grid price cells and to reject manual prices. Each form
' value spliced into SQL here passes through QuoteSqlText.
Imports System.Drawing.Printing

Partial Public Class frm_Bil_Sale_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the serial-number group box only while the checkbox is ticked.
    ''' </summary>
    Private Sub Check_Serial_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Serial_Show.CheckedChanged
        If Check_Serial_Show.Checked = True Then
            GroupControl2.Visible = True
        Else
            GroupControl2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Returns False only when the save itself fails. Once the sale is saved, it returns True even
    ''' if the notification, message or printing throws, because the catch only reports the error
    ''' and clears the form.
    ''' </summary>
    Friend Function Insert_into() As Boolean
        If Not SaveSaleAtomic(False) Then Return False
        Try
            M_Background_Notification.QueueSaleNotification(M_Stock_Read.StockConnectionText(), M_Shop_Cycle.SessionCycleActor, Txt_Shop_ID.Text, Txt_Bil_ID.Text)
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The A4 setting value sends the bill to the A4 preview. Any other value prints the
            ' narrow receipt through PrintDocument1, which fires PrintDocument1_PrintPage.
            If My.Settings.Print_Receipt = "กระดาษA4" Then
                M_bil.Print_Preview_IV_A4(Txt_Bil_ID.Text, Txt_Total_Next_vat.Text)
            Else
                PrintDialog1.Document = PrintDocument1
                ' The dialog starts from the document's current printer settings, and whatever the
                ' user picks there is copied back before Print.
                PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
                PrintDialog1.AllowSomePages = True
                ' Cancelling the dialog skips printing, but the form is still cleared below.
                If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                    PrintDocument1.Print()
                Else
                End If
            End If
            ' Unlike Update_Table, a new sale also resets the date to today and the dealer to id
            ' "0" with the cash-customer name, ready for the next bill.
            Clear_TextBox()
            DateTimePicker1.Value = Today
            Txt_DL_ID.Text = "0"
            Txt_DL_Name.Text = "เงินสด"
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกขายสำเร็จ แต่การพิมพ์หรือแจ้งเตือนไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
            Clear_TextBox()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' The four FormatString helpers differ only in the Tahoma font: 12 bold here, 11 regular, 10
    ''' regular, and 11 bold for the net total. Each one creates its font and format for a single
    ''' DrawString and disposes them afterwards. Align sets the meaning of xPos: Near means the text
    ''' starts there, Center centres it, and Far ends it there.
    ''' </summary>
    Sub FormatString_14_Bold(ByVal g As Graphics, ByVal printString As String,
                   ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim printFont As New Font("Tahoma", 12, FontStyle.Bold)
        Dim stringFormat As New StringFormat
        stringFormat.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black,
        xPos, yPos, stringFormat)
        stringFormat.Dispose()
        printFont.Dispose()
    End Sub
    Sub FormatString_fnt_Normal(ByVal g As Graphics, ByVal printString As String,
                   ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim printFont As New Font("Tahoma", 11, FontStyle.Regular)
        Dim stringFormat As New StringFormat
        stringFormat.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black,
        xPos, yPos, stringFormat)
        stringFormat.Dispose()
        printFont.Dispose()
    End Sub
    Sub FormatString_fnt_mini(ByVal g As Graphics, ByVal printString As String,
                   ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim printFont As New Font("Tahoma", 10, FontStyle.Regular)
        Dim stringFormat As New StringFormat
        stringFormat.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black,
        xPos, yPos, stringFormat)
        stringFormat.Dispose()
        printFont.Dispose()
    End Sub
    Sub FormatString_total(ByVal g As Graphics, ByVal printString As String,
                   ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim printFont As New Font("Tahoma", 11, FontStyle.Bold)
        Dim stringFormat As New StringFormat
        stringFormat.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black,
        xPos, yPos, stringFormat)
        stringFormat.Dispose()
        printFont.Dispose()
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object,
        ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Holds the fixed x positions of the receipt columns in indexes 1 to 10; index 0 is
        ' unused. Index 1 is the left margin, 2 the item names, 4 the centre line, 6 the right
        ' edge of the total labels and 8 the right edge of the amounts.
        Dim intPages() As Integer = New Integer(10) {}
        intPages(1) = 5
        intPages(2) = 20
        intPages(3) = 90
        intPages(4) = 150
        intPages(5) = 180
        intPages(6) = 205
        intPages(7) = 250
        intPages(8) = 285
        intPages(9) = 330
        intPages(10) = 370
        ' The running y cursor, in page units, advanced after each printed line.
        Dim patpage As Int32 = 10
        ' Reads the bill with its dealer and shop, using the inner joins. Rows(0) supplies the
        ' bill number, date, staff, customer and stored totals, and the shop header when the
        ' setting below does not override it.
        Dim db As DataTable = M_cd.executeSql("Select FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH, T3.Shop_Name,T3.Shop_Address,T3.Shop_Address2,T3.Shop_Phone,T3.Shop_Taxid ,T1.Bil_ID,T2.DL_Name,T2.DL_Phone,T1.Bil_T_Qty,T1.Bil_T_PriceS,T1.Bil_Discount,T1.Bil_T_PriceSNext_Vat, T1.Bil_EM1 from TB_Bil_Sale T1 inner join TB_Dealer T2 ON T1.Bil_DL_ID=T2.DL_ID inner join tb_Shop T3 ON T1.Bil_Shop_ID=T3.Shop_ID where T1.Bil_ID='" & QuoteSqlText(Txt_Bil_ID.Text) & "'")
        M_cd.Sql = "Select * FROM tb_Setting TST LEFT join tb_Shop TSH ON TST.Print_IV_ShopID=TSH.Shop_ID"
        Dim ds As DataTable = M_cd.cmd_excuteTeDataTable()
        ' When the setting's Print_IV_Shop is "1", the header uses the shop that the setting
        ' points to; otherwise it uses the bill's own shop. Header lines are 18 units apart, and
        ' the tax id line appears only when that field is not empty.
        If ds.Rows(0)("Print_IV_Shop").ToString = "1" Then
            FormatString_14_Bold(e.Graphics, ds.Rows(0)("Shop_Name").ToString, intPages(4), patpage, StringAlignment.Center)
            patpage += 18
            FormatString_fnt_Normal(e.Graphics, ds.Rows(0)("Shop_Address").ToString, intPages(4), patpage, StringAlignment.Center)
            patpage += 18
            FormatString_fnt_Normal(e.Graphics, ds.Rows(0)("Shop_Address2").ToString, intPages(4), patpage, StringAlignment.Center)
            patpage += 18
            FormatString_fnt_Normal(e.Graphics, "Tel. " & ds.Rows(0)("Shop_Phone").ToString, intPages(4), patpage, StringAlignment.Center)
            If ds.Rows(0)("Shop_Taxid").ToString <> "" Then
                patpage += 18
                FormatString_fnt_Normal(e.Graphics, "เลขผู้เสียภาษี " & ds.Rows(0)("Shop_Taxid").ToString, intPages(4), patpage, StringAlignment.Center)
            End If
        Else
            FormatString_14_Bold(e.Graphics, db.Rows(0)("Shop_Name").ToString, intPages(4), patpage, StringAlignment.Center)
            patpage += 18
            FormatString_fnt_Normal(e.Graphics, db.Rows(0)("Shop_Address").ToString, intPages(4), patpage, StringAlignment.Center)
            patpage += 18
            FormatString_fnt_Normal(e.Graphics, db.Rows(0)("Shop_Address2").ToString, intPages(4), patpage, StringAlignment.Center)
            patpage += 18
            FormatString_fnt_Normal(e.Graphics, "Tel. " & db.Rows(0)("Shop_Phone").ToString, intPages(4), patpage, StringAlignment.Center)
            If db.Rows(0)("Shop_Taxid").ToString <> "" Then
                patpage += 18
                FormatString_fnt_Normal(e.Graphics, "เลขผู้เสียภาษี " & db.Rows(0)("Shop_Taxid").ToString, intPages(4), patpage, StringAlignment.Center)
            End If
        End If

        patpage += 25
        FormatString_14_Bold(e.Graphics, "ใบเสร็จรับเงิน", intPages(4), patpage, StringAlignment.Center)
        patpage += 16
        FormatString_fnt_mini(e.Graphics, "   RECEIPT", intPages(4), patpage, StringAlignment.Center)

        patpage += 30
        FormatString_fnt_Normal(e.Graphics, "เลขที่ : " & db.Rows(0)("Bil_ID").ToString, intPages(1), patpage, StringAlignment.Near)
        patpage += 20
        FormatString_fnt_Normal(e.Graphics, "วันที่ : " & db.Rows(0)("Bil_DateTH").ToString, intPages(1), patpage, StringAlignment.Near)
        patpage += 20
        FormatString_fnt_Normal(e.Graphics, "ผู้ทำรายการ : " & db.Rows(0)("Bil_EM1").ToString, intPages(1), patpage, StringAlignment.Near)
        patpage += 20
        FormatString_fnt_Normal(e.Graphics, "ชื่อลูกค้า : " & db.Rows(0)("DL_Name").ToString, intPages(1), patpage, StringAlignment.Near)

        ' The item table header is drawn at the fixed y of 235, whatever the height of the header
        ' above it. The rules run from x 5 to 285.
        e.Graphics.DrawLine(Pens.Black, intPages(1), 235, 285, 235)
        patpage = 235
        FormatString_fnt_Normal(e.Graphics, "จ/น", intPages(1), patpage, StringAlignment.Near)
        FormatString_fnt_Normal(e.Graphics, "      รายการ", intPages(2), patpage, StringAlignment.Near)
        FormatString_fnt_Normal(e.Graphics, "รวมราคา", intPages(8), patpage, StringAlignment.Far)

        e.Graphics.DrawLine(Pens.Black, intPages(1), patpage + 23, 285, patpage + 23)
        patpage += 10

        Dim db3 As DataTable = M_cd.executeSql("
            Select T1.BilS_ID, T1.BilS_Qty_Out, T2.P_Name,
            (T1.BilS_Qty_Out*T1.BilS_PriceS) as Total_BilS_PriceS
            from TB_BilS_in_Out T1 
            inner join TB_Product T2 ON T1.BilS_Prd_ID = T2.P_ID 
            where T1.BilS_ID = '" & QuoteSqlText(Txt_Bil_ID.Text) & "'")
        ' Each item's name is cut into 25-character pieces, one per printed line. For example, a
        ' 60-character name gives pieces of 25, 25 and 10. The quantity goes on the first line,
        ' and each piece advances y by 15.
        For i As Integer = 0 To db3.Rows.Count - 1
            Dim Qty As String = CDbl(db3.Rows(i)("BilS_Qty_Out")).ToString("#,##0")
            Dim P_Name As String = db3.Rows(i)("P_Name").ToString
            Dim Price As String = CDbl(db3.Rows(i)("Total_BilS_PriceS")).ToString("#,##0.00")

            Dim maxChar As Integer = 25
            Dim List As New List(Of String)
            While P_Name.Length > maxChar
                List.Add(P_Name.Substring(0, maxChar))
                P_Name = P_Name.Substring(maxChar)
            End While
            List.Add(P_Name)

            patpage += 15
            FormatString_fnt_Normal(e.Graphics, Qty, intPages(1), patpage, StringAlignment.Near)
            For Each substr As String In List
                FormatString_fnt_Normal(e.Graphics, substr, intPages(2), patpage, StringAlignment.Near)
                patpage += 15
            Next
            ' The price is drawn 18 units above the cursor, so it sits just above the last name
            ' line. For a one-line item starting at y P, the name is at P+15, the cursor ends at
            ' P+30 and the price is at P+12.
            FormatString_fnt_Normal(e.Graphics, Price, intPages(8), patpage - 18, StringAlignment.Far)
        Next

        ' The totals start 10 units below the last item. They print the bill's stored subtotal,
        ' discount and net amount, not sums taken from the item rows. Everything fits on one page,
        ' because HasMorePages is left unset.
        Dim totalY As Int32
        totalY = patpage + 10
        e.Graphics.DrawLine(Pens.Black, intPages(1), totalY, 285, totalY)
        totalY += 10
        FormatString_fnt_Normal(e.Graphics, "รวม", intPages(6), totalY, StringAlignment.Far)
        FormatString_fnt_Normal(e.Graphics, CDbl(db.Rows(0)("Bil_T_PriceS")).ToString("#,##0.00"), intPages(8), totalY, StringAlignment.Far)
        totalY += 20
        FormatString_fnt_Normal(e.Graphics, "ส่วนลด   ", intPages(6), totalY, StringAlignment.Far)
        FormatString_fnt_Normal(e.Graphics, CDbl(db.Rows(0)("Bil_Discount")).ToString("#,##0.00"), intPages(8), totalY, StringAlignment.Far)
        totalY += 20
        FormatString_fnt_Normal(e.Graphics, "รวมสุทธิ", intPages(6), totalY, StringAlignment.Far)
        FormatString_total(e.Graphics, CDbl(db.Rows(0)("Bil_T_PriceSNext_Vat")).ToString("#,##0.00"), intPages(8), totalY, StringAlignment.Far)
        totalY += 30
        FormatString_fnt_Normal(e.Graphics, "*** ขอบคุณที่ใช้บริการ ***", intPages(4), totalY, StringAlignment.Center)

    End Sub
    ''' <summary>
    ''' Same flow as Insert_into, but it saves with SaveSaleAtomic(True) and does not reset the date
    ''' or the dealer fields after clearing.
    ''' </summary>
    Friend Function Update_Table() As Boolean
        If Not SaveSaleAtomic(True) Then Return False
        Try
            M_Background_Notification.QueueSaleNotification(M_Stock_Read.StockConnectionText(), M_Shop_Cycle.SessionCycleActor, Txt_Shop_ID.Text, Txt_Bil_ID.Text)
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            If My.Settings.Print_Receipt = "กระดาษA4" Then
                M_bil.Print_Preview_IV_A4(Txt_Bil_ID.Text, Txt_Total_Next_vat.Text)
            Else
                PrintDialog1.Document = PrintDocument1
                PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
                PrintDialog1.AllowSomePages = True
                If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                    PrintDocument1.Print()
                Else

                End If
            End If
            Clear_TextBox()
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกขายสำเร็จ แต่การพิมพ์หรือแจ้งเตือนไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
            Clear_TextBox()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Expects dtPrd to have at least one row. Price slot 1 wins whenever it is allowed, and slot 2
    ''' is used only when slot 1 is not. If neither is allowed, the user is warned, False is
    ''' returned and salePrice is left unchanged.
    ''' </summary>
    Private Function ResolveSalePriceByPolicy(dtPrd As DataTable, ByRef salePrice As Double) As Boolean
        Dim allowPriceS As Boolean = Convert.ToBoolean(dtPrd.Rows(0)("Allow_PriceS"))
        Dim allowPriceS2 As Boolean = Convert.ToBoolean(dtPrd.Rows(0)("Allow_PriceS2"))
        Dim priceS1 As Double = CDbl(dtPrd.Rows(0)("P_PriceS"))
        Dim priceS2 As Double = CDbl(dtPrd.Rows(0)("P_PriceS2"))

        If allowPriceS Then
            salePrice = priceS1
            Return True
        End If

        If allowPriceS2 Then
            salePrice = priceS2
            Return True
        End If

        M_cd.msg_confirm("สาขานี้ไม่ได้รับอนุญาตให้ขายสินค้านี้ !", "แจ้งเตือน")
        Return False
    End Function
    Private Function GetProductPricePolicy(P_ID As String) As DataTable
        ' The inner join on the shop id gives no rows when Txt_Shop_ID matches no shop. The left
        ' join keeps the product when the shop has no policy row, and ISNULL then defaults to slot
        ' 1 allowed, slot 2 not allowed and shop level 'BRANCH'.
        M_cd.Sql = "SELECT TP.P_ID,TP.P_Name,TP.P_PriceS,TP.P_PriceS2,TP.P_PriceSLow,ISNULL(TSH.Shop_Level,'BRANCH') as Shop_Level,ISNULL(TPSP.Allow_PriceS,1) as Allow_PriceS,ISNULL(TPSP.Allow_PriceS2,0) as Allow_PriceS2 FROM TB_Product TP inner join tb_Shop TSH ON TSH.Shop_ID='" & QuoteSqlText(Txt_Shop_ID.Text) & "' left join TB_Product_Shop_PricePolicy TPSP ON TSH.Shop_ID=TPSP.Shop_ID AND TP.P_ID=TPSP.P_ID Where TP.P_ID='" & QuoteSqlText(P_ID) & "'"
        Return M_cd.cmd_excuteTeDataTable()
    End Function

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal. Nothing becomes an
    ''' empty string.
    ''' </summary>
    Private Shared Function QuoteSqlText(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Manual price editing needs Chk_16 to be "1" and a policy row. An HQ shop may then always
    ''' edit, while any other shop needs both slots allowed. So a branch without a policy row gets
    ''' the defaults of 1 and 0 and cannot edit.
    ''' </summary>
    Private Function CanEditSalePrice(P_ID As String) As Boolean
        If Chk_16 <> "1" Then Return False

        Dim ds As DataTable = GetProductPricePolicy(P_ID)
        If ds.Rows.Count = 0 Then Return False

        Dim shopLevel As String = ds.Rows(0)("Shop_Level").ToString()
        Dim allowPriceS As Boolean = Convert.ToBoolean(ds.Rows(0)("Allow_PriceS"))
        Dim allowPriceS2 As Boolean = Convert.ToBoolean(ds.Rows(0)("Allow_PriceS2"))

        If shopLevel = "HQ" Then Return True
        Return allowPriceS AndAlso allowPriceS2
    End Function

    Private Function TryGetMinimumAllowedSalePrice(P_ID As String, ByRef minAllowPrice As Double, ByRef minAllowText As String, Optional showMessage As Boolean = False) As Boolean
        Dim ds As DataTable = GetProductPricePolicy(P_ID)
        If ds.Rows.Count = 0 Then
            If showMessage Then
                M_cd.msg_confirm("ไม่พบข้อมูลสิทธิ์ราคาของสินค้า !", "แจ้งเตือน")
            End If
            Return False
        End If

        Dim allowPriceS As Boolean = Convert.ToBoolean(ds.Rows(0)("Allow_PriceS"))
        Dim allowPriceS2 As Boolean = Convert.ToBoolean(ds.Rows(0)("Allow_PriceS2"))
        Dim priceS1 As Double = CDbl(ds.Rows(0)("P_PriceS"))
        Dim priceS2 As Double = CDbl(ds.Rows(0)("P_PriceS2"))
        Dim priceLow As Double = CDbl(ds.Rows(0)("P_PriceSLow"))

        ' When neither slot is allowed, the product cannot be sold in this shop at all, so no
        ' floor is returned.
        If allowPriceS = False AndAlso allowPriceS2 = False Then
            If showMessage Then
                M_cd.msg_confirm(ds.Rows(0)("P_Name") & vbNewLine & vbNewLine & "สาขานี้ไม่ได้รับอนุญาตให้ขายสินค้านี้ !", "แจ้งเตือน")
            End If
            Return False
        End If

        ' With both slots allowed, slot 1 is the floor even if slot 2 is lower.
        If allowPriceS AndAlso allowPriceS2 Then
            minAllowPrice = priceS1
            minAllowText = "ราคาช่องที่1"
        ElseIf allowPriceS Then
            minAllowPrice = priceS1
            minAllowText = "ราคาช่องที่1"
        Else
            minAllowPrice = priceS2
            minAllowText = "ราคาช่องที่2"
        End If

        ' P_PriceSLow lifts the floor only when it is higher. For example, with only slot 2
        ' allowed at 80 and a low price of 90, the floor becomes 90 with the lowest-price label.
        ' With slot 1 at 100, a low price of 90 leaves the floor at 100.
        If priceLow > minAllowPrice Then
            minAllowPrice = priceLow
            minAllowText = "ราคาขายต่ำสุด"
        End If

        Return True
    End Function

    ''' <summary>
    ''' Column 2 of the grid holds the product id and column 6 the sale price. A missing or
    ''' non-numeric value leaves the cell's style unchanged.
    ''' </summary>
    Private Sub UpdateSalePriceCellStyle(rowIndex As Int32)
        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Return

        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
        If row.Cells(2).Value Is Nothing Then Return
        If row.Cells(6).Value Is Nothing Then Return
        If Not IsNumeric(row.Cells(6).Value) Then Return

        Dim minAllowPrice As Double = 0
        Dim minAllowText As String = ""
        ' A product with no policy row or no allowed slot is marked like an under-priced cell.
        If Not TryGetMinimumAllowedSalePrice(row.Cells(2).Value.ToString(), minAllowPrice, minAllowText, False) Then
            row.Cells(6).Style.ForeColor = Color.Red
            row.Cells(6).Style.BackColor = Color.MistyRose
            Return
        End If

        ' A price below the floor is shown red on MistyRose; a price at or above it is shown blue
        ' on white.
        If CDbl(row.Cells(6).Value) < minAllowPrice Then
            row.Cells(6).Style.ForeColor = Color.Red
            row.Cells(6).Style.BackColor = Color.MistyRose
        Else
            row.Cells(6).Style.ForeColor = Color.Blue
            row.Cells(6).Style.BackColor = Color.White
        End If
    End Sub

    Private Function ValidateManualSalePrice(P_ID As String, inputPrice As Double) As Boolean
        Dim minAllowPrice As Double = 0
        Dim minAllowText As String = ""
        ' The product name for the message comes from this row. Rows(0) is read only after
        ' TryGetMinimumAllowedSalePrice has found a policy row for the same product and shop.
        Dim ds As DataTable = GetProductPricePolicy(P_ID)
        If Not TryGetMinimumAllowedSalePrice(P_ID, minAllowPrice, minAllowText, True) Then Return False

        ' A price equal to the floor passes; only a lower one is rejected, with the floor and its
        ' source shown to the user.
        If inputPrice < minAllowPrice Then
            M_cd.msg_confirm(ds.Rows(0)("P_Name") & vbNewLine & vbNewLine & "ราคาขายต่ำกว่าที่กำหนดไม่สามารถขายได้ !" & vbNewLine & "ขั้นต่ำ " & minAllowText & " = " & minAllowPrice.ToString("#,##0.00"), "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function
End Class
