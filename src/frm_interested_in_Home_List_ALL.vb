' Lists prospective home buyers and their follow-up history in a grid, filtered by date range,
' free-text search and several combo boxes. Combo boxes and date pickers hold the filter state;
' Get_Data_To_GridView1 reads them on load, on search and on each user-made selection, and
' rebuilds the grid. A cell click stores the row's key, name and contact in form fields, and the
' context-menu actions (edit, add follow-up, delete) all act on that stored key. Each query is
' placed in the shared Sql variable just before the cmd_excute helper that runs it is called. A
' print preview runs a related query through a Telerik report.
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Imaging
Imports System.Runtime
Imports System.Data.SqlClient
Public Class frm_interested_in_Home_List_ALL
    ''' <summary>
    ''' Key of the grid row last clicked, taken from hidden column 1. It is set only in
    ''' DataGridView1_CellContentClick and read by the menu-opening check, delete, edit and
    ''' follow-up actions, so those act on whichever row was clicked last.
    ''' </summary>
    Dim Rows_ID As String
    Dim Cus_name As String
    Dim IR_Contact As String

    ''' <summary>
    ''' Makes a value fit inside a single-quoted SQL literal by doubling each apostrophe, so O'Neil
    ''' becomes O''Neil; Nothing is treated as an empty string instead of throwing.
    ''' </summary>
    Private Function SqlLiteral(value As String) As String
        Return If(value, "").Replace("'", "''")
    End Function

    ''' <summary>
    ''' The order matters here: the combos must be filled and set to their sentinel item before the
    ''' first grid load, because Get_Data_To_GridView1 builds its filters from their Text.
    ''' </summary>
    Private Sub frm_interested_in_Home_List_ALL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        Cursor.Current = Cursors.WaitCursor

        ' Both pickers start at today, so the first load shows only rows with a follow-up dated
        ' today or with no follow-up at all.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        Call get_combobox()

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Fixed widths and hidden columns depend on the designer column order: 1 holds the
            ' hidden Rows_ID, 2 the row number, 8 is hidden, and 11 is the appointment cell that
            ' may be swapped for a link cell.
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 40
            .Columns(8).Visible = False
        End With

        Call Get_Data_To_GridView1()

    End Sub
    ''' <summary>
    ''' Fills each filter combo from distinct database values, then appends the sentinel item and
    ''' selects it. A combo whose Text equals the sentinel adds no condition to the grid or report
    ''' queries. Setting Text from code does not reload the grid, because the change handlers need
    ''' the combo to have focus.
    ''' </summary>
    Friend Sub get_combobox()
        '''PJ_Name
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        ' The sentinel is appended after the loaded items, so it sits at the end of the list, not
        ' the start.
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"
        '''PJ_Name
        '''Occupation
        Sql = "select Distinct isnull(IR_Occupation,'อาชีพอิสระ')as IR_Occupation  from TB_Home_Interested Order by IR_Occupation ASC"
        ' Null occupations show up under a fixed default text, but the grid filter compares
        ' IR_Occupation directly. Picking that default entry therefore matches only rows that
        ' actually store that text.
        cmd_excuteComboBoxAndListBox(Combo_Occupation)
        Combo_Occupation.Items.Add("ทั้งหมด")
        Combo_Occupation.Text = "ทั้งหมด"
        '''Occupation
        '''Home_type
        Sql = "SELECT DISTINCT ISNULL(IR_Home_type,'')AS IR_Home_type from TB_Home_Interested order by IR_Home_type"
        cmd_excuteComboBoxAndListBox(Combo_home_type)
        Combo_home_type.Items.Add("ทั้งหมด")
        Combo_home_type.Text = "ทั้งหมด"
        '''Home_type
        '''Income
        Sql = "SELECT DISTINCT 
            FORMAT(IR_Income, 'N0') AS IR_Income_Display 
        FROM TB_Home_Interested ORDER BY IR_Income_Display ASC"
        ' Incomes are listed with thousands separators, for example 1500000 appears as 1,500,000.
        ' The filters strip the commas before comparing with IR_Income.
        cmd_excuteComboBoxAndListBox(Combo_Income)
        Combo_Income.Items.Add("ทั้งหมด")
        Combo_Income.Text = "ทั้งหมด"
        '''Income
        '''Status
        Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        cmd_excuteComboBoxAndListBox(Combo_Status)
        Combo_Status.Items.Add("ทั้งหมด")
        Combo_Status.Text = "ทั้งหมด"
        '''Status
        ''ChjeckThemeName
        Sql = "SELECT ThemeName,tmu.user_id,us.FirstName 
                FROM tb_Home_Interested_Tracking_Theme tm
                INNER JOIN TB_Home_Interested_User_Theme tmu ON tm.ThemeID=tmu.ThemeID
                INNER JOIN tb_User_Account us ON tmu.user_id=us.user_id
                WHERE us.user_id='" & Login_userid & "' AND tmu.IsTeamLeader='1'
                ORDER BY ThemeName ASC"
        ' Only themes where the logged-in user is team leader are listed, so a plain member sees
        ' just the sentinel item here.
        cmd_excuteComboBoxAndListBox(Combo_Theme)
        Combo_Theme.Items.Add("ทั้งหมด")
        Combo_Theme.Text = "ทั้งหมด"
        ''ChjeckThemeName
        ''Combo_Age
        Sql = "select Distinct IR_Age from TB_Home_Interested Order by IR_Age ASC"
        cmd_excuteComboBoxAndListBox(Combo_Age)
        Combo_Age.Items.Add("ทั้งหมด")
        Combo_Age.Text = "ทั้งหมด"
        ''Combo_Age
    End Sub
    ''' <summary>
    ''' Search and Enter in the text box both rerun the full query with every current filter.
    ''' </summary>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Bil_ID_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key as handled stops the Enter key from being processed further by the
            ' text box.
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' The Focused check lets only a user's selection trigger a reload. Changes made from code,
    ''' such as the Text assignments in get_combobox, are ignored.
    ''' </summary>
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        If Combo_Project_Name.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' Clearing the combo's text falls back to the sentinel, so the reload runs with no occupation
    ''' filter and not with an empty-string match.
    ''' </summary>
    Private Sub Combo_Occupation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Occupation.SelectedIndexChanged
        If Combo_Occupation.Focused Then
            If String.IsNullOrEmpty(Combo_Occupation.Text) Then
                Combo_Occupation.Text = "ทั้งหมด"
            End If
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_home_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_home_type.SelectedIndexChanged
        If Combo_home_type.Focused Then
            If String.IsNullOrEmpty(Combo_home_type.Text) Then
                Combo_home_type.Text = "ทั้งหมด"
            End If
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_Income_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Income.SelectedIndexChanged
        If Combo_Income.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        If Combo_Status.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Theme.SelectedIndexChanged
        If Combo_Theme.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_Age_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Age.SelectedIndexChanged
        If Combo_Age.Focused Then
            If String.IsNullOrEmpty(Combo_Age.Text) Then
                Combo_Age.Text = "ทั้งหมด"
            End If
            Call Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1 from one SQL batch. Each optional filter becomes an "AND ..."
    ''' fragment, or an empty string when its combo holds the sentinel, and these are placed after
    ''' WHERE 1=1 so any mix of fragments stays valid. The result fills the grid row by row; an
    ''' empty result leaves one blank row. The print button is enabled only when the first row
    ''' carries a key.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try

            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim Castomer As String = CleanTextinput(Txt_Search.Text)
                ' A row passes the date filter if its latest follow-up date falls between the two
                ' pickers, or if it has no follow-up yet. Rows never followed up therefore appear
                ' whatever the range.
                Dim DateSearch As String = "AND (D.Follo_Date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' OR D.Follo_Date IS NULL)"
                Dim Status As String = If(Combo_Status.Text <> "ทั้งหมด", "AND Follo_Status = '" & SqlLiteral(Combo_Status.Text) & "'", "")
                ' The test uses the raw box text, but the pattern uses the CleanTextinput result.
                ' The search matches first name, last name, nickname or contact as a substring.
                Dim CastomerSearch As String = If(Not String.IsNullOrEmpty(Txt_Search.Text), "AND (
                    FirstName LIKE '%" & Castomer & "%' OR
                    LastName LIKE '%" & Castomer & "%' OR
                    IR_Nic_Name LIKE '%" & Castomer & "%' OR 
                    IR_Contact LIKE '%" & Castomer & "%'
                    )", "")
                Dim Project_Name As String = If(Combo_Project_Name.Text <> "ทั้งหมด", "AND IR_GroupName='" & SqlLiteral(Combo_Project_Name.Text) & "'", "")
                Dim Theme_Name As String = If(Combo_Theme.Text <> "ทั้งหมด", "AND ThemeName='" & SqlLiteral(Combo_Theme.Text) & "'", "")
                Dim Occupation As String = If(Combo_Occupation.Text <> "ทั้งหมด", "AND IR_Occupation='" & SqlLiteral(Combo_Occupation.Text) & "'", "")
                ' Removes the thousands separators added for display, so "1,500,000" is compared
                ' as '1500000'.
                Dim Income As String = If(Combo_Income.Text <> "ทั้งหมด", "AND IR_Income='" & SqlLiteral(Combo_Income.Text.Replace(",", "")) & "'", "")
                Dim Home_Type As String = If(Combo_home_type.Text <> "ทั้งหมด", "AND IR_Home_Type='" & SqlLiteral(Combo_home_type.Text) & "'", "")
                Dim Age As String = If(Combo_Age.Text <> "ทั้งหมด", "AND IR_Age='" & SqlLiteral(Combo_Age.Text) & "'", "")

                ' Rows are limited to those entered by the current user, plus those in themes the
                ' user leads. CTE_Detail keeps the five newest follow-ups per lead, joined by
                ' carriage returns in ascending date order. CTE_LatestAppointment keeps only the
                ' follow-up with the latest appointment date. Because of TOP (1000), at most 1000
                ' rows come back, sorted by the latest follow-up date, then theme, then first
                ' name.
                Sql = String.Format("
                DECLARE @CurrentUser NVARCHAR(50) = '{0}';

                -- 🧑‍💼 หัวหน้าทีมดู Theme อะไรได้บ้าง
                WITH CTE_Themes_Managed AS (
                    SELECT ThemeID
                    FROM TB_Home_Interested_User_Theme
                    WHERE user_id = @CurrentUser AND IsTeamLeader = 1 -- หัวหน้าทีม
                ),

                -- 🔒 Theme ที่ยูสเซอร์นี้เป็นสมาชิก
                CTE_User_Themes AS (
                    SELECT ThemeID
                    FROM TB_Home_Interested_User_Theme
                    WHERE user_id = @CurrentUser
                ),

                -- 🧾 ดึงรายการหัวบิลตามสิทธิ์
                CTE_Header AS (
                    SELECT 
                        IR.Rows_ID,
                        IR.IR_PJ_ID, 
                        IR.IR_H_ID, 
                        IR.IR_Date, 
                        IR.IR_GroupName,
                        IR.IR_Home_Type,
                        IR.IR_Nic_Name, 
                        IR.IR_Contact, 
                        IR.IR_Remark, 
                        IR.IR_user_id,  
                        IR.IR_Age, 
                        IR.IR_Occupation, 
                        IR.IR_Income, 
                        FORMAT(IR.IR_Date, 'dd MMM yy', 'TH') AS IR_DateTH,
                        us.FirstName, 
                        us.LastName, 
                        us.Supervisor_name,
                        IR.ThemeID,
                        IR.IR_Owner,
                        TM.ThemeName
                    FROM TB_Home_Interested AS IR 
                    LEFT JOIN tb_User_Account AS us ON IR.IR_user_id = us.user_id
                    LEFT JOIN tb_Home_Interested_Tracking_Theme AS TM ON IR.ThemeID = TM.ThemeID
                    WHERE 
                        (
                            IR.IR_user_id = @CurrentUser -- ดูของตัวเองได้เสมอ
                            OR (
                                IR.ThemeID IN (SELECT ThemeID FROM CTE_Themes_Managed) -- เป็นหัวหน้าทีมดูของในทีมได้
                                AND IR.IR_user_id != @CurrentUser -- แต่ไม่ใช่ของตัวเองซ้ำ
                            )
                        )
                )

                -- 📝 ติดตาม
                , CTE_DetailLimited AS (
                    SELECT 
                        IR_ID, 
                        Follo_Date,  
                        FORMAT(Follo_Date, 'dd MMM yy', 'TH') + ' ' + Follo_Detail AS DetailText,
                        ROW_NUMBER() OVER (PARTITION BY IR_ID ORDER BY Follo_Date DESC) AS RowNum
                    FROM TB_Home_Interested_Detail
                )

                -- 📑 รวมข้อความติดตาม
                , CTE_Detail AS (
                    SELECT  
                        IR_ID,
                        MAX(Follo_Date) AS Follo_Date,
                        STRING_AGG(DetailText, CHAR(13)) WITHIN GROUP (ORDER BY Follo_Date ASC) AS Detail
                    FROM CTE_DetailLimited
                    WHERE RowNum <= 5
                    GROUP BY IR_ID
                )

                -- 📅 นัดหมายล่าสุด
                , CTE_LatestAppointment AS (
                    SELECT *
                    FROM (
                        SELECT 
                            IR_ID,
                            Follo_Appointment,
                            Follo_Appointment_date,
                            Follo_Status,
                            ROW_NUMBER() OVER (
                                PARTITION BY IR_ID 
                                ORDER BY Follo_Appointment_date DESC
                            ) AS rn
                        FROM TB_Home_Interested_Detail
                        WHERE Follo_Appointment_date IS NOT NULL
                    ) AS Sub
                    WHERE rn = 1
                )

                -- 📌 ผลลัพธ์สุดท้าย
                SELECT TOP (1000)
                    H.Rows_ID,
                    H.IR_DateTH, 
                    H.IR_GroupName,
                    H.IR_Home_Type,
                    H.IR_user_id,
                    H.FirstName, 
                    H.LastName, 
                    H.IR_Nic_Name, 
                    H.IR_Contact, 
                    FORMAT(ISNULL(D.Follo_Date, H.IR_Date), 'dd MMM yy', 'TH') AS Follo_DateTH,
                    D.Detail, 
                    H.IR_Remark, 
                    H.Supervisor_name, 
                    H.ThemeName, 
                    A.Follo_Appointment,
                    A.Follo_Status,
                    FORMAT(A.Follo_Appointment_date, 'dd MMM yy', 'TH') AS Follo_Appointment_dateTH,
                    DATEDIFF(DAY, GETDATE(), A.Follo_Appointment_date) AS DaysUntilAppointment,
                    H.IR_Occupation,
                    H.IR_Income
                FROM 
                    CTE_Header H 
                    LEFT JOIN CTE_Detail D ON H.Rows_ID = D.IR_ID
                    LEFT JOIN CTE_LatestAppointment A ON H.Rows_ID = A.IR_ID
                WHERE 1=1
                    {1} -- วันที่
                    {2} -- Search
                    {3} -- Project
                    {4} -- Theme
                    {5} -- Occupation
                    {6} -- Status
                    {7} -- IR_income
                    {8} -- IR_Home_Type
                    {9} -- IR_Age
                ORDER BY 
                    D.Follo_Date,
                    H.ThemeName,
                    H.FirstName ASC;",
                Login_userid, DateSearch, CastomerSearch, Project_Name, Theme_Name, Occupation, Status, Income, Home_Type, Age)

                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' Rows are cleared and added by hand, not bound, so cells can be styled one by one
                ' and the appointment cell can change type.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 30
                        ' The hidden column 1 holds the key. The click handler reads it back, and
                        ' the print-button check tests it.
                        .Rows(i).Cells(1).Value = dt.Rows(i).Item("Rows_ID").ToString
                        ' This is a one-based display number, not the database key.
                        .Rows(i).Cells(2).Value = (i + 1)
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("Follo_DateTH").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i).Item("ThemeName").ToString + " " + dt.Rows(i).Item("FirstName").ToString + " " + dt.Rows(i).Item("LastName").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i).Item("IR_GroupName").ToString + " " + dt.Rows(i).Item("IR_Home_Type").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i).Item("IR_Nic_Name").ToString + " " + dt.Rows(i).Item("IR_Contact").ToString
                        ' Income is shown with two decimals, for example 1500000 becomes
                        ' 1,500,000.00, appended to the occupation.
                        .Rows(i).Cells(7).Value = dt.Rows(i).Item("IR_Occupation").ToString + " " + SafeToDoubleString(dt.Rows(i).Item("IR_Income"), "#,##0.00")
                        .Rows(i).Cells(9).Value = dt.Rows(i).Item("Follo_Status").ToString
                        .Rows(i).Cells(10).Value = dt.Rows(i).Item("Detail").ToString

                        ' The two listed status values color the occupation and status cells red;
                        ' every other status, including an empty one, is blue.
                        If dt.Rows(i).Item("Follo_Status").ToString = "ไม่สนใจ" Or dt.Rows(i).Item("Follo_Status").ToString = "ไม่รับสาย" Then
                            .Rows(i).Cells(7).Style.ForeColor = Color.Red
                            .Rows(i).Cells(9).Style.ForeColor = Color.Red
                        Else
                            .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(9).Style.ForeColor = Color.Blue
                        End If

                        ' Rows without an appointment date keep the default cell in column 11.
                        ' DaysUntilAppointment is the appointment date minus today in days, so
                        ' yesterday gives -1 and the day after tomorrow gives 2.
                        If Not IsDBNull(dt.Rows(i).Item("DaysUntilAppointment")) Then
                            Dim daysUntilAppointment As Integer = Convert.ToInt32(dt.Rows(i).Item("DaysUntilAppointment"))
                            Dim txtCell As New DataGridViewTextBoxCell()
                            txtCell.Value = dt.Rows(i).Item("Follo_Appointment_dateTH").ToString()

                            ' A past appointment, such as -1, becomes a gray text cell.
                            If daysUntilAppointment < 0 Then
                                ' Swapping in a new cell object is followed by a guard that
                                ' removes index 12 whenever the row holds more cells than the grid
                                ' has columns. This keeps the count aligned before cell 12 is
                                ' written below.
                                .Rows(i).Cells(11) = txtCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(12)
                                .Rows(i).Cells(11).Style.ForeColor = Color.Gray
                            ElseIf daysUntilAppointment <= 3 Then
                                ' An appointment from today to three days ahead (0 to 3) becomes a
                                ' pink link cell. Only link cells in column 11 open the second
                                ' context menu in the click handler.
                                Dim linkCell As New DataGridViewLinkCell()
                                linkCell.Value = dt.Rows(i).Item("Follo_Appointment_dateTH").ToString()
                                linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                                linkCell.LinkColor = Color.Blue
                                linkCell.VisitedLinkColor = Color.Blue
                                .Rows(i).Cells(11) = linkCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(12)
                                .Rows(i).Cells(11).Style.BackColor = Color.LightPink
                            Else
                                ' Appointments more than three days away, such as 10, stay as
                                ' plain black text.
                                .Rows(i).Cells(11) = txtCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(12)
                                .Rows(i).Cells(11).Style.ForeColor = Color.Black
                            End If
                        End If
                        ' This is written after the column 11 swap and its index-12 guard for
                        ' every row, including rows without an appointment.
                        .Rows(i).Cells(12).Value = dt.Rows(i).Item("Follo_Appointment").ToString
                    Next
                Else
                    ' An empty result still shows one blank row. Its column 1 stays Nothing, so
                    ' the check below disables printing.
                    .Rows.Add()
                    .Rows(0).Height = 30
                End If
            End With

        Catch ex As Exception
            ' Any failure while querying or filling shows the message. The code then still reaches
            ' the print-button check and restores the cursor.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Printing is allowed only when the first row holds a key, which rules out both an empty
        ' grid and the blank placeholder row.
        If DataGridView1.Rows.Count > 0 AndAlso DataGridView1.Rows(0).Cells(1).Value IsNot Nothing Then
            Btn_Print.Enabled = True
        Else
            Btn_Print.Enabled = False
        End If

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Records the clicked row's key, name and contact for the menu actions. It then opens
    ''' ContextMenuStrip1 when the clicked column's header is "...", or ContextMenuStrip2 for a link
    ''' cell in column 11. Both menus appear at the mouse position.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            'การดักคลิกที่ผิด เช่น คลิกหัวคอลัมน์ หรือ แถว header
            If e.RowIndex < 0 Then Exit Sub
            With DataGridView1
                Rows_ID = ""
                ' Assigning a cell value of Nothing leaves Rows_ID empty, and
                ' ContextMenuStrip1_Opening then disables the row actions.
                Rows_ID = .Rows(e.RowIndex).Cells(1).Value
                Cus_name = .Rows(e.RowIndex).Cells(6).Value
                IR_Contact = .Rows(e.RowIndex).Cells(8).Value
                Dim m As New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ContextMenuStrip1.Show(m)
                End If
                ' Only appointments due within three days are link cells. Clicking a past or
                ' distant date, shown as a plain text cell, opens nothing.
                If e.ColumnIndex = 11 AndAlso e.RowIndex >= 0 Then ' คอลัมน์ที่ต้องการจลิกเพื่อเปิด Form ใหม่เป็น Calendar
                    Dim cell As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    If TypeOf cell Is DataGridViewLinkCell Then
                        ContextMenuStrip2.Show(m)
                    End If
                End If
            End With
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes the current date range to the line-post form before showing it modally.
    ''' </summary>
    Private Sub btn_Line_Post_Click(sender As Object, e As EventArgs) Handles btn_Line_Post.Click
        With frm_interested_Follo_LinePost
            .DateTimePicker1.Value = DateTimePicker1.Value
            .DateTimePicker2.Value = DateTimePicker2.Value
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Every time the menu opens, edit, follow-up and delete are disabled first, then enabled again
    ''' only when a row key is stored. Delete also needs the chk_65 permission, and its label is
    ''' switched back from the restricted wording whenever that permission holds.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles ContextMenuStrip1.Opening
        'การซ่อน Btn ยกเลิกรายการ ของคนที่มีสิทธิ์ แก้ไขได้เพราะไม่ใช่เจ้าของ
        '4. Dissble ก่อน
        Btn_Delete.Enabled = False
        'อัพเดตข้อความ (เลือกที่จะอัพเดต หรือจะสร้าง Constant ขึ้นมาก็ได้ ตัวอย่างนี้ใช้การอัพเดตตรง ๆ)
        Btn_Delete.Text = "4. ลบข้อมูล(จำกัดสิทธิ์)"
        '2. Dissble ก่อน
        Btn_Follo_ad.Enabled = False
        Btn_Open_Edit.Enabled = False

        If Not String.IsNullOrEmpty(Rows_ID) Then
            '2. Enable
            Btn_Follo_ad.Enabled = True
            Btn_Open_Edit.Enabled = True

            '4. Enable เมื่อมีสิทธิ์
            If HasPermission("chk_65") Then
                Btn_Delete.Enabled = True
                Btn_Delete.Text = "4. ลบข้อมูล"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Discards every keystroke in the status and project combos, so they change only by picking
    ''' from the list.
    ''' </summary>
    Private Sub Txt_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status.KeyPress,
        Combo_Project_Name.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Deletes the stored lead after confirmation, then its follow-up rows. The details are removed
    ''' only if the header delete affected at least one row; any error while deleting them is
    ''' swallowed, and the grid still reloads.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If confirm("คุณต้องการลบข้อมูลชื่อ   " & Cus_name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Sql = "delete FROM TB_Home_Interested Where Rows_ID='" & SqlLiteral(Rows_ID) & "'"
        ' A return of zero is treated as "nothing deleted", so the detail delete and the reload
        ' are skipped.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            'ลบ TB_Interested_Deatails
            Try
                Sql = "delete FROM TB_Home_Interested_Detail Where IR_ID='" & SqlLiteral(Rows_ID) & "'"
                cmd_excuteNonquery()
            Catch ex As Exception

            End Try
            PlaySoundEffect_Delete()
            ' The grid reloads before the success message, so the removed row is already gone when
            ' the message appears.
            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Call Print_Preview()
    End Sub
    ''' <summary>
    ''' Opens the add form in edit mode, filled from the stored row key. The inner join means a lead
    ''' whose user account is missing returns no row. The project list is refilled before its Text
    ''' is set, so the saved project name can match a list entry.
    ''' </summary>
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_interested_in_Home_ad
            Sql = String.Format("SELECT IR.* , us.FirstName,us.LastName,us.Username
                FROM TB_Home_Interested IR 
                inner join tb_User_Account us ON IR.IR_user_id=us.user_id
                Where IR.Rows_ID='" & SqlLiteral(Rows_ID) & "'")
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' The date is read from a string form of IR_Date and assigned to the picker.
            .DateTimePicker1.Value = dt.Rows(0).Item("IR_Date").ToString
            Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
            cmd_excuteComboBoxAndListBox(.Txt_Project_Name)
            .Txt_Project_Name.Text = dt.Rows(0).Item("IR_GroupName").ToString
            .txt_Nic_Name.Text = dt.Rows(0).Item("IR_Nic_Name").ToString
            .Txt_Contac.Text = dt.Rows(0).Item("IR_Contact").ToString
            .Lbl_Rows_ID.Text = dt.Rows(0).Item("Rows_ID").ToString
            .Lbl_user_id.Text = dt.Rows(0).Item("IR_user_id").ToString
            .lbl_Theme_id.Text = dt.Rows(0).Item("ThemeID").ToString

            .Txt_user_name.Text = dt.Rows(0).Item("FirstName").ToString + " " + dt.Rows(0).Item("LastName").ToString

            ' The contact box can be edited only by the two listed divisions or the listed
            ' classification; all other users see it disabled.
            If Division = "กรรมการบริหาร" OrElse Division = "ผู้ช่วยกรรมการบริหาร" Then
                .Txt_Contac.Enabled = True
            Else
                If Classified = "หัวหน้าควบคุมงาน" Then
                    .Txt_Contac.Enabled = True
                Else
                    .Txt_Contac.Enabled = False
                End If
            End If
            '''Open แก้ไขเฉพาะ
            .btn_Save.Text = "แก้ไขข้อมูล"
            ' The relabeled red save button is what marks this as an edit, not a new entry.
            ' btn_open_ad shows the same form without changing the button.
            .btn_Save.ForeColor = Color.Red
            '''Open แก้ไขเฉพาะ
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Shows the same form for a new entry, with only the project list refilled.
    ''' </summary>
    Private Sub btn_open_ad_Click(sender As Object, e As EventArgs) Handles btn_open_ad.Click
        With frm_interested_in_Home_ad
            '''Combo PJ_Name
            Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
            cmd_excuteComboBoxAndListBox(.Txt_Project_Name)
            '''Combo PJ_Name 
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Builds a report query from the current filters and shows it in the print preview. Unlike the
    ''' grid query, it joins every follow-up row, so a lead appears once per follow-up. The date
    ''' condition is always added, so the joined WHERE clause is never empty.
    ''' </summary>
    Private Sub Print_Preview()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim conditions As New List(Of String)
            ' Leads with no follow-up have a null Follo_Date and fail this BETWEEN, so they drop
            ' out of the report even though the grid shows them.
            conditions.Add("Follo_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'")
            If Not String.IsNullOrWhiteSpace(Txt_Search.Text) Then
                Dim searchText As String = Txt_Search.Text.Replace("'", "''")
                ' The report search covers only nickname and contact, while the grid search also
                ' matches first and last name.
                conditions.Add("(IR_Nic_Name LIKE '%" & searchText & "%' OR IR_Contact LIKE '%" & searchText & "%')")
            End If
            If Combo_Project_Name.Text <> "ทั้งหมด" Then
                conditions.Add("IR_GroupName = '" & SqlLiteral(Combo_Project_Name.Text) & "'")
            End If
            If Combo_Status.Text <> "ทั้งหมด" Then
                conditions.Add("Follo_Status = '" & SqlLiteral(Combo_Status.Text) & "'")
            End If
            If Combo_Theme.Text <> "ทั้งหมด" Then
                conditions.Add("ThemeName = '" & SqlLiteral(Combo_Theme.Text) & "'")
            End If
            If Combo_Occupation.Text <> "ทั้งหมด" Then
                conditions.Add("IR_Occupation = '" & SqlLiteral(Combo_Occupation.Text) & "'")
            End If
            If Combo_Income.Text <> "ทั้งหมด" Then
                ' Commas are stripped as in the grid filter, so a displayed 1,500,000 is compared
                ' as '1500000'.
                conditions.Add("IR_Income = '" & SqlLiteral(Combo_Income.Text.Replace(",", "")) & "'")
            End If
            If Combo_home_type.Text <> "ทั้งหมด" Then
                conditions.Add("IR_Home_Type = '" & SqlLiteral(Combo_home_type.Text) & "'")
            End If
            If Combo_Age.Text <> "ทั้งหมด" Then
                conditions.Add("IR_Age = '" & SqlLiteral(Combo_Age.Text) & "'")
            End If
            ' For example, a date condition plus a project condition gives "Follo_Date Between ...
            ' AND IR_GroupName = '...'".
            Dim filters As String = String.Join(" AND ", conditions)

            '//////////////////////////////////////////////////////////////////////////////////////////////////////////
            Sql = "WITH CTE_Main AS (
                    SELECT 
                        IR.*, 
                        FORMAT(IR.IR_Date, 'dd MMM yy', 'TH') AS IR_DateTH,
						us.Username,
                        us.FirstName, 
                        us.LastName, 
                        us.Supervisor_name,
                        tm.ThemeName
                    FROM TB_Home_Interested IR
                    LEFT JOIN tb_User_Account us ON IR.IR_user_id = us.user_id
                    LEFT JOIN tb_Home_Interested_Tracking_Theme AS TM ON IR.ThemeID = TM.ThemeID
                ),
                CTE_Details AS (
                    SELECT 
                        IR_ID, 
                        Follo_Date,
		                Format(Follo_Date,'dd MMM yy','TH')as Follo_DateTH, 
		                Follo_Appointment_date,
		                Follo_Appointment,
		                isnull(Follo_Detail,'')as Follo_Detail,
		                isnull(Follo_Type,'')as Follo_Type,
		                isnull(Follo_Status,'')as Follo_Status
                    FROM 
                        TB_Home_Interested_Detail 

                )
                SELECT 
                    M.IR_DateTH, 
                    M.IR_GroupName, 
					M.Username,
                    M.FirstName, 
                    M.LastName, 
                    M.IR_Nic_Name, 
                    M.IR_Contact, 
                    M.IR_Remark, 
                    M.Supervisor_name,
                    M.ThemeName,
                    M.Rows_ID,
                    M.IR_Occupation,
                    M.IR_Income,
                    M.IR_Home_Type,
                    D.Follo_Date,
                    D.Follo_Appointment,
                    D.Follo_Appointment_date,
	                D.Follo_DateTH,
	                D.Follo_Detail,
	                D.Follo_Status,
	                D.Follo_Type,
                    CONCAT(
                        COALESCE(D.Follo_Status, ''), 
                        '  ', 
                        COALESCE(
                            CASE 
                                WHEN D.Follo_Appointment IS NULL OR D.Follo_Appointment = '' THEN '' 
                                ELSE FORMAT(D.Follo_Appointment_date, 'dd MMM yy', 'TH')
                            END, 
                            ''
                        ), 
                        '  ', 
                        COALESCE(D.Follo_Appointment, '')
                    ) AS mix_status
                FROM CTE_Main M LEFT JOIN CTE_Details D ON M.Rows_ID = D.IR_ID
            WHERE " & filters & "
            ORDER BY D.Follo_Date, M.IR_GroupName, (M.FirstName + ' ' + M.LastName) ASC"
            '/////////////////////////////////////////////////////////////////////////////////////////////
            Dim report As New Print_Preview_intereted_in_Home
            Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()
            ' An empty connection switch setting selects Cn_Report; any other value selects
            ' Cn_Report2. The query itself is the same in both cases.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = Sql
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = Sql
            End If
            ' The report header shows the range as two dd-MM-yy dates joined by the fixed Thai
            ' text.
            report.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd-MM-yy").ToString + " ถึงวันที่ " + Format(DateTimePicker2.Value, "dd-MM-yy").ToString
            report.DataSource = sqlDataSource1
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Prepares the follow-up form for the stored lead and shows it modally. The project list and
    ''' default combo values are set first, then the lead's details overwrite the fields.
    ''' Appointment controls are hidden and the form's own grid is loaded before it is shown.
    ''' </summary>
    Private Sub Btn_Follo_Calendar_Click(sender As Object, e As EventArgs) Handles Btn_Follo_ad.Click
        With frm_interested_Follo
            Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Project_Name)
            ' This runs before the lead's values are assigned, so those values take the place of
            ' whatever defaults it sets.
            .comboDefault_select()
            Sql = String.Format("SELECT IR.* ,Format(IR_Date,'dd MMMM yy','TH')as IR_DateTH, 
                us.FirstName,us.LastName, us.Supervisor_name
                FROM TB_Home_Interested IR 
                inner join tb_User_Account us ON IR.IR_user_id=us.user_id
                Where IR.Rows_ID='" & SqlLiteral(Rows_ID) & "'")
            Dim dt As DataTable = cmd_excuteTeDataTable()
            .Txt_Nic_Name.Text = dt.Rows(0).Item("IR_Nic_Name").ToString
            .Txt_Contac.Text = dt.Rows(0).Item("IR_Contact").ToString
            .Txt_Age.Text = dt.Rows(0).Item("IR_Age").ToString
            .Combo_Occupation.Text = dt.Rows(0).Item("IR_Occupation").ToString
            ' Income is shown with separators and two decimals, for example 25000 becomes
            ' 25,000.00.
            .Txt_Income.Text = SafeToDoubleString(dt.Rows(0).Item("IR_Income"), "#,##0.00")
            'ตั้งค่าวันที่ติดตาม
            .DateTimePicker1.Value = Today
            .Lbl_IR_ID.Text = dt.Rows(0).Item("Rows_ID").ToString
            '''ชื่อ PJ และ ประเภทบ้าน
            .Combo_Project_Name.Text = dt.Rows(0).Item("IR_GroupName").ToString
            .Combo_home_type.Text = dt.Rows(0).Item("IR_Home_Type").ToString
            'Non เลือกนัด
            .Lbl_DateTime_Appointment.Visible = False
            ' The appointment date controls start hidden, so a new follow-up opens without an
            ' appointment.
            .DateTime_Appointment.Visible = False
            ' The follow-up form's grid is filled only after Lbl_IR_ID and the other fields are
            ' set, just before the dialog opens.
            .Get_Data_To_GridView1()
            .ShowDialog()
        End With
    End Sub
End Class
