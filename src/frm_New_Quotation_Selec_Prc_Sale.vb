''' <summary>
''' Fills a list with the sale prices stored for the shop shown on Frm_main and the product in
''' Lbl_Prd_ID, so that label must be set before the form loads. The user picks a row by
''' double-clicking it or pressing the select button. That price is copied into txt_Prc_Sale on
''' frm_New_Quotation_Prc_Selec, and the form then closes.
''' </summary>
Public Class frm_New_Quotation_Selec_Prc_Sale

    Private Sub frm_New_Quotation_Selec_Prc_Sale_Load(sender As Object, e As EventArgs) Handles Me.Load
        Reset_Listview()

    End Sub
    Friend Sub Reset_Listview()
        ' Doubling each single quote keeps the shop and product values inside their SQL string
        ' literals.
        Sql = "select * from tb_Price_Sale where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND prd_ID='" & Replace(Lbl_Prd_ID.Text, "'", "''") & "'"
        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()
        ListView1.Items.Clear()

        For x As Integer = 0 To dt.Rows.Count - 1
            Dim data(4) As String
            ' Rows are numbered 1, 2, 3 in the order they are added.
            data(0) = ListView1.Items.Count + 1
            data(1) = dt.Rows(x)("Price_Sale_Detail")
            data(2) = dt.Rows(x)("Price_Sale")
            data(2) = FormatNumber(data(2), 2, TriState.True, TriState.True, TriState.True)
            data(3) = dt.Rows(x)("LineID")
            Dim ListItem As ListViewItem
            ListItem = New ListViewItem(data)
            ListView1.Items.Add(ListItem)
        Next

        ' With five rows, i takes 0 and 2, so i + 1 stays in range and row 4 keeps its default
        ' colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2 'loop จับค่าทุกๆ 2 แถว
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

        For iColumn As Integer = 0 To ListView1.Columns.Count - 1
            ' A zero width hides the LineID column.
            ListView1.Columns(3).Width = 0
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call PlaySoundEffect_Click()
        Get_Listview_toTexbox()
    End Sub

    Private Sub btn_Selec_Click(sender As Object, e As EventArgs) Handles btn_Selec.Click
        Call PlaySoundEffect_Click()
        Get_Listview_toTexbox()
    End Sub
    Private Sub Get_Listview_toTexbox()
        ' With no focused row, for example when the list is empty, nothing is copied and the form
        ' stays open.
        If ListView1.FocusedItem Is Nothing Then Exit Sub
        Dim Xitem As Integer = ListView1.FocusedItem.Index
        ' Column 2 holds the price with two decimals, so "1,234.56" parses back as 1234.56 and the
        ' fraction is kept.
        Dim Prc_sale As Double = ListView1.Items(Xitem).SubItems(2).Text
        frm_New_Quotation_Prc_Selec.txt_Prc_Sale.Text = Prc_sale.ToString("#,##0.00")

        Me.Close()
    End Sub

End Class
