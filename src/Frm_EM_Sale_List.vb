' Lists a shop's employees in a ListView, filtered by the search text, and opens or deletes the
' selected one. Each query is written into the shared Sql string and then run by a cmd_ helper, so
' every assignment has to come right before its call. Search_Data fills the list and runs again on
' load, search, reset and after a successful delete. Get_Dat_Listview loads the selected record
' into Frm_EM_Sale_Ad and shows that form as a dialog. Saving and deleting are enabled only when
' the user's account row has Chk_12 equal to "1".
Imports System.IO

Public Class Frm_EM_Sale_List
    Private Sub Frm_EM_Sale_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Search_Data()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        ' Shows the detail form as it stands, without the loading and field locking that
        ' Get_Dat_Listview does.
        Frm_EM_Sale_Ad.ShowDialog()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Clearing the text turns both LIKE patterns into '%%', so the list shows up to 100 of the
        ' shop's employees.
        txt_Search.Text = ""
        Search_Data()
    End Sub


    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter runs the search, and marking the key handled stops the TextBox from processing it
        ' further.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal; for example
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function Sql_Text(value As String) As String
        Return value.Replace("'", "''")
    End Function

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' AND binds tighter than OR, so the filter reads (shop matches AND ID contains text) OR
        ' (shop matches AND name contains text). The shop test is repeated in both halves so that
        ' a name match cannot bring in another shop's rows, and TOP(100) caps the result.
        Sql = String.Format("select TOP(100) EM_ID,EM_Name,EM_ad1,EM_ad2,EM_ad3,EM_ad4,EM_ad5,EM_ad6,EM_ad7,EM_Phone" & " from TB_Emproyee " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EM_ID like '%" & Sql_Text(txt_Search.Text) & "%' OR Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EM_Name like '%" & Sql_Text(txt_Search.Text) & "%'")
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()

        For k As Integer = 0 To dt.Rows.Count - 1

            Dim item_ As String() = New String(5) {}

            ' The first column is a 1-based row number taken from the current item count, so rows
            ' are numbered in query order.
            item_(0) = ListView1.Items.Count + 1
            ' The seven address parts are joined with single spaces, so empty parts leave extra
            ' spaces in the text.
            item_(1) = dt.Rows(k).Item("EM_ID").ToString : item_(2) = dt.Rows(k).Item("EM_Name").ToString : item_(3) = dt.Rows(k).Item("EM_ad1").ToString & " " & dt.Rows(k).Item("EM_ad2").ToString & " " & dt.Rows(k).Item("EM_ad3").ToString & " " & dt.Rows(k).Item("EM_ad4").ToString & " " & dt.Rows(k).Item("EM_ad5").ToString & " " & dt.Rows(k).Item("EM_ad6").ToString & " " & dt.Rows(k).Item("EM_ad7").ToString : item_(4) = dt.Rows(k).Item("EM_Phone").ToString : Dim nitem As New ListViewItem(item_)

            ListView1.Items.Add(nitem)

        Next

        ' Rows are painted in pairs, white then light yellow. The loop stops at Count-2, so with 5
        ' rows indexes 0 to 3 get colors and row 4 keeps its default color.
        For y As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items.Item(y).BackColor = Color.White
            ListView1.Items.Item(y + 1).BackColor = Color.LightYellow
        Next

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Get_Dat_Listview()
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_Dat_Listview()
    End Sub
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' The focused item is the row that is read, and its column 1 holds EM_ID.
            Dim abc As Integer = ListView1.FocusedItem.Index
            Dim Code As [String] = ListView1.Items(abc).SubItems(1).Text
            With Frm_EM_Sale_Ad
                Sql = "select * from TB_Emproyee " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EM_ID='" & Sql_Text(Code) & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Fills the form from the first returned row, so the query is expected to find the
                ' record. The birthday is converted with CDate from the column's string form.
                .txt_ID.Text = dt.Rows(0).Item("EM_ID").ToString : .txt_Name_Last.Text = dt.Rows(0).Item("EM_Name").ToString : .Txt_SmartCard_ID.Text = dt.Rows(0).Item("EM_Smart_ID").ToString : .Txt_Add1.Text = dt.Rows(0).Item("EM_ad1").ToString : .Txt_Add2.Text = dt.Rows(0).Item("EM_ad2").ToString : .Txt_Add3.Text = dt.Rows(0).Item("EM_ad3").ToString : .Txt_Add4.Text = dt.Rows(0).Item("EM_ad4").ToString : .Txt_Add5.Text = dt.Rows(0).Item("EM_ad5").ToString : .Txt_Add6.Text = dt.Rows(0).Item("EM_ad6").ToString : .Txt_Add7.Text = dt.Rows(0).Item("EM_ad7").ToString : .txt_Phone.Text = dt.Rows(0).Item("EM_Phone").ToString : .txt_Email.Text = dt.Rows(0).Item("EM_Email").ToString : .Txt_Post_ID.Text = dt.Rows(0).Item("EM_Post_ID").ToString : .DateTime1_Brithday.Value = CDate(dt.Rows(0).Item("EM_Birthday").ToString)
                ' The image is cleared first so that a record without a readable picture does not
                ' show the previous one. A failed cast or a failed decode is caught and ignored,
                ' which leaves the image empty.
                .PictureBox1.Image = Nothing
                Try
                    Dim by As Byte() = DirectCast(dt.Rows(0).Item("EM_Pic"), Byte())
                    .PictureBox1.Image = Image.FromStream(New MemoryStream(by))
                Catch ex As Exception

                End Try
                .Check_Open_Btn_Pic()

                ' In edit mode the ID and selection button are locked, and the save button gets a
                ' new caption and turns red.
                .txt_ID.Enabled = False
                .Btn_Select_Open.Enabled = False

                .btn_Save.Text = "แก้ใขข้อมูล" : .btn_Save.ForeColor = Color.Red
                ' Permission comes from the first account row that matches the shop and the
                ' logged-in username.
                Sql = "select * from tb_User_Account " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                Dim dt_ As DataTable = cmd_excuteTeDataTable()
                If dt_.Rows(0).Item("Chk_12") = "1" Then : .btn_Save.Enabled = True
                Else : .btn_Save.Enabled = False
                End If

                ' ShowDialog blocks until the detail form closes.
                .ShowDialog()
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Delete is re-evaluated each time the menu opens and is enabled only with a selection and
        ' the Chk_12 permission.
        If ListView1.SelectedItems.Count > 0 Then
            Sql = "select * from tb_User_Account " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
            Dim dt_ As DataTable = cmd_excuteTeDataTable()
            If dt_.Rows(0).Item("Chk_12") = "1" Then : Btn_Delete.Enabled = True
            Else : Btn_Delete.Enabled = False
            End If
        Else
            Btn_Delete.Enabled = False
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim abc As Integer = ListView1.FocusedItem.Index
            Dim Code As [String] = ListView1.Items(abc).SubItems(1).Text
            Dim Name As [String] = ListView1.Items(abc).SubItems(2).Text

            ' The ID "0" is refused before any database check.
            If Code = "0" Then
                msg_confirm("ข้อมูลนี้ ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If
            ' Four counts check whether the employee appears as the sale ID or the second sale ID
            ' in TB_Guarantee and TB_Guarantee_Ful. The first nonzero count stops the delete with
            ' its own message, before the user is asked to confirm.
            Sql = "select count (*) from TB_Guarantee " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Gur_SaleID='" & Sql_Text(Code) & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ ทำสัญญาค้ำประกันแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If
            Sql = "select count (*) from TB_Guarantee_Ful " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GF_SaleID='" & Sql_Text(Code) & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ ทำสัญญาชื้อขายแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If
            Sql = "select count (*) from TB_Guarantee " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Gur_SaleID2='" & Sql_Text(Code) & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ พยานสัญญาค้ำประกันแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If
            Sql = "select count (*) from TB_Guarantee_Ful " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GF_SaleID2='" & Sql_Text(Code) & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ พยานสัญญาชื้อขายแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If

            If confirm("คุณต้องการลบข้อมูล หมายเลข ID   " & Code & " " & vbNewLine & vbNewLine & " ชื่อ   " & Name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Return
            End If

            Sql = "delete from TB_Emproyee " & "Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EM_ID = '" & Sql_Text(Code) & "'"

            ' Zero affected rows means nothing was deleted, so the error is shown and the list is
            ' not refreshed.
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Return
            End If
            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            ' Reloads the list so the deleted row disappears and the row numbers and colors are
            ' recomputed.
            Search_Data()
        End If
    End Sub
End Class
