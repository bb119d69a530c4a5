' Builds a printed money voucher and manages the item list that feeds it. Items typed into the
' entry fields are checked, added to ListView2 with a running number and a line total, and the
' totals boxes are recomputed after each add or delete; the PrintPage handler then reads those
' rows, the totals and the shop record to draw one voucher. A second path previews a Telerik
' report of received and paid sums per bank book over a date range. Rows picked in ListView1 open
' delete or edit dialogs filled from the matching tb_Book_Bank record, and flags in
' tb_User_Account decide which menu items are enabled. Every query first assigns the shared Sql
' field and then calls a cmd_excute helper, so that assignment must come before each call.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports Telerik.ReportViewer.WinForms
Imports System.Drawing.Imaging
Imports System.Runtime.ExceptionServices

Partial Public Class frm_insert_Mouney
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens a modal preview of PrintDocument1; showing it raises PrintDocument1_PrintPage, which
    ''' draws the voucher from the form's current state.
    ''' </summary>
    Private Sub Print_Preview_Bill_Money()
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ClientSize = New System.Drawing.Size(900, 600)
        ' A zoom of 1 shows the page at 100 percent inside the 900 by 600 client area.
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Holds horizontal x positions for columns; only indexes 1 to 15 are set. With the
        ' FormatString helpers, Near puts the text's left edge at the x, Center centres it on the
        ' x, and Far puts its right edge there.
        Dim Tab_List(17) As Integer

        Tab_List(1) = 80
        Tab_List(2) = 110
        Tab_List(3) = 130
        Tab_List(4) = 180
        Tab_List(5) = 190
        Tab_List(6) = 190
        Tab_List(7) = 330

        Tab_List(8) = 380
        Tab_List(9) = 430
        Tab_List(10) = 480
        Tab_List(11) = 490
        Tab_List(12) = 580
        Tab_List(13) = 630
        Tab_List(14) = 650
        Tab_List(15) = 730

        Dim font_Topic As New Font("cordia new", 18, FontStyle.Bold)
        Dim font_Head As New Font("cordia new", 16, FontStyle.Bold)
        Dim font_Date As New Font("Cordia new", 14)
        Dim font_Date_mini As New Font("Cordia new", 12)


        '------------------------ชื่อ-ที่อยู่----------------------
        Sql = "select * from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        ' Reads the current shop's record; Rows(0) throws when no shop row matches the ID in the
        ' main form's status label.
        Dim dt9 As DataTable = cmd_excuteTeDataTable()

        Dim Shop_Name As String = dt9.Rows(0)("Shop_Name")
        Dim Shop_Address1 As String = dt9.Rows(0)("Shop_Address")
        Dim Shop_Address2 As String = dt9.Rows(0)("Shop_Address2")
        Dim Shop_Phone As String = dt9.Rows(0)("Shop_Phone")
        Dim fHead As Integer = 10
        ' The shop block is centred on Tab_List(9), x 430, with 25 units between lines, so the
        ' four lines start at y 10, 35, 60 and 85.
        FormatString_font_Bold_Head(e.Graphics, Shop_Name & "", Tab_List(9), fHead, StringAlignment.Center)
        fHead += 25
        FormatString(e.Graphics, Shop_Address1 & "", Tab_List(9), fHead, StringAlignment.Center)
        fHead += 25
        FormatString(e.Graphics, Shop_Address2 & "", Tab_List(9), fHead, StringAlignment.Center)
        fHead += 25
        FormatString(e.Graphics, Shop_Phone & "", Tab_List(9), fHead, StringAlignment.Center)
        ' Any failure here, such as a missing row, a null picture column or bytes that are not an
        ' image, is swallowed and the voucher prints without a logo.
        Try
            Sql = "select pic,Zis_Pic_X,Zis_Pic_Y from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
            Dim dtl = cmd_excuteTeDataTable()
            Dim v_pic As Byte() = dtl.Rows(0)("pic")
            Dim Zis_Pic_X As Integer = dtl.Rows(0)("Zis_Pic_X")
            Dim Zis_Pic_Y As Integer = dtl.Rows(0)("Zis_Pic_Y")
            Using ms As New MemoryStream(v_pic), logo As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                ' The logo is drawn at 50,15 with Zis_Pic_Y as its width and Zis_Pic_X as its
                ' height.
                e.Graphics.DrawImage(logo, 50, 15, Zis_Pic_Y, Zis_Pic_X)
            End Using
        Catch ex As Exception

        End Try
        fHead += 40
        ' When Lbl_Type holds "รายรับ" the receipt heading is drawn; any other value gets the
        ' payment heading. Both sit 40 units below the phone line, with an English subtitle 18
        ' units lower.
        If Lbl_Type.Text = "รายรับ" Then
            FormatString_font_Bold_Head(e.Graphics, "ใบสำคัญรับ ", Tab_List(9), fHead, StringAlignment.Center)
            fHead += 18
            FormatString(e.Graphics, "Money", Tab_List(9), fHead, StringAlignment.Center)
        Else
            FormatString_font_Bold_Head(e.Graphics, "ใบสำคัญจ่าย ", Tab_List(9), fHead, StringAlignment.Center)
            fHead += 18
            FormatString(e.Graphics, "Pay Money", Tab_List(9), fHead, StringAlignment.Center)

        End If
        ' The left data block starts at a fixed y of 170. Labels end at x 180 (Far) and values
        ' start at x 190 (Near), so each pair meets at the same gap.
        Dim Y_DataLeft As Integer = 170

        FormatString(e.Graphics, "เลขที่ :", Tab_List(4), Y_DataLeft, StringAlignment.Far)
        FormatString(e.Graphics, Txt_Bills.Text & "", Tab_List(5), Y_DataLeft, StringAlignment.Near)
        ' The date is drawn directly with font_Date at x 580 and the same y as the bill number, so
        ' it sits on that row at the right.
        e.Graphics.DrawString("วันที่/Date : " & GetdateStart(DateTimePicker1.Text) & "", font_Date, Brushes.Black, Tab_List(12), 170)
        Y_DataLeft += 30

        FormatString(e.Graphics, "ชื่อสมุดบัญชี :", Tab_List(4), Y_DataLeft, StringAlignment.Far)
        FormatString(e.Graphics, Combo_BK_Name.Text & "", Tab_List(5), Y_DataLeft, StringAlignment.Near)

        '------------------------------------------------------------------------------
        Y_DataLeft += 20
        ' The table header row works out to y 230 (170 + 30 + 20 + 10), with a rule under it from
        ' x 80 to 730.
        Dim yList As Integer = Y_DataLeft + 10
        FormatString(e.Graphics, "*", Tab_List(1), yList, StringAlignment.Near)
        FormatString(e.Graphics, "   รายการ/รายละเอียด", Tab_List(2), yList, StringAlignment.Near)
        FormatString(e.Graphics, "จำนวน", Tab_List(10), yList, StringAlignment.Center)
        FormatString(e.Graphics, "ยอดเงิน/หน่วย", Tab_List(12), yList, StringAlignment.Center)
        FormatString(e.Graphics, "รวมยอดเงิน", Tab_List(15), yList, StringAlignment.Far)
        e.Graphics.DrawLine(Pens.Black, Tab_List(1), yList, 730, yList)
        yList += 5

        '--------------------------------------------------------------------------------
        For i As Integer = 0 To ListView2.Items.Count - 1
            ' Each row is 20 units below the one before, so the first item prints at 235 + 20 =
            ' 255, the second at 275, and so on.
            yList += 20
            Dim Item(6) As String

            With ListView2
                Dim dTail As String = .Items(i).SubItems(1).Text
                ' Column texts are converted to Double implicitly, so a non-numeric quantity or
                ' money cell throws here and stops the page.
                Dim dQty As Double = .Items(i).SubItems(2).Text
                Dim dMoney As Double = .Items(i).SubItems(3).Text
                Dim dsum_Monney As Double = .Items(i).SubItems(4).Text

                Item(1) = .Items(i).SubItems(0).Text
                Item(2) = .Items(i).SubItems(1).Text
                ' Quantity is reprinted without decimals and both money columns with two decimals
                ' and group separators, so a cell of "1500" prints as "1,500.00".
                Item(3) = dQty.ToString("#,##0")
                Item(4) = dMoney.ToString("#,##0.00")
                Item(5) = dsum_Monney.ToString("#,##0.00")
            End With

            FormatString(e.Graphics, Item(1), Tab_List(1), yList, StringAlignment.Near)
            FormatString(e.Graphics, Item(2), Tab_List(2), yList, StringAlignment.Near)
            FormatString(e.Graphics, Item(3), Tab_List(10), yList, StringAlignment.Center)
            FormatString(e.Graphics, Item(4), Tab_List(12), yList, StringAlignment.Center)
            FormatString(e.Graphics, Item(5), Tab_List(15), yList, StringAlignment.Far)


        Next i
        Dim yTotal As Integer
        ' The closing rule sits 30 units below the last item. With two items that is y 305, and
        ' the total labels then print at 315.
        yTotal = yList + 30
        e.Graphics.DrawLine(Pens.Black, Tab_List(1), yTotal, 730, yTotal)
        yTotal += 10
        FormatString(e.Graphics, "รวมจำนวน :", Tab_List(9), yTotal, StringAlignment.Center)
        ' The totals come from the text boxes that Cal_Monney fills, not from the rows drawn
        ' above, so they match only while Cal_Monney has run since the last list change.
        FormatString_Bold(e.Graphics, Txt_Total_Qty.Text & "", Tab_List(10), yTotal, StringAlignment.Center)


        FormatString(e.Graphics, "รวมยอดเงิน :", Tab_List(14), yTotal, StringAlignment.Far)
        FormatString_Bold(e.Graphics, Txt_Total_Monney.Text & "", Tab_List(15), yTotal, StringAlignment.Far)

        '------------------------------------------------------------------------------
        yTotal += 20

        Dim Thai As New MoneyExt

        FormatString(e.Graphics, "รวมเป็นเงิน :", Tab_List(4), yTotal, StringAlignment.Far)
        ' The formatted total text, group separators included, is passed to MoneyExt, and its
        ' result is printed in parentheses starting at x 180.
        FormatString(e.Graphics, "( " & Thai.NumberToThaiWord(Txt_Total_Monney.Text) & " )", Tab_List(4), yTotal, StringAlignment.Near)


        '--------------------------------------------------------------------------------
        Dim yAll As Integer
        ' The signature lines sit 50 units below the amount-in-words line. With two items that is
        ' y 385, with the receiver and payer names 16 units lower at 401.
        yAll = yTotal + 50

        ' The receiver's signature is centred at x 240 (Tab_List(6) + 50) and the payer's at x
        ' 580.
        FormatString(e.Graphics, "ลงชื่อ/Sign ......................................ผู้รับเงิน", Tab_List(6) + 50, yAll + 0, StringAlignment.Center)
        FormatString(e.Graphics, "ลงชื่อ/Sign ......................................ผู้จ่ายเงิน", Tab_List(12), yAll + 0, StringAlignment.Center)
        FormatString(e.Graphics, "( " & Combo_EM_RCV.Text & " )", Tab_List(6) + 50, yAll + 16, StringAlignment.Center)
        FormatString(e.Graphics, "( " & Combo_EM_Pay.Text & " )", Tab_List(12), yAll + 16, StringAlignment.Center)
        font_Topic.Dispose()
        font_Head.Dispose()
        font_Date.Dispose()
        font_Date_mini.Dispose()

    End Sub

    ''' <summary>
    ''' Draws text in 18 point bold, the heading size. Like the three helpers below, it creates and
    ''' disposes its own font and StringFormat on every call, so callers pass only the text, the
    ''' anchor point and the alignment.
    ''' </summary>
    Sub FormatString_font_Bold_Head(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font_Head16 As New Font("cordia new", 18, FontStyle.Bold)
        Dim sf As New StringFormat()
        sf.Alignment = align

        g.DrawString(printString, font_Head16, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font_Head16.Dispose()

    End Sub
    ''' <summary>
    ''' Draws text in the 14 point regular body font; most of the voucher text goes through this
    ''' helper.
    ''' </summary>
    Sub FormatString(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font_Head16 As New Font("cordia new", 14)
        Dim sf As New StringFormat()
        sf.Alignment = align

        g.DrawString(printString, font_Head16, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font_Head16.Dispose()

    End Sub

    ''' <summary>
    ''' Draws text in 14 point bold; the voucher uses it for the two total values.
    ''' </summary>
    Sub FormatString_Bold(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font_Head16 As New Font("cordia new", 14, FontStyle.Bold)
        Dim sf As New StringFormat()
        sf.Alignment = align

        g.DrawString(printString, font_Head16, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font_Head16.Dispose()

    End Sub

    ''' <summary>
    ''' Draws text in 12 point regular; it is not called in this file.
    ''' </summary>
    Sub FormatString_mini_EN(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim font_Head16 As New Font("cordia new", 12)
        Dim sf As New StringFormat()
        sf.Alignment = align
        g.DrawString(printString, font_Head16, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        font_Head16.Dispose()
    End Sub

    ''' <summary>Money received and paid per bank book between DateTimePicker2 and DateTimePicker3.</summary>
    Private Sub Print_Preview()
        Cursor.Current = Cursors.WaitCursor
        ' The connection string is Cn_Report when the switch setting is empty and Cn_Report2
        ' otherwise. The query sums M_RCV and M_Pay per book and orders the result by Book_ID.
        Dim Data As New Telerik.Reporting.SqlDataSource With {.ConnectionString = If(My.Settings.Swicht_ConnectionString_Control = "", Cn_Report, Cn_Report2),
            .SelectCommand = "select Book_ID, Book_Name, Book_S, SUM(M_RCV) as TotalRCV, SUM(M_Pay) as TotalPay from tb_Book_Bank where FT_Date Between @Date1 AND @Date2 group by Book_ID, Book_Name, Book_S order by Book_ID"}
        ' Both bounds take only the date part of the pickers. Between includes both ends, so
        ' records dated on either picker's day are counted.
        Data.Parameters.Add("@Date1", DbType.Date, DateTimePicker2.Value.Date)
        Data.Parameters.Add("@Date2", DbType.Date, DateTimePicker3.Value.Date)
        Dim Report As New Report_Preview_Total_Book_Bank With {.DataSource = Data}
        ' The report is set on the shared preview form and refreshed before ShowDialog, so the
        ' viewer shows this data when the window opens.
        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = Report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Print_Report_Date_Click(sender As Object, e As EventArgs) Handles Btn_Print_Report_Date.Click
        PlaySoundEffect_Click()
        Print_Preview()
    End Sub

    Private Sub Btn_Export_Excell_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Export_Excell.ArrowButtonClick
        ' The arrow and the main part of the split button both open the same export menu just
        ' under the button.
        ContextMenuStrip_Export.Show(Btn_Export_Excell, 0, Btn_Export_Excell.Height)
    End Sub

    Private Sub Btn_Export_Excell_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excell.Click
        ContextMenuStrip_Export.Show(Btn_Export_Excell, 0, Btn_Export_Excell.Height)
    End Sub
    Private Sub Export_All_Click(sender As Object, e As EventArgs)
        PlaySoundEffect_Click()
        Sen_To_Excel()
    End Sub
    ''' <summary>
    ''' Exporting needs at least one row in ListView1 and a Yes on the confirmation; otherwise the
    ''' handler returns without exporting.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs)
        PlaySoundEffect_Click()
        If ListView1.Items.Count < 1 Then
            msg_confirm("ยังไม่มีรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("คุณต้องการ ส่งข้อมูลตารายการที่ค้นหาไปยัง Excel ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else
            Export_To_Excell()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Does the same checks and export as ToolStripMenuItem4_Click.
    ''' </summary>
    Private Sub ExportExcelสงออกตามรายการทคนหาToolStripMenuItem_Click(sender As Object, e As EventArgs)
        PlaySoundEffect_Click()
        If ListView1.Items.Count < 1 Then
            msg_confirm("ยังไม่มีรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("คุณต้องการ ส่งข้อมูลตารายการที่ค้นหาไปยัง Excel ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else
            Export_To_Excell()
            Exit Sub
        End If

    End Sub

    Private Sub Delete_Item_Click(sender As Object, e As EventArgs) Handles Delete_Item.Click
        Try
            ' With no focused row FocusedItem is Nothing, and the exception lands in the Catch
            ' below, which asks the user to pick a row.
            Dim ListIndex As Integer = ListView1.FocusedItem.Index

            Dim Bills_ID As String = ListView1.Items(ListIndex).SubItems(2).Text
            Dim FLV1_DetaiItems As String = ListView1.Items(ListIndex).SubItems(5).Text
            Dim dt1 As DataTable

            ' The record is found by the bill number in column 2 and the detail in column 5. If
            ' nothing matches, Rows(0) throws and the same message is shown.
            Sql = "select * from tb_Book_Bank where Bills='" & Bills_ID.Replace("'", "''") & "' AND Detail='" & FLV1_DetaiItems.Replace("'", "''") & "'"
            dt1 = cmd_excuteTeDataTable()
            Dim FLV1_Type_Monney As String = dt1.Rows(0)("Type").ToString
            With frm_Delete_Item
                .Lbl_ID.Text = dt1.Rows(0)("Bills").ToString
                .Lbl_Book.Text = dt1.Rows(0)("Book_Name").ToString
                .Lbl_Detail.Text = dt1.Rows(0)("Detail").ToString
                ' An expense record ("รายจ่าย") shows its M_Pay amount; any other type shows
                ' M_RCV.
                If FLV1_Type_Monney = "รายจ่าย" Then
                    .Lbl_Monney.Text = CDbl(dt1.Rows(0)("M_Pay")).ToString("#,##0.00")
                Else
                    .Lbl_Monney.Text = CDbl(dt1.Rows(0)("M_RCV")).ToString("#,##0.00")
                End If
                .Lbl_Remark.Text = dt1.Rows(0)("Remark").ToString

                .ShowDialog()

            End With

        Catch ex As Exception
            msg_error("กรุณาเลือก รายการ ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Sql = "select Chk_12 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' Chk_12 is the flag that enables row editing, deletion and the money transfer item; only
        ' the value 1 turns them on. Rows(0) throws when the user name has no account row.
        Dim Chk_Status As Integer = dt.Rows(0)("Chk_12")

        If Chk_Status = 1 Then
            Delete_Item.Enabled = True
            Edit_Items_ToolStripMenuItem.Enabled = True
        Else
            Delete_Item.Enabled = False
            Edit_Items_ToolStripMenuItem.Enabled = False
        End If

        If Chk_Status = 1 Then
            Monney_Sen_to.Enabled = True
        Else
            Monney_Sen_to.Enabled = False
        End If


    End Sub

    Private Sub Monney_Sen_to_Click(sender As Object, e As EventArgs) Handles Monney_Sen_to.Click
        With frm_Sen_to_Monney
            ' The transfer dialog starts on the same date as this form's picker.
            .DateTimePicker1.Value = DateTimePicker1.Value
            .ShowDialog()
        End With

    End Sub

    Private Sub Txt_Money_Leave(sender As Object, e As EventArgs) Handles Txt_Money.Leave
        ' Empty or non-numeric text is left as typed. For example, "1500" becomes "1,500.00".
        If IsNumeric(Txt_Money.Text) Then
            Txt_Money.Text = CDbl(Txt_Money.Text).ToString("#,##0.00")
        End If
    End Sub

    Private Sub Txt_Money_GotFocus(sender As Object, e As EventArgs) Handles Txt_Money.GotFocus
        Change_LANG_English()
    End Sub

    Private Sub Combo_BK_Name_GotFocus(sender As Object, e As EventArgs) Handles Combo_BK_Name.GotFocus
        Change_LANG_Thai()
    End Sub

    Private Sub Combo_Detail_GotFocus(sender As Object, e As EventArgs) Handles Combo_Detail.GotFocus
        Change_LANG_Thai()
    End Sub

    Private Sub Combo_Remark_GotFocus(sender As Object, e As EventArgs) Handles Combo_Remark.GotFocus
        Change_LANG_Thai()
    End Sub

    Private Sub frm_Menagement_Money_FormClosing(sender As Object, e As FormClosingEventArgs)
        Claer_Textbox()
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Btn_OK_ToLestview()
    End Sub
    Private Sub Btn_OK_ToLestview()

        ' A detail of "" or "-" counts as empty, because "-" is the value the form resets the
        ' remark field to.
        If Combo_Detail.Text = "" Or Combo_Detail.Text = "-" Then
            Combo_Detail.Focus()
            Combo_Detail.SelectAll()
            msg_confirm("กรุณากรอกข้อมูลรายการ ! ", "แจ้งเตือน")
            Exit Sub
        End If
        ' Quantity must be numeric and not the literal text "0".
        If IsNumeric(Txt_Qty.Text) = False Or Txt_Qty.Text = "" Or Txt_Qty.Text = "0" Then
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
            msg_confirm("กรุณากรอกข้อมูลจำนวนให้ถูกต้อง หรือเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน")
            Exit Sub
        End If
        ' Money must be numeric and not "0.00", the value the field is reset to after each add.
        If Txt_Money.Text = "" Or Txt_Money.Text = "0.00" Or IsNumeric(Txt_Money.Text) = False Then
            msg_error("กรุณกรอก ยอดเงินให้ถูกต้อง !", "ผิดพลาด")
            Txt_Money.Focus()
            Txt_Money.SelectAll()
            Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------
        ' ตรวจรายการดับเบิ้ล
        For F As Integer = 0 To ListView2.Items.Count - 1
            Dim Lv2_f1 As String = ListView2.Items(F).SubItems(1).Text
            If Lv2_f1 = Combo_Detail.Text Then
                Combo_Detail.Focus()
                Combo_Detail.SelectAll()
                msg_error("ในตารางรายการมีชื่อหรือรายละเอียดนี้แล้ว คุณไม่สามารถลงรายละเอียดที่นี่ได้มากกว่า 1 บันทัด !", "ผิดพลาด")
                Exit Sub
            End If
        Next F

        '--------------------------------------------------------------------------------------------------------------------

        Dim SearchByText As String = Combo_Detail.Text
        Dim searchedItem As ListViewItem = ListView2.FindItemWithText(SearchByText)
        ' A found item whose detail column does not equal the typed text exactly is dropped, so
        ' only an exact detail match counts.
        If searchedItem IsNot Nothing AndAlso searchedItem.SubItems(1).Text <> SearchByText Then searchedItem = Nothing

        If ListView2.Items.Count = 0 Then

            Dim item1 As ListViewItem
            Dim itemDescriptions() As String
            ' Row fields are: running number (count + 1), detail, quantity as typed, money as
            ' typed, line total, remark. For example, quantity "2" and money "1,500.00" give the
            ' line total "3,000.00".
            itemDescriptions = New String() {ListView2.Items.Count + 1, Combo_Detail.Text, Txt_Qty.Text, Txt_Money.Text, (CDbl(Txt_Qty.Text) * CDbl(Txt_Money.Text)).ToString("#,##0.00"), Combo_Remark.Text}
            item1 = New ListViewItem(itemDescriptions)
            ListView2.Items.Add(item1)

        Else
            If searchedItem Is Nothing Then
                Dim item1 As ListViewItem
                Dim itemDescriptions() As String
                itemDescriptions = New String() {ListView2.Items.Count + 1, Combo_Detail.Text, Txt_Qty.Text, Txt_Money.Text, (CDbl(Txt_Qty.Text) * CDbl(Txt_Money.Text)).ToString("#,##0.00"), Combo_Remark.Text}
                item1 = New ListViewItem(itemDescriptions)
                ListView2.Items.Add(item1)
            Else

            End If

        End If

        ' Totals and the row striping are refreshed after each add so the total boxes and the
        ' printed voucher stay in step with the list.
        Call Cal_Monney()
        Call Color_Listview2()

        ' The entry fields are reset for the next line, with quantity 1, money 0.00 and remark
        ' "-", and focus returns to the detail box.
        Txt_Qty.Text = "1"
        Txt_Money.Text = "0.00"
        Combo_Remark.Text = "-"
        Combo_Detail.Focus()
        Combo_Detail.SelectAll()
    End Sub
    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click
        PlaySoundEffect_Click()
        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' After clearing, Cal_Monney sets both totals to zero ("0" and "0.00").
        ListView2.Items.Clear()
        Call Cal_Monney()
        PlaySoundEffect_Delete()

    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        PlaySoundEffect_Click()
        If ListView2.SelectedItems.Count > 0 Then
            Dim ftext As String = ListView2.SelectedItems(0).SubItems(1).Text
            Dim Fmonney As String = ListView2.SelectedItems(0).SubItems(4).Text
            If confirm("  รายการ " & ftext & "  รวมยอดเงิน " & Fmonney & "   " & vbNewLine & vbNewLine & "คุณต้องการลบรายการนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
                ' Only the first selected row is removed, and only after a Yes.
                ListView2.Items.Remove(ListView2.SelectedItems(0))
                PlaySoundEffect_Delete()
            End If
        Else
            msg_error("กรุณาเลือกรายการที่จะลบ !", "ผิดพลาด")
        End If

        ' Rows are renumbered from 1 whether or not a row was removed. i + "1" is numeric addition
        ' in VB, so row index 0 becomes "1" and index 2 becomes "3".
        For i As Integer = 0 To ListView2.Items.Count - 1
            ListView2.Items(i).Text = i + (1).ToString
        Next i
        Color_Listview2()
        Call Cal_Monney()
    End Sub
    Private Sub Cal_Monney()

        ' Column 2 holds the quantities and column 4 the line totals. Rows of 2 × 100 and 1 × 50
        ' give "3" and "250.00".
        Dim sum_Qty As Double = Sum_Column_Currency(ListView2, 2)
        Dim sum_Monney As Double = Sum_Column_Currency(ListView2, 4)
        Txt_Total_Qty.Text = sum_Qty.ToString("#,##0")
        Txt_Total_Monney.Text = sum_Monney.ToString("#,##0.00")


    End Sub

    Friend Sub Color_Listview2()

        ' The loop moves two rows per pass, because of the extra i += 1: each pass paints one row
        ' white and the next light yellow. With an odd count, the last row keeps the color it
        ' already had.
        For i As Integer = 0 To ListView2.Items.Count - 2

            ListView2.Items(i).BackColor = Color.White
            ListView2.Items(i + 1).BackColor = Color.LightYellow
            i += 1
        Next
    End Sub
    Private Sub Txt_Qty_GotFocus(sender As Object, e As EventArgs) Handles Txt_Qty.GotFocus
        Change_LANG_English()
    End Sub

    Private Sub Txt_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty.KeyPress
        ' Enter (character 13) is marked handled so the text box does not process it, and focus
        ' moves on to the money field.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Money.Focus()
            Txt_Money.SelectAll()


        End If
    End Sub

    Private Sub Txt_Qty_Click(sender As Object, e As EventArgs) Handles Txt_Qty.Click
        Txt_Qty.SelectAll()
    End Sub
    Private Sub ContextMenuStrip_Export_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip_Export.Opening
        Sql = "select Chk_12 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' The export menu uses the same Chk_12 flag; only 1 enables the transfer item inside it.
        Dim Chk_EX As Integer = dt.Rows(0)("Chk_12")


        If Chk_EX = 1 Then
            Oln_ToolStripMenuItem.Enabled = True

        Else
            Oln_ToolStripMenuItem.Enabled = False

        End If


    End Sub
    Private Sub Oln_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Oln_ToolStripMenuItem.Click
        With frm_Sen_to_Monney
            .DateTimePicker1.Value = DateTimePicker1.Value
            .ShowDialog()
        End With
    End Sub
    Private Sub Combo_EM_RCV_Click(sender As Object, e As EventArgs) Handles Combo_EM_RCV.Click
        Combo_EM_RCV.SelectAll()
    End Sub

    Private Sub Combo_EM_Pay_Click(sender As Object, e As EventArgs) Handles Combo_EM_Pay.Click
        Combo_EM_Pay.SelectAll()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Sql = "select Chk_10 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        ' Opening the edit window by double-click is gated by the Chk_10 flag, read as a single
        ' value. The context menu's edit item is gated by Chk_12 instead.
        Dim dt As Double = cmd_excuteScalar()

        If dt = 1 Then
            Edit_Items()
        Else
            msg_error("คุณไม่มีสิทธิ์ในการเปิดหน้าต่างการแก้ไขข้อมูล !", "ผิดพลาด")
        End If
    End Sub

    Private Sub Edit_Items_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Edit_Items_ToolStripMenuItem.Click
        Edit_Items()
    End Sub
    Private Sub Edit_Items()
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Uses the same focused-row lookup as Delete_Item_Click: bill from column 2, detail
            ' from column 5. No focus or no matching record ends in the Catch message.
            Dim ListIndex As Integer = ListView1.FocusedItem.Index
            Dim Bills_ID As String = ListView1.Items(ListIndex).SubItems(2).Text
            Dim FLV1_DetaiItems As String = ListView1.Items(ListIndex).SubItems(5).Text
            Dim dt1 As DataTable

            Sql = "select * from tb_Book_Bank where Bills='" & Bills_ID.Replace("'", "''") & "' AND Detail='" & FLV1_DetaiItems.Replace("'", "''") & "'"
            dt1 = cmd_excuteTeDataTable()
            Dim FLV1_Type_Monney As String = dt1.Rows(0)("Type").ToString
            With frm_Edit_Item
                ' Both lists are cleared before refilling, so repeated opens do not pile up
                ' duplicate entries.
                .Comb_Book_Name.Items.Clear()
                .Combo_Detail.Items.Clear()
                Sql = "select Book_Name from tb_Book_Bank Group By Book_Name"
                cmd_excuteComboBoxAndListBox(.Comb_Book_Name)


                ' The detail choices are limited to records of this form's current Lbl_Type,
                ' grouped so each detail appears once.
                Sql = "select Detail from tb_Book_Bank Where Type='" & Lbl_Type.Text.Replace("'", "''") & "' Group By Detail"
                cmd_excuteComboBoxAndListBox(.Combo_Detail)

                .Lbl_ID.Text = dt1.Rows(0)("Bills").ToString
                .Lbl_Type.Text = dt1.Rows(0)("Type").ToString
                .Comb_Book_Name.Text = dt1.Rows(0)("Book_Name").ToString
                .Lbl_Detail.Text = dt1.Rows(0)("Detail").ToString
                .Combo_Detail.Text = dt1.Rows(0)("Detail").ToString
                .Txt_Qty.Text = dt1.Rows(0)("Qty").ToString
                .Txt_Remark.Text = dt1.Rows(0)("Remark").ToString
                ' As in the delete dialog, an expense record shows its M_Pay amount and any other
                ' type shows M_RCV, with two decimals.
                If FLV1_Type_Monney = "รายจ่าย" Then
                    .Txt_Money.Text = CDbl(dt1.Rows(0)("M_Pay")).ToString("#,##0.00")
                Else
                    .Txt_Money.Text = CDbl(dt1.Rows(0)("M_RCV")).ToString("#,##0.00")
                End If
                ' Color_Texbox runs on the edit form after its fields are filled and before it is
                ' shown.
                .Color_Texbox()
                .ShowDialog()
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก รายการ ! " & ex.Message & " คุณไม่ควรเลือกชนิดเป็น ผลรวมรายการ !", "ผิดพลาด")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
    End Sub

End Class
