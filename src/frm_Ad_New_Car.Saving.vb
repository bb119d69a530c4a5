' Saves the car card entered on this form to tb_Car, either inserting a new row or overwriting the
' row whose Car_Vin matches the entered VIN. Each button handler checks the required car and
' customer fields, then calls a worker that checks the two numeric boxes, asks for confirmation,
' builds a parameterized command on Cn or Cn2 and runs it. The module-level Sql and cmd fields are
' shared. Sql is assigned just before each helper call that takes no query text, so that
' assignment must come first. After a successful save the inputs are reset by Clear_Texbox.
Imports System.Data.SqlClient

Partial Public Class frm_Ad_New_Car
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets both sets of inputs, the _New_ car and customer boxes and the plain ones, to empty
    ''' and sets both pickers to today. Txt_Price_Status becomes "0", so the unchecked CDbl on it
    ''' during the next save has a number to convert.
    ''' </summary>
    Private Sub Clear_Texbox()
        txt_Car_New_Vin.Text = ""
        txt_Car_New_EngNo.Clear()
        txt_Car_New_RegNo.Clear()
        Comb_Car_New_Brand.Text = ""
        Comb_Car_New_Model.Text = ""
        Comb_Car_New_Color.Text = ""
        Comb_Car_New_Year.Text = ""
        txt_Cus_New_ID.Text = ""
        txt_Cus_New_Name.Clear()
        txt_Cus_New_Add1.Clear()
        txt_Cus_New_Add2.Clear()
        txt_Cus_New_Phone.Clear()

        txt_Car_Vin.Text = ""
        txt_Car_EngNo.Clear()
        txt_Car_RegNo.Clear()
        Comb_Car_Brand.Text = ""
        Comb_Car_Model.Text = ""
        Comb_Car_Color.Text = ""
        Comb_Car_Year.Text = ""
        txt_Car_Weight.Clear()
        txt_Car_TWeight.Clear()
        Comb_Car_Type_Fuel.Text = ""

        txt_Cus_ID.Text = ""
        txt_Cus_Name_Last.Clear()
        txt_Cus_Address.Clear()
        txt_Cus_Address2.Clear()
        txt_Cus_Phone.Clear()
        txt_Cus_Email.Clear()
        txt_Cus_Tax_ID.Clear()
        txt_Cus_Point.Clear()

        DateTimePicker1.Value = Today
        DateTimePicker2_Status.Value = Today
        Txt_Status.Text = "เปิดใช้งาน"
        Txt_Price_Status.Text = "0"

    End Sub

    ''' <summary>
    ''' Returns the form to its add state. It clears the inputs, hides both the save and update
    ''' buttons, and enables the VIN box again so a VIN can be typed.
    ''' </summary>
    Private Sub frm_New_Car_FormClosing(sender As Object, e As FormClosingEventArgs)
        Clear_Texbox()
        btn_Save.Visible = False
        btn_Update.Visible = False
        txt_Car_New_Vin.Enabled = True

        ' Each list reload sets the shared Sql first, because cmd_excuteComboBoxAndListBox is
        ' given only the target control.
        Sql = "select Car_Model from tb_Car_Model"
        cmd_excuteComboBoxAndListBox(Comb_Car_New_Model)

        Sql = "select Car_Color from tb_Car_Color"
        cmd_excuteComboBoxAndListBox(Comb_Car_New_Color)

    End Sub


    ''' <summary>
    ''' Checks the required fields in a fixed order and stops at the first blank one, focusing that
    ''' box so the user sees which one to fill.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        PlaySoundEffect_Click()
        If txt_Car_New_Vin.Text = "" Then
            msg_error("กรุณกรอกข้อมูล  หมายเลขตัวถังรถยนต์ !", "ผิดพลาด")
            txt_Car_New_Vin.Focus()
            Exit Sub
        ElseIf txt_Car_New_EngNo.Text = "" Then
            msg_error("กรุณกรอกข้อมูล  หมายเลขเครื่องยนต์ !", "ผิดพลาด")
            txt_Car_New_EngNo.Focus()
            Exit Sub
        ElseIf txt_Car_New_RegNo.Text = "" Then
            msg_error("กรุณกรอกข้อมูล หมายเลขทะเบียน !", "ผิดพลาด")
            txt_Car_New_RegNo.Focus()
            Exit Sub
        ElseIf Comb_Car_New_Brand.Text = "" Then
            msg_error("กรุณกรอกข้อมูล ยี่ห้อรถยนต์ !", "ผิดพลาด")
            Comb_Car_New_Brand.Focus()
            Exit Sub
        ElseIf Comb_Car_New_Model.Text = "" Then
            msg_error("กรุณกรอกข้อมูล รุ่นรถยนต์ !", "ผิดพลาด")
            Comb_Car_New_Model.Focus()
            Exit Sub
        ElseIf Comb_Car_New_Color.Text = "" Then
            msg_error("กรุณกรอกข้อมูล สีรถยนต์ !", "ผิดพลาด")
            Comb_Car_New_Color.Focus()
            Exit Sub
        End If

        ' A blank year is replaced by "-" rather than rejected. The replacement is written into
        ' the combo itself, so it stays visible even if the customer check below stops the save.
        If Comb_Car_New_Year.Text = "" Then Comb_Car_New_Year.Text = "-"
        ' Typing into txt_Cus_New_ID is blocked by its KeyPress handler, so this check asks the
        ' user to pick a customer rather than type one.
        If txt_Cus_New_ID.Text = "" Then
            msg_error("กรุณเลือกข้อมูลลูกค้า (ผู้ใช้รถยนต์) !", "ผิดพลาด")
            txt_Cus_New_ID.Focus()
            Exit Sub
        End If

        insert_into_tb_Car()

        ' Runs whether the insert succeeded, failed or was cancelled, because insert_into_tb_Car
        ' returns nothing to test.
        frm_Car.Search_Data()

    End Sub
    ''' <summary>
    ''' Rejects duplicates before anything else: a VIN or registration number already present in
    ''' tb_Car stops the insert before the confirmation prompt.
    ''' </summary>
    Private Sub insert_into_tb_Car()
        ' Single quotes are doubled so the value stays inside the string literal; for example,
        ' O'Neil becomes O''Neil in the query text.
        Sql = "select count (*) from tb_Car where Car_Vin='" & Replace(txt_Car_New_Vin.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_error("หมายเลขตัวถังนี้มีอยู่แล้ว คุณไม่สามารถเพิ่มหมายเลขซ้ำกันได้ !", "ผิดพลาด")
            txt_Car_New_Vin.Focus()
            Exit Sub
        End If
        Sql = "select count (*) from tb_Car where Car_RegNo='" & Replace(txt_Car_New_RegNo.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_error("หมายเลขทะเบียนนี้มีอยู่แล้ว คุณไม่สามารถเพิ่มหมายเลขซ้ำกันได้ !", "ผิดพลาด")
            txt_Car_New_RegNo.Focus()
            Exit Sub
        End If

        ' IsNumeric is False for empty text, so a blank box stops here rather than reaching CDbl.
        If Not IsNumeric(Txt_Persen_Sen.Text) Then
            msg_error("กรุณกรอกข้อมูลเป็นตัวเลข !", "ผิดพลาด")
            Txt_Persen_Sen.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Txt_Persen_Recive.Text) Then
            msg_error("กรุณกรอกข้อมูลเป็นตัวเลข !", "ผิดพลาด")
            Txt_Persen_Recive.Focus()
            Exit Sub
        End If

        ' Only a No answer cancels; any other result from confirm goes on to the insert.
        If confirm("คุณต้องการเพิ่มการ์ดข้อมูลรถยนต์ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Cursor.Current = Cursors.WaitCursor
        connect()

        ' The insert names no columns, so the twenty parameters must follow the column order of
        ' tb_Car exactly. Adding or reordering a column in that table changes which value lands
        ' where.
        Sql = "insert into tb_Car " &
             "values(@Car_Date,@Car_Vin,@Car_EngNo,@Car_RegNo,@Car_Bran,@Car_Model,@Car_Color,@Car_Year,@Cus_ID,@Cus_Name,@Car_Remark,@Persen_Sen,@Persen_Recive,@Weight,@Tweight,@Car_Type,@Date_Car,@Car_Status,@Car_Date_Status,@Car_Price_Status)"

        ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value selects
        ' Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' Car_Date records the day of entry from the clock, whereas Date_Car and Car_Date_Status
        ' take the values of the two pickers.
        Dim d As String = Format(Date.Now, "yyyy-MM-dd")
        cmd.Parameters.AddWithValue("Car_Date", GetdateStart(d))
        cmd.Parameters.AddWithValue("Car_Vin", txt_Car_New_Vin.Text)
        cmd.Parameters.AddWithValue("Car_EngNo", txt_Car_New_EngNo.Text)
        cmd.Parameters.AddWithValue("Car_RegNo", txt_Car_New_RegNo.Text)
        cmd.Parameters.AddWithValue("Car_Bran", Comb_Car_New_Brand.Text)
        cmd.Parameters.AddWithValue("Car_Model", Comb_Car_New_Model.Text)
        cmd.Parameters.AddWithValue("Car_Color", Comb_Car_New_Color.Text)
        cmd.Parameters.AddWithValue("Car_Year", Comb_Car_New_Year.Text)
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_New_ID.Text)
        cmd.Parameters.AddWithValue("Cus_Name", txt_Cus_New_Name.Text)
        cmd.Parameters.AddWithValue("Car_Remark", txt_Car_New_Remark.Text)

        ' CDbl throws on empty or non-numeric text. Both boxes are checked for a number before the
        ' user is asked to confirm.
        cmd.Parameters.AddWithValue("Persen_Sen", CDbl(Txt_Persen_Sen.Text))
        cmd.Parameters.AddWithValue("Persen_Recive", CDbl(Txt_Persen_Recive.Text))
        ' Weight and Tweight go in as the raw text of their boxes, unlike the CDbl-converted
        ' fields. The ToString result on the returned parameter is not kept.
        cmd.Parameters.AddWithValue("Weight", txt_Car_Weight.Text).ToString()
        cmd.Parameters.AddWithValue("Tweight", txt_Car_TWeight.Text).ToString()
        cmd.Parameters.AddWithValue("Car_Type", Comb_Car_Type_Fuel.Text)
        cmd.Parameters.AddWithValue("Date_Car", GetdateStart(DateTimePicker1.Value))

        cmd.Parameters.AddWithValue("Car_Status", Txt_Status.Text)
        cmd.Parameters.AddWithValue("Car_Date_Status", GetdateStart(DateTimePicker2_Status.Value))
        ' Txt_Price_Status is not checked with IsNumeric. It relies on holding a number, which
        ' Clear_Texbox seeds as "0".
        cmd.Parameters.AddWithValue("Car_Price_Status", CDbl(Txt_Price_Status.Text))

        ' ExecuteNonQuery returns the number of rows affected, so 0 means no row was written. The
        ' cursor is set back to default in both branches before the message box opens.
        If cmd.ExecuteNonQuery() = 0 Then
            Cursor.Current = Cursors.Default
            msg_error("ไม่สามารถ insert into tb_Car ได้ !", "ผิดพลาด")
        Else
            Cursor.Current = Cursors.Default
            msg_ok("เพิ่มรายการรถยนต์ สำเร็จ", "สำเร็จ")
            Clear_Texbox()

            ' After a successful insert the input lists are reloaded, each with its own query
            ' assigned to Sql just before the call.
            Sql = "select Car_Bran from tb_Car_Bran"
            cmd_excuteComboBoxAndListBox(Comb_Car_New_Brand)

            Sql = "select Car_Model from tb_Car_Model"
            cmd_excuteComboBoxAndListBox(Comb_Car_New_Model)

            Sql = "select Car_Color from tb_Car_Color"
            cmd_excuteComboBoxAndListBox(Comb_Car_New_Color)

            ' Txt_Status is emptied and then refilled from the distinct Car_Status values in
            ' tb_Car, so a status first used by this car now appears. The other three lists are
            ' reloaded here without clearing.
            Txt_Status.Items.Clear()
            Sql = "select Distinct Car_Status from tb_Car"
            cmd_excuteComboBoxAndListBox(Txt_Status)

        End If

    End Sub

    ''' <summary>
    ''' Applies the same required-field checks as btn_Save_Click, in the same order, before calling
    ''' Update_tb_Car.
    ''' </summary>
    Private Sub btn_Update_Click(sender As Object, e As EventArgs) Handles btn_Update.Click
        PlaySoundEffect_Click()
        If txt_Car_New_Vin.Text = "" Then
            msg_error("กรุณกรอกข้อมูล  หมายเลขตัวถังรถยนต์ !", "ผิดพลาด")
            txt_Car_New_Vin.Focus()
            Exit Sub
        ElseIf txt_Car_New_EngNo.Text = "" Then
            msg_error("กรุณกรอกข้อมูล  หมายเลขเครื่องยนต์ !", "ผิดพลาด")
            txt_Car_New_EngNo.Focus()
            Exit Sub
        ElseIf txt_Car_New_RegNo.Text = "" Then
            msg_error("กรุณกรอกข้อมูล หมายเลขทะเบียน !", "ผิดพลาด")
            txt_Car_New_RegNo.Focus()
            Exit Sub
        ElseIf Comb_Car_New_Brand.Text = "" Then
            msg_error("กรุณกรอกข้อมูล ยี่ห้อรถยนต์ !", "ผิดพลาด")
            Comb_Car_New_Brand.Focus()
            Exit Sub
        ElseIf Comb_Car_New_Model.Text = "" Then
            msg_error("กรุณกรอกข้อมูล รุ่นรถยนต์ !", "ผิดพลาด")
            Comb_Car_New_Model.Focus()
            Exit Sub
        ElseIf Comb_Car_New_Color.Text = "" Then
            msg_error("กรุณกรอกข้อมูล สีรถยนต์ !", "ผิดพลาด")
            Comb_Car_New_Color.Focus()
            Exit Sub
        End If

        If Comb_Car_New_Year.Text = "" Then Comb_Car_New_Year.Text = "-"
        If txt_Cus_New_ID.Text = "" Then
            msg_error("กรุณเลือกข้อมูลลูกค้า (ผู้ใช้รถยนต์) !", "ผิดพลาด")
            txt_Cus_New_ID.Focus()
            Exit Sub
        End If

        Update_tb_Car()

        frm_Car.Search_Data()

    End Sub
    ''' <summary>
    ''' Makes no duplicate check, unlike the insert path. The row is found by Car_Vin, which the
    ''' statement never changes, so the VIN acts as the key and only the other columns are
    ''' overwritten.
    ''' </summary>
    Private Sub Update_tb_Car()

        If Not IsNumeric(Txt_Persen_Sen.Text) Then
            msg_error("กรุณกรอกข้อมูลเป็นตัวเลข !", "ผิดพลาด")
            Txt_Persen_Sen.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Txt_Persen_Recive.Text) Then
            msg_error("กรุณกรอกข้อมูลเป็นตัวเลข !", "ผิดพลาด")
            Txt_Persen_Recive.Focus()
            Exit Sub
        End If

        If confirm("คุณต้องการ Update การ์ดข้อมูลรถยนต์ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ' If no row matches the entered VIN, nothing is updated and ExecuteNonQuery returns 0,
        ' which leads to the error branch below.
        Sql = "Update tb_Car Set Car_EngNo=@Car_EngNo,Car_RegNo=@Car_RegNo,Car_Bran=@Car_Bran," &
                "Car_Model=@Car_Model,Car_Color=@Car_Color,Car_Year=@Car_Year,Cus_ID=@Cus_ID,Cus_Name=@Cus_Name,Car_Remark=@Car_Remark,Persen_Sen=@Persen_Sen,Persen_Recive=@Persen_Recive," &
                "Weight=@Weight,TWeight=@TWeight,Car_Type=@Car_Type,Date_Car=@Date_Car, Car_Status=@Car_Status, Car_Date_Status=@Car_Date_Status, Car_Price_Status=@Car_Price_Status" &
                " Where Car_Vin=@Car_Vin"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        Dim d As String = Format(Date.Now, "yyyy-MM-dd")
        cmd.Parameters.AddWithValue("Car_Date", GetdateStart(d))
        cmd.Parameters.AddWithValue("Car_EngNo", txt_Car_New_EngNo.Text)
        cmd.Parameters.AddWithValue("Car_RegNo", txt_Car_New_RegNo.Text)
        cmd.Parameters.AddWithValue("Car_Bran", Comb_Car_New_Brand.Text)
        cmd.Parameters.AddWithValue("Car_Model", Comb_Car_New_Model.Text)
        cmd.Parameters.AddWithValue("Car_Color", Comb_Car_New_Color.Text)
        cmd.Parameters.AddWithValue("Car_Year", Comb_Car_New_Year.Text)
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_New_ID.Text)
        cmd.Parameters.AddWithValue("Cus_Name", txt_Cus_New_Name.Text)
        cmd.Parameters.AddWithValue("Car_Remark", txt_Car_New_Remark.Text)
        cmd.Parameters.AddWithValue("Persen_Sen", CDbl(Txt_Persen_Sen.Text))
        cmd.Parameters.AddWithValue("Persen_Recive", CDbl(Txt_Persen_Recive.Text))
        ' Car_Vin is used only by the Where clause.
        cmd.Parameters.AddWithValue("Car_Vin", txt_Car_New_Vin.Text)
        cmd.Parameters.AddWithValue("Weight", txt_Car_Weight.Text).ToString()
        cmd.Parameters.AddWithValue("Tweight", txt_Car_TWeight.Text).ToString()
        cmd.Parameters.AddWithValue("Car_Type", Comb_Car_Type_Fuel.Text)
        cmd.Parameters.AddWithValue("Date_Car", GetdateStart(DateTimePicker1.Value))

        cmd.Parameters.AddWithValue("Car_Status", Txt_Status.Text)
        cmd.Parameters.AddWithValue("Car_Date_Status", GetdateStart(DateTimePicker2_Status.Value))
        cmd.Parameters.AddWithValue("Car_Price_Status", CDbl(Txt_Price_Status.Text))

        ' Rows affected decides the branch, as in the insert worker; the cursor is reset before
        ' either message box opens.
        If cmd.ExecuteNonQuery() = 0 Then
            Cursor.Current = Cursors.Default
            msg_error("ไม่สามารถ Update tb_Car ได้ !", "ผิดพลาด")
        Else
            Cursor.Current = Cursors.Default
            msg_ok("Update รายการรถยนต์ สำเร็จ", "สำเร็จ")
            Clear_Texbox()

            ' On success the form closes, whereas after an insert it stays open for the next car.
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Selecting all on click lets a new value replace the old one in a single typing pass; the
    ''' four handlers below do the same for their boxes.
    ''' </summary>
    Private Sub txt_Car_New_Vin_Click(sender As Object, e As EventArgs) Handles txt_Car_New_Vin.Click
        txt_Car_New_Vin.SelectAll()
    End Sub


    Private Sub txt_Car_New_EngNo_Click(sender As Object, e As EventArgs) Handles txt_Car_New_EngNo.Click
        txt_Car_New_EngNo.SelectAll()
    End Sub

    Private Sub txt_Car_New_RegNo_Click(sender As Object, e As EventArgs) Handles txt_Car_New_RegNo.Click
        txt_Car_New_RegNo.SelectAll()
    End Sub

    Private Sub Txt_Persen_Sen_Click(sender As Object, e As EventArgs) Handles Txt_Persen_Sen.Click
        Txt_Persen_Sen.SelectAll()
    End Sub

    Private Sub Txt_Persen_Recive_Click(sender As Object, e As EventArgs) Handles Txt_Persen_Recive.Click
        Txt_Persen_Recive.SelectAll()
    End Sub

    ''' <summary>
    ''' Marking every key press as handled stops typed keys from editing the customer ID, so the
    ''' required-customer checks depend on the value being set some other way.
    ''' </summary>
    Private Sub txt_Cus_New_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_New_ID.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Copies the chosen status into the group box caption, in parentheses after a fixed label, so
    ''' the caption follows each change of selection.
    ''' </summary>
    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Status.SelectedIndexChanged
        GroupBox1_Car_Status.Text = "สถานะของรถ ( " & Txt_Status.Text & " )"
    End Sub
End Class
