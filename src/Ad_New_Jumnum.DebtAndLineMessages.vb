' Handles the contract form's debt-adjustment dialogs, its LINE notifications for three contract
' events, and small input and display handlers. Every database read follows one pattern: a query
' string is stored in the shared Sql field, then cmd_excuteTeDataTable runs whatever Sql holds and
' returns a DataTable, so Sql must be assigned just before each call. The three Line_Post_Messege
' methods run the same way. Each one checks the network, reads the current shop's row for its
' notification flags and credentials, then loads one contract row and sends a fixed-layout text
' through line_messaging_api. Messages 2 and 3 pick their installment from
' Ad_New_Jumnum_Level.txt_Count_Level_ID, so that form's text must hold an integer when they are
' called.
Imports System.IO
Imports DevExpress.XtraEditors

Partial Public Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    'ปรับลดเงินค้างชำระ(DC-Debt)
    Private Sub Btn_Reduction_ad_Click(sender As Object, e As EventArgs) Handles Btn_Reduction_ad.Click
        ' Nothing happens unless a list row is selected. The row index comes from the focused
        ' item, and its second column (SubItems(1)) must hold an integer installment level, or
        ' CInt throws.
        If ListView1.SelectedItems.Count > 0 Then
            Dim SelectedIndex As Integer = ListView1.FocusedItem.Index
            Dim ReductionBil_ID As String = txt_Bil_ID.Text
            Dim ReductionLevel_ID As Integer = CInt(ListView1.Items(SelectedIndex).SubItems(1).Text)
            Dim dtR As DataTable

            ' Joins the bill header, its installment rows and the customer, then filters by bill,
            ' installment level and the shop shown on the main form's status label. Single quotes
            ' are doubled so that a quote in the text stays inside the SQL literal.
            Sql = "select * from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Bil_ID ='" & ReductionBil_ID.Replace("'", "''") & "'AND TBJS.Level_ID= '" & ReductionLevel_ID & "' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
            dtR = cmd_excuteTeDataTable()

            With frm_Reduction
                ' Reads Rows(0) without a count check, so an empty result raises an exception
                ' here, before the dialog opens.
                .txt_Bil_ID.Text = dtR.Rows(0).Item("Bil_ID").ToString
                .txt_Count_Level_ID.Text = dtR.Rows(0).Item("Level_ID").ToString

                ' The principal is shown with thousands separators and two decimals, so 12500
                ' becomes "12,500.00". The field is made read-only so the dialog cannot change it.
                .Txt_Prd_Price.Text = CDbl(dtR.Rows(0).Item("Prd_Price")).ToString("#,##0.00")
                .Txt_Prd_Price.ReadOnly = True

                ' Clearing the list first stops the two options from piling up each time the
                ' dialog is reused. The reduce option is then chosen as the default.
                .Combo_Type.Items.Clear()
                .Combo_Type.Items.Add("ปรับลด")
                .Combo_Type.Items.Add("ปรับเพิ่ม")
                .Combo_Type.Text = "ปรับลด"

                .genarate_ID_Auto()
                .Btn_OK.Text = "ยืนยันรายการ"
                .Btn_OK.ForeColor = Color.Blue

                ' The dialog is shown modally, so this handler waits here until the user closes
                ' it.
                .ShowDialog()
            End With
        End If
    End Sub


    'ปรับลดเงินค้างชำระ(DC-Debt)
    Private Sub Btn_Reduction_List_Click(sender As Object, e As EventArgs) Handles Btn_Reduction_List.Click
        ' Needs a selected row, like the reduction button, but only the bill number from the form
        ' is passed on.
        If ListView1.SelectedItems.Count > 0 Then
            Dim SelectedIndex As Integer = ListView1.FocusedItem.Index
            Dim ReductionBil_ID As String = txt_Bil_ID.Text

            With frm_Reduction_List
                ' The bill number is placed on the list form before Reset_Lisview runs and before
                ' the form is shown modally.
                .Lbl_Bil_id.Text = ReductionBil_ID
                .Reset_Lisview()
                .ShowDialog()
            End With
        End If
    End Sub

    'Call Function Line Post
    Friend Sub Line_Post_Messege1()
        ' Without a connection the method returns quietly, and the user is not told that no
        ' message was sent.
        If InternetConnecttion() = False Then
            Exit Sub
        End If
        Dim dtLine As DataTable

        Cursor.Current = Cursors.WaitCursor

        ' Loads the current shop's settings row. Reading Rows(0) assumes that the shop exists.
        Sql = String.Format("select * from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
        dtLine = cmd_excuteTeDataTable()

        ' A message is sent only when both the master flag Shop_Line_Post and this event's flag
        ' Shop_Line_Post1 equal "1". Otherwise the method ends without sending.
        If dtLine.Rows(0)("Shop_Line_Post") = "1" Then
            If dtLine.Rows(0)("Shop_Line_Post1") = "1" Then
                Dim Line_Access_token As String = dtLine.Rows(0).Item("Shop_Token_Line").ToString
                Dim Line_User_ID As String = dtLine.Rows(0).Item("Shop_Userid_Line").ToString
                Dim Shop_Name As String = dtLine.Rows(0).Item("Shop_Name").ToString

                ' An empty access token ends the method before any contract query or send.
                If Line_Access_token = "" Then
                    Exit Sub
                End If
                Try
                    ' TOP(1) with Level_ID DESC returns the bill's highest installment row.
                    ' Contract_Number uses Bil_ID3 unless it is NULL or empty, and then falls back
                    ' to Bil_ID2. Dates are formatted by the server in Thai culture.
                    Sql = "select TOP(1) format(Date_Bil,'dd MMM yy','TH')as Date_Bil_TH, format(Date_Start,'dd MMMM yyyy','TH')as Day_Start, format(Date_END,'dd MMMM yyyy','TH')as Day_END,TBJ.Bil_ID, Date_Bil, TBJS.Level_ID, TBJS.Status,TBJS.EM_Money, TBJS.Remark , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , Prd_ID , Prd_IMEI , Prd_Name , Prd_Bran , Prd_Type , Prd_Wieth , Prd_Stock , Prd_Remark, EM_Name , EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Bath_Day, Bil_type_Dok from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Bil_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' Order By TBJS.Level_ID DESC"
                    Dim dtL As DataTable = cmd_excuteTeDataTable()
                    ' CDbl throws on a NULL price. That error, like any query or send failure in
                    ' this block, is handled by the Catch below.
                    Dim Prd_Price As String = CDbl(dtL.Rows(0).Item("Prd_Price")).ToString("#,##0.00")
                    Dim Persen_Price As String = CDbl(dtL.Rows(0).Item("Persen_Price")).ToString("#,##0.00")
                    ' The text is passed to String.Format as an argument, so a { or } in any value,
                    ' such as the remark, is sent as written.
                    Dim LineNoti_String As String = String.Format("{0}", Environment.NewLine & "(ออกใบรับบริการ)" & Environment.NewLine _
                                                                            & "ใบสัญญา : " & dtL.Rows(0)("Contract_Number").ToString & Environment.NewLine _
                                                                            & "วันที่ : " & dtL.Rows(0)("Date_Bil_TH").ToString & Environment.NewLine _
                                                                            & "ลูกค้า : " & dtL.Rows(0)("Cus_Name_Last").ToString & Environment.NewLine _
                                                                            & "ประเภทสินค้า : " & dtL.Rows(0)("Prd_Type").ToString & " " & dtL.Rows(0)("Prd_Bran").ToString & Environment.NewLine _
                                                                            & "ชื่อ/รุ่น : " & dtL.Rows(0)("Prd_Name").ToString & Environment.NewLine _
                                                                            & "เลขเครื่อง : " & dtL.Rows(0)("Prd_IMEI").ToString & Environment.NewLine _
                                                                            & "เงินต้น : " & Prd_Price & Environment.NewLine _
                                                                            & "เปอร์เซ็นดอกเบี้ย : " & Persen_Price & Environment.NewLine _
                                                                            & "คิดดอก : " & dtL.Rows(0)("Bil_type_Dok").ToString & Environment.NewLine _
                                                                            & "หมายเหตุ : " & dtL.Rows(0)("Remark").ToString)

                    Dim Result As String = line_messaging_api(Line_User_ID, LineNoti_String, Line_Access_token)
                Catch ex As Exception
                    ' Every failure inside the Try block ends here: the cursor is reset and an
                    ' error box shows the exception text. No message is sent.
                    Cursor.Current = Cursors.Default
                    msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                    Exit Sub
                End Try
            End If
        End If
    End Sub
    'Call Function Line Post
    Friend Sub Line_Post_Messege2()
        If InternetConnecttion() = False Then
            Exit Sub
        End If
        Dim dtLine As DataTable

        Cursor.Current = Cursors.WaitCursor
        ' The installment count is read from another form's text box. It is parsed outside the
        ' Try, so a non-numeric value throws here and is not caught by this method.
        Dim CL As Integer = CInt(Ad_New_Jumnum_Level.txt_Count_Level_ID.Text)

        Sql = String.Format("select * from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
        dtLine = cmd_excuteTeDataTable()

        If dtLine.Rows(0)("Shop_Line_Post") = "1" Then
            ' Sends only when the master flag and Shop_Line_Post2 are both "1".
            If dtLine.Rows(0)("Shop_Line_Post2") = "1" Then
                Dim Line_Access_token As String = dtLine.Rows(0).Item("Shop_Token_Line").ToString
                Dim Line_User_ID As String = dtLine.Rows(0).Item("Shop_Userid_Line").ToString
                Dim Shop_Name As String = dtLine.Rows(0).Item("Shop_Name").ToString

                If Line_Access_token = "" Then
                    Exit Sub
                End If
                Try
                    ' Selects installment CL - 1 rather than CL. For example, when the count box
                    ' reads 4, the row for level 3 is loaded. The level is compared as a quoted
                    ' value.
                    Sql = "select format(Date_Service,'dd MMM yy','TH')as Date_SV_TH, format(Date_Start,'dd MMMM yyyy','TH')as Day_Start, format(Date_END,'dd MMMM yyyy','TH')as Day_END,TBJ.Bil_ID, Date_Bil, TBJS.Level_ID, TBJS.Status,TBJS.EM_Money, TBJS.Remark , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , Prd_ID , Prd_IMEI , Prd_Name , Prd_Bran , Prd_Type , Prd_Wieth , Prd_Stock , Prd_Remark, EM_Name , EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Bath_Day, Bil_type_Dok from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Bil_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'  AND Level_ID ='" & CL - 1 & "' Order By TBJS.Level_ID ASC"
                    Dim dtL As DataTable = cmd_excuteTeDataTable()
                    ' The loaded row's Level_ID is the installment number shown in the message,
                    ' and its Total_Price is the amount, formatted like "1,250.00".
                    Dim Level_ID As String = dtL.Rows(0).Item("Level_ID").ToString
                    Dim Total_Price As String = CDbl(dtL.Rows(0).Item("Total_Price")).ToString("#,##0.00")

                    Dim LineNoti_String As String = String.Format("{0}", Environment.NewLine & "(รับชำระดอกเบี้ย)" & Environment.NewLine _
                                                                            & "ใบสัญญา : " & dtL.Rows(0)("Contract_Number").ToString & Environment.NewLine _
                                                                            & "วันที่ชำระ : " & dtL.Rows(0)("Date_SV_TH").ToString & Environment.NewLine _
                                                                            & "ลูกค้า : " & dtL.Rows(0)("Cus_Name_Last").ToString & Environment.NewLine _
                                                                            & "ประเภทสินค้า : " & dtL.Rows(0)("Prd_Type").ToString & " " & dtL.Rows(0)("Prd_Bran").ToString & Environment.NewLine _
                                                                            & "ชื่อ/รุ่น : " & dtL.Rows(0)("Prd_Name").ToString & Environment.NewLine _
                                                                            & "เลขเครื่อง : " & dtL.Rows(0)("Prd_IMEI").ToString & Environment.NewLine _
                                                                            & "ชำระงวดที่ : " & Level_ID & Environment.NewLine _
                                                                            & "รวมยอดเงิน : " & Total_Price & Environment.NewLine _
                                                                            & "หมายเหตุ : " & dtL.Rows(0)("Remark").ToString)

                    Dim Result As String = line_messaging_api(Line_User_ID, LineNoti_String, Line_Access_token)
                Catch ex As Exception
                    Cursor.Current = Cursors.Default
                    msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                    Exit Sub
                End Try
            End If
        End If
    End Sub

    'Call Function Line Post
    Friend Sub Line_Post_Messege3()
        If InternetConnecttion() = False Then
            Exit Sub
        End If
        Dim dtLine As DataTable

        Cursor.Current = Cursors.WaitCursor
        ' Reads the same count box as Line_Post_Messege2, but this method queries that level
        ' itself, not the one before it.
        Dim CL As Integer = CInt(Ad_New_Jumnum_Level.txt_Count_Level_ID.Text)

        Sql = String.Format("select * from tb_Shop Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
        dtLine = cmd_excuteTeDataTable()

        If dtLine.Rows(0)("Shop_Line_Post") = "1" Then
            ' Gated by Shop_Line_Post2, the same flag Line_Post_Messege2 checks, so one shop
            ' setting turns both notifications on or off.
            If dtLine.Rows(0)("Shop_Line_Post2") = "1" Then
                Dim Line_Access_token As String = dtLine.Rows(0).Item("Shop_Token_Line").ToString
                Dim Line_User_ID As String = dtLine.Rows(0).Item("Shop_Userid_Line").ToString
                Dim Shop_Name As String = dtLine.Rows(0).Item("Shop_Name").ToString

                If Line_Access_token = "" Then
                    Exit Sub
                End If
                Try
                    ' With the count box at 4, this loads the level 4 row. Line_Post_Messege2
                    ' would load level 3 for the same value.
                    Sql = "select format(Date_Service,'dd MMM yy','TH')as Date_SV_TH, format(Date_Start,'dd MMMM yyyy','TH')as Day_Start, format(Date_END,'dd MMMM yyyy','TH')as Day_END,TBJ.Bil_ID, Date_Bil, TBJS.Level_ID, TBJS.Status,TBJS.EM_Money, TBJS.Remark , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , Prd_ID , Prd_IMEI , Prd_Name , Prd_Bran , Prd_Type , Prd_Wieth , Prd_Stock , Prd_Remark, EM_Name , EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Bath_Day, Bil_type_Dok from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Bil_ID ='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'  AND Level_ID ='" & CL & "' Order By TBJS.Level_ID ASC"
                    Dim dtL As DataTable = cmd_excuteTeDataTable()
                    ' The level becomes the installment shown in the message, and Total_Price is
                    ' shown as the principal-with-interest amount.
                    Dim Level_ID As String = dtL.Rows(0).Item("Level_ID").ToString
                    Dim Total_Price As String = CDbl(dtL.Rows(0).Item("Total_Price")).ToString("#,##0.00")

                    Dim LineNoti_String As String = String.Format("{0}", Environment.NewLine & "(ไถ่ถอนทรัพย์สิน)" & Environment.NewLine _
                                                                            & "ใบสัญญา : " & dtL.Rows(0)("Contract_Number").ToString & Environment.NewLine _
                                                                            & "วันที่ชำระ : " & dtL.Rows(0)("Date_SV_TH").ToString & Environment.NewLine _
                                                                            & "ลูกค้า : " & dtL.Rows(0)("Cus_Name_Last").ToString & Environment.NewLine _
                                                                            & "ประเภทสินค้า : " & dtL.Rows(0)("Prd_Type").ToString & " " & dtL.Rows(0)("Prd_Bran").ToString & Environment.NewLine _
                                                                            & "ชื่อ/รุ่น : " & dtL.Rows(0)("Prd_Name").ToString & Environment.NewLine _
                                                                            & "เลขเครื่อง : " & dtL.Rows(0)("Prd_IMEI").ToString & Environment.NewLine _
                                                                            & "ไถ่ถอนในงวดที่ : " & Level_ID & Environment.NewLine _
                                                                            & "เงินต้นพร้อมดอกเบี้ย : " & Total_Price & Environment.NewLine _
                                                                            & "หมายเหตุ : " & dtL.Rows(0)("Remark").ToString)

                    Dim Result As String = line_messaging_api(Line_User_ID, LineNoti_String, Line_Access_token)
                Catch ex As Exception
                    Cursor.Current = Cursors.Default
                    msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                    Exit Sub
                End Try
            End If
        End If
    End Sub

    Private Sub ToggleSwitch1_EditValueChanged(sender As Object, e As EventArgs) Handles ToggleSwitch1.EditValueChanged
        ' Every toggle change goes through Color_Swit_ON_OFF, which sets both the switch color and
        ' the product panel height.
        Color_Swit_ON_OFF()
    End Sub

    'Enter -> Next เลือกอัตราค่าบริการ
    Private Sub Txt_Prd_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Price.KeyPress
        ' Enter is marked handled so it is not processed as a typed character, and focus jumps to
        ' the rate-selection button.
        If e.KeyChar = Chr(13) Then 'Chr(13)= Eenter
            e.Handled = True
            Btn_Select_PriceSV.Focus()
        End If
    End Sub

    'ใส่ราคาแล้วขึ้น Message Vb เท่านั้น
    Private Sub Txt_Prd_Price_Leave(sender As Object, e As EventArgs) Handles Txt_Prd_Price.Leave
        ' IsNumeric accepts text that already has separators, such as "12,500.00", so leaving the
        ' box again keeps it valid. Empty or non-numeric text brings up a warning and puts focus
        ' back with the text selected for retyping.
        If Not IsNumeric(Txt_Prd_Price.Text) Then
            msg_confirm("กรุณาใส่ ราคา ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Prd_Price.Focus()
            Txt_Prd_Price.SelectAll()
        Else
            ' A valid entry is rewritten in display form, so "12500" becomes "12,500.00".
            Dim dr As Double = CDbl(Txt_Prd_Price.Text)
            Txt_Prd_Price.Text = dr.ToString("#,##0.00")
        End If
    End Sub

    'สีช่องลูกค้า ประเภทการหัก
    Private Sub Txt_Type_pay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Type_pay.SelectedIndexChanged
        ' Only the exact no-deduction option turns blue. Any other text, including text typed by
        ' hand, turns red.
        If Txt_Type_pay.Text = "ไม่หักดอก" Then
            Txt_Type_pay.ForeColor = Color.Blue
        Else
            Txt_Type_pay.ForeColor = Color.Red
        End If
    End Sub

    'Function Picture
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens the product picture viewer for the current bill number.
        Fuc_open_show_pic_prd(txt_Bil_ID.Text)
    End Sub

    Private Sub Txt_Type_Dok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Type_Dok.SelectedIndexChanged
        ' Only the three known interest modes change the color. Any other text keeps the current
        ' color.
        If Txt_Type_Dok.Text = "ตามงวด" Then
            Txt_Type_Dok.ForeColor = Color.Blue
        ElseIf Txt_Type_Dok.Text = "ตามวัน" Then
            Txt_Type_Dok.ForeColor = Color.Red
        ElseIf Txt_Type_Dok.Text = "ตามเดือน" Then
            Txt_Type_Dok.ForeColor = Color.Black
        End If
    End Sub

    'Open ค้น IMEI
    Private Sub Txt_Prd_IMEI_Serieal_DoubleClick(sender As Object, e As EventArgs) Handles Txt_Prd_IMEI_Serieal.DoubleClick
        ' The IMEI search opens only when the box is empty, so double-clicking a filled box does
        ' nothing.
        If Txt_Prd_IMEI_Serieal.Text = "" Then
            Ad_New_Jumnum_Search.ShowDialog()
        End If
    End Sub

    'Pic กล้อง เปิด Cus
    Private Sub PictureBox2_Cus_Click(sender As Object, e As EventArgs) Handles PictureBox2_Cus.Click
        Dim Cus_ID As String = txt_Cus_ID.Text
        ' Loads the customer's name and stored picture. The preview opens only when a matching
        ' customer row exists.
        Sql = "select Cus_Name_Last,Cus_pic from tb_Customer where Cus_ID='" & Cus_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count > 0 Then
            With frm_customer_preview
                .txt_Cus_Name_Last.Text = dt.Rows(0).Item("Cus_Name_Last").ToString
                ' The old image is cleared first, so a customer whose picture cannot be read does
                ' not show the previous customer's image.
                .PictureBox1.Image = Nothing

                Try
                    ' The cast fails when the picture column is NULL, and Image.FromStream fails
                    ' on bytes that are not an image. Both cases are swallowed by the empty Catch,
                    ' and the preview opens without a picture.
                    Dim Data_ImageString As Byte() = CType(dt.Rows(0).Item("Cus_pic"), Byte())
                    .PictureBox1.Image = Image.FromStream(New MemoryStream(Data_ImageString))
                Catch ex As Exception
                End Try
                .ShowDialog()
            End With
        End If
    End Sub

    Private Sub Color_Swit_ON_OFF()
        ' When the switch is off it turns red and the product group is expanded to 266. When it is
        ' on it turns green and the group is collapsed to 30.
        If ToggleSwitch1.IsOn = False Then
            ToggleSwitch1.ForeColor = Color.Red
            GroupControl2_Prd.Height = 266
        ElseIf ToggleSwitch1.IsOn = True Then
            ToggleSwitch1.ForeColor = Color.Green
            GroupControl2_Prd.Height = 30
        End If
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles Btn_Select_PriceSV.Click
        ' The dialog caption is set on every open, just before it is shown modally.
        With Ad_New_Jumnum_Price
            .Text = "เลือกอัตตราค่าบริการให้กับใบสัญญา"
            .ShowDialog()
        End With
    End Sub

End Class
