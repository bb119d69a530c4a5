' Lists repair requests for the projects linked to the signed-in user and sends a LINE reminder
' for each checked row. The load handler sets the date range and project list, then
' Get_Data_To_GridView1 fills the grid; the search button runs that fill again. CheckBox_all is
' shared by the fill and the click handler, and it tracks whether the grey footer row last checked
' or cleared every row. Btn_Line_Post_Click reads the checkbox column, messages the service
' employee on each checked request, raises its Line_post counter and then reloads the grid.
Imports System.Data.SqlClient
Public Class frm_Bil_infrom_LinePost
    ''' <summary>
    ''' Select-all toggle state: 0 means the next footer click checks every row and 1 means it
    ''' clears them; each grid reload resets it to 0.
    ''' </summary>
    Dim CheckBox_all As Integer
    Private Sub frm_Bil_infrom_LinePost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns(0).Width = 40
        End With
        ' The range defaults to the whole current month, so the first load shows requests dated
        ' within this month.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        ' Only projects mapped to the signed-in user in tb_User_Project are listed, and single
        ' quotes in the user name are doubled so the SQL literal stays closed.
        Sql = "select Distinct PJ_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID Where T2.Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "' Order by PJ_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        ' The "all" entry is added after the query results, so it sits last in the list and is
        ' also the starting selection; while it is selected, Get_Data_To_GridView1 adds no project
        ' filter.
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"
        Call Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Builds the WHERE clause from the current filters, runs the query and rebuilds every row by
    ''' hand, then adds a grey footer row for select-all; any failure is reported in one message box
    ''' instead of being raised.
    ''' </summary>
    Private Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim conditions As New List(Of String)

                ' ใส่เงื่อนไดวัน ที่
                Dim startDate As String = GetdateStart(DateTimePicker1.Value)
                Dim EndDate As String = GetdateStart(DateTimePicker2.Value)
                ' CInt throws on non-numeric text; the Catch below turns that into the error
                ' message, and the grid is left as it was.
                Dim selectedday As Integer = CInt(NumericUpDown_day.Text)
                conditions.Add("T1.IF_Date BETWEEN '" & startDate & "' AND '" & EndDate & "'")

                ' Only requests whose repair date falls from today up to the chosen number of days
                ' ahead pass; for example, with 7 a repair in 3 days gives a DATEDIFF of 3 and is
                ' kept, and one in 9 days is dropped.
                conditions.Add("DATEDIFF(DAY, GETDATE(), T1.Repair_Date) BETWEEN 0 AND " & selectedday)
                ' ใส่เงื่อนไดชื่อโครงการ
                If Combo_Project_Name.Text <> "ทั้งหมด" Then
                    conditions.Add("T5.PJ_Name = '" & Replace(Combo_Project_Name.Text, "'", "''") & "'")
                End If
                ' Joining tb_User_Project on PJ_ID and filtering it by user keeps only projects
                ' assigned to the signed-in user; without this condition, every project's requests
                ' would be listed.
                conditions.Add("T7.Username = '" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'") ' เงื่อนไก โครงการที่ like โครงการของ user

                ' สร้าง SQL เงื่อนไข
                Dim conditionString As String = String.Join(" AND ", conditions)

                ' The inner join on Details_CTE drops requests that have no TB_infrom_detail rows.
                ' The LEFT JOIN to TB_Claim adds at most one claim per request.
                Sql = "
                    WITH Details_CTE AS (
                        SELECT 
                            IF_ID, 
                            STRING_AGG(IF_Detail, CHAR(13) + CHAR(10)) AS CombinedDetails
                        FROM 
                            TB_infrom_detail
                        GROUP BY 
                            IF_ID
                    )
                    SELECT 
                        Format(T1.IF_Date, 'dd MMM yy', 'TH') AS IF_DateTH,
                        Format(T1.Repair_Date, 'dd MMM yy', 'TH') AS Repair_DateTH,
                        DATEDIFF(DAY, GETDATE(), T1.Repair_Date) AS DaysUntilAppointment,
                        ISNULL(T1.Line_post, 0) AS Line_post,
                        T1.*, T2.*,  
                        (T3.FirstName + ' ' + T3.LastName) AS EM_NameLast, 
                        (T4.FirstName + ' ' + T4.LastName) AS EM_NameLast_SV,  
                        T5.PJ_Name, T6.H_Name, 
                        ISNULL(T8.CL_ID, '') AS CL_ID,
                        ISNULL(Details_CTE.CombinedDetails, '') AS CombinedDetails
                    FROM 
                        TB_infrom T1
                    INNER JOIN 
                        TB_Customer T2 ON T1.Cus_ID = T2.CS_ID
                    INNER JOIN 
                        tb_User_Account T3 ON T1.User_EM = T3.Username
                    INNER JOIN 
                        tb_User_Account T4 ON T1.User_SV = T4.Username
                    INNER JOIN 
                        TB_Project T5 ON T1.PJ_ID = T5.PJ_ID
                    INNER JOIN 
                        TB_Home T6 ON T1.Home_ID = T6.H_ID
                    INNER JOIN 
                        tb_User_Project T7 ON T1.PJ_ID = T7.PJ_ID
                    LEFT JOIN 
                        (SELECT IF_ID, MIN(CL_ID) AS CL_ID FROM TB_Claim GROUP BY IF_ID) T8 ON T1.IF_ID = T8.IF_ID
                    INNER JOIN 
                        Details_CTE ON T1.IF_ID = Details_CTE.IF_ID
                    WHERE 
                        " & conditionString & "
                    ORDER BY 
                        T1.IF_Date, T1.IF_ID ASC"

                ' Called right after Sql is assigned, so the statement above must be in place
                ' first.
                Dim DtAll As DataTable = cmd_excuteTeDataTable()

                ' รีเซ็ต DataGridView
                .Rows.Clear()
                ' Rows.Clear removes the old footer row too, so the toggle starts again from
                ' "check all".
                CheckBox_all = 0

                ' Grid rows are added in step with DataTable rows, so grid row i always matches
                ' DtAll row i; the footer is added only after the loop.
                For i As Integer = 0 To DtAll.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = DtAll.Rows(i)("IF_DateTH").ToString()
                    ' When the repair date is NULL, column 2 keeps its default cell with no value.
                    If (Not IsDBNull(DtAll.Rows(i)("DaysUntilAppointment"))) Then
                        Dim daysUntilAppointment As Integer = Convert.ToInt32(DtAll.Rows(i)("DaysUntilAppointment"))
                        Dim CellPlaint = New DataGridViewTextBoxCell()
                        CellPlaint.Value = DtAll.Rows(i)("Repair_DateTH").ToString()
                        ' For example, a repair 2 days away goes to the middle branch as a blue
                        ' link on a pink background; 10 days away shows in plain black; a negative
                        ' value shows grey.
                        If daysUntilAppointment < 0 Then
                            ' Cell 2 is swapped for a new cell object instead of only having its
                            ' value set, so rows in the pink branch can hold a link cell while
                            ' other rows hold a text cell in the same column.
                            .Rows(i).Cells(2) = CellPlaint : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(3)
                            .Rows(i).Cells(2).Style.ForeColor = Color.Gray
                        ElseIf daysUntilAppointment <= 3 Then
                            ' The link and visited colours are both blue, so a clicked date looks
                            ' the same as an unclicked one.
                            Dim LinkCell As New DataGridViewLinkCell()
                            LinkCell.Value = DtAll.Rows(i)("Repair_DateTH").ToString()
                            LinkCell.LinkBehavior = LinkBehavior.NeverUnderline
                            LinkCell.LinkColor = Color.Blue
                            LinkCell.VisitedLinkColor = Color.Blue
                            .Rows(i).Cells(2) = LinkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(3)
                            .Rows(i).Cells(2).Style.BackColor = Color.LightPink
                        Else
                            .Rows(i).Cells(2) = CellPlaint : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(3)
                            .Rows(i).Cells(2).Style.ForeColor = Color.Black
                        End If
                    End If
                    ' Column 3 holds IF_ID, and the send handler reads it back from there to look
                    ' up each checked request.
                    .Rows(i).Cells(3).Value = DtAll.Rows(i)("IF_ID").ToString()
                    .Rows(i).Cells(4).Value = DtAll.Rows(i)("PJ_Name").ToString()
                    .Rows(i).Cells(5).Value = DtAll.Rows(i)("H_Name").ToString()
                    .Rows(i).Cells(6).Value = DtAll.Rows(i)("CS_Name").ToString()
                    .Rows(i).Cells(7).Value = DtAll.Rows(i)("CombinedDetails").ToString() ' แสดงข้อมูลการแจ้ง
                    .Rows(i).Cells(8).Value = DtAll.Rows(i)("EM_NameLast").ToString()
                    .Rows(i).Cells(9).Value = DtAll.Rows(i)("EM_NameLast_SV").ToString()
                    ' Line_post comes from ISNULL(..., 0), so a request that was never sent shows
                    ' 0 and not a blank.
                    .Rows(i).Cells(10).Value = DtAll.Rows(i)("Line_post").ToString()
                Next
                ' Read before Add, so rownew is the index of the footer row about to be added;
                ' with 5 data rows it is 5.
                Dim rownew As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(rownew).Height = 25
                ' The footer's column 0 stays empty; the click handler uses that empty cell to
                ' tell the footer row apart from data rows.
                .Rows(rownew).Cells(10).Value = "เลือกทั้งหมด"
                .CurrentCell = .Rows(rownew).Cells(10)
                ' Every column of the footer is shaded, marking it as a control row and not a
                ' request.
                For nr As Integer = 0 To .Columns.Count - 1
                    .Rows(rownew).Cells(nr).Style.BackColor = Color.LightGray
                Next
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after both the Try and the Catch, so the cursor is reset even when loading
        ' fails.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles CellContentClick, so it fires only when the content of a cell is clicked, such as
    ''' the checkbox.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' The column is found by header text and not by index, so the handler depends on
                ' the checkbox column keeping the header "เลือก".
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    ' Data rows hold a row number in cell 0; the footer's cell is Nothing, which
                    ' VB's = treats as equal to "", so only the footer row toggles.
                    If .Rows(e.RowIndex).Cells(0).Value = "" Then
                        ' Every row, footer included, gets the same value in cell 11, and the flag
                        ' flips so the next footer click does the opposite.
                        If CheckBox_all = 0 Then
                            For nr As Integer = 0 To DataGridView1.RowCount - 1
                                DataGridView1.Rows(nr).Cells(11).Value = True
                                CheckBox_all = 1
                            Next
                        Else
                            For nr As Integer = 0 To DataGridView1.RowCount - 1
                                DataGridView1.Rows(nr).Cells(11).Value = False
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
    ''' Checks that at least one row is ticked and the messaging URL is reachable, asks for
    ''' confirmation showing the count, then sends one message per checked request and reloads the
    ''' grid.
    ''' </summary>
    Private Sub Btn_Line_Post_Click(sender As Object, e As EventArgs) Handles Btn_Line_Post.Click
        Dim check_i As Integer = 0
        With DataGridView1
            If .Rows.Count > 0 Then
                ' Stops at Count - 2 so the footer row, always the last row, is never counted or
                ' sent.
                For i As Integer = 0 To .Rows.Count - 2
                    If .Rows(i).Cells(11).Value = True Then
                        check_i += 1
                    End If
                Next
                ' The connection check runs only when something is checked, so an empty selection
                ' never needs network access.
                If check_i < 1 Then
                    msg_confirm("กรุณาเช็คเลือกรายการที่ต้องการส่ง !", "แจ้งเตือน")
                    Exit Sub
                Else
                    ' The check targets the configured messaging URL, so a failure stops the send
                    ' before any database lookup or message.
                    If InternetConnecttion(My.Settings.Line_Messaging_Url) = False Then
                        msg_confirm("กรุณาเชื่อต่ออินเทอร์เน็ต !", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Else
                ' กรณีที่ไม่มีรายการ
                msg_confirm("ไม่มีรายการ !", "แจ้งเตือน")
                Exit Sub
            End If

        End With
        ' The count shown in the prompt is check_i from the loop above, so it excludes the footer
        ' row.
        If confirm("มีจำนวนรายการ (" & check_i & ")" & vbCrLf & " คุณต้องการส่งการแจ้งเตือนทางไลน์ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' Rows are handled one by one, so requests earlier in the grid are already sent and
            ' counted when a later row fails.
            For i As Integer = 0 To .Rows.Count - 2
                If .Rows(i).Cells(11).Value = True Then
                    Try
                        ' The ID is read from grid column 3, not from the DataTable, and the
                        ' lookup below fetches fresh data for it, including the service employee's
                        ' LINE settings.
                        Dim ifId As String = .Rows(i).Cells(3).Value
                        Sql = String.Format("
                    WITH Details_CTE AS (
                        SELECT 
                             IF_ID, 
                             STRING_AGG(IF_Detail, CHAR(13) + CHAR(10)) AS CombinedDetails
                        FROM 
                             TB_infrom_detail GROUP BY IF_ID)
                        SELECT 
	                        Tin.IF_ID,
	                        Format(Tin.IF_Date, 'dd MMM yy', 'TH') AS IF_DateTH,
	                        Format(Tin.Repair_Date, 'dd MMM yy', 'TH') AS Repair_DateTH,
	                        Tin.IF_Remark,
	                        Tin.User_SV,
                            ISNULL(Tin.Line_post, 0) AS Line_post,
	                        Tus.FirstName,
	                        Tus.LastName,
	                        Tus.Line_Post_ON_OFF,
	                        Tus.Line_Userid,
	                        Tus.Line_Token,
	                        Details_CTE.CombinedDetails,
	                        Tpj.PJ_Name,
	                        Th.H_Name,
	                        Tcs.CS_Name,
	                        Tcs.CS_Phone

                        FROM TB_infrom Tin 
	                        INNER JOIN tb_User_Account Tus ON Tin.User_SV=Tus.Username
	                        INNER JOIN Details_CTE ON Tin.IF_ID = Details_CTE.IF_ID
	                        INNER JOIN TB_Project Tpj ON Tin.PJ_ID = Tpj.PJ_ID
	                        INNER JOIN TB_Home Th ON Tin.Home_ID = Th.H_ID
	                        INNER JOIN TB_Customer Tcs ON Tin.Cus_ID = Tcs.CS_ID
                        WHERE Tin.IF_ID='" & Replace(ifId, "'", "''") & "'")

                        ' Because the query inner-joins Details_CTE, a request with no
                        ' TB_infrom_detail rows returns nothing here and falls through to the "no
                        ' data" message.
                        Dim dtDetails As DataTable = cmd_excuteTeDataTable()

                        If dtDetails.Rows.Count > 0 Then
                            Dim drDetails As DataRow = dtDetails.Rows(0)
                            Dim UserSV_Name As String = drDetails("FirstName").ToString() & " " & drDetails("LastName").ToString() ' ชื่อ-นามสกุล ผู้รับแจ้ง
                            Dim line_Post_ON_OFF As String = drDetails("Line_Post_ON_OFF").ToString() 'ถ้าเป็น 1 คือเปิด, ถ้า = 0 คือปิด
                            ' The setting is compared as text, so the send happens only when the
                            ' stored value converts to exactly "1".
                            If line_Post_ON_OFF = "1" Then

                                Dim lineToken As String = drDetails("Line_Token").ToString()
                                Dim lineUserId As String = drDetails("Line_Userid").ToString()

                                ' A LINE user ID of 20 characters or fewer counts the same as a
                                ' missing one, and the employee is reported as having no
                                ' Line_Userid.
                                If Not String.IsNullOrEmpty(drDetails("Line_Userid").ToString()) AndAlso drDetails("Line_Userid").ToString().Length > 20 Then
                                    Dim textSend As String = String.Format("{0}", "(แจ้งวันเข้าซ่อม)" & Environment.NewLine &
                                                                           "เรื่องที่นัด :  เข้าซ่อมบ้าน " & Environment.NewLine &
                                                                           "วันที่แจ้งซ่อม : " & drDetails("IF_DateTH").ToString() & Environment.NewLine &
                                                                           "วันที่เข้าซ่อม : " & drDetails("Repair_DateTH").ToString() & Environment.NewLine &
                                                                           "โครงการ : " & drDetails("PJ_Name").ToString() & " บ้าน (" & drDetails("H_Name").ToString() & ")" & Environment.NewLine &
                                                                           "รายการแจ้งซ่อม : " & drDetails("CombinedDetails").ToString() & Environment.NewLine &
                                                                           "ชื่อลูกค้า : " & drDetails("CS_Name").ToString() & Environment.NewLine &
                                                                           "เบอร์โทร : " & drDetails("CS_Phone").ToString())

                                    ' The result is not checked; the counter below is raised
                                    ' whenever the call returns without throwing.
                                    Dim lineResult As String = line_messaging_api(lineUserId, textSend, lineToken)

                                    'ส่งเพิ่มจำนวนครั้งในการส่งเตือนแจ้ง
                                    Dim Line_post As Integer = CInt(drDetails("Line_post").ToString())
                                    ' The update uses Cn or Cn2 depending on the switch setting,
                                    ' so connect() must run before ExecuteNonQuery on whichever
                                    ' connection is picked.
                                    connect()
                                    Sql = "Update TB_infrom Set Line_post=@Line_post Where IF_ID=@IF_ID"
                                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                                        cmd = New SqlCommand(Sql, Cn)
                                    Else
                                        cmd = New SqlCommand(Sql, Cn2)
                                    End If
                                    cmd.Parameters.Clear()
                                    cmd.Parameters.AddWithValue("IF_ID", ifId)
                                    ' The new count comes from the value read by the query just
                                    ' above, plus 1; for example, a request at 2 becomes 3.
                                    cmd.Parameters.AddWithValue("Line_post", Line_post + 1)
                                    ' The success message shows the text that was sent, and it
                                    ' appears only when the update touched a row.
                                    If cmd.ExecuteNonQuery > 0 Then
                                        msg_ok("ส่งข้อความสำเร็จ " & vbCrLf & textSend, "สำเร็จ")
                                    End If

                                Else
                                    msg_confirm("พนง. ฝ่ายบริการ (" & UserSV_Name & ") ไม่พบ Line_Userid", "แจ้งเตือน")
                                End If
                            Else
                                msg_confirm("พนง. ฝ่ายบริการ (" & UserSV_Name & ") ไม่ได้ถูกเปิดให้ส่ง", "แจ้งเตือน")
                            End If
                        Else
                            msg_confirm("ไม่มีข้อมูลสำหรับ IF_ID: " & ifId, "แจ้งเตือน")
                        End If
                    Catch ex As Exception
                        ' An exception ends the whole send: later checked rows are skipped and the
                        ' grid is not reloaded.
                        Cursor.Current = Cursors.Default
                        msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์! " & ex.Message, "ผิดพลาด")
                        Exit Sub
                    End Try
                End If

            Next
            ' The reload brings in the raised Line_post counts, but it also clears every checkbox
            ' and resets the select-all toggle.
            Call Get_Data_To_GridView1()
        End With
    End Sub
End Class
