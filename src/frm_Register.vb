''' <summary>
''' Drives program registration and key activation on a form whose text boxes hold the user's name,
''' phone, email and Line ID. On load, when online, it fills the detail form's list and this form's
''' price button. When chke accepts pjname and key, it locks the form into its registered state and,
''' if online, refills the contact boxes from getdata. Registering validates the inputs and calls re
''' and then updateregister. Activating validates the inputs, sends them with the key to confirmkey,
''' and on success stores the returned Activate_Hash both locally and in key. FormClosing undoes the
''' locked state so the form can be shown again.
''' </summary>
Public Class frm_Register

    Private Sub frm_Register_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.WaitCursor
        ' The price button and the detail form's list are filled only when a connection is found
        ' at load; offline, the button keeps its designer text and the detail form stays empty.
        If InternetConnecttion() = True Then
            LoadDataToListView_frm_Register_detail()
        End If


        ' When chke returns True, both group panels are disabled and the buttons get their "done"
        ' labels; FormClosing turns these back, and this check applies them again on the next
        ' load.
        If chke(pjname, key) = True Then
            Me.GroupControl1.Enabled = False
            Me.GroupControl3.Enabled = False
            Btn_Register.Text = "**ลงทะเบียนแล้ว**"
            Btn_Activate_Key.Text = "**ยืนยันคีย์แล้ว**"


            If InternetConnecttion() = True Then

                Try
                    ' Only an explicit "status" of "false" counts as failure, so a result without
                    ' that key goes to the branch that fills the boxes; any exception there is
                    ' swallowed and the boxes stay as they were.
                    Dim resultData = getdata(cmb, pjname)

                    ' ค่าของ "status" ต้องมี value เป็น "false" ถึงจะแสดงว่าล้มเหลว
                    If resultData IsNot Nothing AndAlso resultData.ContainsKey("status") AndAlso resultData("status") = "false" Then
                        ' แสดงว่าไม่สามารถดึงข้อมูลได้
                    Else
                        ' แสดงว่าดึงข้อมูลสำเร็จ
                        Txt_Name.Text = resultData("Name").ToString()
                        Txt_Phone.Text = resultData("Phone").ToString()
                        Txt_Email.Text = resultData("Email").ToString()
                        Txt_LineID.Text = resultData("LineID").ToString()
                    End If

                Catch ex As Exception
                    ' กรณีเกิดข้อผิดพลาดอื่น ๆ
                End Try

            End If
        End If

    End Sub
    Sub LoadDataToListView_frm_Register_detail()
        ' Every dictionary becomes one list row, but the price and PJ_detail are read only from
        ' the first one.
        Dim p As List(Of Dictionary(Of String, String)) = getdata_detail(pjname)
        With frm_Register_detail

            If p IsNot Nothing AndAlso p.Count > 0 Then
                ' CDbl converts the price string and "###,0.00" groups thousands with two
                ' decimals, so "1500" shows as "ราคา 1,500.00".
                Btn_PJ_Price.Text = "ราคา " & CDbl(p(0)("PJ_price")).ToString("###,0.00")

                ' ตรวจสอบว่า Dictionary แรกในลิสต์มี key "PJ_detail" หรือไม่
                If p(0).ContainsKey("PJ_detail") Then
                    ' ตั้งค่าให้ TextBox แสดงค่าจาก Dictionary ที่มี key "PJ_detail"
                    .Txt_Detail.Text = p(0)("PJ_detail")
                End If

                ' ล้างข้อมูลใน ListView
                .ListView1.Items.Clear()

                ' Loop ผ่าน List(Of Dictionary(Of String, String)) เพื่อเพิ่มข้อมูล
                For Each item In p
                    Dim row(2) As String
                    ' Numbering comes from the current item count, so after Clear the rows are 1,
                    ' 2, 3 and so on.
                    row(0) = .ListView1.Items.Count + 1 ' เพิ่มหมายเลขรายการ
                    row(1) = If(item.ContainsKey("Detail"), item("Detail"), "")
                    row(2) = If(item.ContainsKey("Remark"), item("Remark"), "")

                    Dim lvItem As New ListViewItem(row)
                    .ListView1.Items.Add(lvItem)
                Next

                ' สีของแถวใน ListView
                For i As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items(i).BackColor = Color.White
                    .ListView1.Items(i + 1).BackColor = Color.LightYellow
                Next

            Else
                ' จัดการเมื่อ p เท่ากับ Nothing
            End If

        End With
    End Sub

    Private Sub Txt_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Name.KeyPress
        ' Enter (Chr(13)) is marked handled so it is not passed on as input, and focus moves Name,
        ' Phone, Email, LineID, then to the register button.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Phone.Focus()
        End If
    End Sub

    Private Sub Txt_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Phone.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Email.Focus()
        End If
    End Sub

    Private Sub Txt_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Email.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_LineID.Focus()
        End If
    End Sub

    Private Sub Txt_LineID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_LineID.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Register.Focus()
        End If
    End Sub

    Private Sub Btn_Register_Click(sender As Object, e As EventArgs) Handles Btn_Register.Click

        ' Checks run in order and the first failure exits: name, phone, connection, email, then
        ' confirmation. The Line ID is never checked.
        If Txt_Name.Text = "" Then
            Txt_Name.Focus()
            msg_confirm("กรุณาระบุชื่อผู้ใช้งาน !", "แจ้งเตือน")
            Exit Sub
        End If

        If ValidPhoneNumber(Txt_Phone.Text) = False Then
            msg_confirm("กรุณาระบุเบอร์โทรให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        If InternetConnecttion() = False Then
            msg_confirm("กรุณาเชื่อมต่ออินเทอร์เน็ต !", "แจ้งเตือน")
            Exit Sub
        End If
        If ValidateEmail(Txt_Email.Text) = False Then
            msg_confirm("กรุณาระบุ Email ให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Only a No answer cancels; any other result of confirm goes on to register.
        If confirm("คุณต้องการลงทะเบียนใข้งานโปรแกรม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' เรียก Function RE ก่อน
        re(cmb)

        ' เรียก Function updateregister เพื่อลงทะเบียน
        Dim result As Dictionary(Of String, String) = updateregister(cmb, pjname, comname, Txt_Name.Text, Txt_Phone.Text, Txt_Email.Text, Txt_LineID.Text)

        ' A Nothing result is reported as a server failure. Otherwise "success" is the only status
        ' that calls liregister; any other status shows the server's "message".
        If result IsNot Nothing Then
            ' แสดงข้อความสำเร็จ
            If result("status") = "success" Then
                liregister(pjname, cmb)
                msg_ok("ลงทะเบียนโปรแกรมสำเร็จ หลังจากที่ท่านโอนยอดเงินแล้ว...ทางผู้พัฒนาโปรแกรมจะส่งรหัสลงทะเบียนมาทาง Line ของท่าน ", "สำเร็จ")


            Else
                ' แสดงข้อความผิดพลาด
                msg_confirm($"ลงทะเบียนไม่สำเร็จ: {result("message")}", "แจ้งเตือน")
            End If
        Else
            ' กรณีไม่สามารถเชื่อมต่อกับเซิร์ฟเวอร์ได้
            msg_confirm("ไม่สามารถเชื่อมต่อกับเซิร์ฟเวอร์ได้", "แจ้งเตือน")
        End If

    End Sub


    Private Sub Btn_Activate_Key_Click(sender As Object, e As EventArgs) Handles Btn_Activate_Key.Click

        ' Unlike registering, the connection is checked before the fields.
        If InternetConnecttion() = False Then
            msg_confirm("กรุณาเชื่อมต่ออินเทอร์เน็ต !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Name.Text = "" Then
            Txt_Name.Focus()
            msg_confirm("กรุณาระบุชื่อผู้ใช้งาน !", "แจ้งเตือน")
            Exit Sub
        End If

        If ValidPhoneNumber(Txt_Phone.Text) = False Then

            msg_confirm("กรุณาระบุเบอร์โทรให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub

        End If

        If ValidateEmail(Txt_Email.Text) = False Then
            msg_confirm("กรุณาระบุ Email ให้ถูกต้อง !", "แจ้งเตือน")

            Exit Sub

        End If
        If Txt_Activate_Key.Text = "" Then
            msg_error("กรุณากรอกคีย์ยืนยัน ! ", "ผิดพลาด")
            Exit Sub
        End If

        ' ตรวจสอบความยาวของคีย์ยืนยันต้องไม่ต่ำกว่า 16
        Dim nn As String = Txt_Activate_Key.Text
        ' The only length rule is a lower bound, so a 15-character key is refused and longer keys
        ' of any length go on to confirmkey.
        If nn.Length < 16 Then
            msg_error("จำนวนคีย์ยืนยันไม่ถูกต้อง ! ", "ผิดพลาด")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Try
            ' เรียก Function confirmkey เพื่อยืนยันการกรองคีย์
            Dim result As Dictionary(Of String, String) = confirmkey(cmb, pjname, comname, Txt_Name.Text, Txt_Phone.Text, Txt_Email.Text, Txt_LineID.Text, Txt_Activate_Key.Text)

            ' As at load, only a "status" of "false" marks a wrong key; any other result is taken
            ' as success and must contain Activate_Hash.
            If result IsNot Nothing AndAlso result.ContainsKey("status") AndAlso result("status") = "false" Then
                ' แสดงว่าเกิดข้อผิดพลาด
                Txt_Activate_Key.ForeColor = Color.Red

                ' The text given to liactivate records pjname, the name and the key as typed, for
                ' failed and successful attempts alike.
                Dim li As String = String.Format(pjname + " มีการกรองคีย์ผิดพลาด ! ชื่อ : " + Txt_Name.Text + Environment.NewLine + "คีย์ที่กรอก : " + Txt_Activate_Key.Text)

                liactivate(li)



                msg_error("Key ผิดพลาด กรุณาตรวจสอบคีย์ของท่าน ! " + vbNewLine + "  อักษรตัวขีด - หรือพิมพ์เล็ก ใหญ่ มีผลต่อการยืนยันการลงทะเบียน  ", "ผิดพลาด")

            Else
                ' แสดงว่าสำเร็จ
                SaveLocalActivationData(pjname, result("Activate_Hash").ToString())
                ' Setting key to the returned hash keeps it in step with the saved copy; this is
                ' the value chke is checked against when the form next loads.
                key = result("Activate_Hash").ToString()

                Txt_Activate_Key.ForeColor = Color.Green

                Dim li As String = String.Format(pjname + " ยืนยันการลงทะเบียนสำเร็จ " + Environment.NewLine + "ชื่อ : " + Txt_Name.Text + Environment.NewLine + "คีย์ที่กรอก : " + Txt_Activate_Key.Text)

                liactivate(li)

                Btn_Activate_Key.ForeColor = Color.Green
                msg_ok("คุณลงทะเบียนใช้งานโปรแกรม สำเร็จ " + vbNewLine + "   กรุณาปิดโปรแกรมแล้วเปิดโปรแกรมใหม่อีกครั้ง ", "สำเร็จ")

                ' Both this form and, if visible, frm_Login are closed, matching the message that
                ' asks the user to restart the program.
                Me.Close()
                If frm_Login.Visible Then
                    frm_Login.Close()
                End If

            End If
        Catch ex As Exception
            ' แจ้งข้อผิดพลาดทั่วไป
            msg_error("ผิดพลาด " & ex.Message, "ผิดพลาด")

        End Try

    End Sub

    Private Sub Txt_Activate_Key_Click(sender As Object, e As EventArgs) Handles Txt_Activate_Key.Click

        ' Clears the red or green colour left by the last activation attempt once the user clicks
        ' back into the key box.
        Txt_Activate_Key.ForeColor = Color.Black

    End Sub

    Private Sub frm_Register_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Resetting the fields, panels and labels here keeps a reopened instance from carrying
        ' over the last user's data or a locked state.
        Txt_Name.Text = ""
        Txt_Phone.Text = ""
        Txt_Email.Text = ""
        Txt_LineID.Text = ""
        Txt_Activate_Key.Text = ""
        Me.GroupControl1.Enabled = True
        Me.GroupControl3.Enabled = True
        Btn_Register.Text = "ลงทะเบียนขอรับคีย์"
        Btn_Activate_Key.Text = "ยืนยันคีย์"
    End Sub

    Private Sub Btn_PJ_Price_Click(sender As Object, e As EventArgs) Handles Btn_PJ_Price.Click
        ' Shows the detail form modally; its list holds only what
        ' LoadDataToListView_frm_Register_detail put there during this form's load.
        frm_Register_detail.ShowDialog()
    End Sub
End Class
