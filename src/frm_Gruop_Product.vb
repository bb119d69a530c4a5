''' <summary>
''' Lists product groups from tb_Gruop_Product in a ListView, filters them by name as the user
''' types, and opens the frm_New_Grp_Prd dialog to add or edit a group. A group is deleted only if
''' none of its products for the current shop appear in sale details. Every query sets the shared
''' Sql field first, and the cmd_excute helper called next then runs it.
''' </summary>
Public Class frm_Gruop_Product
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click
        PlaySoundEffect_Click()
        frm_New_Grp_Prd.btn_Save.Visible = True
        frm_New_Grp_Prd.ShowDialog()
        ' This call runs only after the modal dialog has closed, because ShowDialog blocks until
        ' then.
        Call frm_New_Grp_Prd.genarate_Grp_Prd_ID()
    End Sub

    Private Sub frm_Gruop_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Reset_Listview()
    End Sub
    Friend Sub Reset_Listview()
        Sql = "select * from tb_Gruop_Product"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView_Grp_Prd.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim s(17) As String
            ' The list was just cleared, so Items.Count + 1 gives a running number that starts at
            ' 1.
            s(0) = ListView_Grp_Prd.Items.Count + 1
            s(1) = dt.Rows(i).Item("Grp_prd_Date")
            s(2) = dt.Rows(i).Item("Grp_prd_ID")
            s(3) = dt.Rows(i).Item("Grp_prd_Name")
            s(4) = dt.Rows(i).Item("Grp_prd_Remark")
            Dim lv As New ListViewItem(s)
            ListView_Grp_Prd.Items.Add(lv)
        Next
        ' Stopping at Count - 2 keeps j + 1 in range. With 5 rows, j takes 0 and 2, which colours
        ' rows 0 to 3, and row 4 keeps its default colour.
        For j As Integer = 0 To ListView_Grp_Prd.Items.Count - 2 Step 2
            ListView_Grp_Prd.Items(j).BackColor = Color.White

            ListView_Grp_Prd.Items(j + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' This runs on every keystroke. Doubling single quotes keeps the typed text inside the
        ' literal, and the N prefix keeps Unicode such as Thai text. Empty text becomes '%%',
        ' which matches every row.
        Sql = String.Format("select * from tb_Gruop_Product where Grp_prd_Name like N'%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView_Grp_Prd.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim s(17) As String
            s(0) = ListView_Grp_Prd.Items.Count + 1
            s(1) = dt.Rows(i).Item("Grp_prd_Date")
            s(2) = dt.Rows(i).Item("Grp_prd_ID")
            s(3) = dt.Rows(i).Item("Grp_prd_Name")
            s(4) = dt.Rows(i).Item("Grp_prd_Remark")
            Dim lv As New ListViewItem(s)
            ListView_Grp_Prd.Items.Add(lv)
        Next
        For j As Integer = 0 To ListView_Grp_Prd.Items.Count - 2 Step 2
            ListView_Grp_Prd.Items(j).BackColor = Color.White

            ListView_Grp_Prd.Items(j + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub btn_Edit_User_Acount_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub
    Private Sub GetData_totexbox()
        Try
            ' FocusedItem is Nothing when no row is focused. That throws here and lands in the
            ' Catch, as does an ID that returns no row at dt.Rows(0).
            Dim i As Integer = ListView_Grp_Prd.FocusedItem.Index
            Dim string_user_Class As String = ListView_Grp_Prd.Items(i).SubItems(2).Text
            Sql = "select * from tb_Gruop_Product where Grp_prd_ID=N'" & string_user_Class.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_New_Grp_Prd
                .txt_Grp_Prd_ID.Text = dt.Rows(0)("Grp_prd_ID").ToString
                .txt_Grp_Prd_Name.Text = dt.Rows(0)("Grp_prd_Name").ToString
                .txt_Grp_Prd_Reamark.Text = dt.Rows(0)("Grp_prd_Remark").ToString
                ' The ID box is locked so the key cannot change while editing, and the edit-save
                ' button is shown in place of the add one.
                .txt_Grp_Prd_ID.Enabled = False
                .btn_Edit_Save.Visible = True
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก GroupID ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' This is reached only after the fields are filled, because the Catch exits first on any
        ' error.
        frm_New_Grp_Prd.ShowDialog()
    End Sub
    Private Sub ListView_Grp_Prd_DoubleClick(sender As Object, e As EventArgs) Handles ListView_Grp_Prd.DoubleClick
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        PlaySoundEffect_Click()
        Try
            Dim i As Integer = ListView_Grp_Prd.FocusedItem.Index
            Dim key_Grp_Prd As String = ListView_Grp_Prd.Items(i).SubItems(2).Text
            Dim grp_name As String = ListView_Grp_Prd.Items(i).SubItems(3).Text
            ListView_Grp_Prd.Focus()
            ' This counts sale-detail rows whose product belongs to this group in the shop shown
            ' on the main form. Any count of 1 or more stops the delete.
            Sql = "select count (*) from tb_Product INNER JOIN tb_Sale_Detail ON tb_Product.Prd_ID = tb_Sale_Detail.Prd_ID where tb_Product.Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND tb_Product.Prd_Grp_ID = '" & key_Grp_Prd.Replace("'", "''") & "'"
            If cmd_excuteScalar() >= 1 Then
                msg_confirm("หมายเลขกลุ่มสินค้า " & key_Grp_Prd & " ชื่อสินค้า " & grp_name & " เคยถูกนำไปใช้ในการขายแล้ว คุณไม่ควรลบรายการนี้ออก !", "แจ้งเตือน")
                Exit Sub
            Else
                If confirm("คุณต้องการลบข้อมูล กลุ่มสินค้า GroupID   " & key_Grp_Prd & " " & vbCrLf & vbCrLf & " ชื่อกลุ่มสินค้า  " & grp_name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            Sql = "delete from tb_Gruop_Product where Grp_prd_ID = '" & key_Grp_Prd.Replace("'", "''") & "'"
            ' Zero affected rows means no row matched the key, so nothing was deleted and the list
            ' is left as it is.
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            End If
            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูลกลุ่มสินค้า สำเร็จ", "สำเร็จ")
            Call Reset_Listview()
        Catch ex As Exception
            ' Every exception in this block, including database errors, shows this select-a-group
            ' message.
            msg_error("กรุณาเลือก รหัสกลุ่มสินค้า GroupID !", "ผิดพลาด")
            Exit Sub
        End Try
    End Sub

    Private Sub CheckButton1_Click_1(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        Call Reset_Listview()
        ' Clearing a non-empty search box fires TextChanged, which queries again with an empty
        ' filter. The list is therefore loaded twice.
        txt_Search.Text = ""
        txt_Search.Focus()
    End Sub
End Class
