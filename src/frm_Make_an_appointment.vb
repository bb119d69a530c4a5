' Books, lists and deletes a shop's vehicle appointments, and keeps a log of follow-up calls for
' each appointment. Loading fills the detail and remark combos from past entries and proposes a
' new appointment ID. Searching fills ListView1 with appointments joined to their car and
' customer, and clicking a row copies it into the edit fields and loads its call log into
' ListView2. Saving replaces the appointment by deleting and re-inserting it under the same SA_ID.
' The send action saves the same way, posts a message to the customer over HTTP and logs the send
' as a call. Every query picks M_cn.Cn or M_cn.Cn2 from a settings string, and the helper
' functions at the bottom wrap that choice with named parameters.
Imports Newtonsoft.Json
Imports System.Net
Imports System.IO

''' <summary>
''' txt_SA_ID holds the current appointment key, and every save, delete and call-log query reads it,
''' so whatever sets that box decides which appointment is touched.
''' </summary>
Public Class frm_Make_an_appointment

    ''' <summary>
    ''' Combos are filled before Auto_ID runs, so a save made with no row selected inserts under a
    ''' fresh ID.
    ''' </summary>
    Private Sub frm_Make_an_appointment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Get_Combo_Detail()
        Auto_ID()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Filters by the current shop and by FT_Date between the two pickers, and formats EN_Date as
    ''' dd-MM-yyyy in the culture named in settings. ListView1_Click reads columns by position, so
    ''' the row() layout must stay as is: 4 Cus_ID, 5 customer text, 6 Car_Vin, 10 Car_RegNo, 11
    ''' SA_ID.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        M_cn.Sql = String.Format("select format(EN_Date,'dd-MM-yyyy','" & My.Settings.Formatday_TH_EN & "')as Format_EN_Date," & _
                                 "* from tb_Make_an_appointment INNER JOIN tb_Car ON tb_Make_an_appointment.Car_Vin = tb_Car.Car_Vin INNER JOIN tb_Customer ON tb_Car.Cus_ID = tb_Customer.Cus_ID " & _
                                 "where tb_Make_an_appointment.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND tb_Make_an_appointment.FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & _
                                 "' ORDER BY tb_Make_an_appointment.FT_Date ASC")
        Dim rs = M_cn.cmd_excuteTeDataTable
        ListView1.Items.Clear()
        For i = 0 To rs.Rows.Count - 1
            Dim row(11) As String
            ' The count is taken before the add, so numbering starts at 1.
            row(0) = ListView1.Items.Count + 1
            row(1) = rs.Rows(i).Item("Format_EN_Date")
            row(2) = rs.Rows(i).Item("Detail")
            row(3) = rs.Rows(i).Item("Remark")
            row(4) = rs.Rows(i).Item("Cus_ID")
            ' Name, both address lines and phone are joined with single spaces into one column,
            ' which a row click later copies into Txt_Cus_Add.
            row(5) = rs.Rows(i).Item("Cus_Name") & " " & rs.Rows(i).Item("Cus_Address") & " " & rs.Rows(i).Item("Cus_Address2") & " " & rs.Rows(i).Item("Cus_Phone")
            row(6) = rs.Rows(i).Item("Car_Vin")
            row(7) = rs.Rows(i).Item("Car_EngNo")
            row(8) = rs.Rows(i).Item("Car_Model")
            row(9) = rs.Rows(i).Item("Car_Color")
            row(10) = rs.Rows(i).Item("Car_RegNo")
            row(11) = rs.Rows(i).Item("SA_ID")
            Dim itm As New ListViewItem(row)
            ListView1.Items.Add(itm)
        Next
        ' Stripes rows in pairs; stopping at Count - 2 keeps Loop_i + 1 in range. With 5 items
        ' Loop_i is 0 and 2, colouring items 0 to 3, and item 4 keeps the default colour.
        For Loop_i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(Loop_i).BackColor = Color.White
            ListView1.Items(Loop_i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            ' If no item has focus or the appointment row is no longer found, the exception lands
            ' in the Catch and shows an error.
            Dim index As Integer = ListView1.FocusedItem.Index
            Dim SA_ID As String = ListView1.Items(index).SubItems(11).Text
            Dim rs = Query_Table("select * from tb_Make_an_appointment where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                                 "Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "SA_ID", SA_ID)
            txt_SA_ID.Text = SA_ID
            txt_Car_Vin.Text = ListView1.Items(index).SubItems(6).Text
            txt_Car_RegNo.Text = ListView1.Items(index).SubItems(10).Text
            Txt_Cus_Add.Text = ListView1.Items(index).SubItems(5).Text
            ' Changing this label raises Lbl_Cus_ID_TextChanged, which enables or disables the
            ' send button for this customer.
            Lbl_Cus_ID.Text = ListView1.Items(index).SubItems(4).Text
            ' Date, detail and remark come fresh from the table, while car and customer fields
            ' come from the list columns.
            DateTimePic_Make_EN_date.Value = rs.Rows(0).Item("EN_Date").ToString()
            Combo_Make_Detail.Text = rs.Rows(0).Item("Detail").ToString()
            Combo_Make_Remark.Text = rs.Rows(0).Item("Remark").ToString()
        Catch ex As Exception
            M_cn.msg_error("ผิดพลาด ไม่พบข้อมูล" & ex.Message, "ผิดพลาด")
        End Try
        ' Runs even after an error, loading the call log for whatever txt_SA_ID then holds.
        Search_Data_Detail_Call()
    End Sub

    ''' <summary>
    ''' Checks VIN, detail and remark in that order and focuses the first empty one.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If txt_Car_Vin.Text = "" Then
            txt_Car_Vin.Focus()
            M_cn.msg_error("กรุณากรอกข้อมูล หมายเลขตัวถัง หรือเลขทะเบียนรถ !", "ผิดพลาด")
            Exit Sub
        End If
        If Combo_Make_Detail.Text = "" Then
            Combo_Make_Detail.Focus()
            M_cn.msg_error("กรุณากรอกข้อมูล รายละเอียด !", "ผิดพลาด")
            Exit Sub
        End If
        If Combo_Make_Remark.Text = "" Then
            Combo_Make_Remark.Focus()
            M_cn.msg_error("กรุณากรอกข้อมูล หมายเหตุการนัด !", "ผิดพลาด")
            Exit Sub
        End If
        If M_cn.confirm(" คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Try
            ' Delete followed by insert acts as an upsert keyed by shop and SA_ID. For a new ID
            ' nothing is deleted, and any exception here is ignored so the insert still runs.
            If Execute_Command("delete from tb_Make_an_appointment where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                               "Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "SA_ID", txt_SA_ID.Text) = 0 Then
            End If
        Catch ex As Exception
        End Try
        M_cn.Sql = "insert into tb_Make_an_appointment values(@SA_ID,@Car_Vin,@EN_Date,@FT_Date,@Detail,@Remark,@Shop_ID)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If
        M_cn.cmd.Parameters.Clear()
        M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        M_cn.cmd.Parameters.AddWithValue("Car_Vin", txt_Car_Vin.Text)
        ' EN_Date and FT_Date both come from the same picker, and Search_Data filters on FT_Date.
        M_cn.cmd.Parameters.AddWithValue("EN_Date", M_gn.GetdateStart(DateTimePic_Make_EN_date.Value))
        M_cn.cmd.Parameters.AddWithValue("FT_Date", M_gn.GetdateStart(DateTimePic_Make_EN_date.Value))
        M_cn.cmd.Parameters.AddWithValue("Detail", Combo_Make_Detail.Text)
        M_cn.cmd.Parameters.AddWithValue("Remark", Combo_Make_Remark.Text)
        M_cn.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("เพิ่มข้อมูล Insert_into_tb_Make_an_appointment ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If
        Dim Call_Count As Integer
        ' Counts call-log rows for this appointment. Zero means no log yet, so a first entry
        ' holding the remark and detail is added. Re-saving an appointment that already has calls
        ' adds nothing.
        Using count_cmd = Make_Command("select count (tb_Make_an_appointment.SA_ID) from tb_Make_an_appointment INNER JOIN tb_Make_Detail_Call ON tb_Make_an_appointment.SA_ID = tb_Make_Detail_Call.SA_ID Where tb_Make_an_appointment.SA_ID=@SA_ID",
                                       "SA_ID", txt_SA_ID.Text)
            Call_Count = Convert.ToInt32(count_cmd.ExecuteScalar())
        End Using
        If Call_Count = 0 Then
            M_cn.Sql = "insert into tb_Make_Detail_Call values(@SA_ID,@Call_Date,@Detail)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
            Else
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
            End If
            M_cn.cmd.Parameters.Clear()
            ' Hour has no leading zero, so 9:05:07 gives "-9:05:07" at the end of the string.
            Dim mydate_1 As String = Format(DateTime.Now, "yyyy-MM-dd-H:mm:ss")
            M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
            M_cn.cmd.Parameters.AddWithValue("Call_Date", mydate_1)
            M_cn.cmd.Parameters.AddWithValue("Detail", "เริ่มนัดหมาย เรื่อง (" + Combo_Make_Remark.Text + " ) " + Combo_Make_Detail.Text)
            If M_cn.cmd.ExecuteNonQuery = 0 Then
                M_cn.msg_error("เพิ่มข้อมูล Insert_into_tb_Make_Detail_Call ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            End If
        End If
        M_cn.msg_ok("บันทึกข้อมูลสำเร็จ ", "สำเร็จ")

        ' Combos are reloaded so new values appear as suggestions. Auto_ID runs after the insert,
        ' so its count includes the new row.
        Cear_Textbox()
        Get_Combo_Detail()
        Search_Data()
        Auto_ID()
    End Sub

    ''' <summary>
    ''' Group By yields each distinct Detail and Remark used by this shop, which become the combo
    ''' suggestions.
    ''' </summary>
    Private Sub Get_Combo_Detail()
        M_cn.Sql = "select Detail from tb_Make_an_appointment where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Group By Detail "
        M_cn.cmd_excuteComboBoxAndListBox(Combo_Make_Detail)
        M_cn.Sql = "select Remark from tb_Make_an_appointment where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Group By Remark "
        M_cn.cmd_excuteComboBoxAndListBox(Combo_Make_Remark)
    End Sub

    ''' <summary>
    ''' IDs are shop ID, "-AP", the third and fourth digits of the current year plus 543, then a
    ''' six-digit sequence. The count scalar is run twice, once for the test and once for the start
    ''' value. On failure an error shows and txt_SA_ID keeps its old text.
    ''' </summary>
    Friend Sub Auto_ID()
        Try
            M_cn.Sql = "select count(LineID) from tb_Make_an_appointment Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            If M_cn.cmd_excuteScalar > 0 Then
                Dim Year As String = DateTime.Now.Year + 543
                Dim Two_Year As String = Mid(Year, 3, 2)
                Dim Auto_Fix_ID As Integer = M_cn.cmd_excuteScalar + 1
                ' Probing is needed because deletes let the count fall behind the highest number.
                ' With IDs ending 1, 2 and 3 and number 2 deleted, the count is 2, so the first
                ' candidate is 3; it exists, so 4 is used.
                Do While SA_ID_Exists(Frm_main.StatusLbl_Shop_ID.Text & "-AP" & Two_Year + Auto_Fix_ID.ToString.PadLeft(6, "0"))
                    Auto_Fix_ID += 1
                Loop
                ' The sequence starts at the shop's row count plus one and moves past any ID already
                ' in use. It is padded to six digits, and it does not restart each year. For example,
                ' shop "S1" with 41 rows gives "S1-AP43000042" in that year.
                txt_SA_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "-AP" & Two_Year + Auto_Fix_ID.ToString.PadLeft(6, "0")
            Else
                Dim Year As String = DateTime.Now.Year + 543
                Dim Two_Year As String = Mid(Year, 3, 2)
                ' No rows for this shop, so the sequence is simply 000001 with no probe.
                Dim Auto_Fix_ID As String = Two_Year & "000001"
                txt_SA_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "-AP" & Auto_Fix_ID
            End If
        Catch ex As Exception
            M_cn.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูลtb_Make_an_appointmentได้ !", "ผิดพลาด")
        End Try
    End Sub


    ''' <summary>
    ''' Resets the picker and fields so the next opening starts blank.
    ''' </summary>
    Private Sub frm_Make_an_appointment_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        DateTimePic_Make_EN_date.Value = Today
        Cear_Textbox()
    End Sub

    ''' <summary>
    ''' Blocking every key keeps the VIN box read-only to the user, so only code sets it.
    ''' </summary>
    Private Sub txt_Car_Vin_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Car_Vin.KeyPress
        e.Handled = True
    End Sub

    Private Sub txt_Car_RegNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Car_RegNo.KeyPress
        e.Handled = True
    End Sub

    Private Sub txt_Cus_Name_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Starts a new entry: clears the fields and proposes a fresh ID.
    ''' </summary>
    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3.Click
        Cear_Textbox()
        Auto_ID()
    End Sub

    ''' <summary>
    ''' Leaves txt_SA_ID and the date pickers untouched, so callers follow it with Auto_ID. Setting
    ''' Lbl_Cus_ID to "-" raises its TextChanged lookup, and the send button is then disabled
    ''' explicitly.
    ''' </summary>
    Private Sub Cear_Textbox()
        txt_Car_Vin.Text = ""
        txt_Car_RegNo.Text = ""
        Txt_Cus_Add.Text = ""
        Combo_Make_Detail.Text = ""
        Combo_Make_Remark.Text = ""

        ListView2.Items.Clear()
        Txt_Detail_Call.Text = ""
        Lbl_Cus_ID.Text = "-"
        Btn_Line_Sen.Enabled = False
    End Sub

    ''' <summary>
    ''' Sets the picker's target label to this form's name, fills its car list and shows it modally.
    ''' The VIN and registration boxes reject typing, so their values are set by code.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Dim f = frm_New_Sale_Select_Car
        f.Lbl_TO_Form_Name.Text = "frm_Make_an_appointment"
        f.Searcth_Car_Listview()
        f.ShowDialog()
        f = Nothing
    End Sub

    ''' <summary>
    ''' The call log is deleted only after the appointment delete affected a row, and errors from
    ''' the log delete are ignored. On success the form clears, gets a fresh ID and refreshes the
    ''' list.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cn.confirm(" คุณต้องการ ยกเลิกหรือลบข้อมูลการนัดหมาย ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        If Execute_Command("delete from tb_Make_an_appointment where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                           "Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "SA_ID", txt_SA_ID.Text) = 0 Then
            M_cn.msg_error("ยกเลิก ลบข้อมูลไม่สำเร็จ !", "ผิดพลาด")
        Else
            Try
                If Execute_Command("delete from tb_Make_Detail_Call where SA_ID=@SA_ID",
                                   "SA_ID", txt_SA_ID.Text) = 0 Then
                End If
            Catch ex As Exception
            End Try
            M_cn.msg_ok("ยกเลิก ลบข้อมูลสำเร็จ ", "สำเร็จ")
            Cear_Textbox()
            Auto_ID()
            Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Car lookup is only offered once a VIN is present.
    ''' </summary>
    Private Sub txt_Car_Vin_TextChanged(sender As Object, e As EventArgs) Handles txt_Car_Vin.TextChanged
        If txt_Car_Vin.Text = "" Then
            Btn_Car_Hit.Enabled = False
        Else
            Btn_Car_Hit.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Pre-fills frm_Car's search with the VIN and runs it before the form is shown through
    ''' Frm_main.showform.
    ''' </summary>
    Private Sub Btn_Car_Hit_Click(sender As Object, e As EventArgs) Handles Btn_Car_Hit.Click
        frm_Car.txt_Search.Text = txt_Car_Vin.Text
        frm_Car.Search_Data()
        Frm_main.showform(frm_Car)
    End Sub

    ''' <summary>
    ''' Both branches focus and select the text, so the next entry typed overwrites it. The entry is
    ''' keyed by whatever txt_SA_ID holds.
    ''' </summary>
    Private Sub Btn_Save_Call_Click(sender As Object, e As EventArgs) Handles Btn_Save_Call.Click
        If Txt_Detail_Call.Text = "" Then
            Txt_Detail_Call.Focus()
            Txt_Detail_Call.SelectAll()
            M_cn.msg_error("กรุณากรอกข้อมูล !", "ผิดพลาด")
            Exit Sub
        Else
            Txt_Detail_Call.Focus()
            Txt_Detail_Call.SelectAll()
        End If
        M_cn.Sql = "insert into tb_Make_Detail_Call values(@SA_ID,@Call_Date,@Detail)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If
        M_cn.cmd.Parameters.Clear()
        Dim mydate_1 As String = Format(DateTime.Now, "yyyy-MM-dd-H:mm:ss")
        M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        M_cn.cmd.Parameters.AddWithValue("Call_Date", mydate_1)
        M_cn.cmd.Parameters.AddWithValue("Detail", Txt_Detail_Call.Text)
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("เพิ่มข้อมูล Insert_into_tb_Make_Detail_Call ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            Search_Data_Detail_Call()
            Txt_Detail_Call.Focus()
            Txt_Detail_Call.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' LineID is kept in column 1 so Btn_Delete_Call can delete a single entry by it. Rows are
    ''' ordered by Call_Date.
    ''' </summary>
    Friend Sub Search_Data_Detail_Call()
        Dim rs = Query_Table("select * from tb_Make_Detail_Call Where SA_ID=@SA_ID ORDER BY Call_Date ASC ", "SA_ID", txt_SA_ID.Text)
        ListView2.Items.Clear()
        For i = 0 To rs.Rows.Count - 1
            Dim row(4) As String
            row(0) = ListView2.Items.Count + 1
            row(1) = rs.Rows(i).Item("LineID")
            row(2) = rs.Rows(i).Item("Call_Date")
            row(3) = rs.Rows(i).Item("Detail")
            Dim itm As New ListViewItem(row)
            ListView2.Items.Add(itm)
        Next
        For Loop_i = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(Loop_i).BackColor = Color.White
            ListView2.Items(Loop_i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    ''' <summary>
    ''' With no focused item the exception shows a message and returns before the refresh.
    ''' </summary>
    Private Sub Btn_Delete_Call_Click(sender As Object, e As EventArgs) Handles Btn_Delete_Call.Click
        Try
            Dim index As Integer = ListView2.FocusedItem.Index
            Dim LineID As String = ListView2.Items(index).SubItems(1).Text
            If Execute_Command("delete from tb_Make_Detail_Call where LineID=@LineID", "LineID", LineID) = 0 Then
            End If

        Catch ex As Exception
            M_cn.msg_error("กรุณาเลือกรายการที่ต้องการลบ !", "ผิดพลาด")
            Return
        End Try
        Search_Data_Detail_Call()
    End Sub

    ''' <summary>
    ''' Enter moves focus to the save button instead of acting in the text box.
    ''' </summary>
    Private Sub Txt_Detail_Call_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Detail_Call.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Btn_Save_Call.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Builds a message from the shop name, customer last name, registration number, remark and
    ''' detail, posts it, then logs the sent text as a call entry and refreshes ListView2.
    ''' </summary>
    Friend Sub Pos_Massages_Customer()
        Cursor.Current = Cursors.WaitCursor
        M_cn.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim rs = M_cn.cmd_excuteTeDataTable
        Dim Shop_Name As String = rs.Rows(0).Item("Shop_Name")
        Try
            Dim rs_Cus = Query_Table("select * from tb_Customer where Cus_ID=@Cus_ID", "Cus_ID", Lbl_Cus_ID.Text)
            Dim Cus_Name_Last As String = rs_Cus.Rows(0).Item("Cus_Name_Last")
            Dim Cus_Open_Post As Integer = rs_Cus.Rows(0).Item("Cus_Open_Post")
            Dim Cus_Token_ID As String = rs_Cus.Rows(0).Item("Cus_Token_ID").ToString()
            Dim Car_Regis As String = "เรียนคุณ : ( " + Cus_Name_Last + " )" & Environment.NewLine & " เลขทะเบียนรถ : " + txt_Car_RegNo.Text
            Dim Msg_de As String = " เรื่อง : " + Combo_Make_Remark.Text & Environment.NewLine
            Dim Msg_ty As String = Combo_Make_Detail.Text
            Dim Msg_date_end As String = Car_Regis + Environment.NewLine + Msg_de + Msg_ty

            ' The body is a single form field named message, encoded as UTF-8 bytes so
            ' ContentLength matches the byte count, not the character count.
            Dim message = String.Format("{0}", "message=" & Shop_Name & Environment.NewLine & Msg_date_end)
            Dim request = DirectCast(WebRequest.Create(My.Settings.Line_Notify_Url), HttpWebRequest)
            Dim postData As Byte() = System.Text.Encoding.UTF8.GetBytes(message)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = postData.Length
            ' Each customer's stored token is sent as a Bearer value in the Authorization header.
            Dim Bearer_Token As String = "Bearer " + Cus_Token_ID
            request.Headers.Add("Authorization", Bearer_Token)
            Using stream = request.GetRequestStream()
                stream.Write(postData, 0, postData.Length)
            End Using
            ' The response body is read and discarded. HttpWebRequest throws a WebException for
            ' error statuses, which skips the log insert and shows the message in the Catch.
            Using response = DirectCast(request.GetResponse(), HttpWebResponse), reader As New StreamReader(response.GetResponseStream())
                Dim responseString = reader.ReadToEnd()
            End Using
            M_cn.Sql = "insert into tb_Make_Detail_Call values(@SA_ID,@Call_Date,@Detail)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
            Else
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
            End If
            M_cn.cmd.Parameters.Clear()
            Dim mydate_1 As String = Format(DateTime.Now, "yyyy-MM-dd-H:mm:ss")
            M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
            M_cn.cmd.Parameters.AddWithValue("Call_Date", mydate_1)
            ' Logged text is the prefix plus the multi-line message, without the shop name.
            M_cn.cmd.Parameters.AddWithValue("Detail", "ส่งไลน์ >" & Msg_date_end)
            If M_cn.cmd.ExecuteNonQuery = 0 Then
                M_cn.msg_error("เพิ่มข้อมูล Insert_into_tb_Make_Detail_Call ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            Else
                Search_Data_Detail_Call()
                M_cn.msg_ok("ส่งข้อมูลทางไลน์สำเร็จ", "สำเร็จ")
            End If
        Catch ex As Exception
            ' A failed customer lookup, request or log insert all end here with the exception text
            ' appended.
            M_cn.msg_error(" ไม่สามารถส่งข้อความหาลูกค้าได้ กรุณาตรวจสอบการเชื่อมต่ออินเทอร์เน็ต ! หรือข้อมูล TokenLine ลูกค้าอาจไม่สมบรูณ์ " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Validates like Btn_Save_Click and saves by delete and insert, but seeds no call-log entry
    ''' and stores EN_Date as a yyyy-MM-dd string. It then asks for confirmation of a one-line
    ''' preview, and Pos_Massages_Customer builds its own multi-line version.
    ''' </summary>
    Private Sub Btn_Line_Sen_Click(sender As Object, e As EventArgs) Handles Btn_Line_Sen.Click
        If txt_Car_Vin.Text = "" Then
            txt_Car_Vin.Focus()
            M_cn.msg_error("ยังไม่มีข้อมูล ลูกค้า !", "ผิดพลาด")
            Exit Sub
        End If
        If Combo_Make_Detail.Text = "" Then
            Combo_Make_Detail.Focus()
            M_cn.msg_error("กรุณากรอกข้อมูล รายละเอียด !", "ผิดพลาด")
            Exit Sub
        End If
        If Combo_Make_Remark.Text = "" Then
            Combo_Make_Remark.Focus()
            M_cn.msg_error("กรุณากรอกข้อมูล หมายเหตุการนัด !", "ผิดพลาด")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        Try
            If Execute_Command("delete from tb_Make_an_appointment where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                               "Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "SA_ID", txt_SA_ID.Text) = 0 Then
            End If
        Catch ex As Exception
        End Try
        M_cn.Sql = "insert into tb_Make_an_appointment values(@SA_ID,@Car_Vin,@EN_Date,@FT_Date,@Detail,@Remark,@Shop_ID)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If
        M_cn.cmd.Parameters.Clear()
        Dim Useday As String = Format(DateTimePic_Make_EN_date.Value, "yyyy-MM-dd")
        M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        M_cn.cmd.Parameters.AddWithValue("Car_Vin", txt_Car_Vin.Text)
        M_cn.cmd.Parameters.AddWithValue("EN_Date", Useday)
        M_cn.cmd.Parameters.AddWithValue("FT_Date", M_gn.GetdateStart(DateTimePic_Make_EN_date.Value))
        M_cn.cmd.Parameters.AddWithValue("Detail", Combo_Make_Detail.Text)
        M_cn.cmd.Parameters.AddWithValue("Remark", Combo_Make_Remark.Text)
        M_cn.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("เพิ่มข้อมูล Insert_into_tb_Make_an_appointment ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            ' The refresh comes before the confirmation, so the appointment stays saved and listed
            ' even if sending is declined.
            Search_Data()
            M_cn.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
            Dim Shop = M_cn.cmd_excuteTeDataTable
            Dim Shop_Name As String = Shop.Rows(0).Item("Shop_Name")

            Dim rs_Cus = Query_Table("select * from tb_Customer where Cus_ID=@Cus_ID", "Cus_ID", Lbl_Cus_ID.Text)
            Dim Cus_Name_Last As String = rs_Cus.Rows(0).Item("Cus_Name_Last")
            Dim Msg_date_end As String = "เรียนคุณ : ( " + Cus_Name_Last + " ) เลขทะเบียนรถ : " + txt_Car_RegNo.Text + " เรื่อง : " + Combo_Make_Remark.Text + "  " + Combo_Make_Detail.Text
            Dim message = String.Format("{0}", "message=" & Shop_Name & " " & Msg_date_end)
            If M_cn.confirm(" คุณต้องการ ส่งข้อมูลทางไลน์ " & message & Environment.NewLine & " คุณต้องการส่งข้อมูลนี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Pos_Massages_Customer()
        End If
    End Sub

    ''' <summary>
    ''' The send button is enabled only when the customer's Cus_Open_Post is 1. A missing row or a
    ''' null value throws, and the Catch leaves the button as it was.
    ''' </summary>
    Private Sub Lbl_Cus_ID_TextChanged(sender As Object, e As EventArgs) Handles Lbl_Cus_ID.TextChanged
        Try
            Dim rs_Cus = Query_Table("select * from tb_Customer where Cus_ID=@Cus_ID", "Cus_ID", Lbl_Cus_ID.Text)
            Dim Cus_Open_Post As Integer = rs_Cus.Rows(0).Item("Cus_Open_Post")
            If Cus_Open_Post = 1 Then
                Btn_Line_Sen.Enabled = True
            Else
                Btn_Line_Sen.Enabled = False
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' values alternate parameter name and value. The loop stops at Length - 2, so a trailing
    ''' unpaired name is ignored: with 3 values only p = 0 runs.
    ''' </summary>
    Private Function Make_Command(sql As String, ParamArray values() As Object) As SqlClient.SqlCommand
        Dim cmd As SqlClient.SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(sql, M_cn.Cn)
        Else
            cmd = New SqlClient.SqlCommand(sql, M_cn.Cn2)
        End If
        For p = 0 To values.Length - 2 Step 2
            cmd.Parameters.AddWithValue(CStr(values(p)), values(p + 1))
        Next
        Return cmd
    End Function

    Private Function Query_Table(sql As String, ParamArray values() As Object) As System.Data.DataTable
        ' Passing the values array straight to a ParamArray hands it over unchanged, keeping the
        ' name and value pairs intact. SqlDataAdapter.Fill opens a closed connection and closes it
        ' again.
        Using cmd = Make_Command(sql, values), da As New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New System.Data.DataTable
            da.Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' Returns rows affected; callers treat 0 as nothing matched.
    ''' </summary>
    Private Function Execute_Command(sql As String, ParamArray values() As Object) As Integer
        Using cmd = Make_Command(sql, values)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' The check is limited to the current shop, matching how Auto_ID builds IDs per shop.
    ''' </summary>
    Private Function SA_ID_Exists(id As String) As Boolean
        Using cmd = Make_Command("select count(SA_ID) from tb_Make_an_appointment where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                                 "Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "SA_ID", id)
            Return Convert.ToInt32(cmd.ExecuteScalar()) > 0
        End Using
    End Function

End Class
