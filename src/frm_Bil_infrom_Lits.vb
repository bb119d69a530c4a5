' Lists repair-request records for the logged-in user, filtered by date range, free text, project
' and home, and drives the follow-up actions on a chosen record. Get_Data_To_GridView1 builds one
' SQL string from the filters, fills the grid, and marks rows by appointment closeness and claim
' status. A click on the "..." column stores the row's id in IF_ID, and the context-menu handlers
' then read that field to edit, delete, print or open a claim for the same record. Queries go
' through the shared Sql variable, so each helper call runs whatever was assigned to Sql just
' before it.
Imports Telerik.Reporting

Public Class frm_Bil_infrom_Lits
    ''' <summary>
    ''' Id of the record last picked through the "..." column; every menu action works on this
    ''' value, so it must be set before the menu items are used.
    ''' </summary>
    Dim IF_ID As String
    Private Sub frm_Bil_infrom_Lits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait cursor is shown while the project and home lists load; Activated then loads the
        ' grid.
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Wrapping plus displayed-cell sizing lets the multi-line combined details column grow
            ' rows instead of being cut off.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 are kept narrow; column 1 holds the running row number that
            ' Get_Data_To_GridView1 writes.
            .Columns(0).Width = 40
            .Columns(1).Width = 50
        End With
        ' The date filter starts as the whole current month, from its first to its last day.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' ======================================================================
        Sql = "select Distinct PJ_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID " & _
              "Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' Order by PJ_Name ASC"
        ' The combo gets only projects linked to the logged-in user, and the "all" entry (ทั้งหมด)
        ' is appended after them and selected, so it sits at the end of the list.
        cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"
        ' ======================================================================
        Sql = "select Distinct T3.H_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID " &
              "inner join TB_Home T3 ON T2.PJ_ID=T3.PJ_ID Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' Order by T3.H_Name ASC"
        ' Without a project chosen yet, the home list covers every home in every project the user
        ' is linked to.
        cmd_excuteComboBoxAndListBox(Combo_H_Name)
        Combo_H_Name.Items.Add("ทั้งหมด")
        Combo_H_Name.Text = "ทั้งหมด"
        ' ======================================================================
    End Sub
    ''' <summary>
    ''' Runs each time the form becomes active, so the grid is reloaded after the edit, claim or
    ''' print dialogs close and shows their changes.
    ''' </summary>
    Private Sub frm_Bil_infrom_Lits_CheckPay_Load_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Only a pick made in the combo itself, which then holds focus, runs a query here. The Text
    ''' assignments made in Load and by the project handler do not.
    ''' </summary>
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        'เช็ิตสิทธ์การใช้แสดงข้อมูล------
        If Combo_Project_Name.ContainsFocus Then
            ' ======================================================================
            If Combo_Project_Name.Text = "ทั้งหมด" Then
                ' With "all" picked, the home list is rebuilt for every project the user can see.
                Sql = "select Distinct T3.H_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID " &
                      "inner join TB_Home T3 ON T2.PJ_ID=T3.PJ_ID Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' Order by T3.H_Name ASC"
                cmd_excuteComboBoxAndListBox(Combo_H_Name)
                Combo_H_Name.Items.Add("ทั้งหมด")
                Combo_H_Name.Text = "ทั้งหมด"
            Else
                ' With one project picked, only its homes are listed; the home combo is reset to
                ' "all", so a home picked earlier no longer filters the grid.
                Sql = "select Distinct T3.H_Name from TB_Project T1 inner join tb_User_Project T2 ON T1.PJ_ID=T2.PJ_ID " &
                      "inner join TB_Home T3 ON T2.PJ_ID=T3.PJ_ID Where T2.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND T1.PJ_Name='" & Combo_Project_Name.Text.Replace("'", "''") & "' Order by T3.H_Name ASC"
                cmd_excuteComboBoxAndListBox(Combo_H_Name)
                Combo_H_Name.Items.Add("ทั้งหมด")
                Combo_H_Name.Text = "ทั้งหมด"
            End If
            ' The grid is reloaded after the home list is reset, so the query uses the new project
            ' and "all" homes.
            Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' As with the project combo, only a pick made by the user in this combo reloads the grid.
    ''' </summary>
    Private Sub Combo_H_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_H_Name.SelectedIndexChanged
        'เช็ิตสิทธ์การใช้แสดงข้อมูล------
        If Combo_H_Name.ContainsFocus Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Friend so other forms can ask this list to reload.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' The WHERE clause is assembled as a list of conditions joined with AND: date
                ' range, a LIKE match on the customer search text (an empty box becomes LIKE '%%',
                ' which matches every non-null value), the project and home only when not "all",
                ' and always the logged-in username through the user-project link. Btn_Print_Click
                ' builds the same list, so filter changes must be made in both places.
                Dim conditions As New List(Of String)
                ' ----------สำหรับค้นหาวันที่------
                Dim Date1 As String = GetdateStart(DateTimePicker1.Value)
                Dim Date2 As String = GetdateStart(DateTimePicker2.Value)
                ' BETWEEN is inclusive, so records dated on either bound are listed.
                conditions.Add($"T1.IF_Date BETWEEN '{Date1}' AND '{Date2}'")
                ' ----------สำหรับค้นหาจาก text------
                conditions.Add($"T2.CS_Search LIKE '%" & Txt_Search.Text.Replace("'", "''") & "%'")
                ' ----------สำหรับค้นหาจาก ComboBox------
                If Combo_Project_Name.Text <> "ทั้งหมด" Then
                    conditions.Add($"T5.PJ_Name = '" & Combo_Project_Name.Text.Replace("'", "''") & "'")
                End If
                If Combo_H_Name.Text <> "ทั้งหมด" Then
                    conditions.Add($"T6.H_Name = '" & Combo_H_Name.Text.Replace("'", "''") & "'")
                End If

                conditions.Add($"T7.Username = '" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'")

                ' ----------เพิ่มเงื่อนไขทั้งหมด------
                Dim whereClause As String = String.Join(" AND ", conditions)
                ' The CTE joins all detail lines of a record into one text with CR/LF between
                ' them. Because it is inner-joined, a record without any detail line is left out
                ' of the list. DaysUntilAppointment is the repair date minus today in whole days:
                ' a repair date two days after today gives 2, yesterday gives -1.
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
                        TB_Claim T8 ON T1.IF_ID = T8.IF_ID
                    INNER JOIN 
                        Details_CTE ON T1.IF_ID = Details_CTE.IF_ID
                    WHERE " & whereClause & "
                    ORDER BY 
                        T1.IF_Date, T1.IF_ID ASC"

                ' Runs the query held in Sql; an error here or in the loop is shown in the message
                ' box and leaves the grid as far as it was filled.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Rows are rebuilt from scratch, so row index r in the grid always matches row r
                ' of the DataTable.
                .Rows.Clear()
                Dim r As Integer
                For r = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(r).Height = 28
                    ' Column 1 is a 1-based running number, not a database value.
                    .Rows(r).Cells(1).Value = r + 1
                    .Rows(r).Cells(2).Value = dt.Rows(r)("IF_DateTH").ToString()
                    ' When Repair_Date is null the appointment column is left as the default empty
                    ' cell.
                    If Not IsDBNull(dt.Rows(r)("DaysUntilAppointment")) Then
                        Dim daysUntilAppointment As Integer = Convert.ToInt32(dt.Rows(r)("DaysUntilAppointment"))
                        ' เปลี่ยนสีช่องวันที่นัดซ่อมตามเงื่อนไข
                        Dim grayCell As New DataGridViewTextBoxCell()
                        grayCell.Value = dt.Rows(r)("Repair_DateTH").ToString()
                        ' Negative days (e.g. -1, repair date already passed) show the date in
                        ' gray.
                        If daysUntilAppointment < 0 Then
                            ' Swapping in a new cell object can leave the row with one cell more
                            ' than the grid has columns; the guard drops the cell at index 4 in
                            ' that case so the later writes to columns 4 to 13 line up.
                            .Rows(r).Cells(3) = grayCell : If .Rows(r).Cells.Count > .Rows(r).DataGridView.ColumnCount Then .Rows(r).Cells.RemoveAt(4)
                            .Rows(r).Cells(3).Style.ForeColor = Color.Gray
                        ElseIf daysUntilAppointment <= 3 Then
                            Dim linkCell As New DataGridViewLinkCell()
                            linkCell.Value = dt.Rows(r)("Repair_DateTH").ToString()
                            linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                            linkCell.LinkColor = Color.Blue
                            linkCell.VisitedLinkColor = Color.Blue
                            .Rows(r).Cells(3) = linkCell : If .Rows(r).Cells.Count > .Rows(r).DataGridView.ColumnCount Then .Rows(r).Cells.RemoveAt(4)
                            .Rows(r).Cells(3).Style.BackColor = Color.LightPink
                        Else
                            .Rows(r).Cells(3) = grayCell : If .Rows(r).Cells.Count > .Rows(r).DataGridView.ColumnCount Then .Rows(r).Cells.RemoveAt(4)
                            .Rows(r).Cells(3).Style.ForeColor = Color.Black
                        End If
                    End If
                    .Rows(r).Cells(4).Value = dt.Rows(r)("IF_ID").ToString()
                    .Rows(r).Cells(5).Value = dt.Rows(r)("PJ_Name").ToString()
                    .Rows(r).Cells(6).Value = dt.Rows(r)("H_Name").ToString()
                    .Rows(r).Cells(7).Value = dt.Rows(r)("CS_Name").ToString()
                    ' Phone and e-mail are joined with no separator between them.
                    .Rows(r).Cells(8).Value = dt.Rows(r)("CS_Phone").ToString() & dt.Rows(r)("CS_Email").ToString()
                    .Rows(r).Cells(9).Value = dt.Rows(r)("IF_Remark").ToString()
                    .Rows(r).Cells(10).Value = dt.Rows(r)("CombinedDetails").ToString()
                    .Rows(r).Cells(11).Value = dt.Rows(r)("EM_NameLast").ToString()
                    .Rows(r).Cells(12).Value = dt.Rows(r)("EM_NameLast_SV").ToString()
                    ' CL_ID comes back as an empty string when no claim row exists, because of
                    ' ISNULL with the left join.
                    .Rows(r).Cells(13).Value = dt.Rows(r)("CL_ID").ToString()

                    ' ตรวจสอบเงื่อนไขสำหรับการเปลี่ยนสีแถว
                    If dt.Rows(r)("CL_ID").ToString() = "" Then
                        For colIndex As Integer = 0 To DataGridView1.Columns.Count - 1
                            If colIndex <> 2 Then
                                .Rows(r).Cells(colIndex).Style.ForeColor = Color.Red
                            End If
                        Next
                    End If
                Next
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Print is enabled only when the grid has rows; this runs even after an error in the load
        ' above.
        If DataGridView1.Rows.Count > 0 Then
            Btn_Print.Enabled = True
        Else
            Btn_Print.Enabled = False
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Any exception in this handler is ignored without a message.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' The "..." column is found by header text, not index; it stores the row's id from
                ' column 4 into IF_ID and opens the action menu at the mouse.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    IF_ID = CStr(.Rows(e.RowIndex).Cells(4).Value)
                    Dim pos As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(pos)
                End If
                ' Only appointment cells turned into links (0 to 3 days away) open the second
                ' menu; plain text cells in column 3 do nothing.
                If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
                    Dim cell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    If TypeOf cell Is DataGridViewLinkCell Then
                        Dim pos As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip2.Show(pos)
                    End If
                End If
            End With

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each action starts disabled with a restricted-rights label and is unlocked only by its own
    ''' permission code, and then only while the record has no claim; once a claim exists the item
    ''' stays disabled and its label says the claim is already open.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Create_Bil_Claim.Enabled = False

        Btn_Open_Edit.Text = "2. แก้ไขใบแจ้งซ่อม(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบใบแจ้งซ่อม(จำกัดสิทธิ์)"
        Btn_Create_Bil_Claim.Text = "4. สร้างใบเคลม(จำกัดสิทธิ์)"

        Btn_Create_Bil_Claim.Text = "4. สร้างใบเคลม"
        ' Fetches the chosen record, limited to projects linked to the logged-in user, only to
        ' learn whether a claim row exists for it; only the first returned row is read below.
        Sql = String.Format("SELECT T1.* ,  isnull(T8.CL_ID,'')as CL_ID " &
            "FROM TB_infrom T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username " &
            "Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID " &
            "Left join TB_Home T6 ON T1.Home_ID=T6.H_ID " &
            "inner join tb_User_Project T7 ON T1.PJ_ID=T7.PJ_ID " &
            "Left join TB_Claim T8 ON T1.IF_ID=T8.IF_ID  Where T1.IF_ID ='" & IF_ID.Replace("'", "''") & "' AND T7.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'")
        Dim Claim_ID As DataTable = cmd_excuteTeDataTable()

        ' Permission chk_23 controls creating a claim.
        If M_permiss.HasPermission("chk_23") Then
            If Claim_ID.Rows(0)("CL_ID").ToString() = "" Then
                Btn_Create_Bil_Claim.Enabled = True
                Btn_Create_Bil_Claim.Text = "4. สร้างใบเคลม"
            Else
                Btn_Create_Bil_Claim.Enabled = False
                Btn_Create_Bil_Claim.Text = "4. สร้างใบเคลม(ดำเนิการเปิดใบเคลมแล้ว)"
            End If
        End If
        ' Permission chk_64 controls editing the record.
        If M_permiss.HasPermission("chk_64") Then
            If Claim_ID.Rows(0)("CL_ID").ToString() = "" Then
                Btn_Open_Edit.Enabled = True
                Btn_Open_Edit.Text = "2. แก้ไขใบแจ้งซ่อม"
            Else
                Btn_Open_Edit.Enabled = False
                Btn_Open_Edit.Text = "2. แก้ไขใบแจ้งซ่อม(ดำเนิการเปิดใบเคลมแล้ว)"
            End If
        End If
        ' Permission chk_65 controls deleting the record.
        If M_permiss.HasPermission("chk_65") Then
            If Claim_ID.Rows(0)("CL_ID").ToString() = "" Then
                Btn_Delete.Enabled = True
                Btn_Delete.Text = "3. ลบใบแจ้งซ่อม"
            Else
                Btn_Delete.Enabled = False
                Btn_Delete.Text = "3. ลบใบแจ้งซ่อม(ดำเนิการเปิดใบเคลมแล้ว)"
            End If
        End If
    End Sub
    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        ' Prints the record held in IF_ID, the last one picked through the "..." column.
        Fuc_Print_IF(IF_ID)
    End Sub
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        'เปิดแก้ไขใบแจ้งซ่อม
        Cursor.Current = Cursors.WaitCursor
        ' Loads the chosen record into the entry form in edit mode and shows it modally. The
        ' detail table is left-joined, so the query returns one row per detail line: header fields
        ' are taken from row 0 and every row fills the detail grid. A record with no detail line
        ' still gives one row, with an empty detail.
        With frm_Bil_infrom_ad
            Sql = String.Format("SELECT Format(T1.IF_Date,'dd MMM yy','TH')as IF_DateTH, T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, " &
                "T5.PJ_Name, T6.*, T8.IF_Detail FROM TB_infrom T1 Left join TB_Customer T2 " &
                "ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username " &
                "Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID " &
                "Left join TB_Home T6 ON T1.Home_ID=T6.H_ID " &
                "inner join tb_User_Project T7 ON T1.PJ_ID=T7.PJ_ID " &
                "Left join TB_infrom_detail T8 ON T1.IF_ID=T8.IF_ID " &
                "Where T1.IF_ID='" & IF_ID.Replace("'", "''") & "' AND T7.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
                "ORDER BY T1.IF_Date, T1.IF_ID, T8.IF_Detail ASC")
            Dim billing As DataTable = cmd_excuteTeDataTable()

            ' Dates are read back through ToString and CDate, so parsing follows the current
            ' culture.
            .DateTimePicker1.Value = CDate(billing.Rows(0)("IF_Date").ToString())
            .DateTimePicker2.Value = CDate(billing.Rows(0)("Repair_Date").ToString())
            .Txt_Bil_IF_ID.Text = billing.Rows(0)("IF_ID").ToString()
            .Txt_Bil_IF_ID.Enabled = False
            .Txt_PJ_ID.Text = billing.Rows(0)("PJ_ID").ToString()
            .Txt_Project_Name.Text = billing.Rows(0)("PJ_Name").ToString()
            .Txt_Home_ID.Text = billing.Rows(0)("H_ID").ToString()
            .Txt_Home_Name.Text = billing.Rows(0)("H_Name").ToString()
            ' Address parts are joined with single spaces, so empty parts leave extra spaces.
            .Txt_Home_add.Text = billing.Rows(0)("H_ad1").ToString() & " " &
                                 billing.Rows(0)("H_ad2").ToString() & " " &
                                 billing.Rows(0)("H_ad3").ToString() & " " &
                                 billing.Rows(0)("H_ad4").ToString() & " " &
                                 billing.Rows(0)("H_ad5").ToString() & " " &
                                 billing.Rows(0)("H_ad6").ToString() & " " &
                                 billing.Rows(0)("H_ad7").ToString() & " " &
                                 billing.Rows(0)("H_Post_ID").ToString()
            .Txt_Cus_ID.Text = billing.Rows(0)("Cus_ID").ToString()
            .Txt_Cus_Name.Text = billing.Rows(0)("CS_Name").ToString()
            .Txt_Cus_add.Text = billing.Rows(0)("CS_ad1").ToString() & " " &
                                billing.Rows(0)("CS_ad2").ToString() & " " &
                                billing.Rows(0)("CS_ad3").ToString() & " " &
                                billing.Rows(0)("CS_ad4").ToString() & " " &
                                billing.Rows(0)("CS_ad5").ToString() & " " &
                                billing.Rows(0)("CS_ad6").ToString() & " " &
                                billing.Rows(0)("CS_ad7").ToString() & " " &
                                billing.Rows(0)("CS_Post_ID").ToString()

            ' The employee list is filled with all user names before the combo's text is set to
            ' this record's employee.
            Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Order by FullName ASC"
            cmd_excuteComboBoxAndListBox(.Combo_EM_Name)

            .txt_Remark.Text = billing.Rows(0)("IF_Remark").ToString()
            .Combo_EM_Name.Text = billing.Rows(0)("EM_NameLast").ToString()
            .Lbl_User_EM.Text = billing.Rows(0)("User_EM").ToString()
            .txt_User_SV.Text = billing.Rows(0)("User_SV").ToString()
            .Txt_EM_Name_SV.Text = billing.Rows(0)("EM_NameLast_SV").ToString()
            ' ============ตรวจสอบสิทธิ์ในการแก้ไข=================================================
            If Not (M_permiss.Division <> "กรรมการบริหาร" AndAlso M_permiss.Classified <> "หัวหน้าควบคุมงาน") OrElse M_permiss.Classified = "ผู้จัดการ" Then
                .Combo_EM_Name.Enabled = True
            Else
                .Combo_EM_Name.Enabled = False
            End If

            With .DataGridView1
                .Rows.Clear()
                Dim r As Integer
                ' Detail lines go into column 3 with their 1-based number in column 2, in the
                ' order from ORDER BY.
                For r = 0 To billing.Rows.Count - 1
                    .Rows.Add()
                    .Rows(r).Height = 30
                    .Rows(r).Cells(2).Value = r + 1
                    .Rows(r).Cells(3).Value = billing.Rows(r)("IF_Detail").ToString()
                Next
            End With
            ' ==================================================================================
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Nothing is deleted unless the user confirms.
        Dim ms As MsgBoxResult = confirm("คุณต้องการลบใบแจ้งซ่อม ( " & IF_ID & " ) ใช่หรือไม่ ?", "ยืนยัน")
        If ms = vbNo Then Exit Sub
        'ลบใบบิล
        Sql = ("select count (*) from TB_infrom_Detail Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND IF_ID='" & IF_ID.Replace("'", "''") & "'")

        ' Deletion runs only when the record has detail lines for this shop; with a count of zero
        ' the handler ends with no message.
        If cmd_excuteScalar() > 0 Then
            Try
                ' --------------------ลบรายละเอียด TB_infrom_Detail 
                Sql = ("delete from TB_infrom_Detail Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND IF_ID='" & IF_ID.Replace("'", "''") & "'")
                Dim del As Integer = cmd_excuteNonquery()
                If del = 0 Then
                    msg_confirm("ดำเนินการลบ TB_infrom_Detail ไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                End If
                ' --------------------ลบข้อมูลหลัก 
                Sql = ("delete from TB_infrom Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND IF_ID='" & IF_ID.Replace("'", "''") & "'")
                Dim del_bil As Integer = cmd_excuteNonquery()
                If del_bil = 0 Then
                    msg_confirm("ดำเนินการไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                End If
                ' The grid is reloaded before the success message, so the removed record is gone
                ' from the list behind it. Any exception in this block ends the handler with no
                ' message.
                Get_Data_To_GridView1()
                msg_ok("ดำเนินการลบ สำเร็จ", "สำเร็จ")
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub btn_Line_Post_Click(sender As Object, e As EventArgs) Handles btn_Line_Post.Click
        ' The posting form opens with the same date range as this list.
        With frm_Bil_infrom_LinePost
            .DateTimePicker1.Value = DateTimePicker1.Value
            .DateTimePicker2.Value = DateTimePicker2.Value

            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' Builds the report query with the same conditions as the grid, but with left joins and
        ' one row per detail line instead of one combined text, then hands the SQL to a Telerik
        ' SqlDataSource that runs it itself.
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim conditions As New List(Of String)
            Dim Date1 As String = GetdateStart(DateTimePicker1.Value)
            Dim Date2 As String = GetdateStart(DateTimePicker2.Value)

            conditions.Add($"T1.IF_Date BETWEEN '{Date1}' AND '{Date2}'")
            ' ----------สำหรับค้นหาจาก text------
            conditions.Add($"T2.CS_Search LIKE '%" & Txt_Search.Text.Replace("'", "''") & "%'")
            ' ----------สำหรับค้นหาจาก ComboBox------
            If Combo_Project_Name.Text <> "ทั้งหมด" Then
                conditions.Add($"T5.PJ_Name = '" & Combo_Project_Name.Text.Replace("'", "''") & "'")
            End If
            If Combo_H_Name.Text <> "ทั้งหมด" Then
                conditions.Add($"T6.H_Name = '" & Combo_H_Name.Text.Replace("'", "''") & "'")
            End If

            conditions.Add($"T7.Username = '" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'")

            ' ----------เพิ่มเงื่อนไขทั้งหมด------
            Dim whereClause As String = String.Join(" AND ", conditions)
            Sql = "SELECT Format(T1.IF_Date,'dd MMM yy','TH') as IF_DateTH, 
              Format(T1.Repair_Date,'dd MMM yy','TH')as Repair_DateTH, 
              T1.*, T2.*, (T3.FirstName + ' ' + T3.LastName) as EM_NameLast, (T4.FirstName + ' ' + T4.LastName) as EM_NameLast_SV, T5.PJ_Name, T6.*, T8.IF_Detail FROM TB_infrom T1 LEFT JOIN TB_Customer T2 ON T1.Cus_ID = T2.CS_ID LEFT JOIN tb_User_Account T3 ON T1.User_EM = T3.Username LEFT JOIN tb_User_Account T4 ON T1.User_SV = T4.Username LEFT JOIN TB_Project T5 ON T1.PJ_ID = T5.PJ_ID LEFT JOIN TB_Home T6 ON T1.Home_ID = T6.H_ID INNER JOIN tb_User_Project T7 ON T1.PJ_ID = T7.PJ_ID LEFT JOIN TB_infrom_detail T8 ON T1.IF_ID = T8.IF_ID WHERE " & whereClause

            Dim report As New Print_Report_infrom
            Dim sqlDataSource As New Telerik.Reporting.SqlDataSource
            ' An empty switch setting selects Cn_Report; any other value selects Cn_Report2. Both
            ' branches use the same query.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource.ConnectionString = Cn_Report
                sqlDataSource.SelectCommand = Sql
            Else
                sqlDataSource.ConnectionString = Cn_Report2
                sqlDataSource.SelectCommand = Sql
            End If
            report.DataSource = sqlDataSource
            ' The report is assigned and refreshed before the dialog is shown, so it opens with
            ' data loaded.
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Opens the claim form as a new claim based on the chosen record: header fields come from row
    ''' 0 of a one-row-per-detail query, the record's detail lines are listed in DataGridView2 for
    ''' reference, and DataGridView1 starts with one empty line for the claim's own items.
    ''' </summary>
    Private Sub Btn_Create_Bil_Claim_Click(sender As Object, e As EventArgs) Handles Btn_Create_Bil_Claim.Click
        'เปิดบิลสั่งซ่อมสินค้า
        Try
            With DataGridView1
                Cursor.Current = Cursors.WaitCursor
                With frm_Bil_Claim_ad
                    Sql = String.Format("SELECT Format(T1.IF_Date,'dd MMM yy','TH')as IF_DateTH, T1.* , T2.* , " &
              "(T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as user_EM_SV, " &
              "T5.PJ_Name, T6.*, T8.IF_Detail FROM TB_infrom T1 Left join TB_Customer T2 " &
              "ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username " &
              "Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID " &
              "Left join TB_Home T6 ON T1.Home_ID=T6.H_ID " &
              "inner join tb_User_Project T7 ON T1.PJ_ID=T7.PJ_ID Left join TB_infrom_detail T8 " &
              "ON T1.IF_ID=T8.IF_ID Where T1.IF_ID='" & IF_ID.Replace("'", "''") & "' AND T7.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' " &
              "ORDER BY T1.IF_Date, T1.IF_ID, T8.IF_Detail ASC")
                    Dim billing As DataTable = cmd_excuteTeDataTable()

                    .DateTimePicker1.Value = CDate(billing.Rows(0)("IF_Date").ToString())
                    .Txt_Bil_IF_ID.Text = billing.Rows(0)("IF_ID").ToString()
                    .Txt_Bil_IF_ID.Enabled = False
                    .Txt_PJ_ID.Text = billing.Rows(0)("PJ_ID").ToString()
                    .Txt_Project_Name.Text = billing.Rows(0)("PJ_Name").ToString()
                    .Txt_Home_ID.Text = billing.Rows(0)("H_ID").ToString()
                    .Txt_Home_Name.Text = billing.Rows(0)("H_Name").ToString()
                    .Txt_Home_add.Text = billing.Rows(0)("H_ad1").ToString() & " " &
                                 billing.Rows(0)("H_ad2").ToString() & " " &
                                 billing.Rows(0)("H_ad3").ToString() & " " &
                                 billing.Rows(0)("H_ad4").ToString() & " " &
                                 billing.Rows(0)("H_ad5").ToString() & " " &
                                 billing.Rows(0)("H_ad6").ToString() & " " &
                                 billing.Rows(0)("H_ad7").ToString() & " " &
                                 billing.Rows(0)("H_Post_ID").ToString()
                    .Txt_Cus_ID.Text = billing.Rows(0)("Cus_ID").ToString()
                    .Txt_Cus_Name.Text = billing.Rows(0)("CS_Name").ToString()
                    .Txt_Cus_add.Text = billing.Rows(0)("CS_ad1").ToString() & " " &
                                billing.Rows(0)("CS_ad2").ToString() & " " &
                                billing.Rows(0)("CS_ad3").ToString() & " " &
                                billing.Rows(0)("CS_ad4").ToString() & " " &
                                billing.Rows(0)("CS_ad5").ToString() & " " &
                                billing.Rows(0)("CS_ad6").ToString() & " " &
                                billing.Rows(0)("CS_ad7").ToString() & " " &
                                billing.Rows(0)("CS_Post_ID").ToString()

                    Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Order by FullName ASC"
                    cmd_excuteComboBoxAndListBox(.Combo_EM_Name)


                    ' The claim is pre-filled for the logged-in user; only the two executive
                    ' divisions may pick another employee.
                    .Combo_EM_Name.Text = M_permiss.Login_Fullname
                    .user_EM = M_permiss.Login_username
                    If M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
                        .Combo_EM_Name.Enabled = True
                    Else
                        .Combo_EM_Name.Enabled = False
                    End If

                    ' The supervisor username is set before get_user_EM_SV_Name is called.
                    .user_EM_SV = billing.Rows(0)("User_SV").ToString()
                    .get_user_EM_SV_Name()


                    With .DataGridView1
                        .Rows.Clear()
                        ' After Clear the count is 0, so the one blank row is at index 0 and
                        ' numbered 1.
                        Dim max As Integer = .Rows.Count
                        .Rows.Add()
                        .Rows(max).Height = 30
                        .Rows(max).Cells(2).Value = max + 1
                        .Rows(max).Cells(3).Value = ""
                    End With

                    With .DataGridView2
                        .Rows.Clear()
                        Dim r As Integer
                        For r = 0 To billing.Rows.Count - 1
                            .Rows.Add()
                            .Rows(r).Height = 25
                            .Rows(r).Cells(0).Value = r + 1
                            .Rows(r).Cells(1).Value = billing.Rows(r)("IF_Detail").ToString()
                        Next
                    End With
                    ' A new claim id is generated before the form is shown, and the blue "save"
                    ' label marks it as a new entry.
                    .genarate_ID_Auto()
                    .btn_Save.Text = "บันทึกข้อมูล"
                    .btn_Save.ForeColor = Color.Blue
                    .ShowDialog()

                End With
            End With

        Catch ex As Exception
            ' Errors while loading, for example a record that returns no row for this user, are
            ' shown in the message box and the claim form is not opened.
            msg_confirm("ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
