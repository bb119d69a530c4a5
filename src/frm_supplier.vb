''' <summary>
''' Adds or edits one supplier row in tbl_supplier. The code box is read-only and is filled by its
''' button, which numbers the next code from the highest stored one. The confirm button checks the
''' fields in a fixed order. It then uses its own caption to choose between an insert, which first
''' checks for a duplicate code, and an update keyed by the id in a label. Both writes send a
''' parameterized command on Cn or Cn2, chosen by a setting, then refresh the list form if it is
''' open and reset the fields; an update also closes the form.
''' </summary>
Public Class frm_supplier

    Private Sub frm_supplier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon


        ' Users cannot type a code, so it comes only from the button or from code that sets the
        ' text.
        txt_supplier_code.ReadOnly = True
    End Sub
    Private Sub txt_supplier_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_supplier_code.ButtonClick
        genarate_Auto_number()
    End Sub
    ''' <summary>
    ''' Each query helper takes no argument and is preceded by setting the shared Sql text. Any
    ''' exception shows an error and leaves the code box as it was.
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try


            Sql = "select count(*) from tbl_supplier"
            Dim count_Row As Integer = cmd_excuteScalar()
            ' An empty table skips the max lookup and starts at SP-0001.
            If count_Row > 0 Then
                ' ORDER BY compares the codes as text, so the top row is the greatest string, not
                ' necessarily the greatest number.
                Sql = "select TOP(1) supplier_code as Max_ID from tbl_supplier ORDER BY supplier_code DESC"
                Dim dt_Max_Id As DataTable = cmd_excuteTeDataTable()
                Dim max_ID As String = dt_Max_Id.Rows(0).Item("Max_ID").ToString
                ' Substring(3) drops the three-character "SP-" prefix, for example "SP-0042" gives
                ' "0042", which becomes 42 and then 43. A suffix that is not numeric throws here
                ' and is caught below.
                Dim run_Number_Head As Integer = CInt(max_ID.Substring(3)) + 1

                ' The "0000" format pads to four digits, so 43 becomes "SP-0043". Numbers above
                ' 9999 simply grow, for example "SP-10000".
                Dim auto_Number As String = "SP-" + run_Number_Head.ToString("0000")
                txt_supplier_code.Text = auto_Number
            Else
                txt_supplier_code.Text = "SP-" + "0001"
            End If
        Catch ex As Exception
            msg_error("สร้าง Auto number ผิดพลาด! " + ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' The checks run top to bottom and the first empty or non-numeric field stops the save.
        If txt_supplier_code.Text = "" Then
            Call msg_confirm("กรุณาระบุรหัส !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_name.Text = "" Then
            Call msg_confirm("กรุณาระบุรายชื่อ !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_add.Text = "" Then
            Call msg_confirm("กรุณาระบุที่อยู่ !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_phone.Text = "" Then
            Call msg_confirm("กรุณาระบุเบอร์โทร !", "แจ้งเตือน")
            Exit Sub
        ElseIf Not IsNumeric(Txt_Credit_Day.Text) Then
            Call msg_confirm("กรุณาระบุวันเครดิต เป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        ElseIf Not IsNumeric(txt_withholding_percent.Text) Then
            Call msg_confirm("กรุณาระบุเปอร์เซ็นหักภาษี ณ ที่จ่าย เป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub

        ElseIf btn_confirm.Text = "บันทึกข้อมูล" Then
            ' Doubling single quotes keeps the code inside the SQL string literal. Only add mode
            ' checks for duplicates.
            Sql = "select count (*) from tbl_supplier where supplier_code='" + txt_supplier_code.Text.Replace("'", "''") + "'"
            If cmd_excuteScalar() > 0 Then
                Call msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่มรหัสซ้ำกันได้ !", "แจ้งเตือน")
                Exit Sub
            End If

            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            Else
                Call Insert_into()
            End If
        ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then

            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            Else
                Call Update_Table()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Restores the defaults of 30 credit days, 0 percent withholding and today's date. It then
    ''' reloads the type list from the distinct existing types, so a newly typed type appears next
    ''' time.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_supplier_code.Text = ""
        txt_name.Text = ""
        txt_add.Text = ""
        txt_phone.Text = ""
        txt_taxid.Text = ""
        txt_remark.Text = ""
        Txt_Credit_Day.Text = "30"
        txt_withholding_percent.Text = "0"
        DateTimePicker1.Value = Today

        Txt_Book_Name.Text = ""
        Txt_Book_Number.Text = ""
        Txt_Bank_Name.Text = ""

        Sql = "select Distinct supplier_type from tbl_supplier  Order by supplier_type ASC"
        cmd_excuteComboBoxAndListBox(combo_suppiler_type)
        ' The text is blanked after the reload so no type is preselected.
        combo_suppiler_type.Text = ""

    End Sub


    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor

        connect()
        Sql = "insert into tbl_supplier (supplier_code,supplier_name,supplier_add,supplier_phone,supplier_taxid,supplier_remark,supplier_credit_day,withholding_percent,supplier_type,supplier_date,supplier_book_name,supplier_book_number,supplier_bank_name) values(@supplier_code,@supplier_name,@supplier_add,@supplier_phone,@supplier_taxid,@supplier_remark,@supplier_credit_day,@withholding_percent,@supplier_type,@supplier_date,@supplier_book_name,@supplier_book_number,@supplier_bank_name)"


        ' An empty setting selects Cn and any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If


        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("supplier_code", txt_supplier_code.Text)
        cmd.Parameters.AddWithValue("supplier_name", txt_name.Text)
        cmd.Parameters.AddWithValue("supplier_add", txt_add.Text)
        cmd.Parameters.AddWithValue("supplier_phone", txt_phone.Text)
        cmd.Parameters.AddWithValue("supplier_taxid", txt_taxid.Text)
        cmd.Parameters.AddWithValue("supplier_remark", txt_remark.Text)
        cmd.Parameters.AddWithValue("supplier_type", combo_suppiler_type.Text)
        ' CInt relies on the IsNumeric checks in btn_confirm_Click having passed before this runs.
        cmd.Parameters.AddWithValue("supplier_credit_day", CInt(Txt_Credit_Day.Text))
        cmd.Parameters.AddWithValue("withholding_percent", CInt(txt_withholding_percent.Text))
        cmd.Parameters.AddWithValue("supplier_date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("supplier_book_name", Txt_Book_Name.Text)
        cmd.Parameters.AddWithValue("supplier_book_number", Txt_Book_Number.Text)
        cmd.Parameters.AddWithValue("supplier_bank_name", Txt_Bank_Name.Text)

        ' When no rows are affected, the method returns early and skips the clear, so the entered
        ' values stay on screen.
        If cmd.ExecuteNonQuery = 0 Then
            Call msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The list grid is reloaded only while that form is shown.
        If frm_supplier_list.Visible Then
            frm_supplier_list.Get_Data_To_GridView1()
        End If

        msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        ' The form stays open for the next entry, with an empty code until the button is pressed
        ' again.
        Call Clear_TextBox()


    End Sub

    ''' <summary>
    ''' Writes every field, including the code, onto the row whose supplier_id is held in
    ''' lbl_supplier_id. This method does no duplicate-code check.
    ''' </summary>
    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor

        connect()
        Sql = "Update tbl_supplier set 
            supplier_code=@supplier_code,
            supplier_name=@supplier_name,
            supplier_add=@supplier_add,
            supplier_phone=@supplier_phone,
            supplier_taxid=@supplier_taxid,
            supplier_remark=@supplier_remark,
            supplier_type=@supplier_type,
            supplier_credit_day=@supplier_credit_day,
            withholding_percent=@withholding_percent,
            supplier_date=@supplier_date,
            supplier_book_name=@supplier_book_name,
            supplier_book_number=@supplier_book_number,
            supplier_bank_name=@supplier_bank_name
            Where supplier_id=@supplier_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If


        cmd.Parameters.Clear()
        ' The id comes from the label as text, and the other fields are matched to it by this key.
        cmd.Parameters.AddWithValue("supplier_id", lbl_supplier_id.Text)
        cmd.Parameters.AddWithValue("supplier_code", txt_supplier_code.Text)
        cmd.Parameters.AddWithValue("supplier_name", txt_name.Text)
        cmd.Parameters.AddWithValue("supplier_add", txt_add.Text)
        cmd.Parameters.AddWithValue("supplier_phone", txt_phone.Text)
        cmd.Parameters.AddWithValue("supplier_taxid", txt_taxid.Text)
        cmd.Parameters.AddWithValue("supplier_remark", txt_remark.Text)
        cmd.Parameters.AddWithValue("supplier_type", combo_suppiler_type.Text)
        cmd.Parameters.AddWithValue("supplier_credit_day", CInt(Txt_Credit_Day.Text))
        cmd.Parameters.AddWithValue("withholding_percent", CInt(txt_withholding_percent.Text))
        cmd.Parameters.AddWithValue("supplier_date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("supplier_book_name", Txt_Book_Name.Text)
        cmd.Parameters.AddWithValue("supplier_book_number", Txt_Book_Number.Text)
        cmd.Parameters.AddWithValue("supplier_bank_name", Txt_Bank_Name.Text)

        ' Zero rows means no row had that id.
        If cmd.ExecuteNonQuery = 0 Then
            Call msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        If frm_supplier_list.Visible Then
            frm_supplier_list.Get_Data_To_GridView1()
        End If
        msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        Call Clear_TextBox()
        ' After a successful edit the form closes, unlike the insert path.
        Me.Close()

    End Sub

End Class
