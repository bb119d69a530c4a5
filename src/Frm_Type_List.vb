' Shows up to 100 product types from TB_Type in a striped list that can be filtered by ID or name,
' and opens entry forms for creating, editing or copying a type. The search box, the Enter key,
' Search and Reset all call Search_Data, which rebuilds the list. Opening, copying and deleting
' all act on the focused row, using its ID in column 1. Whether the current user may save edits or
' delete is read from the Chk_12 flag in that user's tb_User_Account row, matched on the username
' label of Frm_main.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class Frm_Type_List

    Private Sub Frm_Type_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The search box is empty at load, so the pattern becomes '%%' and the first 100 types by
        ' ID are listed.
        Search_Data()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        ' Enabled state, caption and colour are set on every open, because the same Frm_Type_Ad
        ' instance is also filled by Get_Dat_Listview for editing.
        With Frm_Type_Ad
            .Txt_Bil_ID.Enabled = True
            .genarate_ID_Auto()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue

            .gridview_Newrows()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Call Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the text box from processing Enter itself.
            e.Handled = True
            Call Search_Data()
        End If
    End Sub
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        ' Doubling single quotes keeps the typed text inside the SQL string literal.
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        M_cd.Sql = $"select TOP(100) * from TB_Type where TY_ID like '%{Search_Text}%' or TY_Name like '%{Search_Text}%' Order By TY_ID ASC "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ListView1.Items.Clear()

        For i = 0 To dt.Rows.Count - 1
            Dim Arr(5) As String
            ' The list was just cleared, so the running count gives a 1-based row number.
            Arr(0) = ListView1.Items.Count + 1
            Arr(1) = dt.Rows(i)("TY_ID").ToString
            Arr(2) = dt.Rows(i)("TY_Title").ToString
            Arr(3) = dt.Rows(i)("TY_Name").ToString
            Arr(4) = dt.Rows(i)("TY_Remark").ToString

            Dim lvi As New ListViewItem(Arr)
            ListView1.Items.Add(lvi)
        Next
        ' Rows are coloured in pairs: with 5 rows, i is 0 then 2, colouring rows 0 to 3, and row 4
        ' keeps its default background.
        For i = 0 To ListView1.Items.Count - 2 Step +2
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
            ' The ID comes from the focused item, which is not necessarily the first selected
            ' item.
            Dim Line As Integer = ListView1.FocusedItem.Index
            Dim Bill_ID As String = ListView1.Items.Item(Line).SubItems(1).Text
            With Frm_Type_Ad
                M_cd.Sql = "select * from TB_Type Where TY_ID='" & Bill_ID.Replace("'", "''") & "'"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                .Txt_Bil_ID.Text = dt.Rows(0)("TY_ID").ToString
                .Txt_Type_Name.Text = dt.Rows(0)("TY_Name").ToString
                .Combo_Title.Text = dt.Rows(0)("TY_Title").ToString
                .Txt_Remark.Text = dt.Rows(0)("TY_Remark").ToString
                ' The header fields are filled from TB_Type before Getdata_togridview loads the
                ' form's grid.
                .Getdata_togridview()
                .Txt_Bil_ID.Enabled = False
                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable
                ' Save is enabled only when this user's Chk_12 value equals "1"; the dialog still
                ' opens read-only otherwise.
                If dt2.Rows(0)("Chk_12") = "1" Then
                    .btn_Save.Enabled = True
                Else
                    .btn_Save.Enabled = False
                End If

                .ShowDialog()
            End With
        Else
            M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Open and Copy need only a selection, while Delete also needs the same Chk_12 permission
        ' used for saving edits.
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Open_Bill.Enabled = True
            Btn_Coppy_Type.Enabled = True
            M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable

            If dt2.Rows(0)("Chk_12") = "1" Then
                Btn_Delete.Enabled = True
            Else
                Btn_Delete.Enabled = False
            End If

        Else
            Btn_Open_Bill.Enabled = False
            Btn_Coppy_Type.Enabled = False
            Btn_Delete.Enabled = False
        End If

    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        If ListView1.SelectedItems.Count > 0 Then

            Dim Line As Integer = ListView1.FocusedItem.Index
            Dim Bill_ID As String = ListView1.Items.Item(Line).SubItems(1).Text
            Dim Bill_Name As String = ListView1.Items.Item(Line).SubItems(3).Text

            ' A type referenced by any TB_Guarantee_Ful row is never deleted, and no confirmation
            ' is asked.
            M_cd.Sql = "select count (*) from TB_Guarantee_Ful where GF_TypeID='" & Bill_ID.Replace("'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ ทำสัญญาชื้อขายแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            Else
                If M_cd.confirm("คุณต้องการลบข้อมูล รหัส " & Bill_ID & " " & vbCrLf & vbCrLf &
                                       " ชื่อ   " & Bill_Name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
                Try
                    ' Sub-rows are removed before the parent. If this fails, an error is shown and
                    ' the parent is kept.
                    M_cd.Sql = "delete from TB_Type_Sub where TY_ID = '" & Bill_ID.Replace("'", "''") & "'"
                    If M_cd.cmd_excuteNonquery() < 0 Then
                        Exit Sub
                    End If
                Catch ex As Exception
                    M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                    Exit Sub
                End Try
                ' Deleting the parent reports an error when no TB_Type row was affected; on
                ' success the list is rebuilt by a fresh search.
                M_cd.Sql = "delete from TB_Type where TY_ID = '" & Bill_ID.Replace("'", "''") & "'"
                If M_cd.cmd_excuteNonquery() = 0 Then
                    M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                    Exit Sub
                Else
                    M_gn.PlaySoundEffect_Delete()
                    M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
                    Call Search_Data()
                End If
            End If
        End If

    End Sub

    Private Sub Btn_Coppy_Type_Click(sender As Object, e As EventArgs) Handles Btn_Coppy_Type.Click

        If ListView1.SelectedItems.Count > 0 Then
            Dim Line As Integer = ListView1.FocusedItem.Index
            Dim Old_Bill_ID As String = ListView1.Items.Item(Line).SubItems(1).Text
            Dim Title_Bill As String = ListView1.Items.Item(Line).SubItems(2).Text
            ' Only the old ID and title are passed to the copy form, and the name is cleared so a
            ' new one must be typed.
            With Frm_Copy_Type_Ad
                .Lbl_OLD_Bil_ID.Text = Old_Bill_ID
                .Combo_Title.Text = Title_Bill
                .Txt_Type_Name.Text = ""
                .ShowDialog()
            End With
        End If

    End Sub
End Class
