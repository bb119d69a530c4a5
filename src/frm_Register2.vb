' A registration and key-activation form. On load it fills the price and detail form from the
' server, and if chke(pjname, key) holds it locks both input groups and refills the contact boxes
' from getdata. The register button checks the contact fields, asks for confirmation and sends
' them with updateregister. The activate button sends the same fields plus the key through
' confirmkey. On success it stores the returned hash locally and in key, then closes this form and
' the login form. The shared values pjname, comname, cmb and key come from the imported M_gn
' module.
Imports ElvoVio._0._0.M_gn
Imports System.Windows.Forms.ComponentModel.Com2Interop

Public Class frm_Register2


    Private Sub frm_Register_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' The price and detail list are only fetched when a connection is found; offline,
        ' Btn_PJ_Price keeps its designer text.
        If InternetConnecttion() Then
            LoadDataToListView_frm_Register_detail()
        End If
        ' When this holds, both groups are disabled and the buttons are relabelled as already
        ' registered and already confirmed, so the form becomes read-only.
        If chke(pjname, key) Then
            GroupControl1.Enabled = False
            GroupControl3.Enabled = False
            Btn_Register.Text = "**ลงทะเบียนแล้ว**"
            Btn_Activate_Key.Text = "**ยืนยันคีย์แล้ว**"

            If InternetConnecttion() Then
                Try
                    ' A "false" status exits early and leaves the contact boxes empty. Any
                    ' exception inside the Try, such as a missing Name key, also leaves the boxes
                    ' as they are and shows no message.
                    Dim rdata As Dictionary(Of String, String) = getdata(cmb, pjname) ' ดึงข้อมูลการลงทะเบียน

                    If rdata IsNot Nothing AndAlso rdata.ContainsKey("status") AndAlso rdata("status") = "false" Then
                        Exit Sub
                    Else

                        Txt_Name.Text = rdata("Name").ToString
                        Txt_Phone.Text = rdata("Phone").ToString
                        Txt_Email.Text = rdata("Email").ToString
                        Txt_LineID.Text = rdata("LineID").ToString
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Public Sub LoadDataToListView_frm_Register_detail()
        ' Each dictionary in the list is one detail row. Only the first row supplies the price and
        ' the long description.
        Dim rdata As List(Of Dictionary(Of String, String)) = getdata_detail(pjname)
        ' This is the form's default instance, the same one Btn_PJ_Price_Click later shows.
        ' Filling it here means the dialog is ready before it opens. Setting zform to Nothing at
        ' the end only drops this local reference.
        Dim zform As frm_Register_detail = frm_Register_detail
        If rdata IsNot Nothing AndAlso rdata.Count > 0 Then
            ' CDbl parses the server string with the current culture. For example, "1500" becomes
            ' "1,500.00".
            Btn_PJ_Price.Text = "ราคา " & CDbl(rdata(0)("PJ_price")).ToString("###,0.00")

            If rdata(0).ContainsKey("PJ_detail") Then
                zform.Txt_Detail.Text = rdata(0)("PJ_detail")
            End If
            zform.ListView1.Items.Clear()
            For Each data As Dictionary(Of String, String) In rdata
                ' Row numbers start at 1 because the count is read before the item is added. A
                ' missing Detail or Remark key gives an empty cell.
                Dim newItem As New ListViewItem({zform.ListView1.Items.Count + 1, If(data.ContainsKey("Detail"), data("Detail"), ""), If(data.ContainsKey("Remark"), data("Remark"), "")})
                zform.ListView1.Items.Add(newItem)
            Next

            ' Set the background colors for alternating rows
            For i As Integer = 0 To zform.ListView1.Items.Count - 2 Step 2
                zform.ListView1.Items(i).BackColor = Color.White
                zform.ListView1.Items(i + 1).BackColor = Color.LightYellow
            Next

        Else
            ' กรณีที่ไม่มีข้อมูลตอบกลับจากเซิร์ฟเวอร์


        End If
        zform = Nothing
    End Sub

    Private Sub Txt_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Name.KeyPress

        ' Enter moves focus along Name, Phone, Email, LineID and then the register button. Handled
        ' stops the key from being processed further.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Txt_Phone.Focus()
        End If
    End Sub

    Private Sub Txt_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Phone.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Txt_Email.Focus()
        End If
    End Sub

    Private Sub Txt_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Email.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Txt_LineID.Focus()
        End If
    End Sub

    Private Sub Txt_LineID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_LineID.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Btn_Register.Focus()
        End If
    End Sub

    Private Sub Btn_Register_Click(sender As Object, e As EventArgs) Handles Btn_Register.Click
        ' name : ชื่อผู้ใช้
        ' phone : เบอร์โทร
        ' email : อีเมลล์
        ' comname : ชื่อบริษัท
        ' pjname : ชื่อโปรแกรม
        '......................... ลงทะเบียน
        ' [update register] : (self,pjname,comname,name,phone,email,line)

        '........................ ยืนยันคีย์
        ' [confirm key] : (self,pjname,comname,name,phone,email,line,activate_key)


        '.......................... ตรวจสอบความถูกต้อง

        If Me.Txt_Name.Text = "" Then
            Txt_Name.Focus()
            msg_confirm("กรุณาระบุชื่อผู้ใช้งาน !", "แจ้งเตือน")
            Exit Sub
        End If

        ' LineID is not checked, so it may be empty. Checks run in order and stop at the first
        ' failure.
        If ValidPhoneNumber(Me.Txt_Phone.Text) = False Then
            msg_confirm("กรุณาระบุเบอร์โทรให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        If ValidateEmail(Txt_Email.Text) = False Then
            msg_confirm("กรุณาระบุ Email ให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        If InternetConnecttion() = False Then
            msg_confirm("กรุณาเชื่อมต่ออินเทอร์เน็ต !", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการลงทะเบียนใข้งานโปรแกรม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor

        ' This must run before the register call, using the same cmb that updateregister receives.
        re(cmb)
        Dim Regis As Dictionary(Of String, String) = updateregister(cmb, pjname, comname, Me.Txt_Name.Text, Me.Txt_Phone.Text, Me.Txt_Email.Text, Me.Txt_LineID.Text)

        If Regis IsNot Nothing Then
            ' Any status other than "success" shows the server's "message" value. A Nothing reply
            ' is reported as a failure to reach the server.
            Dim status As String = Regis("status")

            If status = "success" Then


                ' After success, liregister is called and the user is told the key will arrive
                ' over Line after payment.
                liregister(pjname, cmb)
                msg_ok("ลงทะเบียนโปรแกรมสำเร็จ หลังจากที่ท่านโอนยอดเงินแล้ว...ทางผู้พัฒนาโปรแกรมจะส่งรหัสลงทะเบียนมาทาง Line ของท่าน ", "สำเร็จ")
                Exit Sub
            Else
                Dim errorMessage As String = Regis("message")
                msg_confirm($"ลงทะเบียนไม่สำเร็จ: {errorMessage}", "แจ้งเตือน")
                Exit Sub
            End If
        Else
            msg_confirm("ไม่สามารถเชื่อมต่อกับเซิร์ฟเวอร์ได้", "แจ้งเตือน")
            Exit Sub
        End If
    End Sub

    Private Sub Btn_Activate_Key_Click(sender As Object, e As EventArgs) Handles Btn_Activate_Key.Click
        If InternetConnecttion() = False Then
            msg_confirm("กรุณาเชื่อมต่ออินเทอร์เน็ต !", "แจ้งเตือน")
            Exit Sub
        End If

        If Me.Txt_Name.Text = "" Then
            Txt_Name.Focus()
            msg_confirm("กรุณาระบุชื่อผู้ใช้งาน !", "แจ้งเตือน")
            Exit Sub
        End If
        If ValidPhoneNumber(Me.Txt_Phone.Text) = False Then
            msg_confirm("กรุณาระบุเบอร์โทรให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        If ValidateEmail(Me.Txt_Email.Text) = False Then
            msg_confirm("กรุณาระบุ Email ให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If


        If Me.Txt_Activate_Key.Text = "" Then
            msg_error("กรุณากรอกคีย์ยืนยัน ! ", "ผิดพลาด")
            Exit Sub
        End If
        Dim str As String = Me.Txt_Activate_Key.Text
        ' Keys shorter than 16 characters are rejected before any network call. Longer keys are
        ' sent unchanged.
        If str.Length < 16 Then
            msg_error("จำนวนคีย์ยืนยันไม่ถูกต้อง ! ", "ผิดพลาด")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Try
            Dim rdata As Dictionary(Of String, String) = confirmkey(cmb, pjname, comname, Me.Txt_Name.Text, Me.Txt_Phone.Text, Me.Txt_Email.Text, Me.Txt_LineID.Text, Me.Txt_Activate_Key.Text) ' ดึงข้อมูลการลงทะเบียน
            ' A "false" status marks the key red and sends liactivate a message with pjname, the
            ' name and the typed key. The user is warned that dashes and letter case matter.
            If rdata IsNot Nothing AndAlso rdata.ContainsKey("status") AndAlso rdata("status") = "false" Then
                Txt_Activate_Key.ForeColor = Color.Red
                Dim namecus As String = String.Format(pjname & " มีการกรองคีย์ผิดพลาด ! ชื่อ : " & Txt_Name.Text & Environment.NewLine & "คีย์ที่กรอก : " & Txt_Activate_Key.Text)
                liactivate(namecus)
                msg_error("Key ผิดพลาด กรุณาตรวจสอบคีย์ของท่าน ! " & vbCrLf & "  อักษรตัวขีด - หรือพิมพ์เล็ก ใหญ่ มีผลต่อการยืนยันการลงทะเบียน  ", "ผิดพลาด")
                Exit Sub
            Else

                ' The returned Activate_Hash is saved locally and also put in the shared key, so
                ' code reading key later in this run sees the new value.
                Dim hash As String = rdata("Activate_Hash").ToString()
                SaveLocalActivationData(pjname, hash)
                key = rdata("Activate_Hash").ToString()
                Txt_Activate_Key.ForeColor = Color.Green
                Dim namecus As String = String.Format(pjname & " ยืนยันการลงทะเบียนสำเร็จ " & Environment.NewLine & "ชื่อ : " & Txt_Name.Text & Environment.NewLine & "คีย์ที่กรอก : " & Txt_Activate_Key.Text)
                liactivate(namecus)
                Btn_Activate_Key.ForeColor = Color.Green
                msg_ok("คุณลงทะเบียนใช้งานโปรแกรม สำเร็จ " & vbCrLf & "   กรุณาปิดโปรแกรมแล้วเปิดโปรแกรมใหม่อีกครั้ง ", "สำเร็จ")

                ' The success message asks for a restart. This form closes first, then the login
                ' form if it is visible.
                Me.Close()
                If frm_Login.Visible = True Then frm_Login.Close()
            End If
        Catch ex As Exception
            msg_error("ผิดพลาด " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try


    End Sub

    Private Sub Txt_Activate_Key_Click(sender As Object, e As EventArgs) Handles Txt_Activate_Key.Click
        ' Clicking the key box clears the red or green result colour so a new attempt starts in
        ' black.
        Txt_Activate_Key.ForeColor = Color.Black
    End Sub

    Private Sub frm_Register_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing clears every box and unlocks both groups, so the next time the default instance
        ' opens it starts blank. Load locks it again if chke still holds.
        Txt_Name.Text = ""
        Txt_Phone.Text = ""
        Txt_Email.Text = ""
        Txt_LineID.Text = ""
        Txt_Activate_Key.Text = ""
        GroupControl1.Enabled = True
        GroupControl3.Enabled = True
        Btn_Register.Text = "ลงทะเบียนขอรับคีย์"
        Btn_Activate_Key.Text = "ยืนยันคีย์"
    End Sub

    Private Sub Btn_PJ_Price_Click(sender As Object, e As EventArgs) Handles Btn_PJ_Price.Click
        frm_Register_detail.ShowDialog()
    End Sub
End Class
