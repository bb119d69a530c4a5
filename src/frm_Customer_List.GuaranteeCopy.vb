' Lists customers from TB_Customer in ListView1 and lets the user search, open one for editing, or
' delete it. The load, search, reset and Enter-key handlers all go through Search_Data, which
' fills the list with up to 100 matches. Opening a row, by button or double-click, reads the
' customer ID from the row's second column, copies that customer's full record into
' frm_Customer_ad and shows it modally. Saving there is enabled only when the current user's
' Chk_12 value is "1". Deleting uses the same check to enable its menu item, refuses customers
' used in either guarantee table, then re-runs the search. Each query text is placed in Sql just
' before the cmd_excute call that follows it.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors
Public Class frm_Customer_List
    Private Sub frm_Customer_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Call Search_Data()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        frm_Customer_ad.ShowDialog()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Call Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Pressing Enter runs the search, and setting Handled keeps the Enter character from being
        ' passed on to the text box.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' The search text, with single quotes doubled for the SQL literals, is matched as a
        ' substring of name, ID or phone. An empty box matches every row, so Reset shows the first
        ' 100 customers ordered by ID and then name.
        Sql = $"select TOP(100) CS_ID,CS_Name,CS_ad1,CS_ad2,CS_ad3,CS_ad4,CS_ad5,CS_ad6,CS_ad7,CS_Phone from TB_Customer where CS_Name like '%{txt_Search.Text.Replace("'", "''")}%' or CS_ID like '%{txt_Search.Text.Replace("'", "''")}%' or CS_Phone like '%{txt_Search.Text.Replace("'", "''")}%' Order By CS_ID,CS_Name ASC "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Only indexes 0 to 4 are filled, giving the columns row number, ID, name, joined
            ' address and phone.
            Dim list(5) As String
            ' The number is the item count before this row is added, so rows are numbered 1, 2, 3
            ' in query order.
            list(0) = CStr(ListView1.Items.Count + 1)
            list(1) = dt.Rows(i).Item("CS_ID").ToString
            list(2) = dt.Rows(i).Item("CS_Name").ToString
            ' The seven address parts are joined with single spaces, and empty parts still leave
            ' their separators.
            list(3) = dt.Rows(i).Item("CS_ad1").ToString & " " & dt.Rows(i).Item("CS_ad2").ToString & " " & dt.Rows(i).Item("CS_ad3").ToString & " " & dt.Rows(i).Item("CS_ad4").ToString & " " & dt.Rows(i).Item("CS_ad5").ToString & " " & dt.Rows(i).Item("CS_ad6").ToString & " " & dt.Rows(i).Item("CS_ad7").ToString
            list(4) = dt.Rows(i).Item("CS_Phone").ToString
            Dim lvt As New ListViewItem(list)
            ListView1.Items.Add(lvt)
        Next
        ' Rows are coloured in pairs, white then light yellow. With 5 items, i takes 0 and 2,
        ' colouring items 0 to 3, and item 4 keeps its default colour. Any even count is fully
        ' coloured.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Call Get_Dat_Listview()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call Get_Dat_Listview()
    End Sub

    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' The row is taken from FocusedItem. SubItems(1) is the column that Search_Data fills
            ' with CS_ID.
            Dim I As Integer = ListView1.FocusedItem.Index
            Dim ID As String = ListView1.Items(I).SubItems(1).Text
            With frm_Customer_ad
                Sql = $"select * from TB_Customer Where CS_ID='{ID.Replace("'", "''")}'"
                Dim Dt = cmd_excuteTeDataTable()
                .txt_ID.Text = Dt.Rows(0).Item("CS_ID").ToString
                .txt_Name_Last.Text = Dt.Rows(0).Item("CS_Name").ToString
                .Txt_SmartCard_ID.Text = Dt.Rows(0).Item("CS_Smart_ID").ToString
                .Txt_Add1.Text = Dt.Rows(0).Item("CS_ad1").ToString
                .Txt_Add2.Text = Dt.Rows(0).Item("CS_ad2").ToString
                .Txt_Add3.Text = Dt.Rows(0).Item("CS_ad3").ToString
                .Txt_Add4.Text = Dt.Rows(0).Item("CS_ad4").ToString
                .Txt_Add5.Text = Dt.Rows(0).Item("CS_ad5").ToString
                .Txt_Add6.Text = Dt.Rows(0).Item("CS_ad6").ToString
                .Txt_Add7.Text = Dt.Rows(0).Item("CS_ad7").ToString
                .txt_Phone.Text = Dt.Rows(0).Item("CS_Phone").ToString
                .txt_Email.Text = Dt.Rows(0).Item("CS_Email").ToString
                .Txt_Post_ID.Text = Dt.Rows(0).Item("CS_Post_ID").ToString
                .Txt_Taxid.Text = Dt.Rows(0).Item("CS_Taxid").ToString
                .DateTime1_Brithday.Value = CDate(Dt.Rows(0).Item("CS_Birthday").ToString)
                .Txt_Book_id.Text = Dt.Rows(0).Item("CS_Book_ID").ToString
                .Txt_Book_Name.Text = Dt.Rows(0).Item("CS_Book_Name").ToString
                .Txt_Book_Bank.Text = Dt.Rows(0).Item("CS_Book_Bank").ToString
                .PictureBox1.Image = Nothing
                ' Any failure while reading or decoding the stored picture is ignored, so the
                ' picture box stays cleared as set just above.
                Try
                    Dim bytes() As Byte
                    bytes = Dt.Rows(0).Item("CS_Pic")
                    .PictureBox1.Image = Image.FromStream(New MemoryStream(bytes))
                Catch ex As Exception

                End Try
                .Check_Open_Btn_Pic()
                ' Locking the ID field and the select button and relabelling the save button in
                ' red puts the form in edit mode for an existing customer.
                .txt_ID.Enabled = False
                .Btn_Select_Open.Enabled = False
                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                ' The current user is looked up by the username shown on Frm_main. A Chk_12 value
                ' of "1" enables saving, and any other value disables it.
                Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                Dim DtUser = cmd_excuteTeDataTable()
                If DtUser.Rows(0).Item("Chk_12") = "1" Then
                    .btn_Save.Enabled = True
                Else
                    .btn_Save.Enabled = False
                End If

                ' ShowDialog blocks here until the edit form is closed.
                .ShowDialog()
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' This check runs each time the menu opens. Delete is enabled only when a row is selected and
    ''' the current user's Chk_12 is "1".
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            Dim Dt = cmd_excuteTeDataTable()
            If Dt.Rows(0).Item("Chk_12") = "1" Then
                Btn_Delete.Enabled = True
            Else
                Btn_Delete.Enabled = False
            End If
        Else
            Btn_Delete.Enabled = False
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim I As Integer = ListView1.FocusedItem.Index
            Dim ID As String = ListView1.Items(I).SubItems(1).Text
            Dim Name As String = ListView1.Items(I).SubItems(2).Text
            ' Customer ID "0" is refused before any database check.
            If ID = "0" Then
                msg_confirm("ข้อมูลนี้ ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If
            ' A customer referenced by Gur_CusID in TB_Guarantee or by GF_CusID in
            ' TB_Guarantee_Ful cannot be deleted. Both counts are checked before the user is asked
            ' to confirm.
            Sql = $"select count (*) from TB_Guarantee where Gur_CusID='{ID.Replace("'", "''")}'"
            Dim scalar = cmd_excuteScalar()
            If scalar > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ ทำสัญญาค้ำประกันแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If
            Sql = $"select count (*) from TB_Guarantee_Ful where GF_CusID='{ID.Replace("'", "''")}'"
            Dim scalar1 = cmd_excuteScalar()
            If scalar1 > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ ทำสัญญาชื้อขายแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If
            Dim C = confirm($"คุณต้องการลบข้อมูล หมายเลข ID   {ID} {vbCrLf}{vbCrLf} ชื่อ   {Name}   ใช่หรือไม่ ?", "ยืนยัน")
            ' Answering No ends the delete with no change.
            If C = MsgBoxResult.No Then Exit Sub
            Sql = $"delete from TB_Customer where CS_ID = '{ID.Replace("'", "''")}'"
            Dim R As Integer = cmd_excuteNonquery()
            ' A result of zero affected rows means nothing was removed, so an error is shown and
            ' the list is not refreshed.
            If R = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            End If
            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            ' The list is reloaded with the search text still in the box.
            Call Search_Data()
        End If
    End Sub
End Class
