Imports System.Drawing.Imaging
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class Frm_Em_Sale_Select
    ''' <summary>
    ''' Sets the window icon and fills the list immediately, so the form opens showing up to 100
    ''' employees of the current shop with an empty filter.
    ''' </summary>
    Private Sub Frm_Em_Sale_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        Search_Data()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_DL.Click
        Frm_EM_Sale_Ad.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clearing the box before searching makes the LIKE pattern '%%', which matches every row of
    ''' the shop.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter (character 13) runs the search, and marking the key handled stops the text box
        ' from processing it further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Friend rather than Private, so code outside this form can call it to refresh the list.
    ''' </summary>
    Friend Sub Search_Data()
        ' Doubling each single quote keeps the shop ID and search text inside the quoted SQL
        ' literals built below.
        Dim Shop_ID As String = Frm_main.Lbl_ShopID.Text.Replace("'", "''")
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        ' AND binds tighter than OR, so a row matches when it belongs to the shop and either its
        ' ID or its name contains the text. For example, text "12" gives rows of that shop whose
        ' EM_ID or EM_Name contains "12". At most 100 rows are returned.
        M_cd.Sql = String.Format("select TOP(100) " &
              "EM_ID,EM_Name,EM_ad1,EM_ad2,EM_ad3,EM_ad4,EM_ad5,EM_ad6,EM_ad7" &
              ",EM_Phone from TB_Emproyee Where Shop_ID='{0}' AND EM_ID like '%{1}%'" &
              " OR Shop_ID='{0}' AND EM_Name like '%{1}%'", Shop_ID, Search_Text)

        Dim dt_bai As DataTable = M_cd.cmd_excuteTeDataTable()

        ' The list is rebuilt from scratch on every search, so earlier results never accumulate.
        Me.ListView1.Items.Clear()

        For i = 0 To dt_bai.Rows.Count - 1
            Dim M(6) As String
            ' The first column is a running number taken from the current item count, so rows are
            ' numbered 1, 2, 3 in query order.
            M(0) = CStr(Me.ListView1.Items.Count + 1)
            M(1) = dt_bai.Rows(i)("EM_ID").ToString
            M(2) = dt_bai.Rows(i)("EM_Name").ToString
            ' The seven address parts are joined with single spaces, so empty parts still leave
            ' their separating spaces in the text.
            M(3) = dt_bai.Rows(i)("EM_ad1").ToString + " " + dt_bai.Rows(i)("EM_ad2").ToString + " " + dt_bai.Rows(i)("EM_ad3").ToString + " " + dt_bai.Rows(i)("EM_ad4").ToString + " " + dt_bai.Rows(i)("EM_ad5").ToString + " " + dt_bai.Rows(i)("EM_ad6").ToString + " " + dt_bai.Rows(i)("EM_ad7").ToString
            M(4) = dt_bai.Rows(i)("EM_Phone").ToString
            Dim lvl As ListViewItem
            lvl = New ListViewItem(M)
            Me.ListView1.Items.Add(lvl)
        Next

        ' Colours rows in pairs. With 5 rows, i takes 0 and 2, so rows 0 and 2 are white, rows 1
        ' and 3 are light yellow, and row 4 keeps its default colour.
        For i = 0 To Me.ListView1.Items.Count - 2 Step 2
            Me.ListView1.Items(i).BackColor = Color.White
            Me.ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_Dat_Listview()
    End Sub

    ''' <summary>
    ''' Copies the chosen employee's ID and name into another form. The target form and field pair
    ''' depend on the exact caption this form was given before it was shown.
    ''' </summary>
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If Me.ListView1.SelectedItems.Count > 0 Then
            Dim indx As Integer
            Dim Em_id As String
            Dim EM_Name As String

            ' The row is read through the focused item's index, and columns 1 and 2 hold the ID
            ' and the name as filled in Search_Data.
            indx = ListView1.FocusedItem.Index
            Em_id = Me.ListView1.Items(indx).SubItems(1).Text
            EM_Name = Me.ListView1.Items(indx).SubItems(2).Text

            ' Each caption selects one form and one field pair: fields with no suffix, with suffix
            ' 2, or with suffix 3.
            If (Me.Text = "เลือกชื่อผู้ขาย(สัญญา)") Then
                With Frm_Guarantee_Ful_Ad
                    .Txt_EM_ID.Text = Em_id
                    .Txt_EM_Name.Text = EM_Name
                End With

            ElseIf (Me.Text = "เลือกชื่อผู้ขาย(สัญญารับสภาพหนี้)") Then
                With Frm_Guarantee_Extran_Ad
                    .Txt_EM_ID.Text = Em_id
                    .Txt_EM_Name.Text = EM_Name
                End With

            ElseIf (Me.Text = "เลือกชื่อผู้พยาน(สัญญา)") Then
                With Frm_Guarantee_Ful_Ad
                    .Txt_EM_ID2.Text = Em_id
                    .Txt_EM_Name2.Text = EM_Name
                End With

            ElseIf (Me.Text = "เลือกชื่อผู้พยาน(สัญญารับสภาพหนี้)") Then
                With Frm_Guarantee_Extran_Ad
                    .Txt_EM_ID2.Text = Em_id
                    .Txt_EM_Name2.Text = EM_Name
                End With

            ElseIf (Me.Text = "เลือกชื่อผู้พยาน2(สัญญา)") Then
                With Frm_Guarantee_Ful_Ad
                    .Txt_EM_ID3.Text = Em_id
                    .Txt_EM_Name3.Text = EM_Name
                End With

            ElseIf (Me.Text = "เลือกชื่อผู้พยาน2(สัญญารับสภาพหนี้)") Then
                With Frm_Guarantee_Extran_Ad
                    .Txt_EM_ID3.Text = Em_id
                    .Txt_EM_Name3.Text = EM_Name
                End With

            ElseIf (Me.Text = "เลือกชื่อผู้ขาย(สัญญาค้ำประกัน)") Then
                With Frm_Guarantee_Ad
                    .Txt_EM_ID.Text = Em_id
                    .Txt_EM_Name.Text = EM_Name
                End With
            ElseIf (Me.Text = "เลือกชื่อผู้พยาน(สัญญาค้ำประกัน)") Then
                With Frm_Guarantee_Ad
                    .Txt_EM_ID2.Text = Em_id
                    .Txt_EM_Name2.Text = EM_Name
                End With
            ElseIf (Me.Text = "เลือกสถานที่(สัญญาเงินกู้-ผู้ให้กู้)") Then
                With Frm_Gu_Ad
                    .Txt_EM_ID.Text = Em_id
                    .Txt_EM_Name.Text = EM_Name
                End With
            ElseIf (Me.Text = "เลือกสถานที่(สัญญาเงินกู้-พยาน1)") Then
                With Frm_Gu_Ad
                    .Txt_EM_ID2.Text = Em_id
                    .Txt_EM_Name2.Text = EM_Name
                End With
            ElseIf (Me.Text = "เลือกสถานที่(สัญญาเงินกู้-พยาน2)") Then
                With Frm_Gu_Ad
                    .Txt_EM_ID3.Text = Em_id
                    .Txt_EM_Name3.Text = EM_Name
                End With

            End If

            ' The form closes after any selection, even when the caption matches none of the
            ' listed ones and nothing is copied.
            Me.Close()
        Else
            ' Reached only when no row is selected; the form stays open.
            M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

End Class
