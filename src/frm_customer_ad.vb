''' <summary>
''' A form for adding and editing customer rows in TB_Customer. A new ID comes from
''' M_bill_running_number using docType and prefix. Saving checks the required fields and a minimum
''' age of 18, then picks insert or update from the caption on btn_Save. Insert also rejects a
''' duplicate ID or name, and only after a successful insert is the used ID passed back through
''' UpdateBillRunning. After any successful save, the customer list grid is refreshed if that form
''' is visible, and Clear_TextBox puts the form back into add mode, which is also done when the form
''' closes.
''' </summary>
Public Class frm_customer_ad
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix are the keys for the running-number routines: docType and
    ''' prefix both generate and record the ID, and tbleName is passed only when recording.
    ''' </summary>
    Dim tbleName As String = "TB_Customer"
    Dim docType As String = "รหัสลูกค้า"
    Dim prefix As String = "CS"
    ''' <summary>
    ''' The ID box is read-only, so an ID can't be typed; it is filled through the editor button,
    ''' which calls genarate_ID_Auto.
    ''' </summary>
    Private Sub frm_customer_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        txt_ID.ReadOnly = True
    End Sub

    Private Sub txt_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' Only asks for the next number and shows it. The number is handed back to UpdateBillRunning
    ''' in Insert_into, and only once the insert has affected a row.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            ' ✅ ดึงเลขบิลถัดไป
            Dim newBillNumber As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
            ' ✅ แสดงใน UI
            txt_ID.Text = newBillNumber
        Catch ex As Exception
            ' On failure the error text is shown and txt_ID keeps whatever it held before.
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_Open_Smart_Card_Click(sender As Object, e As EventArgs) Handles Btn_Open_Smart_Card.Click
        ' Opens the smart-card form modally, so this form waits until it is closed.
        With frm_Smart_Card_ID
            .Text = "สร้างข้อมูลลูกค้า"
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Select_Open_Click(sender As Object, e As EventArgs) Handles Btn_SMT_Open.Click
        ' An X offset of 0 and a Y offset equal to the button height place the menu's top-left
        ' corner at the button's bottom-left, so it drops down under the button.
        ContextMenuStrip1.Show(Btn_SMT_Open, 0, Btn_SMT_Open.Height)
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If txt_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน") : txt_ID.Focus() : Exit Sub
        ElseIf Txt_SmartCard_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล เลขบัตรประชาชน !", "แจ้งเตือน") : Txt_SmartCard_ID.Focus() : Exit Sub
        ElseIf txt_Name_Last.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล Name - Lastname !", "แจ้งเตือน") : txt_Name_Last.Focus() : Exit Sub
        ElseIf Txt_Add1.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน") : Txt_Add1.Focus() : Exit Sub
        ElseIf Txt_Add2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน") : Txt_Add2.Focus() : Exit Sub
        ElseIf Txt_Add6.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน") : Txt_Add6.Focus() : Exit Sub
        ElseIf Txt_Add7.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน") : Txt_Add7.Focus() : Exit Sub
        ElseIf Txt_Post_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล รหัสไปรษณีย์ !", "แจ้งเตือน") : Txt_Post_ID.Focus() : Exit Sub

        Else
            Try
                ' Worked example with today 2024-03-10 and birth 2006-03-15: years starts at 18
                ' but drops to 17 because 2024-03-15 is still ahead. Months goes from 0 to -1
                ' because 10 < 15, then becomes 11. Days is the gap from 2024-02-15 to 2024-03-10,
                ' which is 24, so the message reads 17 years 11 months 24 days.
                Dim birthDate As Date = DateTime_Date_Of_Bridth.Value

                ' ✅ คำนวณอายุ ปี 
                Dim years As Integer = DateTime.Today.Year - birthDate.Year
                Dim months As Integer = DateTime.Today.Month - birthDate.Month
                Dim days As Integer = DateTime.Today.Day - birthDate.Day

                ' ถ้ายังไม่ถึงวันเกิดในปีนี้
                If DateTime.Today < birthDate.AddYears(years) Then years -= 1

                If DateTime.Today.Day < birthDate.Day Then
                    months -= 1
                End If
                If months < 0 Then months += 12

                ' คำนวณวันแยกให้ถูกต้อง
                days = (DateTime.Today - birthDate.AddYears(years).AddMonths(months)).Days

                ' ✅ สร้างข้อความแสดงอายุ
                Dim msg As String = $"อายุ {years} ปี {months} เดือน {days} วัน"

                ' ✅ ใช้ DateDiff ช่วยเช็คจำนวนปีได้อีกชั้น
                Dim diffYears As Integer = CInt(DateDiff(DateInterval.Year, birthDate, DateTime.Today))
                If diffYears < 18 OrElse years < 18 Then
                    M_cd.msg_confirm(msg & vbCrLf & vbCrLf & "อายุต้องไม่ต่ำกว่า 18 ปี !", "แจ้งเตือน")
                    Exit Sub
                End If
            Catch ex As Exception
                ' Any exception in the age block aborts the save without touching the database.
                M_cd.msg_confirm("ข้อมูลวันเกิดผิดพลาด !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try

            ' The mode is read from the button caption: Clear_TextBox sets the insert caption, and
            ' a caption other than the two matched here makes the save do nothing.
            If btn_Save.Text = "บันทึกข้อมูล" Then
                ' Single quotes are doubled so the typed ID stays inside the SQL string literal.
                ' Any count above zero blocks the insert.
                M_cd.Sql = "select count (*) from TB_Customer where CS_ID='" & txt_ID.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                    txt_ID.Select()
                    Exit Sub
                End If

                ' The name must also be new, compared against CS_Name with the same quote
                ' doubling.
                M_cd.Sql = "select count (*) from TB_Customer where CS_Name='" & txt_Name_Last.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.msg_confirm("ชื่อซ้ำ ชื่อนี้เคยมีการสร้างใว้แล้ว !", "แจ้งเตือน")
                    txt_ID.Select()
                    Exit Sub
                End If

                ' Answering No leaves the form as it is, with nothing written.
                If M_cd.confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                Call Insert_into()


            ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
                If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                Call Update_Table()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The insert runs on Cn when the connection-switch setting is empty and on Cn2 otherwise.
    ''' Every column comes from a parameter, so typed text is never spliced into the SQL.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()


        M_cd.Sql = "insert into TB_Customer (CS_ID,CS_Name,CS_Phone,CS_Email,CS_Smart_ID,CS_ad1,CS_ad2,CS_ad3,CS_ad4,CS_ad5,CS_ad6,CS_ad7,CS_Post_ID,CS_Taxid,CS_BookName,CS_BookNumber,CS_BankName,CS_Birth,CS_Issue) values(@CS_ID,@CS_Name,@CS_Phone,@CS_Email, @CS_Smart_ID,@CS_ad1,@CS_ad2,@CS_ad3,@CS_ad4,@CS_ad5,@CS_ad6,@CS_ad7,@CS_Post_ID,@CS_Taxid,@CS_BookName,@CS_BookNumber,@CS_BankName,@CS_Birth,@CS_Issue)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("CS_ID", txt_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Name", txt_Name_Last.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Phone", txt_Phone.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Email", txt_Email.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Smart_ID", Txt_SmartCard_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad1", Txt_Add1.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad2", Txt_Add2.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad3", Txt_Add3.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad4", Txt_Add4.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad5", Txt_Add5.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad6", Txt_Add6.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad7", Txt_Add7.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Post_ID", Txt_Post_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Taxid", Txt_Taxid.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_BookName", Txt_Book_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_BookNumber", Txt_Book_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_BankName", Txt_Bank_Name.Text)
        ' Both dates are passed through M_gn.GetdateStart before being stored.
        M_cd.cmd.Parameters.AddWithValue("CS_Birth", M_gn.GetdateStart(DateTime_Date_Of_Bridth.Value))
        M_cd.cmd.Parameters.AddWithValue("CS_Issue", M_gn.GetdateStart(DateTime_IssueDate.Value))

        ' i holds the affected row count. A thrown error reports and returns before the running
        ' number is updated or the form is cleared.
        Dim i As Integer
        Try
            i = M_cd.cmd.ExecuteNonQuery
        Catch ex As Exception
            M_cd.msg_error("เพิ่มข้อมูล ไม่สำเร็จ ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        If i = 0 Then
            M_cd.msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' Order after a successful insert: refresh the open list, confirm to the user, record
            ' the used ID with UpdateBillRunning, then reset the form.
            If frm_customer_list.Visible = True Then frm_customer_list.Get_Data_To_GridView1()
            M_cd.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, txt_ID.Text)

            Call Clear_TextBox()


        End If
    End Sub

    ''' <summary>
    ''' Writes the same set of values as Insert_into, but CS_ID appears only in the WHERE clause, so
    ''' the ID itself never changes. Zero affected rows means no customer carries that ID.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()


        M_cd.Sql = "Update TB_Customer Set CS_Name=@CS_Name, CS_Phone=@CS_Phone, CS_Email=@CS_Email,CS_Smart_ID=@CS_Smart_ID,CS_ad1=@CS_ad1,CS_ad2=@CS_ad2,CS_ad3=@CS_ad3,CS_ad4=@CS_ad4,CS_ad5=@CS_ad5,CS_ad6=@CS_ad6,CS_ad7=@CS_ad7,CS_Post_ID=@CS_Post_ID,CS_Taxid=@CS_Taxid, CS_BookName=@CS_BookName,CS_BookNumber=@CS_BookNumber,CS_BankName=@CS_BankName,CS_Birth=@CS_Birth,CS_Issue=@CS_Issue Where CS_ID=@CS_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("CS_ID", txt_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Name", txt_Name_Last.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Phone", txt_Phone.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Email", txt_Email.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Smart_ID", Txt_SmartCard_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad1", Txt_Add1.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad2", Txt_Add2.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad3", Txt_Add3.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad4", Txt_Add4.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad5", Txt_Add5.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad6", Txt_Add6.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_ad7", Txt_Add7.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Post_ID", Txt_Post_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Taxid", Txt_Taxid.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_BookName", Txt_Book_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_BookNumber", Txt_Book_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_BankName", Txt_Bank_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("CS_Birth", M_gn.GetdateStart(DateTime_Date_Of_Bridth.Value))
        M_cd.cmd.Parameters.AddWithValue("CS_Issue", M_gn.GetdateStart(DateTime_IssueDate.Value))

        Dim i As Integer
        Try
            i = M_cd.cmd.ExecuteNonQuery
        Catch ex As Exception
            M_cd.msg_error("แก้ไขข้อมูล ไม่สำเร็จ ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        If i = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' Unlike an insert, an update does not touch the running number.
            If frm_customer_list.Visible = True Then frm_customer_list.Get_Data_To_GridView1()
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Call Clear_TextBox()

        End If
    End Sub

    ''' <summary>
    ''' Closing always leaves the form in add mode with Save enabled, so the next opening starts
    ''' blank.
    ''' </summary>
    Private Sub Frm_Loan_Adnew_EM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Call Clear_TextBox()
        btn_Save.Enabled = True
    End Sub
    ''' <summary>
    ''' Resets every field and sets the caption that btn_Save_Click treats as insert mode. Both
    ''' dates go back to today, so the age check fails until a birth date is chosen.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_ID.Text = ""
        txt_Name_Last.Text = ""
        txt_Phone.Text = ""
        txt_Email.Text = ""
        txt_ID.Enabled = True
        Btn_SMT_Open.Enabled = True
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        Txt_SmartCard_ID.Text = ""
        Txt_Add1.Text = ""
        Txt_Add2.Text = ""
        Txt_Add3.Text = ""
        Txt_Add4.Text = ""
        Txt_Add5.Text = ""
        Txt_Add6.Text = ""
        Txt_Add7.Text = ""
        Txt_Post_ID.Text = ""
        Txt_Taxid.Text = ""
        Txt_Book_Name.Text = ""
        Txt_Book_Number.Text = ""
        Txt_Bank_Name.Text = ""
        DateTime_Date_Of_Bridth.Value = Today
        DateTime_IssueDate.Value = Today

    End Sub

    Private Sub txt_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_ID.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_SmartCard_ID.Focus()

        End If
    End Sub
    Private Sub Txt_SmartCard_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_SmartCard_ID.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            txt_Name_Last.Focus()
        End If
    End Sub
    Private Sub txt_Name_Last_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Name_Last.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add1.Focus()
        End If
    End Sub
    Private Sub Txt_Add1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add1.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add2.Focus()
        End If
    End Sub

    Private Sub Txt_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add2.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add3.Focus()
        End If
    End Sub
    Private Sub Txt_Add3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add3.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add4.Focus()
        End If
    End Sub

    Private Sub Txt_Add4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add4.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add5.Focus()
        End If
    End Sub
    Private Sub Txt_Add5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add5.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add6.Focus()
        End If
    End Sub
    Private Sub Txt_Add6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add6.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Add7.Focus()
        End If
    End Sub
    Private Sub Txt_Add7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add7.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Txt_Post_ID.Focus()
        End If
    End Sub
    Private Sub Txt_Post_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Post_ID.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            txt_Phone.Focus()
        End If
    End Sub
    Private Sub txt_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Phone.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            txt_Email.Focus()
        End If
    End Sub
    Private Sub txt_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Email.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            ' Enter in the email box ends the chain on Save, but only focuses it; a further press
            ' is needed to save.
            btn_Save.Focus()
        End If
    End Sub

End Class
