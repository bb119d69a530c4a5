' Collects a product's quantity, sale price and percentage discount, checks them, then writes a
' row into ListView1 on frm_New_Quotation_prd. The row is either new, built by AdNew_Prd_ID, or an
' existing row for the same product ID, found by Find_Prd_Row through column 1. Each total is
' recomputed from the entered numbers and stored as formatted text: column 6 is gross, 8 is the
' discount amount, 9 is the net and 12 is the point total. Queries go through the shared Sql
' variable, then cmd_excuteTeDataTable or cmd_excuteScalar. After a row is written this form
' closes, and the quotation form recolours its list and recalculates totals.
Imports System.IO

Public Class frm_New_Quotation_Prc_Selec

    Private Sub frm_New_Quotation_Prc_Selec_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' The picture is cleared first so that, when the lookup below fails, the previous
            ' product's image is not left showing.
            PictureEdit1.Image = Nothing

            Sql = "select prd_pic from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
            Dim dt1 As DataTable = cmd_excuteTeDataTable()
            ' With no matching row, Rows(0) throws, and a null picture makes the cast fail; both
            ' end in the empty Catch, so the form opens with no image.
            Dim Photo_pt As Byte() = DirectCast(dt1.Rows(0)("prd_pic"), Byte())
            PictureEdit1.Image = Image.FromStream(New MemoryStream(Photo_pt))

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Adds the entered product to the quotation or merges it into its existing row. Checks run in
    ''' order, and the first failing one shows a message, focuses its field and stops.
    ''' </summary>
    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click

        If IsNumeric(txt_Prd_Qty.Text) = False Then

            msg_error("จำนวน ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
            txt_Prd_Qty.Select()

            Exit Sub

        ElseIf CDbl(txt_Prd_Qty.Text) <= 0 Then

            msg_error("ตัวเลขต้องมากกว่า 0 เท่านั้น !", "ผิดพลาด")
            txt_Prd_Qty.Select()

            Exit Sub

        ElseIf IsNumeric(txt_Prd_DisCount.Text) = False Then

            msg_error("ส่วนลดต้องเป็นตัวเลข  !", "ผิดพลาด")
            txt_Prd_DisCount.Select()

            Exit Sub

        ElseIf txt_Prd_DisCount.Text = "" Then

            msg_error("ส่วนลดต้องไม่ใช่ค่าว่าง  !", "ผิดพลาด")
            txt_Prd_DisCount.Select()

            Exit Sub

        ElseIf IsNumeric(txt_Prc_Sale.Text) = False Then

            msg_error("ใส่ราคาขาย  !", "ผิดพลาด")
            txt_Prc_Sale.Select()

            Exit Sub

        End If

        ' The lookup is done before branching because both the merge path and the choice between
        ' adding and merging depend on it.
        Dim find_ListView As ListViewItem = Find_Prd_Row(txt_Prd_ID.Text)

        '---ยังไม่มีการเพิ่มสินค้า
        If frm_New_Quotation_prd.ListView1.Items.Count = 0 Then

            AdNew_Prd_ID()

            '---ไม่มีสินค้า
        ElseIf find_ListView Is Nothing Then

            AdNew_Prd_ID()

            '--มีรายการนั้นอยู่แล้ว
        Else

            '-----เช็คสินค้ามีแบบใส่ SN
            Sql = "select Prd_ID,Prd_Name,Prd_SN from tb_Product Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            Dim check_SN As Integer = dt.Rows(0)("Prd_SN")
            '-----มี SN
            If check_SN = 1 Then

                ' Assigning the text to an Integer rounds a fractional quantity to a whole number.
                Dim P_Qty As Integer = txt_Prd_Qty.Text
                Dim P_Sale As Double = txt_Prc_Sale.Text
                Dim P_Disc As Double = txt_Prd_DisCount.Text

                ' This branch rewrites columns 4, 6, 7, 8, 9 and 12 but leaves the unit price in
                ' column 5 as it was.
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(4).Text = P_Qty.ToString("#,##0")
                Dim SumPrice As Double = P_Sale * P_Qty
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(6).Text = SumPrice.ToString("#,##0.00")
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(7).Text = P_Disc.ToString("#,##0.00")
                Dim P_Discount As Double = (SumPrice * P_Disc / 100)
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(8).Text = P_Discount.ToString("#,##0.00")
                Dim R_Total As Double = SumPrice - P_Discount
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(9).Text = R_Total.ToString("#,##0.00")
                ' Column 11 holds the per-unit point that AdNew_Prd_ID stored, so the point total
                ' follows the new quantity.
                Dim P_summary_point As Double = P_Qty * frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(11).Text
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(12).Text = P_summary_point.ToString("#,##0.00")

            Else
                ' Example: the row shows 3 and 2 is entered, so column 4 becomes 5; at price 100
                ' and discount 10, column 6 is 500.00, column 8 is 50.00 and column 9 is 450.00.
                Dim P_Qty As Integer = frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(4).Text
                Dim P_Sum_Qty As Integer = P_Qty + txt_Prd_Qty.Text
                Dim P_Sale As Double = txt_Prc_Sale.Text
                Dim P_Disc As Double = txt_Prd_DisCount.Text

                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(4).Text = P_Sum_Qty.ToString("#,##0")
                Dim SumPrice As Double = P_Sale * P_Sum_Qty
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(6).Text = SumPrice.ToString("#,##0.00")
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(7).Text = P_Disc.ToString("#,##0.00")
                Dim P_Discount As Double = (SumPrice * P_Disc / 100)
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(8).Text = P_Discount.ToString("#,##0.00")
                Dim R_Total As Double = SumPrice - P_Discount
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(9).Text = R_Total.ToString("#,##0.00")
                Dim P_summary_point As Double = P_Sum_Qty * frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(11).Text
                frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(12).Text = P_summary_point.ToString("#,##0.00")

            End If


        End If

        ' Closing raises FormClosing, which hides both confirm buttons and resets the
        ' serial-number list before the quotation form is refreshed.
        Me.Close()

        With frm_New_Quotation_prd

            ' Brings the quotation's product tab forward so the changed row is visible.
            .XtraTabControl2.SelectedTabPage = .XtraTabPage6
            .Color_Listview1()
            .Call_Total()

        End With

        '--ปิดฟอร์มเลือก SN
        If frm_New_Quotation_prd_SN.Visible = True Then

            frm_New_Quotation_prd_SN.Close()

        End If

        PlaySoundEffect_Select()

    End Sub
    ''' <summary>
    ''' Scans rows in order and returns the first whose column 1 text equals prdID exactly, or
    ''' Nothing when none matches. The count guard skips rows that have no column 1.
    ''' </summary>
    Private Function Find_Prd_Row(ByVal prdID As String) As ListViewItem
        For Each item As ListViewItem In frm_New_Quotation_prd.ListView1.Items
            If item.SubItems.Count > 1 AndAlso item.SubItems(1).Text = prdID Then Return item
        Next
        Return Nothing
    End Function
    '---สินค้าที่ยังไม่พึ่งเพิ่มครั้งแรก
    Private Sub AdNew_Prd_ID()

        ' The array has 16 slots, indices 0 to 15; slots 10 and 13 to 15 are never set here.
        Dim ArrayItem(15) As String

        With frm_New_Quotation_prd

            ' The row number is the current count plus one, so a new row is numbered after all
            ' existing rows.
            ArrayItem(0) = .ListView1.Items.Count + 1

        End With

        ArrayItem(1) = txt_Prd_ID.Text
        ArrayItem(2) = Lbl_Prd_Name.Text
        ArrayItem(3) = Lbl_Unit.Text
        ' Quantity is formatted as a whole number, and the totals below read back these formatted
        ' strings. For example, quantity 3 at price 1,250.50 gives a gross of 3,751.50; a discount
        ' of 10 gives 375.15 and a net of 3,376.35.
        ArrayItem(4) = CDbl(txt_Prd_Qty.Text).ToString("#,##0")
        ArrayItem(5) = CDbl(txt_Prc_Sale.Text).ToString("#,##0.00")

        Dim R_sale As Double = CDbl(ArrayItem(4)) * CDbl(ArrayItem(5))

        ArrayItem(6) = R_sale.ToString("#,##0.00")

        Dim Dis As Double = CDbl(txt_Prd_DisCount.Text)
        ArrayItem(7) = Dis.ToString("#,##0.00")

        ' The discount amount uses the rate already rounded to two decimals in column 7, not the
        ' raw text.
        Dim Sum_Discount As Double = (R_sale * CDbl(ArrayItem(7))) / 100
        ArrayItem(8) = Sum_Discount.ToString("#,##0.00")

        Dim Total_Final As Double = R_sale - CDbl(ArrayItem(8))
        ArrayItem(9) = Total_Final.ToString("#,##0.00")

        '-------คะแนน-------
        Sql = "select Prd_Point from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Prd_ID='" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
        ' The scalar result is converted implicitly to Double; it is the per-unit point kept in
        ' column 11.
        Dim Point As Double = cmd_excuteScalar()

        ArrayItem(11) = Point.ToString("#,##0.00")
        Dim Total_Point As Double = CDbl(ArrayItem(4)) * CDbl(ArrayItem(11))

        ArrayItem(12) = Total_Point.ToString("#,##0.00")

        With frm_New_Quotation_prd

            Dim LVI = New ListViewItem(ArrayItem)
            .ListView1.Items.Add(LVI)

        End With


    End Sub
    ''' <summary>
    ''' Overwrites the existing row with the entered values instead of adding to it. Unlike
    ''' btn_Confirm, it also rewrites the unit price in column 5.
    ''' </summary>
    Private Sub btn_Confirm_Edit_Click(sender As Object, e As EventArgs) Handles btn_Confirm_Edit.Click

        If IsNumeric(txt_Prd_Qty.Text) = False Then

            msg_error("จำนวน ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
            txt_Prd_Qty.Select()

            Exit Sub

        ElseIf CDbl(txt_Prd_Qty.Text) <= 0 Then

            msg_error("ตัวเลขต้องมากกว่า 0 เท่านั้น !", "ผิดพลาด")
            txt_Prd_Qty.Select()

            Exit Sub

        ElseIf IsNumeric(txt_Prd_DisCount.Text) = False Then

            msg_error("ส่วนลดต้องเป็นตัวเลข  !", "ผิดพลาด")
            txt_Prd_DisCount.Select()

            Exit Sub

        ElseIf txt_Prd_DisCount.Text = "" Then

            msg_error("ส่วนลดต้องไม่ใช่ค่าว่าง  !", "ผิดพลาด")
            txt_Prd_DisCount.Select()

            Exit Sub

        ElseIf IsNumeric(txt_Prc_Sale.Text) = False Then

            msg_error("ใส่ราคาขาย  !", "ผิดพลาด")
            txt_Prc_Sale.Select()

            Exit Sub

        End If

        ' The edit path has no add branch, so it works on the row whose column 1 equals the
        ' entered product ID.
        Dim find_ListView As ListViewItem = Find_Prd_Row(txt_Prd_ID.Text)

        Dim P_Qty As Integer = txt_Prd_Qty.Text
        Dim P_Sale As Double = txt_Prc_Sale.Text
        Dim P_Disc As Double = txt_Prd_DisCount.Text

        frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(4).Text = P_Qty.ToString("#,##0")
        frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(5).Text = P_Sale.ToString("#,##0.00")
        Dim SumPrice As Double = P_Sale * P_Qty
        frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(6).Text = SumPrice.ToString("#,##0.00")
        frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(7).Text = P_Disc.ToString("#,##0.00")
        Dim P_Discount As Double = (SumPrice * P_Disc / 100)
        frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(8).Text = P_Discount.ToString("#,##0.00")
        Dim R_Total As Double = SumPrice - P_Discount
        frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(9).Text = R_Total.ToString("#,##0.00")
        Dim P_summary_point As Double = P_Qty * frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(11).Text
        frm_New_Quotation_prd.ListView1.Items(find_ListView.Index).SubItems(12).Text = P_summary_point.ToString("#,##0.00")

        ' Unlike btn_Confirm, this path neither switches tabs nor closes the serial-number picker.
        Me.Close()
        frm_New_Quotation_prd.Color_Listview1()
        frm_New_Quotation_prd.Call_Total()

        PlaySoundEffect_Select()

    End Sub

    ''' <summary>
    ''' Both confirm buttons are hidden on every close, so neither shows the next time this form
    ''' opens unless it is made visible again.
    ''' </summary>
    Private Sub frm_New_Quotation_Prc_Selec_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        btn_Confirm.Visible = False
        btn_Confirm_Edit.Visible = False
        frm_New_Quotation_prd.Reset_Listview5_SN()

    End Sub

    ''' <summary>
    ''' Passes this product's ID and name to the price picker and opens it modally; ShowDialog
    ''' blocks until that picker closes.
    ''' </summary>
    Private Sub txt_Prc_Sale_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Prc_Sale.ButtonClick

        PlaySoundEffect_Click()

        With frm_New_Quotation_Selec_Prc_Sale
            .Lbl_Prd_ID.Text = txt_Prd_ID.Text
            .Lbl_Prd_Name.Text = Lbl_Prd_Name.Text
            .ShowDialog()
        End With

    End Sub

    Private Sub txt_Prd_Qty_MouseClick(sender As Object, e As MouseEventArgs)

        PlaySoundEffect_Click()

    End Sub


End Class
