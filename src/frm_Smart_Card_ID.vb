Imports ThaiNationalIDCard

''' <summary>
''' Reads a Thai ID card and copies its data into the form that opened this dialog: that form is
''' named by Lbl_Open_From when a caller sets it, otherwise by the caption the caller gives
''' (Text). The copy fills the caller's fields of the same names (Txt_SmartCard_ID,
''' txt_Name_Last, Txt_Add1..7 = house no., moo, soi, road, tambon, amphoe, province, the birth and
''' issue date pickers and PictureBox1); fields a caller lacks are skipped.
''' </summary>
Public Class frm_Smart_Card_ID
    Private person As Personal

    Private Sub frm_Smart_Card_ID_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub frm_Smart_Card_ID_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' The default instance is shown again for each caller: each showing starts with no card.
        If Not Visible Then Exit Sub
        Lbl_Title.Text = Me.Text
        Clear_Card()
    End Sub

    Private Sub frm_Smart_Card_ID_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The next caller may set only the caption, so the label of this one must not linger.
        Lbl_Open_From.Text = ""
    End Sub

    Private Sub Clear_Card()
        person = Nothing
        Txt_Citizenid.Text = ""
        Txt_Name.Text = ""
        Txt_Birthday.Text = ""
        Txt_Issue.Text = ""
        Txt_Expire.Text = ""
        Txt_Address.Text = ""
        PictureBox1.Image = Nothing
        Btn_OK.Enabled = False
    End Sub

    Private Sub Btn_Read_Click(sender As Object, e As EventArgs) Handles Btn_Read.Click
        Clear_Card()
        Dim reader As New ThaiIDCard
        If reader.GetReaders Is Nothing Then
            M_cd.msg_confirm("ไม่พบเครื่องอ่านบัตร !", "แจ้งเตือน")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        Me.Refresh()
        Dim p As Personal = reader.readAllPhoto(Nothing)
        Cursor.Current = Cursors.Default
        If p Is Nothing Then
            M_cd.msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & reader.Error, "แจ้งเตือน")
            Exit Sub
        End If
        person = p
        Txt_Citizenid.Text = p.Citizenid
        Txt_Name.Text = Trim(p.Th_Prefix & " " & p.Th_Firstname & " " & p.Th_Lastname)
        Txt_Birthday.Text = Card_Date(p.Birthday)
        Txt_Issue.Text = Card_Date(p.Issue)
        Txt_Expire.Text = Card_Date(p.Expire)
        Txt_Address.Text = p.Address
        PictureBox1.Image = p.PhotoBitmap
        Btn_OK.Enabled = True
    End Sub

    Private Function Card_Date(d As Date) As String
        If d < DateTimePicker.MinimumDateTime Then Return ""
        Return d.ToString("dd MMMM yyyy", New Globalization.CultureInfo("th-TH"))
    End Function

    ''' <summary>The form that opened this dialog, or Nothing when neither name fits one.</summary>
    Private Function Target_Form() As Form
        Select Case If(Lbl_Open_From.Text <> "", Lbl_Open_From.Text, Me.Text)
            Case "frm_Customer_ad", "สร้างข้อมูลลูกค้า" : Return My.Forms.frm_customer_ad
            Case "frm_EM_Sale_ad" : Return My.Forms.Frm_EM_Sale_Ad
            Case "ข้อมูลพนักงาน" : Return My.Forms.frm_em_ad
            Case "สร้างข้อมูลผู้จำหน่าย" : Return My.Forms.frm_Dealer_ad
        End Select
        Return Nothing
    End Function

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Dim f = Target_Form()
        If person Is Nothing OrElse f Is Nothing Then Exit Sub
        Put_Text(f, "Txt_SmartCard_ID", person.Citizenid)
        Put_Text(f, "txt_Name_Last", Trim(person.Th_Prefix & " " & person.Th_Firstname & " " & person.Th_Lastname))
        Dim adds = {person.addrHouseNo, person.addrVillageNo, person.addrLane, person.addrRoad, person.addrTambol, person.addrAmphur, person.addrProvince}
        For i As Integer = 0 To adds.Length - 1
            Put_Text(f, "Txt_Add" & (i + 1), adds(i))
        Next
        For Each nm In {"DateTime_Date_Of_Bridth", "DateTime1_Brithday"}
            Put_Date(f, nm, person.Birthday)
        Next
        Put_Date(f, "DateTime_IssueDate", person.Issue)
        If person.PhotoBitmap IsNot Nothing Then
            For Each c In f.Controls.Find("PictureBox1", True)
                CType(c, PictureBox).Image = person.PhotoBitmap
            Next
        End If
        Me.Close()
    End Sub

    Private Sub Put_Text(f As Form, name As String, value As String)
        For Each c In f.Controls.Find(name, True)
            c.Text = If(value, "")
        Next
    End Sub

    Private Sub Put_Date(f As Form, name As String, value As Date)
        If value < DateTimePicker.MinimumDateTime Then Exit Sub
        For Each c In f.Controls.Find(name, True)
            CType(c, DateTimePicker).Value = value
        Next
    End Sub
End Class
