''' <summary>
''' Collects a project's details on a form and writes them to TB_Project, either as a new row or as
''' an update keyed by project ID. genarate_ID_Auto runs from the ID box's button. It clears the
''' form, derives the next RowsID and a display ID from the database, and leaves RowsID in a field
''' for Insert_into to store. btn_Save_Click checks the inputs in a fixed order, picks insert or
''' update from the save button's caption, and hands off to Insert_into or Update_Table, which both
''' refresh frm_Project_List when it is visible. Enter-key handlers step focus through the fields,
''' and the end date and the day count keep each other in step.
''' </summary>
Public Class frm_Project_ad
    ''' <summary>
    ''' Row number computed by genarate_ID_Auto and written by Insert_into; it is 0 until an ID has
    ''' been generated, and Clear_TextBox does not reset it, so it keeps the last generated value
    ''' across saves.
    ''' </summary>
    Dim RowsID As Integer = 0
    Private Sub frm_Project_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Private Sub Txt_Prd_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Project_ID.ButtonClick
        ' This button is the only way to fill the ID box, since Txt_Project_ID_KeyPress discards
        ' every keystroke.
        genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto()
        ' Generating an ID wipes every field first, so pressing the button partway through entry
        ' discards what was typed.
        Clear_TextBox()

        Try
            ' The count decides between continuing the sequence and starting at 1; on an empty
            ' table Max(RowsID) would be NULL, which the Else branch avoids.
            Sql = "select count(RowsID) from TB_Project"
            If cmd_excuteScalar() > 0 Then
                ' The date part comes from the database server's getdate rather than the local
                ' clock.
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Project"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                Dim ym As String = dt.Rows.Item(0).Item("YYMMdd")
                ' The number is one past the highest RowsID, not the row count, so deleted rows
                ' leave gaps instead of being reused. Example: max 41 gives RowsID 42 and the text
                ' PJ, the yyMMdd date, then -000042; PadLeft never truncates, so 1000000 would
                ' show seven digits.
                RowsID = dt.Rows.Item(0).Item("Maxid") + 1
                Txt_Project_ID.Text = "PJ" & ym & "-" & RowsID.ToString.PadLeft(6, "0")
            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                Dim ym As String = dt.Rows.Item(0).Item("YYMMdd")
                ' With an empty table the suffix is fixed at 000001, matching RowsID 1 set above.
                Txt_Project_ID.Text = "PJ" & ym & "-000001"
            End If
        Catch ex As Exception
            ' A failure in either branch lands here after the ID box was already cleared, so it
            ' stays empty and Save stops at its first check.
            msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Checks run top to bottom and stop at the first failure, focusing that control;
        ' Txt_Floman_PS is not required, and the book ID box is filled from the book combo rather
        ' than checked.
        If Txt_Project_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            Txt_Project_ID.Focus()
            Return
        ElseIf Txt_Project_Name.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ชื่อโครงการ !", "แจ้งเตือน")
            Txt_Project_Name.Focus()
            Return
        ElseIf Txt_Project_Address.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่โครงการ !", "แจ้งเตือน")
            Txt_Project_Address.Focus()
            Return
        ElseIf Txt_Floman_Name.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ชื่อผู้ดูแลโครงการ !", "แจ้งเตือน")
            Txt_Floman_Name.Focus()
            Return
        ElseIf Txt_Floman_Address.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ผู้ดูแลโครงการ !", "แจ้งเตือน")
            Txt_Floman_Address.Focus()
            Return
        ElseIf Txt_Floman_Phone.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล เบอร์โทร !", "แจ้งเตือน")
            Txt_Floman_Phone.Focus()
            Return
        ElseIf Txt_Floman_Email.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล อีเมลล์ !", "แจ้งเตือน")
            Txt_Floman_Email.Focus()
            Return
        ElseIf Txt_Floman_LineID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ไลน์ไอดี !", "แจ้งเตือน")
            Txt_Floman_LineID.Focus()
            Return
        ElseIf Combo_Book_Name.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ชื่อสมุดบัญชี !", "แจ้งเตือน")
            Combo_Book_Name.Focus()
            Return
        ElseIf Combo_Book_Name.Text = "" Then
            msg_confirm("กรุณาระบุชื่อสมุดบัญชี !", "แจ้งเตือน")
            Combo_Book_Name.Focus()
            Return
        ElseIf IsNumeric(Txt_Project_Money1.Text) = False Then
            msg_confirm("กรุณา ใส่มูลค่า เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Project_Money1.Focus()
            Return
        ElseIf IsNumeric(Txt_Project_Money2.Text) = False Then
            msg_confirm("กรุณา ใส่ค่าที่ดิน เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Project_Money2.Focus()
            Return
        ElseIf IsNumeric(Txt_Amont_Day.Text) = False Then
            msg_confirm("กรุณาระบุจำนวนวันให้ถูกต้อง !", "แจ้งเตือน")
            Return
        End If
        ' The caption selects the mode: the first caption runs a duplicate check and then
        ' Insert_into, the second runs Update_Table, and any other caption makes Save do nothing
        ' after validation.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Single quotes are doubled so an apostrophe in the ID cannot end the SQL string
            ' literal.
            Sql = "select count (*) from TB_Project where PJ_ID='" & Replace(Txt_Project_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสโครงการซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Project_ID.Select()
                Return
            ElseIf confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            Else
                Insert_into()
            End If
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            Else
                Update_Table()
            End If
        End If
    End Sub
    Private Sub Insert_into()
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Project (RowsID,PJ_ID,PJ_Name,PJ_Add,PJ_FM_Name,PJ_FM_Add,PJ_FM_PS,PJ_FM_Phone,PJ_FM_Email,PJ_FM_LineID,PJ_BookID,PJ_Date_Start,PJ_Date_End,PJ_Money1,PJ_Money2,PJ_Remark,PJ_Date_Success,PJ_Category) values(@RowsID,@PJ_ID,@PJ_Name,@PJ_Add,@PJ_FM_Name,@PJ_FM_Add,@PJ_FM_PS,@PJ_FM_Phone,@PJ_FM_Email,@PJ_FM_LineID,@PJ_BookID,@PJ_Date_Start,@PJ_Date_End,@PJ_Money1,@PJ_Money2,@PJ_Remark,@PJ_Date_Success,@PJ_Category)"
        ' An empty Swicht_ConnectionString_Control setting selects Cn, any other value Cn2;
        ' Update_Table uses the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' RowsID comes from the last genarate_ID_Auto call, so the stored row number matches the
        ' number inside PJ_ID only when the ID was generated for this record.
        cmd.Parameters.AddWithValue("@RowsID", RowsID)
        cmd.Parameters.AddWithValue("@PJ_ID", Txt_Project_ID.Text)
        cmd.Parameters.AddWithValue("@PJ_Name", Txt_Project_Name.Text)
        cmd.Parameters.AddWithValue("@PJ_Add", Txt_Project_Address.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Name", Txt_Floman_Name.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Add", Txt_Floman_Address.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_PS", Txt_Floman_PS.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Phone", Txt_Floman_Phone.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Email", Txt_Floman_Email.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_LineID", Txt_Floman_LineID.Text)
        cmd.Parameters.AddWithValue("@PJ_BookID", Txt_Project_BookID.Text)
        cmd.Parameters.AddWithValue("@PJ_Date_Start", GetdateStart(DateTimePicker1_Start.Value))
        cmd.Parameters.AddWithValue("@PJ_Date_End", GetdateStart(DateTimePicker2_End.Value))
        cmd.Parameters.AddWithValue("@PJ_Money1", CDbl(Txt_Project_Money1.Text))
        cmd.Parameters.AddWithValue("@PJ_Money2", CDbl(Txt_Project_Money2.Text))
        cmd.Parameters.AddWithValue("@PJ_Remark", Txt_Project_Remark.Text)
        ' PJ_Date_Success takes the end picker's value, the same as PJ_Date_End.
        cmd.Parameters.AddWithValue("@PJ_Date_Success", GetdateStart(DateTimePicker2_End.Value))
        cmd.Parameters.AddWithValue("@PJ_Category", Combo_category.Text)
        ' ExecuteNonQuery returns the affected row count, so zero means nothing was written.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' After refreshing the list, the form is cleared, which empties the ID box, so another
            ' insert needs a freshly generated ID.
            If frm_Project_List.Visible Then frm_Project_List.Get_Data_To_GridView1()
            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
        End If
    End Sub

    Private Sub Update_Table()
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        connect()
        ' The update keys on PJ_ID and leaves RowsID and PJ_Date_Success untouched; Txt_Project_ID
        ' must still hold the existing ID, since its text becomes the WHERE value.
        Sql = "Update TB_Project Set PJ_Name=@PJ_Name,PJ_Add=@PJ_Add,PJ_FM_Name=@PJ_FM_Name,PJ_FM_Add=@PJ_FM_Add,PJ_FM_PS=@PJ_FM_PS,PJ_FM_Phone=@PJ_FM_Phone,PJ_FM_Email=@PJ_FM_Email,PJ_FM_LineID=@PJ_FM_LineID,PJ_BookID=@PJ_BookID,PJ_Date_Start=@PJ_Date_Start,PJ_Date_End=@PJ_Date_End,PJ_Money1=@PJ_Money1,PJ_Money2=@PJ_Money2,PJ_Remark=@PJ_Remark,PJ_Category=@PJ_Category Where PJ_ID=@PJ_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@PJ_ID", Txt_Project_ID.Text)
        cmd.Parameters.AddWithValue("@PJ_Name", Txt_Project_Name.Text)
        cmd.Parameters.AddWithValue("@PJ_Add", Txt_Project_Address.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Name", Txt_Floman_Name.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Add", Txt_Floman_Address.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_PS", Txt_Floman_PS.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Phone", Txt_Floman_Phone.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_Email", Txt_Floman_Email.Text)
        cmd.Parameters.AddWithValue("@PJ_FM_LineID", Txt_Floman_LineID.Text)
        cmd.Parameters.AddWithValue("@PJ_BookID", Txt_Project_BookID.Text)
        cmd.Parameters.AddWithValue("@PJ_Date_Start", GetdateStart(DateTimePicker1_Start.Value))
        cmd.Parameters.AddWithValue("@PJ_Date_End", GetdateStart(DateTimePicker2_End.Value))
        cmd.Parameters.AddWithValue("@PJ_Money1", CDbl(Txt_Project_Money1.Text))
        cmd.Parameters.AddWithValue("@PJ_Money2", CDbl(Txt_Project_Money2.Text))
        cmd.Parameters.AddWithValue("@PJ_Remark", Txt_Project_Remark.Text)
        cmd.Parameters.AddWithValue("@PJ_Category", Combo_category.Text)
        ' Zero rows here means no project had that PJ_ID.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            If frm_Project_List.Visible Then frm_Project_List.Get_Data_To_GridView1()
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Resets the inputs for a new entry; setting Combo_Book_Name.SelectedIndex raises
    ''' SelectedIndexChanged, but that handler's focus guard skips the lookup. The day count of 0
    ''' matches both pickers being set to today.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Project_ID.Text = ""
        Txt_Project_Name.Text = ""
        Txt_Project_Address.Text = ""
        Txt_Floman_Name.Text = ""
        Txt_Floman_Address.Text = ""
        Txt_Floman_PS.Text = ""
        Txt_Floman_Phone.Text = ""
        Txt_Floman_Email.Text = ""
        Txt_Floman_LineID.Text = ""
        Combo_Book_Name.SelectedIndex = -1
        Txt_Project_BookID.Text = ""
        DateTimePicker1_Start.Value = Today()
        DateTimePicker2_End.Value = Today()
        Txt_Amont_Day.Text = "0"
        Txt_Project_Money1.Text = ""
        Txt_Project_Remark.Text = ""
        Combo_category.Text = ""
    End Sub

    ''' <summary>
    ''' Each Enter handler marks the key handled so the box does not process the Enter character,
    ''' then moves focus to the next field in entry order, ending at the book combo.
    ''' </summary>
    Private Sub Txt_Project_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Project_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Project_Address.Focus()
        End If
    End Sub

    Private Sub Txt_Project_Address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Project_Address.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Floman_Name.Focus()
        End If
    End Sub

    Private Sub Txt_Floman_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Floman_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Floman_Address.Focus()
        End If
    End Sub

    Private Sub Txt_Floman_Address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Floman_Address.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Floman_PS.Focus()
        End If
    End Sub

    Private Sub Txt_Floman_PS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Floman_PS.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Floman_Phone.Focus()
        End If
    End Sub

    Private Sub Txt_Floman_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Floman_Phone.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Floman_Email.Focus()
        End If
    End Sub

    Private Sub Txt_Floman_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Floman_Email.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Floman_LineID.Focus()
        End If
    End Sub

    Private Sub Txt_Floman_LineID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Floman_LineID.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Project_Money1.Focus()
            ' Selecting the money box's text lets typing replace the existing amount.
            Txt_Project_Money1.SelectAll()
        End If
    End Sub

    Private Sub Txt_Project_Money1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Project_Money1.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Project_Money2.Focus()
            Txt_Project_Money2.SelectAll()
        End If
    End Sub

    Private Sub Txt_Project_Money2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Project_Money2.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Combo_Book_Name.Focus()
        End If
    End Sub

    Private Sub Txt_Project_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Project_ID.KeyPress
        ' Every key is discarded, so the ID can only come from genarate_ID_Auto.
        e.Handled = True
    End Sub

    Private Sub Combo_Book_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Book_Name.SelectedIndexChanged
        ' The focus guard limits the lookup to user selections. It matches Book_Name and Book_Loca
        ' joined by one space against the combo text, so the combo items must use that same form.
        If Combo_Book_Name.Focused Then
            Sql = "select Book_ID from TB_Book_Bank where (Book_Name+' '+Book_Loca)='" & Replace(Combo_Book_Name.Text, "'", "''") & "'"
            Txt_Project_BookID.Text = cmd_excuteScalar()
        End If
    End Sub

    Private Sub Txt_Project_BookName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Book_Name.KeyPress
        ' Typing is blocked so the book name can only come from the list, keeping the text in the
        ' form the lookup above matches.
        e.Handled = True
    End Sub

    Private Sub DateTimePicker2_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_End.ValueChanged
        ' The focus guard breaks the loop with Txt_Amont_Day_TextChanged. When that handler sets
        ' the end date, this picker is not focused, so the count is not rewritten. Only the end
        ' picker is handled, so changing the start date alone does not recompute the count.
        If DateTimePicker2_End.Focused Then
            Dim startDate As Date = DateTimePicker1_Start.Value
            Dim endDate As Date = DateTimePicker2_End.Value

            If endDate >= startDate Then
                ' Days gives whole days and drops any time-of-day remainder; an end ten days after
                ' the start shows 10, and an end before the start shows 0.
                Dim difference As Integer = (endDate - startDate).Days
                Txt_Amont_Day.Text = difference.ToString()
            Else
                Txt_Amont_Day.Text = "0"
            End If
        End If
    End Sub

    Private Sub Txt_Amont_Day_TextChanged(sender As Object, e As EventArgs) Handles Txt_Amont_Day.TextChanged
        ' The same focus guard in reverse. Typing 30 sets the end to the start plus 30 days, and
        ' negative values down to -10000 place the end before the start.
        If Txt_Amont_Day.Focused Then
            Dim days As Integer
            If Integer.TryParse(Txt_Amont_Day.Text, days) Then
                If days >= -10000 AndAlso days <= 10000 Then
                    DateTimePicker2_End.Value = DateTimePicker1_Start.Value.AddDays(days)
                Else
                    MessageBox.Show("กรุณากรอกจำนวนวันที่อยู่ในช่วง -10,000 ถึง 10,000 วัน", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Clearing the box raises TextChanged again with empty text; TryParse fails,
                    ' but the blank check below skips a second message.
                    Txt_Amont_Day.Text = ""
                End If
            Else
                If Txt_Amont_Day.Text.Trim() <> "" Then
                    MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Txt_Amont_Day.Text = ""
                End If
            End If
        End If
    End Sub

End Class
