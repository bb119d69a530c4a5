''' <summary>
''' Quantity, cost and sale price of one product line of frm_New_Recive_Prd (the receive-side
''' sibling of frm_New_Quotation_Prc_Selec). btn_Confirm adds the line (or adds to the quantity of
''' the same product), btn_Confirm_Edit replaces it; a product with linked products goes through
''' frm_Prd_Link_Price_Edit first, which then calls Confirm or Confirm_Edit. The line's columns
''' are the ones frm_New_Recive_Prd saves: no., id, name, unit, qty, cost, sale, total cost, avg cost.
''' </summary>
Public Class frm_New_Rcv_Prc_Selec

    Private Sub frm_New_Rcv_Prc_Selec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        txt_Prd_ID.ReadOnly = True
        Txt_Total_Oln_Qty.ReadOnly = True
        Txt_Total_Oln_Cos.ReadOnly = True
    End Sub

    Private Sub frm_New_Rcv_Prc_Selec_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Callers show Confirm or Confirm_Edit for each opening; add mode is the default.
        btn_Confirm.Visible = True
        btn_Confirm_Edit.Visible = False
        Txt_New_Qty.ReadOnly = False
    End Sub

    Private Function Num(s As String) As Double
        Return Val(s.Replace(",", ""))
    End Function

    ''' <summary>The average cost after this receipt: old cost plus new cost over old plus new quantity.</summary>
    Private Sub Cal_AVG() Handles Txt_New_Qty.TextChanged, Txt_New_Cos.TextChanged
        Dim qty As Double = Num(Txt_Total_Oln_Qty.Text) + Num(Txt_New_Qty.Text)
        If qty <> 0 Then txt_AVG_Prc_Cos.Text = ((Num(Txt_Total_Oln_Cos.Text) + Num(Txt_New_Qty.Text) * Num(Txt_New_Cos.Text)) / qty).ToString("#,##0.00")
    End Sub

    Private Function Check_Input() As Boolean
        For Each t In {Txt_New_Qty, Txt_New_Cos, txt_Prc_Sale}
            If Not IsNumeric(t.Text) OrElse Num(t.Text) < 0 Then
                msg_error("ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
                t.Select()
                Return False
            End If
        Next
        If Num(Txt_New_Qty.Text) <= 0 Then
            msg_error("ตัวเลขต้องมากกว่า 0 เท่านั้น !", "ผิดพลาด")
            Txt_New_Qty.Select()
            Return False
        End If
        Return True
    End Function

    Private Function Has_Link() As Boolean
        connect()
        cmd = New SqlClient.SqlCommand("select count(*) from tb_Product_Link where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("@Prd_ID", txt_Prd_ID.Text)
        Return CInt(cmd.ExecuteScalar()) > 0
    End Function

    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click, btn_Confirm_Edit.Click
        If Not Check_Input() Then Exit Sub
        If Has_Link() Then
            frm_Prd_Link_Price_Edit.ShowDialog()
        ElseIf btn_Confirm.Visible Then
            Confirm()
        Else
            Confirm_Edit()
        End If
    End Sub

    Private Sub btn_Lot_Click(sender As Object, e As EventArgs) Handles btn_Lot.Click
        frm_Product_Lot.ShowDialog()
    End Sub

    Private Sub Put_Line(item As ListViewItem, qty As Double)
        item.SubItems(4).Text = qty.ToString("#,##0.00")
        item.SubItems(5).Text = Num(Txt_New_Cos.Text).ToString("#,##0.00")
        item.SubItems(6).Text = Num(txt_Prc_Sale.Text).ToString("#,##0.00")
        item.SubItems(7).Text = (qty * Num(Txt_New_Cos.Text)).ToString("#,##0.00")
        item.SubItems(8).Text = Num(txt_AVG_Prc_Cos.Text).ToString("#,##0.00")
    End Sub

    Private Sub Done()
        Me.Close()
        frm_New_Recive_Prd.Call_Total()
    End Sub

    ''' <summary>Adds the line, or adds its quantity to the line of the same product.</summary>
    Friend Sub Confirm()
        With frm_New_Recive_Prd.ListView1
            Dim item As ListViewItem = .Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) lv.SubItems(1).Text = txt_Prd_ID.Text)
            If item Is Nothing Then
                item = .Items.Add(CStr(.Items.Count + 1))
                item.SubItems.AddRange({txt_Prd_ID.Text, Lbl_Prd_Name.Text, Lbl_Unit.Text, "", "", "", "", ""})
                Put_Line(item, Num(Txt_New_Qty.Text))
            Else
                Put_Line(item, Num(item.SubItems(4).Text) + Num(Txt_New_Qty.Text))
            End If
        End With
        Done()
    End Sub

    ''' <summary>Replaces the quantity, cost and price of the line of this product.</summary>
    Friend Sub Confirm_Edit()
        For Each item As ListViewItem In frm_New_Recive_Prd.ListView1.Items
            If item.SubItems(1).Text = txt_Prd_ID.Text Then Put_Line(item, Num(Txt_New_Qty.Text))
        Next
        Done()
    End Sub
End Class
