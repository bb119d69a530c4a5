''' <summary>
''' Renames a customer code across the database. The click handler checks that the new code is
''' non-empty and not already in tb_Customer, then asks the user to confirm. It then rewrites the
''' old code to the new one in seven tables, all through one SQL transaction on tran.Connection.
''' Only the last update's success path commits, refreshes frm_Customer's search results and closes
''' the form, and the closing handler then blanks the three text boxes.
''' </summary>
Public Class frm_Edit_Cus_ID
    Private Sub Btn_Chang_Acount_Name_Click(sender As Object, e As EventArgs) Handles Btn_Chang_Acount_Name.Click

        ' Only the exact empty string is refused; a code made of spaces passes this check and goes
        ' on to the duplicate test.
        If txt_Cus_ID_New.Text = "" Then
            msg_confirm("กรุณาใส่รหัสใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Single quotes are doubled so the code stays inside the SQL literal, e.g. A'1 is sent as
        ' 'A''1'. Both codes get the same escaping in every update below.
        Sql = "select count (*) from tb_Customer where Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "'"
        ' Any existing row blocks the change, including the customer being renamed. An old code of
        ' C001 and a new code of C001 gives a count of 1 and stops here, before any update.
        If cmd_excuteScalar() > 0 Then
            msg_confirm("หมายเลขนี้มีอยู่แล้ว ไม่ควรไปช้ำกันกัน  !", "แจ้งเตือน")
            txt_Cus_ID_New.Focus()
            txt_Cus_ID_New.SelectAll()
            Exit Sub
        End If

        ' Declining leaves the database untouched, since no transaction has been started yet.
        If confirm("คุณต้องการ เปลี่ยนแปลงหมายเลข จาก " & txt_Cus_ID_OLD.Text & " เป็นหมายเลข " & txt_Cus_ID_New.Text & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        ' The seven updates run in one transaction. The first that throws closes the connection,
        ' which rolls back the ones before it, and the code is changed only when all have run.
        If Not connect() Then Exit Sub
        ' The transaction starts on Cn when the setting is blank and on Cn2 otherwise. Every
        ' command below uses tran.Connection, so all seven share this connection and transaction.
        Dim tran As SqlClient.SqlTransaction = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2).BeginTransaction()

        '''''''' BilLing '''''''''''''
        Try
            Sql = "Update tb_BilLing Set Bil_Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "' where Bil_Cus_ID='" & txt_Cus_ID_OLD.Text.Replace("'", "''") & "'"
            ' ExecuteNonQuery returns the number of rows changed, so a customer with no bills
            ' gives 0. That passes the -1 test, and the next table is still updated.
            Dim cmd_count = New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            If cmd_count = -1 Then
                msg_error("แก้ไขข้อมูล tb_BilLing ไม่สำเร็จ !", "ผิดพลาด")
            End If
        Catch ex As Exception
            ' Only a thrown exception leaves the method here, and the transaction is never
            ' committed on this path.
            CloseConnect()
            msg_error("แก้ไขข้อมูล tb_BilLing ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End Try


        '''''''' Book_Bank '''''''''''''
        Try
            Sql = "Update tb_Book_Bank Set Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "' where Cus_ID='" & txt_Cus_ID_OLD.Text.Replace("'", "''") & "'"
            Dim cmd_count = New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            If cmd_count = -1 Then
                msg_error("แก้ไขข้อมูล tb_Book_Bank ไม่สำเร็จ !", "ผิดพลาด")
            End If
        Catch ex As Exception
            CloseConnect()
            msg_error("แก้ไขข้อมูล tb_Book_Bank ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End Try


        '''''''''Customer''''''''''''''''''''
        Try
            ' The customer row itself is renamed third, after the billing and bank-book rows that
            ' carry its code.
            Sql = "Update tb_Customer Set Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "' where Cus_ID='" & txt_Cus_ID_OLD.Text.Replace("'", "''") & "'"
            Dim cmd_count = New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            If cmd_count = -1 Then
                msg_error("แก้ไขข้อมูล tb_Customer ไม่สำเร็จ !", "ผิดพลาด")
            End If
        Catch ex As Exception
            CloseConnect()
            msg_error("แก้ไขข้อมูล tb_Customer ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End Try

        ''''''''' Delivery_Note '''''''''''''''
        Try
            Sql = "Update tb_Delivery_Note Set Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "' where Cus_ID='" & txt_Cus_ID_OLD.Text.Replace("'", "''") & "'"
            Dim cmd_count = New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            If cmd_count = -1 Then
                msg_error("แก้ไขข้อมูล tb_Delivery_Note ไม่สำเร็จ !", "ผิดพลาด")
            End If
        Catch ex As Exception
            CloseConnect()
            msg_error("แก้ไขข้อมูล tb_Delivery_Note ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End Try

        ''''''' Jumnum ''''''''''''''
        Try
            Sql = "Update tb_Jumnum Set Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "' where Cus_ID='" & txt_Cus_ID_OLD.Text.Replace("'", "''") & "'"
            Dim cmd_count = New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            If cmd_count = -1 Then
                msg_error("แก้ไขข้อมูล tb_Jumnum ไม่สำเร็จ !", "ผิดพลาด")
            End If
        Catch ex As Exception
            CloseConnect()
            msg_error("แก้ไขข้อมูล tb_Jumnum ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End Try


        ''''''''''''''''''' Quotation '''''''''''''''
        Try
            Sql = "Update tb_Quotation Set Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "' where Cus_ID='" & txt_Cus_ID_OLD.Text.Replace("'", "''") & "'"
            Dim cmd_count = New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            If cmd_count = -1 Then
                msg_error("แก้ไขข้อมูล tb_Quotation ไม่สำเร็จ !", "ผิดพลาด")
            End If
        Catch ex As Exception
            CloseConnect()
            msg_error("แก้ไขข้อมูล tb_Quotation ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End Try


        ''''''''''''''''' Sale '''''''''''
        Try
            Sql = "Update tb_Sale Set Cus_ID='" & txt_Cus_ID_New.Text.Replace("'", "''") & "' where Cus_ID='" & txt_Cus_ID_OLD.Text.Replace("'", "''") & "'"
            Dim cmd_count = New SqlClient.SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            If cmd_count = -1 Then
                msg_error("แก้ไขข้อมูล tb_Sale ไม่สำเร็จ !", "ผิดพลาด")
            Else
                ' Commit sits only on this branch, so the six earlier updates become permanent
                ' only when this last one runs without throwing and returns a count other than -1.
                tran.Commit()
                ' Search_Data runs before the form closes, so frm_Customer shows the new code.
                frm_Customer.Search_Data()
                msg_ok("เปลี่ยนหมายเลข สำเร็จ ", "สำเร็จ")
                Me.Close()
            End If
        Catch ex As Exception
            CloseConnect()
            msg_error("แก้ไขข้อมูล tb_Sale ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End Try


    End Sub

    Private Sub frm_Edit_Cus_ID_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing on close means the boxes start empty the next time this instance is shown,
        ' including after a successful change.
        txt_Cus_ID_OLD.Text = ""
        Txt_Cus_Name.Text = ""
        txt_Cus_ID_New.Text = ""
    End Sub
End Class
