' Saves three sets of per-user rows from grids on the user form: TB_Book_Bank_Permiss,
' TB_taget_permiss and TB_Emproyee_Category_access. Each handler needs a non-empty lbl_user_id and
' a Yes from M_cd.confirm. It then replaces all of the user's rows in its table with rows built
' from its grid. The first two handlers key rows by txt_Username and work without a transaction.
' The third keys them by lbl_user_id and does its delete and inserts in one transaction. Commands
' use M_cd.Cn when My.Settings.Swicht_ConnectionString_Control is empty and M_cd.Cn2 otherwise.
Imports System.Data.SqlClient
Partial Public Class frm_user_create
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btn_save_Book_Permiss_Click(sender As Object, e As EventArgs) Handles btn_save_Book_Permiss.Click
        If String.IsNullOrEmpty(lbl_user_id.Text) Then
            M_cd.msg_confirm("กรุณาบันทึกข้อมูลยู่เชอร์ก่อนการตั้งค่า !", "แจ้งเตือน")
            Exit Sub
        End If
        If M_cd.confirm("คุณต้องการบันทึกการมองเห็นสมุดบัญชี ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Dim n As Integer = 0
        ' เช็คข้อมูลซ้ำ
        M_cd.Sql = "select count (*) from TB_Book_Bank_Permiss where User_Permiss='" & txt_Username.Text.Replace("'", "''") & "'"
        ' Old rows for this username are deleted when the count finds any, so the inserts replace
        ' the whole set instead of adding to it.
        If M_cd.cmd_excuteScalar > 0 Then
            ' ลบข้อมูล
            M_cd.Sql = "delete from TB_Book_Bank_Permiss where User_Permiss = '" & txt_Username.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteNonquery()
        End If

        ' The inserts below run directly on Cn or Cn2 rather than through the helper's execute
        ' calls, so connect is called first.
        M_cd.connect()
        ' เพิ่มข้อมูลใหม่
        With DataGridView3_book_permiss
            For i = 0 To .Rows.Count - 1
                ' Only rows ticked in column 3 are saved, each with the column 1 value as Book_ID.
                If .Rows(i).Cells(3).Value = True Then
                    Dim name_book As String = .Rows(i).Cells(1).Value
                    M_cd.Sql = "insert into TB_Book_Bank_Permiss (Book_ID,User_Permiss) values(@Book_ID,@User_Permiss)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Book_ID", name_book)

                    M_cd.cmd.Parameters.AddWithValue("User_Permiss", txt_Username.Text)
                    ' An insert that affects no rows ends the handler with no success message and
                    ' no reload. The delete and earlier inserts stay, since no transaction is
                    ' used.
                    If M_cd.cmd.ExecuteNonQuery = 0 Then
                        n = 0
                        Exit Sub
                    End If
                    n += 1
                End If
            Next
        End With
        M_cd.msg_ok("บันทึกการตั้งค่าสำเร็จ", "สำเร็จ")
        Get_datagridview_Book_Permiss()
    End Sub
    Private Sub btn_save_target_Permiss_Click(sender As Object, e As EventArgs) Handles btn_save_target_Permiss.Click
        If String.IsNullOrEmpty(lbl_user_id.Text) Then
            M_cd.msg_confirm("กรุณาบันทึกข้อมูลยู่เชอร์ก่อนการตั้งค่า !", "แจ้งเตือน")
            Exit Sub
        End If
        If M_cd.confirm("คุณต้องการบันทึกการมองเห็นหมวดหมู่แผนงาน ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Dim n As Integer = 0
        ' เช็คข้อมูลซ้ำ
        M_cd.Sql = "select count (*) from TB_taget_permiss where User_Permiss='" & txt_Username.Text.Replace("'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            ' ลบข้อมูล
            M_cd.Sql = "delete from TB_taget_permiss where User_Permiss = '" & txt_Username.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteNonquery()
        End If

        M_cd.connect()
        ' เพิ่มข้อมูลใหม่
        With DataGridView4_target_group
            For i = 0 To .Rows.Count - 1
                ' Same pattern as the book handler, but the tick is in column 2 and the group name
                ' comes from column 1.
                If .Rows(i).Cells(2).Value = True Then
                    Dim group_name_target As String = .Rows(i).Cells(1).Value
                    M_cd.Sql = "insert into TB_taget_permiss (Group_name,User_Permiss) values(@Group_name,@User_Permiss)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Group_name", group_name_target)

                    M_cd.cmd.Parameters.AddWithValue("User_Permiss", txt_Username.Text)
                    If M_cd.cmd.ExecuteNonQuery = 0 Then
                        n = 0
                        Exit Sub
                    End If
                    n += 1
                End If
            Next
        End With
        M_cd.msg_ok("บันทึกการตั้งค่าสำเร็จ", "สำเร็จ")
        Get_datagridview_Target_group_Permiss()
    End Sub

    Private Sub btn_em_bill_category_access_Click(sender As Object, e As EventArgs) Handles btn_em_bill_category_access.Click
        If String.IsNullOrEmpty(lbl_user_id.Text) Then
            M_cd.msg_confirm("กรุณาบันทึกข้อมูลยู่เชอร์ก่อนการตั้งค่าการเข้าถึงใบประเมินพนักงาน !", "แจ้งเตือน")
            Exit Sub
        End If

        If M_cd.confirm("คุณต้องการบันทึกการเข้าถึงใบประเมินพนักงาน ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Dim savedCount As Integer = 0
        Dim totalChecked As Integer = 0
        Dim trans As SqlTransaction = Nothing

        Try
            M_cd.connect()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' SqlClient requires every command on a connection with a pending transaction to
                ' carry that transaction, so each SqlCommand below gets trans and the same
                ' connection.
                trans = M_cd.Cn.BeginTransaction()
            Else
                trans = M_cd.Cn2.BeginTransaction()
            End If

            ' Delete existing permissions for this user
            M_cd.Sql = "DELETE FROM TB_Emproyee_Category_access WHERE user_id = @user_id"
            M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2), trans)
            M_cd.cmd.Parameters.AddWithValue("user_id", lbl_user_id.Text)
            M_cd.cmd.ExecuteNonQuery()

            With DataGridView_em_bill_category_access
                ' Every row is inserted, ticked or not; can_view_all comes from column 3 and is
                ' False when that cell is DBNull.
                For i = 0 To .Rows.Count - 1
                    Dim category_id As String = .Rows(i).Cells(1).Value
                    Dim can_view_all As Boolean = False
                    If Not IsDBNull(.Rows(i).Cells(3).Value) Then
                        can_view_all = Convert.ToBoolean(.Rows(i).Cells(3).Value)
                    End If

                    ' Insert new permission
                    M_cd.Sql = "INSERT INTO TB_Emproyee_Category_access (user_id, category_id, can_view_all) VALUES (@user_id, @category_id, @can_view_all)"
                    M_cd.cmd = New SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2), trans)
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("@user_id", lbl_user_id.Text)
                    M_cd.cmd.Parameters.AddWithValue("@category_id", category_id)
                    M_cd.cmd.Parameters.AddWithValue("@can_view_all", can_view_all)
                    If M_cd.cmd.ExecuteNonQuery() = 1 Then
                        savedCount += 1
                    End If
                    totalChecked += 1
                Next
            End With

            ' Commits only when each insert reported one row. With 5 rows and 4 saved, everything
            ' including the delete is rolled back and the old rows remain. An empty grid gives 0 =
            ' 0 and commits, leaving no rows for the user.
            If savedCount = totalChecked Then
                trans.Commit()
                M_cd.msg_ok("บันทึกการเข้าถึง (" & savedCount & " รายการ)", "สำเร็จ")
            Else
                trans.Rollback()
                M_cd.msg_error("เกิดข้อผิดพลาดในการบันทึก กรุณาลองใหม่", "ผิดพลาด")
            End If

        Catch ex As Exception
            ' Connection becomes Nothing once a SqlTransaction is committed or rolled back, so a
            ' finished transaction, for example one committed before msg_ok threw, is not rolled
            ' back again.
            If trans IsNot Nothing AndAlso trans.Connection IsNot Nothing Then trans.Rollback()
            M_cd.msg_error("เกิดข้อผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            ' Runs on every path; disposing a still-pending SqlTransaction also rolls it back.
            If trans IsNot Nothing Then trans.Dispose()
        End Try

    End Sub
End Class
