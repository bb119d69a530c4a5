' Renames a bank book ID across its related tables after checking the input. The save handler
' validates the new ID and asks for confirmation. It rejects an ID already present in
' TB_Book_Bank, then opens one transaction on the chosen connection and passes it to UpdateBookID
' for each table, with values from Txt_Old_ID and Txt_New_ID.
Imports System.Data.SqlClient
Public Class frm_Edit_ID

    Private Sub frm_Edit_ID_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Private Sub UpdateBookID(tableName As String, fieldName As String, oldID As String, newID As String, trans As SqlTransaction)
        Dim sql As String = String.Format("UPDATE {0} SET {1}=@newID WHERE {2}=@oldID", tableName, fieldName, fieldName)
        Using cmd As New SqlCommand(sql, trans.Connection, trans)
            cmd.Parameters.AddWithValue("@newID", newID)
            cmd.Parameters.AddWithValue("@oldID", oldID)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_New_ID.Text = "" Then
            Call msg_confirm("กรุณาระบุหมายเลขใหม่ ID !", "แจ้งเตือน")
            Txt_New_ID.Focus()
            Return
        ElseIf Len(Txt_New_ID.Text) < 4 Then
            Call msg_confirm("กรุณาระบุมากกว่า 3 อักษร !", "แจ้งเตือน")
            Txt_New_ID.Focus()
            Return
        ElseIf Not Text = "แก้ไขหมายเลขสมุดบัญชี" Then
            Call msg_confirm("หัวข้อการแก้ไขไม่ถูกต้อง !", "แจ้งเตือน")
            Return
        End If
        If Confirm($"คุณต้องการเปลี่ยนแปลงข้อมูลจาก {Txt_Old_ID.Text} เป็น ({Txt_New_ID.Text}){vbNewLine}{vbNewLine}คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' The duplicate check runs before any update, through the shared Sql text read by
        ' cmd_excuteScalar, and doubled single quotes keep the ID inside the literal.
        Sql = "SELECT COUNT(*) FROM TB_Book_Bank WHERE Book_ID='" & Replace(Txt_New_ID.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Call msg_confirm("เลขบัญชีซ้ำ ไม่สามารถใช้เลขซ้ำได้ !", "แจ้งเตือน")
            Txt_New_ID.Select()
        Else
            Cursor.Current = Cursors.WaitCursor
            Call connect()

            Dim rcn As SqlConnection
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                rcn = Cn
            Else
                rcn = Cn2
            End If

            Dim trans As SqlTransaction = rcn.BeginTransaction
            Try
                'update new ID
                UpdateBookID("tbl_receipt", "Bil_Book_ID", Txt_Old_ID.Text, Txt_New_ID.Text, trans)
                UpdateBookID("TB_Book_Bank_Transaction", "Trans_book_id", Txt_Old_ID.Text, Txt_New_ID.Text, trans)
                UpdateBookID("tbl_loan_contract", "book_id", Txt_Old_ID.Text, Txt_New_ID.Text, trans)
                UpdateBookID("tbl_loan_payment", "book_id", Txt_Old_ID.Text, Txt_New_ID.Text, trans)
                UpdateBookID("TB_Book_Bank_Permiss", "Book_ID", Txt_Old_ID.Text, Txt_New_ID.Text, trans)

                'final table
                UpdateBookID("TB_Book_Bank", "Book_ID", Txt_Old_ID.Text, Txt_New_ID.Text, trans)

                ' Commit runs only after all six updates succeed, and any exception rolls back
                ' every one of them.
                trans.Commit()
                If frm_Book_Bank_Lis.Visible = True Then frm_Book_Bank_Lis.Get_Data_To_GridView1()
                Call msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                Me.Close()

            Catch ex As Exception
                trans.Rollback()
                Call msg_confirm("เกิดข้อผิดพลาด : " & ex.Message, "แจ้งเตือน")
            Finally
                Cursor.Current = Cursors.Default
            End Try
        End If
    End Sub

End Class
