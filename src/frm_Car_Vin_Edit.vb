' Lets a user replace a car's chassis number across the database. The click handler rejects an
' empty or already-used new number and asks for confirmation. It then rewrites Car_Vin from the
' old value to the new one in tb_Car, then tb_Sale, then six related tables. Each step assigns the
' shared Sql string before calling a cmd_excute helper. The updates run as separate statements, so
' an exit partway leaves the earlier tables already changed.
Imports DevExpress.XtraEditors

Public Class frm_Car_Vin_Edit
    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a quoted SQL literal, e.g. O'B becomes
    ''' O''B; Nothing is returned as is.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    Private Sub Btn_Chang_Acount_Name_Click(sender As Object, e As EventArgs) Handles Btn_Chang_Acount_Name.Click
        If txt_Vin_New.Text = "" Then
            txt_Vin_New.Focus()
            msg_confirm("กรุณาตั้งหมายเลขตัวถังใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If


        ' เช็คก่อนว่า มีหมายเลขตัวถังนี้อยู่แล้วหรือยัง
        Sql = "select count (*) from tb_Car where Car_Vin='" & SqlText(txt_Vin_New.Text) & "'"
        ' A count above zero means some car already holds the new number, so the rename stops
        ' before anything is written.
        If cmd_excuteScalar() > 0 Then
            msg_error("หมายเลขตัวถังนี้มีอยู่แล้ว คุณไม่สามารถเปลี่ยนหมายเลขตัวถังให้ซ้ำกันกับที่มีอยุ่ในระบบแล้วได้ !", "ผิดพลาด")
            txt_Vin_New.Focus()
            txt_Vin_New.SelectAll()
            Exit Sub
        End If
        If confirm("คุณต้องการ เปลี่ยนแปลงหมายเลขตัวถัง จาก " & txt_Vin_OLD.Text & " เป็นหมายเลข " & txt_Vin_New.Text & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If


        Cursor.Current = Cursors.WaitCursor

        ' อัพเดท tb_Car ก่อน
        Sql = "Update tb_Car Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
        ' Zero rows here means no car has the old number, so the change stops before any other
        ' table is touched.
        If cmd_excuteNonquery() <= 0 Then
            msg_error("แก้ไขข้อมูล tb_Car ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If

        ' ถัดมาอัพเดท tb_Sale 
        Sql = "Update tb_Sale Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
        ' Uses < 0 rather than <= 0 because a car may have no sale rows, and zero updated rows is
        ' accepted.
        If cmd_excuteNonquery() < 0 Then
            msg_error("แก้ไขข้อมูล tb_Sale ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If

        ' แก้ไขทุกตารางที่ Car_Vin เดิมเป็นหมายเลขใหม่
        Try
            ' tb_Car_Insurance
            Sql = "Update tb_Car_Insurance Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
            ' A negative result exits without a message, and the tables updated so far keep the
            ' new number.
            If cmd_excuteNonquery() < 0 Then
                Exit Sub
            End If
            ' tb_Car_InsuranceP
            Sql = "Update tb_Car_InsuranceP Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
            If cmd_excuteNonquery() < 0 Then
                Exit Sub
            End If
            ' tb_Car_LinceneNO
            Sql = "Update tb_Car_LinceneNO Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
            If cmd_excuteNonquery() < 0 Then
                Exit Sub
            End If
            ' tb_Car_Is_Clame
            Sql = "Update tb_Car_Is_Clame Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
            If cmd_excuteNonquery() < 0 Then
                Exit Sub
            End If
            ' tb_Car_Record_insurance
            Sql = "Update tb_Car_Record_insurance Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
            If cmd_excuteNonquery() < 0 Then
                Exit Sub
            End If
            ' tb_Car_Fuel
            Sql = "Update tb_Car_Fuel Set Car_Vin='" & SqlText(txt_Vin_New.Text) & "' where Car_Vin='" & SqlText(txt_Vin_OLD.Text) & "'"
            If cmd_excuteNonquery() < 0 Then
                Exit Sub
            End If

        Catch ex As Exception
            msg_error(ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' สำเร็จแล้ว แจ้ง ok
        msg_ok("เปลี่ยนแปลงหมายเลขตัวถังสำเร็จ", "สำเร็จ")
        ' Close does not leave the Sub, so the frm_Car refresh below still runs.
        Me.Close()


        Cursor.Current = Cursors.WaitCursor

        frm_Car.Search_Data()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Empties the old number, Txt_REG and new number boxes on every close, whether or not the
    ''' change went through.
    ''' </summary>
    Private Sub frm_Car_Vin_Edit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.txt_Vin_OLD.Clear()
        Me.Txt_REG.Clear()
        Me.txt_Vin_New.Clear()
    End Sub
End Class
