' Lets the user pick a full guarantee record for the current shop and copy it into
' Frm_Guarantee_Ad. Search_Data runs on load, on Reset, on the Search button and on Enter in the
' search box, and refills the list each time. Double-clicking a row passes that row's ID, customer
' name and product to the other form's text boxes, then closes this form.
Imports DevExpress.XtraEditors

Public Class Frm_Guarantee_Ful_Select
    Private Sub Frm_Guarantee_Ful_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        Search_Data()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub

    ''' <summary>
    ''' Chr(13) is Enter; marking it handled stops the key from reaching the text box, and a search
    ''' runs instead.
    ''' </summary>
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Friend Sub Search_Data()
        ' Doubling single quotes keeps the search text inside the quoted LIKE literals below.
        Dim _Search As String = txt_Search.Text.Replace("'", "''")
        ' AND binds tighter than OR, so each of the three OR branches repeats the shop and date
        ' conditions. A row matches when its ID, product or customer name contains the text, and
        ' at most 100 rows come back.
        M_cd.Sql = String.Format("select TOP(100) Format(GF_Date,'dd MMM yyyy','TH')as GF_DateTH, * from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_ID like '%" & _Search & "%' OR TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_Product like '%" & _Search & "%' OR TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & _Search & "%'")
        Dim _Dt As DataTable = M_cd.cmd_excuteTeDataTable
        ListView1.Items.Clear()
        For i As Integer = 0 To _Dt.Rows.Count - 1
            Dim row As String() = New String(4) {}
            ' Numbers rows from 1 in the order they are added.
            row(0) = ListView1.Items.Count + 1
            row(1) = _Dt.Rows(i)("GF_DateTH").ToString()
            row(2) = _Dt.Rows(i)("GF_ID").ToString()
            row(3) = _Dt.Rows(i)("CS_Name").ToString()
            row(4) = _Dt.Rows(i)("GF_Product").ToString()
            Dim item As New ListViewItem(row)
            ListView1.Items.Add(item)
        Next
        ' Colours rows in pairs. With 5 rows, i takes 0 and 2, which colours rows 0 to 3, and row
        ' 4 keeps the default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items().Item(i).BackColor = Color.White
            ListView1.Items().Item(i + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_Dat_Listview()
    End Sub
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' Reads the focused item, and the SubItems indexes 2 to 4 match the row array filled
            ' in Search_Data.
            Dim Selected As Integer = ListView1.FocusedItem.Index
            Dim _ID = ListView1.Items(Selected).SubItems(2).Text
            Dim _CS_Name = ListView1.Items(Selected).SubItems(3).Text
            Dim _PrdName = ListView1.Items(Selected).SubItems(4).Text
            With Frm_Guarantee_Ad
                .Txt_GurFull_ID.Text = _ID
                .Txt_GF_Cus_Name.Text = _CS_Name
                .Txt_Gur_Prd_Name.Text = _PrdName
            End With
            Me.Close()

        Else
            M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")

        End If

    End Sub


End Class
