' Lets the user pick a location record from TB_AddPurchase and sends its ID and joined address
' text to one of four contract forms, chosen by this form's title. Loading, the reset button,
' Enter in the search box and the search button all rebuild the list through Search_Data.
' Double-clicking a row copies its values out and closes the form. The caller must set Me.Text to
' one of the four titles before showing it, or the choice is not passed to any form.
Imports ElvoVio._0._0.M_cd
Public Class Frm_Add_Select
    Private Sub Frm_Add_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Search_Data()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Friend Sub Search_Data()
        ' Single quotes are doubled so the typed text stays inside the SQL literals; the search
        ' checks the ID and address columns 1 to 5, and only the first 100 matches by AD_ID are
        ' loaded.
        Sql = String.Format("select TOP(100) * from TB_AddPurchase where AD_ID like '%{0}%' or AD_ad1 like '%{0}%' or AD_ad2 like '%{0}%' or AD_ad3 like '%{0}%' or AD_ad4 like '%{0}%' or AD_ad5 like '%{0}%' Order By AD_ID ASC ", txt_Search.Text.Replace("'", "''"))
        ' The query reaches the helper through the shared Sql variable assigned just above, not as
        ' an argument.
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1 Step 1
            Dim items(3) As String
            ' Row numbers are 1-based, taken from the count before each add.
            items(0) = ListView1.Items.Count + 1
            items(1) = dt.Rows(i).Item("AD_ID").ToString
            ' The display text joins address columns 1 to 7 with spaces.
            items(2) = dt.Rows(i).Item("AD_ad1").ToString & " " & dt.Rows(i).Item("AD_ad2").ToString & " " & dt.Rows(i).Item("AD_ad3").ToString & " " & dt.Rows(i).Item("AD_ad4").ToString & " " & dt.Rows(i).Item("AD_ad5").ToString & " " & dt.Rows(i).Item("AD_ad6").ToString & " " & dt.Rows(i).Item("AD_ad7").ToString
            Dim lvItm As New ListViewItem(items)
            ListView1.Items.Add(lvItm)
        Next
        ' Stopping at Count - 2 keeps i + 1 in range; with 5 rows, i is 0 and 2, so rows 0 to 3
        ' are coloured and row 4 keeps its default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step +2
            'ลงสีพื้น
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_Dat_Listview()
    End Sub
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim nLine As Integer
            ' The row is read through the focused item's index rather than from SelectedItems.
            nLine = ListView1.FocusedItem.Index
            Dim data1 As String = ListView1.Items(nLine).SubItems(1).Text
            Dim data2 As String = ListView1.Items(nLine).SubItems(2).Text
            ' The title decides which form receives the ID and address text.
            If Me.Text = "เลือกสถานที่(สัญญาค้ำประกัน)" Then
                With Frm_Guarantee_Ad
                    .Txt_Add_ID.Text = data1
                    .Txt_Add_Name.Text = data2
                End With
            ElseIf Me.Text = "เลือกสถานที่(สัญญา)" Then
                With Frm_Guarantee_Ful_Ad
                    .Txt_Add_ID.Text = data1
                    .Txt_Add_Name.Text = data2
                End With
            ElseIf Me.Text = "เลือกสถานที่(สัญญารับสภาพหนี้)" Then
                With Frm_Guarantee_Extran_Ad
                    .Txt_Add_ID.Text = data1
                    .Txt_Add_Name.Text = data2
                End With
            ElseIf Me.Text = "เลือกสถานที่(สัญญาเงินกู้)" Then
                With Frm_Gu_Ad
                    .Txt_Add_ID.Text = data1
                    .Txt_Add_Name.Text = data2
                End With
            End If
            Me.Close()
        Else
            ' With nothing selected, a message is shown and the form stays open.
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub
End Class
