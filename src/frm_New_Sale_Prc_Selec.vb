''' <summary>
''' Quantity, price, discount and lot of one product line of frm_New_Sale (the sale-side sibling of
''' frm_New_Quotation_Prc_Selec and frm_New_Rcv_Prc_Selec). The caller sets txt_Prd_ID; Load fills
''' the product; btn_Lot picks the lot with frm_Product_Lot; btn_Confirm adds the line (or adds to the
''' quantity of the NEW line of the same product and lot) and saves the bill.
''' </summary>
Public Class frm_New_Sale_Prc_Selec

    ''' <summary>
    ''' Parses a box's text, and returns 0 for anything IsNumeric rejects, including an empty box,
    ''' so the arithmetic below never has to handle bad text.
    ''' </summary>
    Private Function Num(s As String) As Double
        Return If(IsNumeric(s), CDbl(s), 0)
    End Function

    ''' <summary>
    ''' Reads the tb_Product row for the shop in Frm_main's status label and the ID in txt_Prd_ID.
    ''' An unknown ID gives an empty table, which both callers check before they read Rows(0).
    ''' </summary>
    Private Function Product() As DataTable
        connect()
        Dim Tb As New DataTable
        Using c As New SqlClient.SqlCommand("select * from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)), da As New SqlClient.SqlDataAdapter(c)
            c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            c.Parameters.AddWithValue("@Prd_ID", txt_Prd_ID.Text)
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    ''' <summary>
    ''' If the product is not found, the fields stay as they are. A quantity the caller has already
    ''' typed is kept; only an empty box becomes 1.
    ''' </summary>
    Private Sub frm_New_Sale_Prc_Selec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Dim Tb As DataTable = Product()
        If Tb.Rows.Count = 0 Then Return
        Lbl_Prd_Name.Text = Tb.Rows(0)("Prd_Name").ToString
        Lbl_Unit.Text = Tb.Rows(0)("Prd_Unit").ToString
        txt_Prc_Sale.Text = Val(Tb.Rows(0)("Prd_Sale").ToString).ToString("#,##0.00")
        txt_Prd_DisCount.Text = Val(Tb.Rows(0)("Prd_Discount").ToString).ToString("#,##0.00")
        If txt_Prd_Qty.Text = "" Then txt_Prd_Qty.Text = "1"
        txt_Prd_Qty.Select()
    End Sub

    ''' <summary>
    ''' Clearing quantity and lot on close means the next Load starts from quantity 1 and no lot
    ''' unless the caller sets them first.
    ''' </summary>
    Private Sub frm_New_Sale_Prc_Selec_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        txt_Prd_Qty.Text = ""
        Combo_Lotid.Text = ""
    End Sub

    Private Sub btn_Lot_Click(sender As Object, e As EventArgs) Handles btn_Lot.Click
        frm_Product_Lot.ShowDialog()
    End Sub

    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        For Each t In {txt_Prd_Qty, txt_Prc_Sale, txt_Prd_DisCount}
            If Not IsNumeric(t.Text) OrElse Num(t.Text) < 0 Then
                msg_error("ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
                t.Select()
                Exit Sub
            End If
        Next
        If Num(txt_Prd_Qty.Text) <= 0 Then msg_error("ตัวเลขต้องมากกว่า 0 เท่านั้น !", "ผิดพลาด") : txt_Prd_Qty.Select() : Exit Sub
        Dim Tb As DataTable = Product()
        If Tb.Rows.Count = 0 Then msg_error("ไม่พบรหัสสินค้า " & txt_Prd_ID.Text & " !", "ผิดพลาด") : Exit Sub
        Dim r As DataRow = Tb.Rows(0)
        Dim Qty As Double = Num(txt_Prd_Qty.Text)
        With frm_New_Sale
            ' A line is reused only when the product ID, the "NEW" status in column 15 and the lot
            ' in column 16 all match. A line with fewer than 17 sub-items counts as having no lot,
            ' so it matches only an empty lot.
            Dim Line As ListViewItem = .ListView1.Items.Cast(Of ListViewItem).FirstOrDefault(
                Function(i) i.SubItems(1).Text = txt_Prd_ID.Text AndAlso i.SubItems(15).Text = "NEW" AndAlso If(i.SubItems.Count > 16, i.SubItems(16).Text, "") = Combo_Lotid.Text)
            If Line Is Nothing Then
                ' Sub-items are placed by position, so this array fixes the columns: 1 is the ID,
                ' 4 is the quantity, 11 is the point per unit, 13 is the average cost, 15 is the
                ' status and 16 is the lot.
                Line = .ListView1.Items.Add(CStr(.ListView1.Items.Count + 1))
                Line.SubItems.AddRange({txt_Prd_ID.Text, Lbl_Prd_Name.Text, Lbl_Unit.Text, "0", "", "", "", "", "", "NO",
                                        Val(r("Prd_Point").ToString).ToString("#,##0.00"), "", Val(r("Prd_CosAVG").ToString).ToString("#,##0.00"), "", "NEW", Combo_Lotid.Text})
            Else
                ' For example, an existing quantity of 2 plus 3 entered gives 5, and every amount
                ' below is recomputed from 5.
                Qty += Num(Line.SubItems(4).Text)
            End If
            ' The discount box is a percent of the line amount: 5 at 100.00 with 10 gives an
            ' amount of 500.00, a discount of 50.00 and a net of 450.00.
            Dim Amount As Double = Qty * Num(txt_Prc_Sale.Text), Disc As Double = Amount * Num(txt_Prd_DisCount.Text) / 100
            Line.SubItems(4).Text = Qty.ToString("#,##0.00")
            Line.SubItems(5).Text = Num(txt_Prc_Sale.Text).ToString("#,##0.00")
            Line.SubItems(6).Text = Amount.ToString("#,##0.00")
            Line.SubItems(7).Text = Num(txt_Prd_DisCount.Text).ToString("#,##0.00")
            Line.SubItems(8).Text = Disc.ToString("#,##0.00")
            Line.SubItems(9).Text = (Amount - Disc).ToString("#,##0.00")
            ' Columns 12 and 14 hold quantity times the per-unit values in 11 and 13; a point of 2
            ' times a quantity of 5 gives 10.00.
            Line.SubItems(12).Text = (Qty * Num(Line.SubItems(11).Text)).ToString("#,##0.00")
            Line.SubItems(14).Text = (Qty * Num(Line.SubItems(13).Text)).ToString("#,##0.00")
            ' After the row changes, the sale form recalculates totals, recolors the list and then
            ' writes the bill head and details, in that order.
            .Call_Total()
            .Color_Listview1()
            .UpdateDATA_Tb_Sale()
            .Insert_into_tb_Sale_Detail()
        End With
        PlaySoundEffect_Select()
        Me.Close()
    End Sub
End Class
