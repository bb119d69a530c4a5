' A form that lists, adds, edits and deletes follow-up records for the one interested-customer
' entry whose key is in Lbl_IR_ID, and also writes that customer's own fields back when a
' follow-up is saved. Load sets button access by division, styles the grid and fills it, so
' Lbl_IR_ID needs to hold the key before the form is shown. Clicking a grid row loads that record
' into the editors and switches btn_Save to its edit caption, and Clear_TextBox switches it back
' to the add caption. btn_Save_Click reads that caption to choose between Insert_into and
' Update_Table. Each of those writes the detail row, then calls Update_TB_Home_Interested, then
' reloads this grid and the list form when that form is visible.
Imports System.Data.SqlClient
Public Class frm_interested_Follo
    ''' <summary>
    ''' Key of the detail row last clicked in the grid. Btn_Delete refuses to run while it is empty,
    ''' and it keeps its value until another row is clicked.
    ''' </summary>
    Dim RowsID As String
    ''' <summary>
    ''' Detail text of that same clicked row, shown in the delete confirmation so the user can see
    ''' which record goes.
    ''' </summary>
    Dim Follo_Detail As String

    Private Sub frm_interested_Follo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Only these two Division values enable the status editor and the three default-list
        ' buttons; every other division gets all four disabled.
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            btn_edit_status.Enabled = True
            btn_homeType_ad.Enabled = True
            btn_ad_Occupation.Enabled = True
            btn_ad_Appointment.Enabled = True
        Else
            btn_edit_status.Enabled = False
            btn_homeType_ad.Enabled = False
            btn_ad_Occupation.Enabled = False
            btn_ad_Appointment.Enabled = False
        End If

        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

        End With

        Get_Data_To_GridView1()

        btn_history_old.Visible = False
        ' Counts transferred follow-up rows joined to this customer's key. The old-history button
        ' is shown only when at least one such row exists.
        M_cd.Sql = "SELECT COUNT(*) FROM TB_Home_Interested_Tracking_Transfer f 
            INNER JOIN TB_Home_Interested_Detail_Transfer d ON f.InterestedID=d.IR_ID
            WHERE IR_ID='" & Lbl_IR_ID.Text.Replace("'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then btn_history_old.Visible = True
    End Sub
    ''' <summary>
    ''' Not called from within this form. The status list comes from the distinct statuses already
    ''' stored in detail rows. The other three lists take up to 50 names each, in name order, from
    ''' the default table filtered by group_name.
    ''' </summary>
    Friend Sub comboDefault_select()
        '---------Combo_Status-----------
        M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Status)
        '---------Combo_home_type-----------
        M_cd.Sql = "select top(50) name_select from TB_Home_Interested_dataDefault where group_name='ประเภทบ้าน' order by name_select"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_home_type)
        '---------Combo_Occupation-----------
        M_cd.Sql = "select top(50) name_select from TB_Home_Interested_dataDefault where group_name='อาชีพ' order by name_select"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Occupation)
        '---------Combo_Appointment-----------
        M_cd.Sql = "select top(50) name_select from TB_Home_Interested_dataDefault where group_name='นัดหมาย' order by name_select"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Appointment)
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_TextBox()
    End Sub
    ''' <summary>
    ''' Returning btn_Save to the add caption in blue is what puts btn_Save_Click back into insert
    ''' mode. Both date pickers reset to today.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Detail.Text = ""
        Combo_Status.Text = ""
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        ' The empty item lets the user pick "no appointment", and the Contains check stops
        ' repeated clears from adding duplicate blanks. Setting the text to empty also hides the
        ' appointment date through Combo_Appointment_TextChanged.
        If Not Combo_Appointment.Items.Contains("") Then Combo_Appointment.Items.Add("")
        Combo_Appointment.Text = ""

        DateTimePicker1.Value = Today
        DateTime_Appointment.Value = Today
    End Sub
    ''' <summary>
    ''' Clearing on close means the next time the form is shown it starts in add mode, not in edit
    ''' mode on the last clicked record.
    ''' </summary>
    Private Sub frm_interested_Follo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Clear_TextBox()
    End Sub
    ''' <summary>
    ''' Checks run in order: detail not empty, status not empty, detail at most 500 characters,
    ''' income numeric, and, only when an appointment is chosen, an appointment date strictly after
    ''' today. A date of today is rejected and tomorrow passes. A caption other than the two known
    ''' ones saves nothing.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        '---------ตรวจสอบก่อน บันทึก---------------
        If Txt_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุรายละเอียด !", "แจ้งเตือน")
            Txt_Detail.Focus()
            Exit Sub
        End If
        If Combo_Status.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ สถานะติดตามครั้งนื้ !", "แจ้งเตือน")
            Combo_Status.Focus()
            Exit Sub
        End If
        ' Len counts characters, so 500 passes and 501 stops here. The empty case was already
        ' caught above.
        If Len(Txt_Detail.Text) > 500 Then
            M_cd.msg_confirm("ช่องรายละเอียดมีจำนวนอักษรเกินความจุ ! 

รับได้ไม่เกิน(500)ตัวอักษร ", "แจ้งเตือน")
            Txt_Detail.Focus()
            Exit Sub
        End If
        ' Income is not part of the detail row, but Update_TB_Home_Interested converts it with
        ' CDbl after the detail write. Checking it here stops a bad value before anything is
        ' written.
        If IsNumeric(Txt_Income.Text) = False Then
            M_cd.msg_confirm("กรุณาระบุ รายได้เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Income.Focus()
            Exit Sub
        End If
        ' With no appointment chosen, the date is not checked, yet the hidden picker's value is
        ' still written with the record.
        If String.IsNullOrEmpty(Combo_Appointment.Text) = False Then
            If Not DateTime_Appointment.Value.Date > Date.Today Then
                M_cd.msg_confirm("กรุณาระบุวันที่นัดหมายให้เป็นวันถัดไป !", "แจ้งเตือน")
                DateTime_Appointment.Focus()
                Exit Sub
            End If
        End If

        If btn_Save.Text = "บันทึกข้อมูล" Then
            If M_cd.confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Insert_into()


        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Update_Table()

        End If
    End Sub
    ''' <summary>
    ''' On leaving the field, a valid number is reformatted with separators and two decimals, e.g.
    ''' 25000 becomes 25,000.00. IsNumeric still accepts that text on the next check. Invalid text
    ''' keeps focus in the field.
    ''' </summary>
    Private Sub Txt_Income_Leave(sender As Object, e As EventArgs) Handles Txt_Income.Leave
        If IsNumeric(Txt_Income.Text) = False Then
            M_cd.msg_confirm("กรุณาระบุ รายได้เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Income.Focus()
            Exit Sub
        Else
            Dim number As Double = Txt_Income.Text
            Txt_Income.Text = number.ToString("#,##0.00")

        End If

    End Sub
    ''' <summary>
    ''' Inserts a new detail row for the current customer. When ExecuteNonQuery reports zero rows,
    ''' it shows a message and stops without refreshing anything. On success it updates the customer
    ''' row, refreshes the list form if visible, reloads this grid and clears back to add mode.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor

        M_cd.connect()
        M_cd.Sql = "insert into TB_Home_Interested_Detail (IR_ID,Follo_Date,Follo_Detail,Follo_Status,Follo_Appointment,Follo_Appointment_date) values(@IR_ID,@Follo_Date,@Follo_Detail,@Follo_Status,@Follo_Appointment,@Follo_Appointment_date)"
        ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value selects
        ' Cn2. The same rule repeats in every write below.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()
        ' IR_ID links the follow-up to the customer row whose Rows_ID has this value, matching the
        ' join in Get_Data_To_GridView1.
        M_cd.cmd.Parameters.AddWithValue("IR_ID", Lbl_IR_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Follo_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString()
        M_cd.cmd.Parameters.AddWithValue("Follo_Detail", Txt_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("Follo_Status", Combo_Status.Text)
        ' With no appointment this stores an empty string, and the grid then leaves the
        ' appointment columns blank for that row.
        M_cd.cmd.Parameters.AddWithValue("Follo_Appointment", Combo_Appointment.Text)
        M_cd.cmd.Parameters.AddWithValue("Follo_Appointment_date", M_gn.GetdateStart(DateTime_Appointment.Value))

        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' Runs only after the detail write succeeded. Its own failure shows a message but does
            ' not undo the detail row, and the success message below still appears.
            Update_TB_Home_Interested()
            If frm_interested_in_Home_List_ALL.Visible = True Then
                frm_interested_in_Home_List_ALL.Get_Data_To_GridView1()
            End If

            Get_Data_To_GridView1()
            M_cd.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
        End If

    End Sub
    ''' <summary>
    ''' Writes nickname, project group, age, occupation, income and home type into the
    ''' TB_Home_Interested row keyed by Lbl_IR_ID. Any exception is caught and shown here, and
    ''' nothing is returned, so callers carry on regardless.
    ''' </summary>
    Private Sub Update_TB_Home_Interested()
        Try
            M_cd.connect()
            M_cd.Sql = "Update TB_Home_Interested Set 
                IR_Nic_Name=@IR_Nic_Name,
                IR_GroupName=@IR_GroupName,
                IR_Age=@IR_Age,
                IR_Occupation=@IR_Occupation,
                IR_Income=@IR_Income,
                IR_Home_Type=@IR_Home_Type
                Where Rows_ID=@Rows_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("IR_Nic_Name", Txt_Nic_Name.Text)
            M_cd.cmd.Parameters.AddWithValue("IR_GroupName", Combo_Project_Name.Text)
            M_cd.cmd.Parameters.AddWithValue("IR_Age", Txt_Age.Text)
            M_cd.cmd.Parameters.AddWithValue("IR_Occupation", Combo_Occupation.Text)
            M_cd.cmd.Parameters.AddWithValue("IR_Home_Type", Combo_home_type.Text)
            ' CDbl parses the text as the Leave handler formatted it, so 25,000.00 is stored as
            ' 25000.
            M_cd.cmd.Parameters.AddWithValue("IR_Income", CDbl(Txt_Income.Text))
            M_cd.cmd.Parameters.AddWithValue("Rows_ID", Lbl_IR_ID.Text)
            If M_cd.cmd.ExecuteNonQuery() = 0 Then
                M_cd.msg_confirm("Update TB_Home_Interested ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด Update TB_Home_Interested !", "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as Insert_into, but it rewrites the detail row selected by the last grid click.
    ''' IR_ID is left unchanged, so the record stays with its customer.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "UPDATE TB_Home_Interested_Detail SET Follo_Date=@Follo_Date,Follo_Detail=@Follo_Detail,Follo_Status=@Follo_Status,Follo_Appointment=@Follo_Appointment,Follo_Appointment_date=@Follo_Appointment_date Where RowsID=@RowsID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        ' Lbl_Rows_ID is set only by the grid cell click. Edit mode is reached through that same
        ' click, so the key matches the record being edited.
        M_cd.cmd.Parameters.AddWithValue("RowsID", Lbl_Rows_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Follo_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString()
        M_cd.cmd.Parameters.AddWithValue("Follo_Detail", Txt_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("Follo_Status", Combo_Status.Text)
        M_cd.cmd.Parameters.AddWithValue("Follo_Appointment", Combo_Appointment.Text)
        M_cd.cmd.Parameters.AddWithValue("Follo_Appointment_date", M_gn.GetdateStart(DateTime_Appointment.Value))

        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("อัพเดทข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            Update_TB_Home_Interested()
            If frm_interested_in_Home_List_ALL.Visible = True Then
                frm_interested_in_Home_List_ALL.Get_Data_To_GridView1()
            End If

            Get_Data_To_GridView1()
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

        End If

    End Sub
    Friend Sub Get_Data_To_GridView1()
        ' Loads every follow-up for this customer, newest first. Dates are formatted in SQL with
        ' the TH culture. The inner joins drop rows whose customer or user account has no match.
        M_cd.Sql = String.Format("select 
	        IRD.RowsID, IRD.IR_ID,Format(IRD.Follo_Date,'dd MMM yy','TH')as Follo_DateTH ,
	        IRD.Follo_Detail,IRD.Follo_Status, IRD.Follo_Appointment,
	        Format(IRD.Follo_Appointment_date,'dd MMM yy','TH')as Follo_Appointment_dateTH,
	        IRD.Follo_LinePost, (us.FirstName+''+us.LastName)as EM_Name , 
	        IR.IR_Nic_Name, IR.IR_Contact 
        from TB_Home_Interested_Detail IRD 
        inner join TB_Home_Interested IR ON IRD.IR_ID=IR.Rows_ID 
        inner join tb_User_Account us ON IR.IR_user_id=us.user_id
        Where IRD.IR_ID='" & Lbl_IR_ID.Text.Replace("'", "''") & "' 
        ORDER BY IRD.Follo_Date DESC")

        Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
        With DataGridView1
            ' Column 1 holds the hidden RowsID that the cell click reads back; column 2 gets a
            ' running number starting at 1.
            .Columns(1).Visible = False
            ' The grid is unbound, so old rows are cleared before the refill by index.
            .Rows().Clear()
            For R = 0 To DT.Rows.Count - 1
                .Rows.Add()
                .Rows(R).Height = 28
                .Rows(R).Cells(1).Value = DT.Rows(R).Item("RowsID").ToString
                .Rows(R).Cells(2).Value = R + 1
                .Rows(R).Cells(3).Value = DT.Rows(R).Item("Follo_DateTH").ToString
                .Rows(R).Cells(4).Value = DT.Rows(R).Item("Follo_Detail").ToString
                .Rows(R).Cells(5).Value = DT.Rows(R).Item("Follo_Status").ToString
                ' Appointment date, type and LinePost are filled only when the appointment text is
                ' neither null nor empty, so rows without one leave cells 6 to 8 blank.
                If IsDBNull(DT.Rows(R).Item("Follo_Appointment")) = False AndAlso String.IsNullOrEmpty(DT.Rows(R).Item("Follo_Appointment").ToString) = False Then
                    .Rows(R).Cells(6).Value = DT.Rows(R).Item("Follo_Appointment_dateTH").ToString
                    .Rows(R).Cells(7).Value = DT.Rows(R).Item("Follo_Appointment").ToString
                    .Rows(R).Cells(8).Value = DT.Rows(R).Item("Follo_LinePost").ToString
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' Any data cell (the header row has index -1) re-reads the full record by the hidden RowsID in
    ''' cell 1 and fills the editors. It also stores the key and detail for delete and switches
    ''' btn_Save to red edit mode. If the row no longer exists, DT.Rows(0) throws and the catch
    ''' shows the message.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.ColumnIndex < DataGridView1.Columns.Count Then
                M_cd.Sql = String.Format("select 
	                IRD.RowsID, IRD.IR_ID,IRD.Follo_Date,
	                IRD.Follo_Detail,IRD.Follo_Status, 
	                IRD.Follo_Appointment,IRD.Follo_Appointment_date,
	                (us.FirstName+''+us.LastName)as EM_Name ,
	                IR.IR_Nic_Name, 
	                IR.IR_Contact, IR.IR_GroupName,IR.IR_Remark 
                from TB_Home_Interested_Detail IRD 
                inner join TB_Home_Interested IR ON IRD.IR_ID=IR.Rows_ID 
                inner join tb_User_Account us ON IR.IR_user_id =us.user_id
                Where IRD.RowsID='" & Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(1).Value).Replace("'", "''") & "'")
                Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
                DateTimePicker1.Value = DT.Rows(0).Item("Follo_Date").ToString
                Txt_Detail.Text = DT.Rows(0).Item("Follo_Detail").ToString
                Combo_Status.Text = DT.Rows(0).Item("Follo_Status").ToString
                Lbl_Rows_ID.Text = DT.Rows(0).Item("RowsID").ToString
                RowsID = DT.Rows(0).Item("RowsID").ToString
                Follo_Detail = DT.Rows(0).Item("Follo_Detail").ToString

                Combo_Appointment.Text = DT.Rows(0).Item("Follo_Appointment").ToString
                ' When the stored appointment date is null or empty, the picker keeps whatever
                ' value it already had.
                If IsDBNull(DT.Rows(0).Item("Follo_Appointment_date")) = False AndAlso String.IsNullOrEmpty(DT.Rows(0).Item("Follo_Appointment_date").ToString) = False Then
                    DateTime_Appointment.Value = Convert.ToDateTime(DT.Rows(0).Item("Follo_Appointment_date").ToString)
                End If

                btn_Save.Text = "แก้ไขข้อมูล"
                btn_Save.ForeColor = Color.Red

                ' Clicking in the column whose header is "..." also opens the context menu at the
                ' screen position of the mouse.
                If DataGridView1.Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim p As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(p)
                End If
            End If
        Catch ex As Exception
            M_cd.msg_confirm(ex.Message & "", "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' An empty appointment hides the date label and picker, and any chosen appointment shows them
    ''' again.
    ''' </summary>
    Private Sub Combo_Appointment_TextChanged(sender As Object, e As EventArgs) Handles Combo_Appointment.TextChanged
        If Combo_Appointment.Text = "" Then
            Lbl_DateTime_Appointment.Visible = False
            DateTime_Appointment.Visible = False
        Else
            Lbl_DateTime_Appointment.Visible = True
            DateTime_Appointment.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Typed keys reach the status combo only for the three listed divisions or the listed
    ''' Classified value. Everyone else has each key swallowed, so they cannot type a new status.
    ''' </summary>
    Private Sub Combo_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status.KeyPress
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Or M_permiss.Division = "ผู้จัดการ" Or M_permiss.Classified = "หัวหน้าควบคุมงาน" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Needs a row clicked first. The editors are cleared before the delete, so the form returns to
    ''' add mode whether or not the delete succeeds. Unlike insert and update, it does not touch the
    ''' customer row or refresh the list form.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If String.IsNullOrEmpty(RowsID) = True Then
            M_cd.msg_confirm("ไม่พบ Rowsid !", "แจ้งเตือน")
            Exit Sub
        End If
        If M_cd.confirm("คุณต้องการลบข้อมูล   " & Follo_Detail & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Clear_TextBox()

        M_cd.Sql = "delete FROM TB_Home_Interested_Detail Where RowsID='" & RowsID.Replace("'", "''") & "'"
        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If
        M_gn.PlaySoundEffect_Delete()
        Get_Data_To_GridView1()
        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub
    ''' <summary>
    ''' All three picker buttons open the same dialog modally; only the title text they set differs.
    ''' </summary>
    Private Sub btn_type_ad_Click(sender As Object, e As EventArgs) Handles btn_homeType_ad.Click
        With frm_interrested_dataDfault_select
            .Lbl_Title.Text = "รายชื่อประเภทบ้าน"
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_ad_Occupation_Click(sender As Object, e As EventArgs) Handles btn_ad_Occupation.Click
        With frm_interrested_dataDfault_select
            .Lbl_Title.Text = "รายชื่ออาชีพ"
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_ad_Appointment_Click(sender As Object, e As EventArgs) Handles btn_ad_Appointment.Click
        With frm_interrested_dataDfault_select
            .Lbl_Title.Text = "รายชื่อนัดหมาย"
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_edit_status_Click(sender As Object, e As EventArgs) Handles btn_edit_status.Click
        frm_interested_edit_status.ShowDialog()
    End Sub
    ''' <summary>
    ''' Fills the history form's grid with this customer's transferred follow-ups, oldest first,
    ''' then shows that form without blocking this one. Rows are cleared first, so repeated clicks
    ''' do not append duplicates.
    ''' </summary>
    Private Sub btn_history_old_Click(sender As Object, e As EventArgs) Handles btn_history_old.Click
        With frm_frm_interested_Follo_history_old
            M_cd.Sql = String.Format("
              SELECT 
                f.InterestedID,
                f.FromUser,
                f.ToUser,
                d.Follo_Date,
                FORMAT(d.Follo_Date,'dd MMM yy','TH')AS Follo_DateTH,
                d.Follo_Detail,
                d.Follo_Status
              FROM TB_Home_Interested_Tracking_Transfer f 
              INNER JOIN TB_Home_Interested_Detail_Transfer d ON f.InterestedID=d.IR_ID
              WHERE IR_ID='" & Lbl_IR_ID.Text.Replace("'", "''") & "' 
              ORDER BY Follo_Date")

            Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
            With .DataGridView1
                .Rows().Clear()

                If DT.Rows.Count > 0 Then
                    For R = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        .Rows(R).Height = 30
                        .Rows(R).Cells(0).Value = R + 1
                        .Rows(R).Cells(1).Value = DT.Rows(R).Item("Follo_DateTH").ToString
                        .Rows(R).Cells(2).Value = DT.Rows(R).Item("Follo_Detail").ToString
                        .Rows(R).Cells(3).Value = DT.Rows(R).Item("Follo_Status").ToString
                    Next
                End If

            End With

            ' A minimized window is restored before showing it, so Show and Activate make it
            ' visible again.
            If .WindowState = FormWindowState.Minimized Then
                .WindowState = FormWindowState.Normal
            End If
            ' TopMost keeps the non-modal history window above this form while both are open.
            .TopMost = True
            .Show()
            .BringToFront()
            .Activate()
        End With
    End Sub
End Class
