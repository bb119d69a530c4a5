' Lists interested-customer records whose latest follow-up appointment falls within a chosen
' number of days, and sends selected ones to the responsible employee through the LINE Messaging
' API. Get_datagridview builds a filtered query from the date pickers, the day count and the two
' combo boxes. It then fills DataGridView1 and appends one grey footer row that acts as a
' select-all switch. The CellContentClick handler uses the shared CheckBox_all flag to toggle
' column 10 on every row. Btn_Line_Post_Click re-reads each ticked row by its id, sends the
' message, raises the post counter on the matching detail row, and then reloads the grid.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Public Class frm_interested_Follo_LinePost
    ''' <summary>
    ''' Toggle state for the select-all row: 0 means the next click ticks every row and 1 means it
    ''' clears them. Get_datagridview resets it to 0 on each reload.
    ''' </summary>
    Dim CheckBox_all As Integer
    Private Sub frm_interested_Follo_LinePost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        ' Project names fill the filter list, then "ทั้งหมด" is appended and selected, so the
        ' first load applies no project filter.
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"

        ' Executives, their assistants and work-control heads may filter by any employee who has
        ' interested records. Everyone else is pinned to their own full name, and the combo is
        ' disabled so that filter cannot be changed.
        If M_permiss.Division = "กรรมการบริหาร" Or
           M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Or
           M_permiss.Classified = "หัวหน้าควบคุมงาน" Then

            M_cd.Sql = "SELECT Distinct (us.FirstName+' '+us.LastName)as EM_Name 
                FROM TB_Home_Interested IR 
                Left join tb_User_Account us ON IR.IR_user_id=us.user_id Order by (us.FirstName+' '+us.LastName) ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_EM_Name)
            Combo_EM_Name.Items.Add("ทั้งหมด")
            Combo_EM_Name.Text = "ทั้งหมด"
            Combo_EM_Name.Enabled = True
        Else
            Combo_EM_Name.Text = M_permiss.Login_Fullname
            Combo_EM_Name.Enabled = False
        End If


        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.ForeColor = Color.Black
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect



            ' These column indexes must match those used in Get_datagridview: 0 holds the hidden
            ' Rows_ID key, 9 the post counter, and 10 the selection value that Btn_Line_Post_Click
            ' reads.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 90
            .Columns(6).Width = 250
            .Columns(7).Width = 90
            .Columns(9).Width = 60
            .Columns(10).Width = 60
            ' Column 5 shows the employee name, which adds nothing when the list is locked to the
            ' current user.
            If Combo_EM_Name.Enabled = False Then
                .Columns(5).Visible = False
            End If
        End With

        Get_datagridview()
    End Sub
    ''' <summary>
    ''' Changing the project reloads at once; other filter changes wait for Btn_Search.
    ''' </summary>
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        Get_datagridview()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_datagridview()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the current filters; both button handlers and the load call it, so
    ''' any change to its columns affects all of them.
    ''' </summary>
    Friend Sub Get_datagridview()
        Cursor.Current = Cursors.WaitCursor

        Try
            ' The NumericUpDown text is converted implicitly to Integer. A failure here jumps to
            ' the Catch before Rows.Clear, so the grid keeps its previous rows.
            Dim Day As Integer = NumericUpDown_day.Text
            ' Keeps only rows whose latest appointment lies from today up to Day days ahead; for
            ' example, Day = 3 keeps appointments 0, 1, 2 or 3 days away. Rows without an
            ' appointment give NULL here and drop out. IR_Date must also lie between the two
            ' picker dates.
            Dim TextSearch_Date As String = "A.DaysUntilAppointment Between 0 AND '" & Day & "' AND IR_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

            Dim TextSearch_GroupName As String = ""
            If Combo_Project_Name.Text <> "ทั้งหมด" Then
                TextSearch_GroupName = " AND IR_GroupName='" & Replace(Combo_Project_Name.Text, "'", "''") & "'"
            End If

            Dim TextSearch_EM_Name As String = ""
            If Combo_EM_Name.Text <> "ทั้งหมด" Then
                ' CONCAT_WS joins the names with one space, matching the "First Last" text the
                ' combo was filled with in Load.
                TextSearch_EM_Name = " AND CONCAT_WS(' ', FirstName, LastName)='" & Replace(Combo_EM_Name.Text, "'", "''") & "'"
            End If

            Dim WHERE_Rows As String = TextSearch_Date & TextSearch_GroupName & TextSearch_EM_Name
            ' CTE_MaxDate finds each record's latest appointment date, and CTE_Appointment joins
            ' back to fetch that detail row, so each record shows only its newest follow-up. If
            ' two detail rows share that date, the record appears once for each of them.
            M_cd.Sql = String.Format("
                WITH CTE_Main AS (
                    SELECT 
                        T1.Rows_ID,
                        T1.IR_Date,
                        FORMAT(T1.IR_Date, 'dd MMM yy', 'TH') AS IR_DateTH,
                        T1.IR_GroupName,
                        T1.IR_Name_Lastname,
                        T1.IR_Nic_Name,
                        T1.IR_Contact,
                        T1.IR_Age,
                        T1.IR_Occupation,
                        T1.IR_Income,
                        T2.Username,
                        T2.FirstName,
                        T2.LastName,
                        T2.Line_Post_ON_OFF,
                        T2.Line_Userid,
                        T2.Line_Token
                    FROM 
                        TB_Home_Interested T1 LEFT JOIN tb_User_Account T2 ON T1.IR_user_id = T2.user_id 
                ),
                CTE_MaxDate AS (
                    SELECT  
                        T4.IR_ID,
                        MAX(T4.Follo_Appointment_date) AS MaxAppointmentDate
                    FROM 
                        TB_Home_Interested_Detail T4
                    GROUP BY 
                        T4.IR_ID
                ),
                CTE_Appointment AS (
                    SELECT 
                        T4.IR_ID,
                        T4.Follo_Detail,
                        T4.Follo_Appointment,
                        T4.Follo_Appointment_date,
                        FORMAT(T4.Follo_Appointment_date, 'dd MMM yy', 'TH') AS Follo_Appointment_dateTH,
                        DATEDIFF(DAY, GETDATE(), T4.Follo_Appointment_date) AS DaysUntilAppointment,
                        ISNULL(T4.Follo_LinePost,0)as Follo_LinePost
                    FROM 
                        TB_Home_Interested_Detail T4
                    INNER JOIN 
                        CTE_MaxDate MD
                    ON 
                        T4.IR_ID = MD.IR_ID
                        AND T4.Follo_Appointment_date = MD.MaxAppointmentDate
                )
                SELECT *  
                FROM CTE_Main M
                LEFT JOIN CTE_Appointment A
                ON M.Rows_ID = A.IR_ID
                WHERE {0}", WHERE_Rows)

            Dim DatatableRows As DataTable = M_cd.cmd_excuteTeDataTable()

            With DataGridView1
                ' Rows are rebuilt from scratch, so all ticks are lost and the select-all toggle
                ' restarts at "tick all".
                .Rows.Clear()
                CheckBox_all = 0
                Dim idx_dtg, idx As Integer

                For i = 0 To DatatableRows.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 40
                    .Rows(i).Cells(0).Value = DatatableRows.Rows(i)("Rows_ID").ToString
                    ' Column 1 is a running number starting at 1, not a database value.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = DatatableRows.Rows(i)("IR_DateTH").ToString

                    .Rows(i).Cells(3).Value = DatatableRows.Rows(i)("IR_GroupName").ToString
                    .Rows(i).Cells(4).Value = DatatableRows.Rows(i)("IR_Name_Lastname").ToString & " (" & DatatableRows.Rows(i)("IR_Nic_Name").ToString & ")"
                    .Rows(i).Cells(5).Value = DatatableRows.Rows(i)("FirstName").ToString & " " & DatatableRows.Rows(i)("LastName").ToString

                    .Rows(i).Cells(6).Value = DatatableRows.Rows(i)("Follo_Detail").ToString
                    ' The number of days until the appointment sets the date colour: a negative
                    ' value is gray, 0 or 1 is red (an appointment tomorrow gives 1), and 2 or
                    ' more is black.
                    If IsDBNull(DatatableRows.Rows(i)("DaysUntilAppointment")) = False Then
                        idx = Convert.ToInt32(DatatableRows.Rows(i)("DaysUntilAppointment"))
                        Dim Cell As New DataGridViewTextBoxCell
                        Cell.Value = DatatableRows.Rows(i)("Follo_Appointment_dateTH").ToString

                        If idx < 0 Then
                            ' Cell 7 is replaced by a new text box cell holding the Thai-formatted
                            ' date. If the row then has more cells than the grid has columns, the
                            ' cell at index 8 is removed so the row keeps one cell per column.
                            .Rows(i).Cells(7) = Cell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(8)
                            .Rows(i).Cells(7).Style.ForeColor = Color.Gray
                        ElseIf idx < 2 Then
                            .Rows(i).Cells(7) = Cell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(8)
                            .Rows(i).Cells(7).Style.ForeColor = Color.Red

                        Else
                            .Rows(i).Cells(7) = Cell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(8)
                            .Rows(i).Cells(7).Style.ForeColor = Color.Black

                        End If
                    End If

                    .Rows(i).Cells(8).Value = DatatableRows.Rows(i)("Follo_Appointment").ToString
                    .Rows(i).Cells(9).Value = DatatableRows.Rows(i)("Follo_LinePost").ToString
                    ' A record that has already been posted at least once has its counter cell
                    ' shaded green.
                    If CDbl(DatatableRows.Rows(i)("Follo_LinePost")) > 0 Then
                        .Rows(i).Cells(9).Style.BackColor = Color.LightGreen
                    End If

                Next
                ' After the data rows, one extra grey row is added whose cell 9 reads
                ' "เลือกทั้งหมด". Its column 0 stays empty; the click handler recognises it by
                ' that, and the posting loop skips it by stopping one row short.
                idx_dtg = .Rows.Count
                .Rows.Add(1)
                .Rows(idx_dtg).Height = 25
                .Rows(idx_dtg).Cells(9).Value = "เลือกทั้งหมด"

                ' Making the footer cell current means the footer row, not the first data row, is
                ' selected after a reload.
                .CurrentCell = .Rows(idx_dtg).Cells(9)
                For j = 0 To DataGridView1.Columns.Count - 1
                    .Rows(idx_dtg).Cells(j).Style.BackColor = Color.LightGray
                Next
            End With
        Catch ex As Exception
            ' A failure in the query or the fill shows the message and leaves whatever the grid
            ' held at that point.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Wired to CellContentClick, so it reacts only when a cell's content, such as a checkbox, is
    ''' clicked.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                Dim colIndex As Integer = e.ColumnIndex
                If .Columns(colIndex).HeaderText = "เลือก" Then
                    ' Only the footer row has an empty column 0, so a click in the "เลือก" column
                    ' there sets column 10 on every row, the footer included. Clicks on data rows
                    ' do nothing here.
                    If (Not .Rows(e.RowIndex).Cells(0).Value Is Nothing AndAlso Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(0).Value)) = False OrElse
                        .Rows(e.RowIndex).Cells(0).Value.ToString = "" Then

                        If CheckBox_all = 0 Then
                            For i = 0 To DataGridView1.RowCount - 1
                                DataGridView1.Rows(i).Cells(10).Value = True
                                CheckBox_all = 1
                            Next
                        Else
                            For i = 0 To DataGridView1.RowCount - 1
                                DataGridView1.Rows(i).Cells(10).Value = False
                                CheckBox_all = 0
                            Next
                        End If
                    End If
                End If
            End With

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sends one message per ticked data row after checking that something is ticked, the messaging
    ''' URL is reachable, and the user confirms.
    ''' </summary>
    Private Sub Btn_Line_Post_Click(sender As Object, e As EventArgs) Handles Btn_Line_Post.Click
        Dim Count_Select As Integer = 0

        With DataGridView1
            If .Rows.Count > 0 Then
                ' Rows.Count - 2 stops before the footer row added by Get_datagridview.
                For i As Integer = 0 To .Rows.Count - 2
                    If .Rows(i).Cells(10).Value = True Then
                        Count_Select += 1
                    End If
                Next
                If Count_Select < 1 Then
                    M_cd.msg_confirm("กรุณาเช็คเลือกรายการที่ต้องการส่ง !", "แจ้งเตือน")
                    Exit Sub
                Else
                    ' The connection test against the configured messaging URL runs once, before
                    ' any sending.
                    If M_gn.InternetConnecttion(My.Settings.Line_Messaging_Url) = False Then
                        M_cd.msg_confirm("กรุณาเชื่อต่ออินเทอร์เน็ต !", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Else
                M_cd.msg_confirm("ไม่มีรายการ !", "แจ้งเตือน")
                Exit Sub
            End If
        End With

        ' The confirmation shows the ticked count; for example, three ticked rows give (3).
        If M_cd.confirm("มีจำนวนรายการ (" & Count_Select & ")
 คุณต้องการส่งการแจ้งเตือนทางไลน์ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        With DataGridView1

            For i As Integer = 0 To .Rows.Count - 2
                If .Rows(i).Cells(10).Value = True Then
                    Try
                        ' Rows_ID from hidden column 0 is used to re-read the record, so the
                        ' message uses current database values rather than the grid text.
                        Dim RowsID As String = .Rows(i).Cells(0).Value

                        ' Same as the grid query, except that CTE_Appointment also returns the
                        ' detail row's own RowsID, which the update below needs.
                        M_cd.Sql = String.Format("
                    WITH CTE_Main AS (
                        SELECT 
                            T1.Rows_ID,
                            T1.IR_Date,
                            FORMAT(T1.IR_Date, 'dd MMM yy', 'TH') AS IR_DateTH,
                            T1.IR_GroupName,
                            T1.IR_Name_Lastname,
                            T1.IR_Nic_Name,
                            T1.IR_Contact,
                            T1.IR_Age,
                            T1.IR_Occupation,
                            T1.IR_Income,
                            T2.Username,
                            T2.FirstName,
                            T2.LastName,
                            T2.Line_Post_ON_OFF,
                            T2.Line_Userid,
                            T2.Line_Token
                    FROM 
                        TB_Home_Interested T1 LEFT JOIN tb_User_Account T2 ON T1.IR_user_id = T2.user_id 
                    ),
                    CTE_MaxDate AS (
                        SELECT  
                            T4.IR_ID,
                            MAX(T4.Follo_Appointment_date) AS MaxAppointmentDate
                        FROM 
                            TB_Home_Interested_Detail T4
                        GROUP BY 
                            T4.IR_ID
                    ),
                    CTE_Appointment AS (
                        SELECT 
                            T4.RowsID,
                            T4.IR_ID,
                            T4.Follo_Detail,
                            T4.Follo_Appointment,
                            T4.Follo_Appointment_date,
                            FORMAT(T4.Follo_Appointment_date, 'dd MMM yy', 'TH') AS Follo_Appointment_dateTH,
                            DATEDIFF(DAY, GETDATE(), T4.Follo_Appointment_date) AS DaysUntilAppointment,
                            ISNULL(T4.Follo_LinePost,0)as Follo_LinePost
                        FROM 
                            TB_Home_Interested_Detail T4
                        INNER JOIN 
                            CTE_MaxDate MD
                        ON 
                            T4.IR_ID = MD.IR_ID
                            AND T4.Follo_Appointment_date = MD.MaxAppointmentDate
                    )
                    SELECT *  
                    FROM CTE_Main M
                    LEFT JOIN CTE_Appointment A
                    ON M.Rows_ID = A.IR_ID
                    WHERE M.Rows_ID='" & Replace(RowsID, "'", "''") & "'")

                        Dim DatatableRows As DataTable = M_cd.cmd_excuteTeDataTable()
                        If DatatableRows.Rows.Count > 0 Then
                            Dim rows As DataRow = DatatableRows.Rows(0)
                            Dim Follo_name As String = rows("FirstName").ToString & " " & rows("LastName").ToString
                            ' A message goes out only when the employee's Line_Post_ON_OFF is 1
                            ' and their Line_Userid is longer than 20 characters. Otherwise a
                            ' notice names the employee and the loop moves to the next row.
                            If rows("Line_Post_ON_OFF").ToString = "1" Then
                                Dim Line_Token As String = rows("Line_Token").ToString
                                Dim Line_Userid As String = rows("Line_Userid").ToString
                                If String.IsNullOrEmpty(rows("Line_Userid").ToString) = False AndAlso rows("Line_Userid").ToString.Length > 20 Then
                                    Dim message As String = String.Format("{0}", "(มีการนัดหมายผู้สนใจ)" & Environment.NewLine &
                                                                          "เรื่องที่นัด : " & rows("Follo_Appointment").ToString & Environment.NewLine &
                                                                          "วันที่นัด : " & rows("Follo_Appointment_dateTH").ToString & Environment.NewLine &
                                                                          "พื้นที่สนใจ : " & rows("IR_GroupName").ToString & Environment.NewLine &
                                                                          "ผู้สนใจ : " & rows("IR_Name_Lastname").ToString & "(" & rows("IR_Nic_Name").ToString & ")" & Environment.NewLine &
                                                                          "เบอร์โทร : " & rows("IR_Contact").ToString & Environment.NewLine &
                                                                          "ติดตามล่าสุด : " & rows("Follo_Detail").ToString)
                                    Dim SendStatus As String = M_gn.line_messaging_api(Line_Userid, message, Line_Token)
                                    ' An empty answer (the call failed or was refused) or the
                                    ' "Error:" of no connection means nothing was delivered, so
                                    ' the count stays and the next row is tried.
                                    If SendStatus = "" OrElse SendStatus.StartsWith("Error") Then
                                        M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์! " & SendStatus, "ผิดพลาด")
                                        Continue For
                                    End If

                                    Dim IR_ID_line As String = rows("RowsID").ToString
                                    ' The counter comes from ISNULL(...,0) and is converted
                                    ' implicitly; the update stores it plus one, so 2 becomes 3.
                                    Dim Follo_LinePost As Integer = rows("Follo_LinePost").ToString

                                    ' The command is bound to Cn or Cn2, depending on whether
                                    ' Swicht_ConnectionString_Control is empty.
                                    M_cd.connect()
                                    M_cd.Sql = "Update TB_Home_Interested_Detail Set Follo_LinePost=@Follo_LinePost Where RowsID=@RowsID"
                                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                                    Else
                                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                                    End If

                                    M_cd.cmd.Parameters.Clear()
                                    M_cd.cmd.Parameters.AddWithValue("RowsID", IR_ID_line)
                                    M_cd.cmd.Parameters.AddWithValue("Follo_LinePost", Follo_LinePost + 1)

                                    Dim rowsAdd As Integer = M_cd.cmd.ExecuteNonQuery()
                                    ' The success notice appears only when the update touched a
                                    ' row; if a message was sent but the update matched nothing,
                                    ' no notice is shown.
                                    If rowsAdd > 0 Then
                                        M_cd.msg_ok("ส่งข้อความสำเร็จ 
" & message, "สำเร็จ")
                                    End If
                                Else
                                    M_cd.msg_confirm("พนง. (" & Follo_name & ") ไม่พบ Line_Userid", "แจ้งเตือน")
                                End If
                            Else
                                M_cd.msg_confirm("พนง. (" & Follo_name & ") ไม่ได้ถูกเปิดให้ส่ง", "แจ้งเตือน")
                            End If
                        Else
                            M_cd.msg_confirm("ไม่มีข้อมูลสำหรับ Rows_ID: " & RowsID, "แจ้งเตือน")
                        End If
                    Catch ex As Exception
                        ' Any exception ends the whole run: later ticked rows are not sent and the
                        ' grid is not reloaded.
                        Cursor.Current = Cursors.Default
                        M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์! " & ex.Message, "ผิดพลาด")
                        Exit Sub
                    End Try

                End If
            Next
            ' Reloading shows the raised counters and clears every tick.
            Get_datagridview()

        End With


    End Sub

End Class
