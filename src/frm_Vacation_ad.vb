' Manages leave records in TB_Work_Vacation through an editor and a grid: the user picks
' supervisor, employee, date range, type, detail, status and remark, and the grid lists the
' records whose start date matches DateTimePicker1. Reset_Text refills the combo lists from the
' database and reloads the grid through Get_dt_Datagridview. Clicking a grid row loads that record
' and switches Btn_Save into edit mode, so the same button either inserts one row per day of the
' range or updates the row with that Rows_id. After a successful insert the form offers a LINE
' message to the supervisor, shows a report preview and resets. Rows_id and Detail hold the last
' clicked row for update and delete, and permission chk_30 decides which statuses can be chosen,
' whether the name combos are editable and whether deletion is enabled.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frm_Vacation_ad
    Dim Foman_id As String
    Dim Em_id As String
    ''' <summary>
    ''' Key of the record last clicked in the grid, and empty after Reset_Text. Update and delete
    ''' put it in their Where clause with single quotes doubled; it is Friend, so code outside this
    ''' class can read or set it.
    ''' </summary>
    Friend Rows_id As String
    ''' <summary>
    ''' Text of cell 6 of the last clicked row. It is shown only in the delete confirmation.
    ''' </summary>
    Dim Detail As String
    Dim Old_Vacation_date_end As Date
    ''' <summary>
    ''' Inclusive day count set by Btn_Save_Click and read by insert_TB_Work_Vacation, so the insert
    ''' relies on Save computing it first.
    ''' </summary>
    Dim qty_day As Integer

    Private Sub frm_Vacation_ad_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        DateTimePicker1.CustomFormat = "d MMMM yyyy"
        DateTimePicker1.Format = DateTimePickerFormat.Custom

        ' Users holding chk_30 can pick any supervisor or employee and all three statuses;
        ' everyone else is locked to the first status with the name combos disabled.
        If M_permiss.HasPermission("chk_30") = True Then
            Combo_Supervisor_name.Enabled = True
            ComboBox_Em_name.Enabled = True
            ComboBox_Status.Items.Clear()
            ComboBox_Status.Items.Add("ขอลาหยุด")
            ComboBox_Status.Items.Add("รออนุมัติ")
            ComboBox_Status.Items.Add("อนุมัติ")
            ComboBox_Status.Text = "ขอลาหยุด"
        Else
            Combo_Supervisor_name.Enabled = False
            ComboBox_Em_name.Enabled = False
            ComboBox_Status.Items.Clear()
            ComboBox_Status.Items.Add("ขอลาหยุด")
            ComboBox_Status.Text = "ขอลาหยุด"
            ComboBox_Status.Enabled = False
        End If


    End Sub
    ''' <summary>
    ''' Clears the editor before the form hides, and refreshes the calendar form only when it is
    ''' showing.
    ''' </summary>
    Private Sub frm_Work_Plan_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Call Reset_Text()
        If frm_Calendar_Vacation.Visible = True Then frm_Calendar_Vacation.Calendar_Reset_dt()
    End Sub

    Private Sub ComboBox_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Status.SelectedIndexChanged
        ' Only a user-driven change recolours the box, so programmatic Text assignments in
        ' Reset_Text and CellClick leave the colour unchanged.
        If ComboBox_Status.Focused = True Then
            If ComboBox_Status.Text = "ขอลาหยุด" Then
                ComboBox_Status.BackColor = Color.MistyRose
            ElseIf ComboBox_Status.Text = "รออนุมัติ" Then
                ComboBox_Status.BackColor = Color.LemonChiffon
            ElseIf ComboBox_Status.Text = "อนุมัติ" Then
                ComboBox_Status.BackColor = Color.LightGreen

            End If
        End If
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Call Reset_Text()
    End Sub
    ''' <summary>
    ''' Returns the form to insert mode. It refills every combo from the database, defaults the
    ''' names to the current login and reloads the grid, so the grid filter in Get_dt_Datagridview
    ''' sees those defaults.
    ''' </summary>
    Friend Sub Reset_Text()
        Rows_id = ""
        Combo_Supervisor_name.Text = ""
        ComboBox_Em_name.Text = ""
        ComboBox_Type.Text = ""
        txt_Remark.Text = ""
        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
        ' Rebuilds the status list from scratch because CellClick always adds all three statuses,
        ' whatever the permission.
        ComboBox_Status.Items.Clear()
        ComboBox_Status.Items.Add("ขอลาหยุด")
        If M_permiss.HasPermission("chk_30") = True Then
            ComboBox_Status.Items.Add("รออนุมัติ")
            ComboBox_Status.Items.Add("อนุมัติ")
        End If
        ComboBox_Status.Text = "ขอลาหยุด"

        ' Supervisors are the distinct accounts granted permission code 30, listed by full name.
        M_cd.Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName,us.user_id,permiss_code
            from tb_User_Permission_access acc
            inner join tb_User_Account us ON acc.user_id=us.user_id
            where permiss_code='30'
            group by us.user_id,permiss_code,CONCAT_WS(' ', FirstName, LastName) Order by FullName"
        M_cd.cmd_excuteComboBoxAndListBox_Dev(Combo_Supervisor_name)
        ' Set after the list is filled so the default supervisor survives the refill.
        Combo_Supervisor_name.Text = M_permiss.Supervisor_name

        M_cd.Sql = "Select Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Order by FullName ASC"
        M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboBox_Em_name)
        ComboBox_Em_name.Text = M_permiss.Login_Fullname

        M_cd.Sql = "select Distinct V_Type from TB_Work_Vacation Order by V_Type ASC"
        M_cd.cmd_excuteComboBoxAndListBox(ComboBox_Type)

        M_cd.Sql = "select Distinct V_detail from TB_Work_Vacation Order by V_detail ASC"
        M_cd.cmd_excuteComboBoxAndListBox(ComboBox_Detail)
        ComboBox_Detail.Text = ""
        Call Get_dt_Datagridview()
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        ' Inclusive count: a start of 3 Jan and an end of 5 Jan gives DateDiff 2, plus 1 is 3
        ' days. An end before the start gives 0 or less, which is rejected below.
        qty_day = DateDiff(DateInterval.Day, DateTimePicker1.Value, DateTimePicker2.Value) + 1

        If qty_day <= 0 Then
            M_cd.msg_confirm("การระบุถึงวันที่ ไม่ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        If Combo_Supervisor_name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุชื่อ หัวหน้างาน !", "แจ้งเตือน")
            Exit Sub
        End If
        If ComboBox_Em_name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุชื่อ ผู้ลาหยุด !", "แจ้งเตือน")
            Exit Sub
        End If
        If ComboBox_Type.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ ประเภทการลา !", "แจ้งเตือน")
            Exit Sub
        End If
        If ComboBox_Status.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ สถานะการลา !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The button caption is the mode flag. CellClick switches it to the edit caption, and
        ' Reset_Text switches it back.
        If Btn_Save.Text = "บันทึกข้อมูล" Then

            If M_cd.confirm("คุณต้องการบันทึก ( " + ComboBox_Type.Text + " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            insert_TB_Work_Vacation()

        Else

            If M_cd.msg_confirm_YesNo("อัพเดทเป็น ( " + ComboBox_Status.Text + " ) ! " + vbNewLine + vbNewLine + " คุณต้องการอัพเดทใหม่ ใช่หรือไม่ ?", "แจ้งเตือน") = MsgBoxResult.No Then
                Exit Sub

            End If
            Update_TB_Work_Vacation()

        End If

    End Sub

    Private Sub insert_TB_Work_Vacation()

        M_cd.connect()

        ' A one-day request stores a single row. Longer ranges take the loop below.
        If qty_day = 1 Then
            M_cd.Sql = "insert into TB_Work_Vacation (V_supervisor_name,V_em_name,V_Vacation_date,V_Vacation_date_end,V_Type,V_detail,V_Status,V_Remark) values(@V_supervisor_name,@V_em_name,@V_Vacation_date,@V_Vacation_date_end,@V_Type,@V_detail,@V_Status,@V_Remark)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("V_supervisor_name", Combo_Supervisor_name.Text)
            M_cd.cmd.Parameters.AddWithValue("V_em_name", ComboBox_Em_name.Text)
            ' The second argument of AddWithValue is only the initial value, and it is replaced by
            ' the date assigned to Value.
            M_cd.cmd.Parameters.AddWithValue("V_Vacation_date", SqlDbType.Date).Value = DateTimePicker1.Value
            M_cd.cmd.Parameters.AddWithValue("V_Vacation_date_end", SqlDbType.Date).Value = DateTimePicker2.Value
            M_cd.cmd.Parameters.AddWithValue("V_Type", ComboBox_Type.Text)
            M_cd.cmd.Parameters.AddWithValue("V_detail", ComboBox_Detail.Text)
            M_cd.cmd.Parameters.AddWithValue("V_Status", ComboBox_Status.Text)
            M_cd.cmd.Parameters.AddWithValue("V_Remark", txt_Remark.Text)
            ' Zero affected rows counts as failure. On success the grid reloads before the
            ' message, then the LINE notice, the modal preview and finally the reset run in that
            ' order.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Else
                Call Get_dt_Datagridview()
                M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                Call Line_Post_Messege()
                Call Print_Preview()
                Call Reset_Text()
            End If
        Else
            ' One row per day: for 3 to 5 Jan, i = 1, 2, 3 gives start dates 3, 4 and 5 Jan, and
            ' each row keeps 5 Jan as its end date.
            For i As Integer = 1 To qty_day
                M_cd.Sql = "insert into TB_Work_Vacation (V_supervisor_name,V_em_name,V_Vacation_date,V_Vacation_date_end,V_Type,V_detail,V_Status,V_Remark) values(@V_supervisor_name,@V_em_name,@V_Vacation_date,@V_Vacation_date_end,@V_Type,@V_detail,@V_Status,@V_Remark)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("V_supervisor_name", Combo_Supervisor_name.Text)
                M_cd.cmd.Parameters.AddWithValue("V_em_name", ComboBox_Em_name.Text)
                M_cd.cmd.Parameters.AddWithValue("V_Vacation_date", SqlDbType.Date).Value = DateTimePicker1.Value.AddDays(i - 1)
                M_cd.cmd.Parameters.AddWithValue("V_Vacation_date_end", SqlDbType.Date).Value = DateTimePicker2.Value
                M_cd.cmd.Parameters.AddWithValue("V_Type", ComboBox_Type.Text)
                M_cd.cmd.Parameters.AddWithValue("V_detail", ComboBox_Detail.Text)
                M_cd.cmd.Parameters.AddWithValue("V_Status", ComboBox_Status.Text)
                M_cd.cmd.Parameters.AddWithValue("V_Remark", txt_Remark.Text)
                ' Stops at the first failed insert. Rows already inserted for earlier days stay in
                ' the table and the success steps are skipped.
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                    Exit Sub
                End If

            Next

            ' Counts every row for this employee whose end date equals the chosen end date, joined
            ' to the account and shop tables. That total is reported as the number of days saved.
            M_cd.Sql = "select count(*)as qty from tb_User_Account T1 inner join TB_Work_Vacation T2 ON (T1.FirstName+' '+T1.LastName)=t2.V_em_name inner join tb_Shop T3 ON T1.Shop_ID=T3.Shop_ID Where FORMAT(V_Vacation_date_end,'yyyy-MM-dd','EN') ='" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T2.V_em_name='" & Replace(ComboBox_Em_name.Text, "'", "''") & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            ' A count(*) query returns one row, so this block runs whenever the query itself
            ' succeeds.
            If dt.Rows.Count > 0 Then
                Call Get_dt_Datagridview()
                M_cd.msg_ok("บันทึกข้อมูล สำเร็จ รวม ( " + dt.Rows(0)("qty").ToString + " ) วัน", "สำเร็จ")
                Call Line_Post_Messege()
                Call Print_Preview()
                Call Reset_Text()
            End If

        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Only a user change of the date reloads the grid. Programmatic assignments from
        ' Get_dt_Datagridview and CellClick do not re-enter the query.
        If DateTimePicker1.Focused = True Then
            Call Get_dt_Datagridview()
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Deletion from the grid menu is enabled only for chk_30 holders; for others the item
        ' stays visible but disabled, with a caption naming the restriction.
        If M_permiss.HasPermission("chk_30") = True Then
            Btn_Delete_List.Enabled = True
            Btn_Delete_List.Text = "1. ลบรายการ"
        Else
            Btn_Delete_List.Enabled = False
            Btn_Delete_List.Text = "1. ลบรายการ(จำกัดสิทธิ์ผู้อนุมัติการขอลา)"
        End If

    End Sub
    Private Sub Update_TB_Work_Vacation()

        M_cd.connect()

        ' Rows_id comes from the last clicked row, and all edited fields overwrite that one
        ' record, including its start and end dates.
        M_cd.Sql = "Update TB_Work_Vacation Set V_supervisor_name=@V_supervisor_name,V_em_name=@V_em_name,V_Vacation_date=@V_Vacation_date,V_Vacation_date_end=@V_Vacation_date_end,V_Type=@V_Type,V_detail=@V_detail,V_Status=@V_Status,V_Remark=@V_Remark Where Rows_id='" & Replace(Rows_id, "'", "''") & "'"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("V_supervisor_name", Combo_Supervisor_name.Text)
        M_cd.cmd.Parameters.AddWithValue("V_em_name", ComboBox_Em_name.Text)
        M_cd.cmd.Parameters.AddWithValue("V_Vacation_date", SqlDbType.Date).Value = DateTimePicker1.Value
        M_cd.cmd.Parameters.AddWithValue("V_Vacation_date_end", SqlDbType.Date).Value = DateTimePicker2.Value
        M_cd.cmd.Parameters.AddWithValue("V_Type", ComboBox_Type.Text)
        M_cd.cmd.Parameters.AddWithValue("V_detail", ComboBox_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("V_Status", ComboBox_Status.Text)
        M_cd.cmd.Parameters.AddWithValue("V_Remark", txt_Remark.Text)

        ' On success the form closes, so FormClosing runs Reset_Text again and refreshes the
        ' calendar if it is open.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Call Get_dt_Datagridview()
            M_cd.msg_ok("อัพเดทข้อมูล สำเร็จ", "สำเร็จ")
            Call Reset_Text()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Lists records whose start date equals DateTimePicker1. The account's Division or Classified
    ''' value decides whether all of them are listed, only those for the chosen supervisor, or only
    ''' those for the chosen employee.
    ''' </summary>
    Friend Sub Get_dt_Datagridview()
        Dim whereClause As String = "FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') = '" & M_gn.GetdateStart(DateTimePicker1.Value) & "'"
        Dim isOwnView As Boolean = False

        ' Listed executive and manager divisions add no extra filter and see every record for the
        ' date.
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" OrElse M_permiss.Division = "ผู้จัดการ" Then
            ' ผู้บริหาร

        ElseIf M_permiss.Classified = "หัวหน้าควบคุมงาน" Then
            whereClause &= " AND V_supervisor_name = '" & Replace(Combo_Supervisor_name.Text, "'", "''") & "'"
        Else
            ' Ordinary users see only their own rows, and the name combos are then filled from the
            ' first result.
            isOwnView = True
            whereClause &= " AND V_em_name = '" & Replace(ComboBox_Em_name.Text, "'", "''") & "'"
        End If

        M_cd.Sql = "
    SELECT 
        FORMAT(V_Vacation_date,'dd MMM yy','TH') AS V_Vacation_dateTH, 
        FORMAT(V_Vacation_date_end,'dd MMM yy','TH') AS V_Vacation_date_endTH, 
        * 
    FROM TB_Work_Vacation 
    WHERE " & whereClause

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                ' Writes back the same date that was matched, so the picker shows the stored date
                ' value.
                DateTimePicker1.Value = dt.Rows(0)("V_Vacation_date").ToString
                If isOwnView Then
                    Combo_Supervisor_name.Text = dt.Rows(0)("V_supervisor_name").ToString
                    ComboBox_Em_name.Text = dt.Rows(0)("V_em_name").ToString
                End If
                ' Grid columns 1 to 10 take the row number, record fields and Rows_id. CellClick
                ' reads the key from cell 10 and the detail text from cell 6, so column order must
                ' stay aligned.
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add(1)
                    .Rows(i).Height = 25
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i)("V_supervisor_name").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("V_em_name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("V_Vacation_dateTH").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i)("V_Vacation_date_endTH").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("V_Type").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i)("V_detail").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("V_Status").ToString
                    .Rows(i).Cells(9).Value = dt.Rows(i)("V_Remark").ToString
                    .Rows(i).Cells(10).Value = dt.Rows(i)("Rows_id").ToString
                    ' Moving CurrentCell on every pass leaves the last row selected when the loop
                    ' ends.
                    .CurrentCell = .Rows(i).Cells(2)
                Next
            End If
        End With
    End Sub


    ''' <summary>
    ''' Column index 8 is the status column whose cells get the coloured fill.
    ''' </summary>
    Private Enum Columns
        _Columns = 8
    End Enum
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                ' Only status cells are custom painted. Setting Handled suppresses the default
                ' drawing for them.
                If e.ColumnIndex = Columns._Columns Then
                    e.Handled = True
                    Dim angle As Double = 100.0
                    Dim myWidthLine As Double = 100.0

                    Dim colorInitial As Color = Color.Orange

                    ' The first status paints orange-red, the pending status yellow, and any other
                    ' value light green, each passed to Bar.PintaDegradado2 as both start and end
                    ' colour.
                    If DataGridView1.Rows(e.RowIndex).Cells(8).Value = "ขอลาหยุด" Then
                        colorInitial = Color.OrangeRed
                        Bar.PintaDegradado2(colorInitial, e, CInt(myWidthLine), CInt(angle), Color.OrangeRed)

                    ElseIf DataGridView1.Rows(e.RowIndex).Cells(8).Value = "รออนุมัติ" Then
                        colorInitial = Color.Yellow
                        Bar.PintaDegradado2(colorInitial, e, CInt(myWidthLine), CInt(angle), Color.Yellow)
                    Else
                        colorInitial = Color.LightGreen
                        Bar.PintaDegradado2(colorInitial, e, CInt(myWidthLine), CInt(angle), Color.LightGreen)
                    End If

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Header clicks have row index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        With Me.DataGridView1
            Rows_id = .Rows(e.RowIndex).Cells(10).Value
            Detail = .Rows(e.RowIndex).Cells(6).Value
            ' Clicking the column headed "..." also opens the context menu at the mouse position,
            ' after Rows_id and Detail are set for the delete item.
            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                Dim myPosition As New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(myPosition)
            End If
        End With

        ' Reloads the full record by key rather than reading the grid, since the grid holds
        ' Thai-formatted dates.
        M_cd.Sql = "select * from TB_Work_Vacation Where Rows_id='" & Replace(Rows_id, "'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count > 0 Then
            DateTimePicker1.Value = dt.Rows(0)("V_Vacation_date").ToString
            DateTimePicker2.Value = dt.Rows(0)("V_Vacation_date_end").ToString
            Old_Vacation_date_end = dt.Rows(0)("V_Vacation_date_end").ToString
            ComboBox_Type.Text = dt.Rows(0)("V_Type").ToString
            Combo_Supervisor_name.Text = dt.Rows(0)("V_supervisor_name").ToString
            ComboBox_Em_name.Text = dt.Rows(0)("V_em_name").ToString
            ComboBox_Detail.Text = dt.Rows(0)("V_detail").ToString
            ' All three statuses are offered while editing, whatever the user's permission, so the
            ' stored status can be shown.
            ComboBox_Status.Items.Clear()
            ComboBox_Status.Items.Add("ขอลาหยุด")
            ComboBox_Status.Items.Add("รออนุมัติ")
            ComboBox_Status.Items.Add("อนุมัติ")
            ComboBox_Status.Text = dt.Rows(0)("V_Status").ToString
            txt_Remark.Text = dt.Rows(0)("V_Remark").ToString
            ' Switches Btn_Save to edit mode so the next save calls Update_TB_Work_Vacation.
            Btn_Save.Text = "แก้ไขข้อมูล"
            Btn_Save.ForeColor = Color.Red
        End If

    End Sub

    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click
        If M_cd.confirm("คุณต้องการลบรายการ ( " + Detail + " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Deletes the record from the last grid click. Rows_id stays set after deletion until
        ' Reset_Text clears it.
        M_cd.Sql = "delete from TB_Work_Vacation Where Rows_id='" & Replace(Rows_id, "'", "''") & "'"
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_confirm("ลบรายการข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Call Get_dt_Datagridview()
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Call Print_Preview()
    End Sub

    ''' <summary>
    ''' Builds the report query for the employee and end date in the editor, with DateDiff_qty as
    ''' the inclusive day count (3 to 5 Jan gives 3). ShowDialog blocks, so callers continue only
    ''' after the preview closes.
    ''' </summary>
    Private Sub Print_Preview()
        With frm_Repot_Print_Preview

            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "select  T2.V_em_name,T1.Division,T1.Supervisor_name,T2.V_supervisor_name,T2.V_detail,T2.V_Remark,T2.V_Status,T2.V_Type,T2.V_Vacation_date, Format(T2.V_Vacation_date,'dd MMMM yyyy','TH')as V_Vacation_dateTH, Format(T2.V_Vacation_date_end,'dd MMMM yyyy','TH')as V_Vacation_date_endTH, DATEDIFF(day, V_Vacation_date, V_Vacation_date_end)+1 AS DateDiff_qty , T3.Shop_Name,T3.Shop_Address,T3.Shop_Address2,T3.Shop_Phone,T3.Pic from tb_User_Account T1 inner join TB_Work_Vacation T2 ON (T1.FirstName+' '+T1.LastName)=t2.V_em_name inner join tb_Shop T3 ON T1.Shop_ID=T3.Shop_ID Where FORMAT(V_Vacation_date_end,'yyyy-MM-dd','EN') ='" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T2.V_em_name='" & Replace(ComboBox_Em_name.Text, "'", "''") & "'"
            Dim Report As New Print_Preview_Vacationt_List
            '====== กำหนด Report เรียกขึ้นมา =======
            Dim SQLDS As New Telerik.Reporting.SqlDataSource()
            ' Picks the report connection string by the same setting that chooses between Cn and
            ' Cn2 for commands.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                SQLDS.ConnectionString = M_cnreport.Cn_Report
                SQLDS.SelectCommand = M_cd.Sql
            Else
                SQLDS.ConnectionString = M_cnreport.Cn_Report2
                SQLDS.SelectCommand = M_cd.Sql
            End If
            Report.DataSource = SQLDS
            .ReportViewer_PrintPreview.ReportSource = Report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    Friend Sub Line_Post_Messege()
        ' Messaging is attempted only when M_gn.InternetConnecttion reports True, and only for a
        ' supervisor account whose Line_Post_ON_OFF is "1".
        If M_gn.InternetConnecttion() = True Then
            Cursor.Current = Cursors.WaitCursor

            ' The supervisor account is matched by full name, the same FirstName LastName form
            ' used to fill the supervisor combo.
            M_cd.Sql = "select * from tb_User_Account Where CONCAT_WS(' ', FirstName, LastName)='" & Replace(Combo_Supervisor_name.Text, "'", "''") & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            If dt.Rows.Count > 0 AndAlso dt.Rows(0)("Line_Post_ON_OFF").ToString = "1" Then
                Dim LINE_Token As String = dt.Rows(0)("Line_Token").ToString
                Dim LINE_Userid As String = dt.Rows(0)("Line_Userid").ToString
                Try
                    ' Reads the record starting on DateTimePicker1 for this employee. When no such
                    ' row exists, dt2.Rows(0) throws and the Catch below reports it as a send
                    ' error.
                    M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN')='" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND V_em_name='" & Replace(ComboBox_Em_name.Text, "'", "''") & "'"
                    Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable()

                    Dim text As String = String.Format("{0}", Environment.NewLine + "(มีการขอลาหยุด)" & Environment.NewLine &
                            "ผู้ขอลา : " & dt2.Rows(0)("V_em_name").ToString() & Environment.NewLine &
                            "วันที่ลา : " & dt2.Rows(0)("V_Vacation_dateTH").ToString() & Environment.NewLine &
                            "ถึงวันที่ : " & dt2.Rows(0)("V_Vacation_date_endTH").ToString() & Environment.NewLine &
                            "ประเภทลา : " & dt2.Rows(0)("V_type").ToString() & Environment.NewLine &
                            "เหตุผลลา : " & dt2.Rows(0)("V_detail").ToString())

                    ' The user sees the exact message text and may cancel, in which case nothing
                    ' is sent.
                    If M_cd.confirm("ส่งข้อความทางไลน์แจ้งไปยัง(" + Combo_Supervisor_name.Text + ")" + vbCrLf + vbCrLf + text + vbCrLf + vbCrLf + "คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                        Exit Sub
                    End If

                    'ส่ง messege เข้าไลน์
                    Dim dtg As String = M_gn.line_messaging_api(LINE_Userid, text, LINE_Token)

                Catch ex As Exception
                    ' The wait cursor is reset here only on failure.
                    Cursor.Current = Cursors.Default
                    M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " + ex.Message, "ผิดพลาด")
                    Exit Sub
                End Try
            End If
        End If
    End Sub
End Class
