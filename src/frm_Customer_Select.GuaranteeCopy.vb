''' <summary>
''' Lets the user find a customer by name, ID or phone and send the chosen ID and name to whichever
''' form opened this one. Loading, Reset, Enter in the search box and the Search button all run
''' Search_Data, which refills ListView1. A double-click runs Get_Dat_Listview, which picks the
''' target form by comparing this form's title with four fixed captions, so the caller must set
''' Me.Text first.
''' </summary>
Public Class frm_Customer_Select
    Private Sub frm_Dealer_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Search_Data()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_DL.Click
        frm_Customer_ad.ShowDialog()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        Select Case e.KeyChar
            Case Chr(13)
                e.Handled = True
                Search_Data()
        End Select
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data() ' เรียกค้นหาข้อมูล
    End Sub
    Friend Sub Search_Data()
        ' Single quotes are doubled so the term stays inside the SQL string literals; an empty
        ' term matches every row, and TOP(100) caps the result.
        M_cd.Sql = String.Format("select TOP(100) CS_ID,CS_Name,CS_ad1,CS_ad2,CS_ad3,CS_ad4,CS_ad5,CS_ad6,CS_ad7,CS_Phone from TB_Customer where CS_Name like '%{0}%' or CS_ID like '%{0}%' or CS_Phone like '%{0}%' Order By CS_ID,CS_Name ASC ", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Only slots 0 to 4 are filled: a running row number, ID, name, the seven address
            ' parts joined by spaces, and phone.
            Dim arr(6) As String
            arr(0) = ListView1.Items.Count + 1
            arr(1) = dt.Rows(i).Item("CS_ID").ToString
            arr(2) = dt.Rows(i).Item("CS_Name").ToString
            arr(3) = dt.Rows(i).Item("CS_ad1").ToString & " " & dt.Rows(i).Item("CS_ad2").ToString _
                & " " & dt.Rows(i).Item("CS_ad3").ToString & " " & dt.Rows(i).Item("CS_ad4").ToString _
                & " " & dt.Rows(i).Item("CS_ad5").ToString & " " & dt.Rows(i).Item("CS_ad6").ToString _
                & " " & dt.Rows(i).Item("CS_ad7").ToString
            arr(4) = dt.Rows(i).Item("CS_Phone").ToString
            Dim itm As ListViewItem
            itm = New ListViewItem(arr)
            ListView1.Items.Add(itm)
        Next i
        ' Rows are striped in pairs; with 5 rows, i takes 0 and 2, so the last row keeps its
        ' default color.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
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
            ' Sub-items 1 and 2 hold the ID and name placed in arr(1) and arr(2).
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim _ID As String, _Name As String
            _ID = ListView1.Items(i).SubItems(1).Text
            _Name = ListView1.Items(i).SubItems(2).Text
            If Me.Text = "เลือกรายชื่อผู้ค้ำประกัน(สัญญาค้ำประกัน)" Then
                With Frm_Guarantee_Ad
                    .Txt_Cus_ID.Text = _ID
                    .Txt_Cus_Name.Text = _Name
                End With
            ElseIf Me.Text = "เลือกรายชื่อผู้ค้ำประกัน(สัญญา)" Then
                With Frm_Guarantee_Ful_Ad
                    .Txt_Cus_ID.Text = _ID
                    .Txt_Cus_Name.Text = _Name
                End With
            ElseIf Me.Text = "เลือกรายชื่อผู้ค้ำประกัน(สัญญารับสภาพหนี้)" Then
                With Frm_Guarantee_Extran_Ad
                    .Txt_Cus_ID.Text = _ID
                    .Txt_Cus_Name.Text = _Name
                End With
            ElseIf Me.Text = "เลือกสถานที่(สัญญาเงินกู้)" Then
                With Frm_Gu_Ad
                    .Txt_Cus_ID.Text = _ID
                    .Txt_Cus_Name.Text = _Name
                End With
            End If
            ' The form closes even when no caption matches, and then nothing is copied.
            Me.Close()
        Else
            ' With nothing selected, the form stays open after the message.
            M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub
End Class
