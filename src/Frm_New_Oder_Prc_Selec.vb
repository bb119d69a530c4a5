''' <summary>
''' Dialog for one product line of a new order: on load it shows the product's picture, and its two
''' buttons write the entered quantity and prices into frm_New_order_prd.ListView1, then have that
''' form recompute totals through Call_Total. Rows are matched by product ID in column 1. Columns
''' 4–7 hold quantity, cost, sale price and quantity times cost, each formatted "#,##0.00". Closing
''' hides both buttons, so the caller must show the one it wants before each display.
''' </summary>
Public Class frm_New_Oder_Prc_Selec
    Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    Private Sub frm_New_Oder_Prc_Selec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            PictureEdit1.Image = Nothing
            ' The query goes into the shared sql variable, which cmd_excuteTeDataTable is then
            ' called on with no arguments. Single quotes are doubled to keep the inputs inside
            ' their literals.
            sql = "select prd_pic from tb_Product where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND prd_ID='" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
            ' A missing row or unreadable picture lands in the empty Catch, leaving the image
            ' blank.
            Dim dt_01 As DataTable = cmd_excuteTeDataTable()
            Dim pic_bytes() As Byte = dt_01.Rows(0).Item("prd_pic")
            Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream(pic_bytes)
            PictureEdit1.Image = Image.FromStream(ms)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        Dim Prd_item = Find_Prd_Row(txt_Prd_ID.Text)
        If frm_New_order_prd.ListView1.Items.Count = 0 Then
            AdNew_Prd_ID()
        Else
            ' An existing row gets the new quantity added and its prices replaced; e.g. old 2,
            ' entered 3, cost 10 gives 5.00 and total 50.00.
            If Prd_item Is Nothing Then
                AdNew_Prd_ID()
            Else
                Dim New_Qy As Double
                Dim Old_Qty As Double = CDbl(frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(4).Text)
                New_Qy = Old_Qty + CDbl(txt_Prd_Qty.Text)
                Dim New_Prc_Cos As Double = CDbl(txt_Prc_Cos.Text)
                Dim New_Prc_Sale As Double = CDbl(txt_Prc_Sale.Text)
                frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(4).Text = New_Qy.ToString("#,##0.00")
                frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(5).Text = New_Prc_Cos.ToString("#,##0.00")
                frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(6).Text = New_Prc_Sale.ToString("#,##0.00")
                Dim Sum_New_Cost As Double = New_Qy * New_Prc_Cos
                frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(7).Text = Sum_New_Cost.ToString("#,##0.00")
            End If
        End If
        frm_New_order_prd.Call_Total()
        Me.Close()
    End Sub

    Private Sub AdNew_Prd_ID()
        Dim ListItems(10) As String
        With frm_New_order_prd
            ' Row number is the count before adding, so it runs 1, 2, 3 while rows are only
            ' appended.
            ListItems(0) = .ListView1.Items.Count + 1
            ListItems(1) = txt_Prd_ID.Text
            ListItems(2) = Lbl_Prd_Name.Text
            ListItems(3) = Lbl_Unit.Text
            ListItems(4) = CDbl(txt_Prd_Qty.Text).ToString("#,##0.00")
            ListItems(5) = CDbl(txt_Prc_Cos.Text).ToString("#,##0.00")
            ListItems(6) = CDbl(txt_Prc_Sale.Text).ToString("#,##0.00")
            ' Multiplies the formatted texts, so the total uses values rounded to two decimals.
            Dim sumPrice As Double = CDbl(ListItems(4)) * CDbl(ListItems(5))
            ListItems(7) = sumPrice.ToString("#,##0.00")
        End With
        Dim newRowItems As New ListViewItem(ListItems)
        frm_New_order_prd.ListView1.Items.Add(newRowItems)
    End Sub

    Private Function Find_Prd_Row(ByVal prdID As String) As ListViewItem
        For Each item As ListViewItem In frm_New_order_prd.ListView1.Items
            ' Returns the first row whose ID matches exactly, or Nothing if none.
            If item.SubItems.Count > 1 AndAlso item.SubItems(1).Text = prdID Then Return item
        Next
        Return Nothing
    End Function

    Private Sub btn_Confirm_Edit_Click(sender As Object, e As EventArgs) Handles btn_Confirm_Edit.Click
        Dim Prd_item = Find_Prd_Row(txt_Prd_ID.Text)
        ' Editing overwrites the quantity instead of adding to it.
        Dim New_Qy As Double = CDbl(txt_Prd_Qty.Text)
        Dim New_Prc_Cos As Double = CDbl(txt_Prc_Cos.Text)
        Dim New_Prc_Sale As Double = CDbl(txt_Prc_Sale.Text)
        frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(4).Text = New_Qy.ToString("#,##0.00")
        frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(5).Text = New_Prc_Cos.ToString("#,##0.00")
        frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(6).Text = New_Prc_Sale.ToString("#,##0.00")
        Dim Sum_New_Cost As Double = New_Qy * New_Prc_Cos
        frm_New_order_prd.ListView1.Items(Prd_item.Index).SubItems(7).Text = Sum_New_Cost.ToString("#,##0.00")
        frm_New_order_prd.Call_Total()
        ' Hide keeps this instance and does not raise FormClosing, so the buttons keep their
        ' visibility.
        Me.Hide()
    End Sub

    Private Sub frm_New_Oder_Prc_Selec_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        btn_Confirm.Visible = False
        btn_Confirm_Edit.Visible = False
    End Sub
End Class
