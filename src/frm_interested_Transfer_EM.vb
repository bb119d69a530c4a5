' Lets a team leader reassign customer-interest records to another salesperson and theme, and
' archives the records' follow-up history while doing so. get_combobox fills the filter lists.
' Get_Data_To_GridView1 then builds one SQL query from those filters and fills DataGridView1, with
' an extra footer row at the end. Checkbox clicks in column 12 and the CheckBox_all flag let the
' user tick rows one by one or all at once. btn_Save_Click copies each ticked record's follow-up
' details into a transfer table, logs the transfer, rewrites the record's owner and theme, then
' refreshes the history form and closes.
Imports System.Data.SqlClient

Public Class frm_interested_Transfer_EM
    ''' <summary>
    ''' Select-all toggle state: 0 means the next footer click ticks the eligible rows, and 1 means
    ''' it clears every row. It is reset to 0 after each reload.
    ''' </summary>
    Dim CheckBox_all As Integer
    ''' <summary>
    ''' Index of the checkbox column. Columns 0 to 11 are made read-only, so this is the only column
    ''' the user can edit.
    ''' </summary>
    Dim cellCheck As Integer = 12

    Private Sub frm_interested_chang_EM_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        ' The combos must be filled before the first query, because each filter compares its combo
        ' text with the sentinel entry that get_combobox appends.
        get_combobox()
        txt_clear()

        ' Both ends default to today, so the first load shows today's follow-ups plus records that
        ' have no follow-up at all (see Date_Where).
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' Columns 0 to 2 hold Rows_ID, IR_user_id and ThemeID. They stay hidden but are read
            ' back by the click and save handlers.
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 40
            .Columns(4).Width = 80
            .Columns(12).Width = 60
            ' Leaves only the checkbox column (cellCheck = 12) editable by the user.
            For i As Integer = 0 To .Columns.Count - 1
                If i <= 11 Then
                    .Columns(i).ReadOnly = True
                End If
            Next
        End With
        CheckBox_all = 0

        ' The initial load uses the default combo and picker values, so no filter is active apart
        ' from the date range.
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Empties the fields btn_Save_Click requires before it will transfer anything: the new user
    ''' id, the new theme id and the new user's name.
    ''' </summary>
    Private Sub txt_clear()
        Lbl_user_id_new.Text = ""
        lbl_Theme_id_New.Text = ""

        Txt_user_name_New.Text = ""
    End Sub
    ''' <summary>
    ''' Each list is filled from a DISTINCT query and then gets a trailing sentinel entry that is
    ''' also set as the text. Get_Data_To_GridView1 skips a filter whenever its combo still shows
    ''' that sentinel.
    ''' </summary>
    Friend Sub get_combobox()

        ''ชื่อพื่นที่สนใจ
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        ' The sentinel is appended after the query items, so it appears last in the list but
        ' starts as the selected text.
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"

        ''อาชีพ
        M_cd.Sql = "select Distinct isnull(IR_Occupation,'อาชีพอิสระ')as IR_Occupation  from TB_Home_Interested Order by IR_Occupation ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Occupation)
        Combo_Occupation.Items.Add("ทั้งหมด")
        Combo_Occupation.Text = "ทั้งหมด"

        ''IR_Home_type

        M_cd.Sql = "SELECT DISTINCT ISNULL(IR_Home_type,'')AS IR_Home_type from TB_Home_Interested order by IR_Home_type"
        ' ISNULL maps missing home types to an empty string. Picking that blank entry is turned
        ' back into the sentinel by Combo_home_type_SelectedIndexChanged.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_home_type)
        Combo_home_type.Items.Add("ทั้งหมด")
        Combo_home_type.Text = "ทั้งหมด"

        ''รายได้//IR_Income
        M_cd.Sql = "SELECT DISTINCT 
            FORMAT(IR_Income, 'N0') AS IR_Income_Display 
        FROM TB_Home_Interested ORDER BY IR_Income_Display ASC"
        ' Incomes are listed with thousands separators (FORMAT 'N0', e.g. 25000 shows as 25,000).
        ' Get_Data_To_GridView1 strips the commas before binding @Income.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Income)
        Combo_Income.Items.Add("ทั้งหมด")
        Combo_Income.Text = "ทั้งหมด"

        ''การติดตาม
        M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Status)
        Combo_Status.Items.Add("ทั้งหมด")
        Combo_Status.Text = "ทั้งหมด"

        ' Only themes in which the logged-in user is marked IsTeamLeader = '1' are offered. This
        ' limits the theme filter to the leader's own teams.
        M_cd.Sql = "SELECT ThemeName,tmu.user_id,us.FirstName 
                FROM tb_Home_Interested_Tracking_Theme tm
                INNER JOIN TB_Home_Interested_User_Theme tmu ON tm.ThemeID=tmu.ThemeID
                INNER JOIN tb_User_Account us ON tmu.user_id=us.user_id
                WHERE us.user_id='" & M_permiss.Login_userid & "' AND tmu.IsTeamLeader='1'
                ORDER BY ThemeName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Theme)
        Combo_Theme.Items.Add("ทั้งหมด")
        Combo_Theme.Text = "ทั้งหมด"

        ''อายุ เพิ่งเพิ่ม 
        M_cd.Sql = "select Distinct IR_Age from TB_Home_Interested Order by IR_Age ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Age)
        Combo_Age.Items.Add("ทั้งหมด")
        Combo_Age.Text = "ทั้งหมด"
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Bil_ID_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search. Setting Handled stops the key from being processed as normal text
        ' input.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        ' The Focused check limits reloads to user selections. Text set from code, as in
        ' get_combobox, does not trigger a query while the combo lacks focus.
        If Combo_Project_Name.Focused Then Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_Occupation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Occupation.SelectedIndexChanged
        If Combo_Occupation.Focused = True Then
            ' Clearing the text counts as choosing the sentinel, so the filter is dropped rather
            ' than matching an empty value.
            If String.IsNullOrEmpty(Combo_Occupation.Text) Then
                Combo_Occupation.Text = "ทั้งหมด"
            End If
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_home_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_home_type.SelectedIndexChanged
        If Combo_home_type.Focused = True Then
            If String.IsNullOrEmpty(Combo_home_type.Text) Then
                Combo_home_type.Text = "ทั้งหมด"
            End If
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_Income_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Income.SelectedIndexChanged
        If Combo_Income.Focused Then Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        If Combo_Status.Focused Then Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_Theme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Theme.SelectedIndexChanged
        If Combo_Theme.Focused Then Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_Age_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Age.SelectedIndexChanged

        If Combo_Age.Focused = True Then
            If String.IsNullOrEmpty(Combo_Age.Text) Then
                Combo_Age.Text = "ทั้งหมด"
            End If
            Get_Data_To_GridView1()
        End If
    End Sub
    ''' <summary>
    ''' Builds one WHERE fragment per filter, splices them into a fixed query with String.Format,
    ''' runs it and rebuilds the grid row by row. A footer row that carries the select-all checkbox
    ''' is appended last. Any exception is reported in a message box and leaves the grid as it was
    ''' when the error hit.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                ' Only the cleaned text is bound to @Search. Whether the search clause is added at
                ' all depends on the raw Txt_Search text being non-empty.
                Dim CleanInput As String = M_gn.CleanTextinput(Txt_Search.Text)

                ' Keeps latest follow-ups from the start value up to, but not including, the
                ' GetdateStart value of the day after DateTimePicker2, so the whole end day is
                ' covered. Records with no follow-up row (D.Follo_Date IS NULL) always pass this
                ' filter.
                Dim Date_Where As String = "AND ((D.Follo_Date >= '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND D.Follo_Date < '" & M_gn.GetdateStart(DateTimePicker2.Value.AddDays(1)) & "') OR D.Follo_Date IS NULL)"

                ' Quotes inside combo text are doubled so the value stays a single SQL string
                ' literal.
                Dim Status_Where As String = If(Combo_Status.Text <> "ทั้งหมด", "AND Follo_Status = '" & Combo_Status.Text.Replace("'", "''") & "'", "")
                ' One search term is matched as a substring against the salesperson's first and
                ' last names and the customer's name, nickname and contact.
                Dim Search_Where As String = If(Not String.IsNullOrEmpty(Txt_Search.Text), "AND (
                    FirstName LIKE '%' + @Search + '%' OR
                    LastName LIKE '%' + @Search + '%' OR
                    IR_Name_Lastname LIKE '%' + @Search + '%' OR
                    IR_Nic_Name LIKE '%' + @Search + '%' OR
                    IR_Contact LIKE '%' + @Search + '%'
                    )", "")
                Dim Project_Where As String = If(Combo_Project_Name.Text <> "ทั้งหมด", "AND IR_GroupName='" & Combo_Project_Name.Text.Replace("'", "''") & "'", "")
                Dim Theme_Where As String = If(Combo_Theme.Text <> "ทั้งหมด", "AND ThemeName='" & Combo_Theme.Text.Replace("'", "''") & "'", "")
                Dim Occupation_Where As String = If(Combo_Occupation.Text <> "ทั้งหมด", "AND IR_Occupation='" & Combo_Occupation.Text.Replace("'", "''") & "'", "")
                ' This filter is parameterised, unlike the text-concatenated filters beside it.
                ' @Income is bound from the combo text with its commas removed.
                Dim Income_Text As String = If(Combo_Income.Text <> "ทั้งหมด", "AND IR_Income=@Income", "")
                Dim Home_Type_Text As String = If(Combo_home_type.Text <> "ทั้งหมด", "AND IR_Home_Type='" & Combo_home_type.Text.Replace("'", "''") & "'", "")
                Dim Age_Text As String = If(Combo_Age.Text <> "ทั้งหมด", "AND IR_Age='" & Combo_Age.Text.Replace("'", "''") & "'", "")

                ' CTE_Header joins each interest record to its salesperson and theme and computes
                ' a 60-day mark. Status2Month holds the over-60-days label once at least 60 days
                ' have passed since IR_Date. For example, a record dated 60 days ago gets DATEDIFF
                ' = 60 and the over label. CTE_DetailLatest numbers each record's follow-ups
                ' newest first, and the LEFT JOIN on RowNum = 1 keeps only the latest one, or
                ' none. Results are capped at 1000 rows.
                M_cd.Sql = String.Format("
                WITH CTE_Header AS ( 
                SELECT 
                    IR.Rows_ID,
                    IR.IR_PJ_ID, 
                    IR.IR_H_ID, 
                    IR.IR_Date, 
                    IR.IR_GroupName,
                    IR.IR_Home_Type,
                    IR.IR_Name_Lastname, 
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
                    TM.ThemeName,

                    -- วันที่ครบ 2 เดือน (IR_Date + 60 วัน)
                    DATEADD(DAY, 60, IR.IR_Date) AS IR_DatePlus60,
                    FORMAT(DATEADD(DAY, 60, IR.IR_Date), 'dd MMM yy', 'TH') AS IR_DatePlus60TH,

                    -- จำนวนวันที่ผ่านไป
                    DATEDIFF(DAY, IR.IR_Date, GETDATE()) AS DaysSinceIRDate,

                    -- สถานะถึง 2 เดือนหรือยัง
                    CASE 
                        WHEN DATEDIFF(DAY, IR.IR_Date, GETDATE()) >= 60 THEN 'เกิน 2 เดือน'
                        ELSE 'ยังไม่ถึง 2 เดือน'
                    END AS Status2Month
                FROM TB_Home_Interested AS IR 
                LEFT JOIN tb_User_Account AS us ON IR.IR_user_id = us.user_id
                LEFT JOIN tb_Home_Interested_Tracking_Theme AS TM ON IR.ThemeID = TM.ThemeID
            ),

            -- 📝 ติดตามรายการล่าสุด (RowNum = 1)
            CTE_DetailLatest AS (
                SELECT 
                    IR_ID, 
                    Follo_Date,  
                    Follo_Detail AS Detail,
		            ISNULL(Follo_Status, '') AS Follo_Status,
                    ROW_NUMBER() OVER (PARTITION BY IR_ID ORDER BY Follo_Date DESC) AS RowNum
                FROM TB_Home_Interested_Detail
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
                H.IR_Name_Lastname, 
                H.IR_Nic_Name, 
                H.IR_Contact, 
                FORMAT(ISNULL(D.Follo_Date, H.IR_Date), 'dd MMM yy', 'TH') AS Follo_DateTH,
                D.Detail, 
                H.IR_Remark, 
                H.Supervisor_name, 
                H.ThemeID,
                H.ThemeName, 
                Follo_Status,
                H.IR_Occupation,
                H.IR_Income,
	            -- วันที่ครบ 2 เดือนและสถานะ
                H.IR_DatePlus60TH,
                H.Status2Month
            FROM 
                CTE_Header H 
                LEFT JOIN CTE_DetailLatest D ON H.Rows_ID = D.IR_ID AND D.RowNum = 1
            WHERE 1=1
                    {0} -- วันที่
                    {1} -- Search
                    {2} -- Project
                    {3} -- Theme
                    {4} -- Occupation
                    {5} -- Status
                    {6} -- IR_income
                    {7} -- IR_Home_Type
                    {8} -- IR_Age
            ORDER BY 
                D.Follo_Date DESC,
	            H.IR_GroupName,
                H.ThemeName,
                H.FirstName ASC;", Date_Where, Search_Where, Project_Where,
                Theme_Where, Occupation_Where, Status_Where, Income_Text, Home_Type_Text, Age_Text)

                M_cd.connect()
                Dim searchCmd As SqlCommand
                ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn; any other
                ' value selects M_cd.Cn2. The save routine repeats this same choice.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    searchCmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    searchCmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                ' Both parameters are always added, whether or not their placeholders were spliced
                ' into the query text.
                searchCmd.Parameters.AddWithValue("Search", CleanInput)
                searchCmd.Parameters.AddWithValue("Income", Combo_Income.Text.Replace(",", ""))

                Dim dt As New DataTable
                Using da As New SqlDataAdapter(searchCmd)
                    da.Fill(dt)
                End Using

                ' Rows are rebuilt from scratch, so every tick and colour from the previous load
                ' is lost.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = dt.Rows(i)("Rows_ID").ToString
                    .Rows(i).Cells(1).Value = dt.Rows(i)("IR_user_id").ToString
                    .Rows(i).Cells(2).Value = dt.Rows(i)("ThemeID").ToString

                    ' Column 3 is a 1-based running number. It is not a database id.
                    .Rows(i).Cells(3).Value = (i + 1)
                    .Rows(i).Cells(4).Value = dt.Rows(i)("Follo_DateTH").ToString
                    ' Several source fields are joined with spaces into single display cells. The
                    ' raw ids stay only in the hidden columns 0 to 2.
                    .Rows(i).Cells(5).Value = dt.Rows(i)("ThemeName").ToString & " " & dt.Rows(i)("FirstName").ToString & " " & dt.Rows(i)("LastName").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("IR_GroupName").ToString & " " & dt.Rows(i)("IR_Home_Type").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i)("IR_Nic_Name").ToString & " " & dt.Rows(i)("IR_Contact").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("IR_Occupation").ToString & " " & M_gn.SafeToDoubleString(dt.Rows(i)("IR_Income"), "#,##0.00")
                    .Rows(i).Cells(9).Value = dt.Rows(i)("Follo_Status").ToString
                    .Rows(i).Cells(10).Value = dt.Rows(i)("Detail").ToString
                    .Rows(i).Cells(11).Value = dt.Rows(i)("Status2Month").ToString

                    'ถ้า Status2Month = "ยังไม่ถึง 2 เดือน" → ปิด CheckBox, สีเทาทั้งแถว
                    If dt.Rows(i)("Status2Month").ToString = "ยังไม่ถึง 2 เดือน" Then

                        ' A record still under 60 days old cannot be transferred. Its checkbox is
                        ' forced off and made read-only, and the whole row text turns red.
                        Dim chk As DataGridViewCheckBoxCell = DirectCast(.Rows(i).Cells(cellCheck), DataGridViewCheckBoxCell)

                        ' ตั้งค่าให้ไม่ใช้งาน (Disabled)
                        chk.Value = False
                        chk.ReadOnly = True

                        ' เปลี่ยนสีข้อความและพื้นหลัง CheckBox
                        chk.Style.ForeColor = Color.DarkGray
                        chk.Style.SelectionBackColor = Color.LightGray

                        ' Loops over every column, including the checkbox itself, so the entire
                        ' row is marked.
                        For j As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(j).Style.ForeColor = Color.Red
                        Next

                    Else
                        ' Eligible rows start unticked. The explicit False gives FormattedValue a
                        ' definite boolean for the CBool checks in btn_Save_Click.
                        .Rows(i).Cells(cellCheck).Value = False
                    End If

                Next

                ' The footer row is added after the data rows. Its hidden user-id cell is left
                ' empty, and the click and save handlers use that empty cell to treat it as the
                ' select-all control rather than a record.
                Dim index As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(index).Height = 28
                ' Column 11 normally shows Status2Month. In the footer row it carries the
                ' select-all caption beside the checkbox.
                .Rows(index).Cells(11).Value = "เลือกทั้งหมด"
                .Rows(index).Cells(11).Style.Alignment = DataGridViewContentAlignment.MiddleRight

            End With

            ' After a reload the next footer click starts again by selecting rows.
            CheckBox_all = 0


        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Sits after the Try block, so the cursor is restored on both success and failure.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Handles CellContentClick, so it reacts to clicks on the checkbox itself. Only the footer row
    ''' (empty user id) is handled here. Ticks on ordinary rows are left to the grid's own editing.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' The column is found by its header text, not by cellCheck, so renaming that
                ' header would disable select-all.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    ' A cell never assigned a value compares equal to "" in Visual Basic. That is
                    ' why the footer row, whose cell 1 was never set, passes this test.
                    If .Rows(e.RowIndex).Cells(1).Value = "" Then
                        If CheckBox_all = 0 Then
                            For i As Integer = 0 To .RowCount - 1
                                ' Select-all ticks only rows carrying the over-60-days label.
                                ' Under-60 rows and the footer row are left untouched.
                                If .Rows(i).Cells(11).Value.ToString = "เกิน 2 เดือน" Then
                                    .Rows(i).Cells(cellCheck).Value = True
                                End If
                            Next
                            CheckBox_all = 1
                        Else
                            ' Deselect clears every row, including the footer row.
                            For i As Integer = 0 To .RowCount - 1
                                .Rows(i).Cells(12).Value = False
                            Next
                            CheckBox_all = 0
                        End If
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks that there are rows, a new user, a new theme and at least one ticked record, then
    ''' asks for confirmation. For each ticked row it moves follow-up history, writes a transfer log
    ''' row and updates the record's owner and theme. Each statement runs on its own, so an earlier
    ''' row's changes remain if a later row fails.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If DataGridView1.Rows.Count = 0 Then
            M_cd.msg_confirm("ยังไม่มีรายการ !", "แจ้งเตือน")
            Exit Sub
        End If


        If String.IsNullOrEmpty(Lbl_user_id_new.Text) Then
            M_cd.msg_confirm("กรุณาเลือกชื่อ พนง. ใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If

        If String.IsNullOrEmpty(lbl_Theme_id_New.Text) Then
            M_cd.msg_confirm("ไม่พบ ThemeID ใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' ฟังก์ชันนับจำนวนเช็ค
        Dim countChecked As Integer = 0
        ' Counts only ticked rows that have a user id, which excludes the footer row even if its
        ' checkbox is ticked.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If CBool(row.Cells(cellCheck).FormattedValue) = True Then
                If row.Cells(1).Value <> "" Then
                    countChecked += 1
                End If
            End If
        Next

        If countChecked = 0 Then
            M_cd.msg_confirm("กรุณา CheckBox เลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Answering No leaves the grid and all ticks unchanged.
        If M_cd.confirm("คุณต้องการเปลี่ยนแปลงพนง.ติดตามเป็น (" & Txt_user_name_New.Text & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        ' Counts records whose owner update affected at least one row. This count decides whether
        ' the form refreshes and closes.
        Dim count_associated As Integer = 0


        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                If CBool(.Rows(i).Cells(cellCheck).FormattedValue) = True Then '' เช็คคอลัมภ์ CheckBox
                    If .Rows(i).Cells(1).Value <> "" Then

                        Dim ID_User As String = .Rows(i).Cells(1).Value.ToString  ''ID_User
                        ' Column 9 holds the record's latest follow-up status. It is stored as the
                        ' transfer's TransferStatus.
                        Dim ID_File As String = .Rows(i).Cells(9).Value.ToString  ''ว่าสถานะอะไร ที่ให้ลบ
                        ' ThemeID and IR_ID come from the hidden columns that
                        ' Get_Data_To_GridView1 filled with the query's ThemeID and Rows_ID.
                        Dim ThemeID As Integer = Convert.ToInt32(.Rows(i).Cells(2).Value)
                        Dim IR_ID As Integer = Convert.ToInt32(.Rows(i).Cells(0).Value)

                        ' Step 1:  ถ้าตารางปลายทาง เคยมี IR_ID นี้มาก่อน ให้ DELETE แล้วแทรกตารางปลายทางใหม่ 
                        ' Step 2: ทำตารางปลายทางใหม่ 
                        ' Step 1
                        M_cd.Sql = "select count (IR_ID) from TB_Home_Interested_Detail WHERE IR_ID = '" & IR_ID & "'" ' count 
                        ' History is moved only when the record has follow-up rows. Records
                        ' without any skip straight to logging and reassignment.
                        If M_cd.cmd_excuteScalar > 0 Then

                            ' Any earlier transfer copy for this IR_ID is removed first, so the
                            ' transfer table ends up holding exactly the current detail rows for
                            ' the record.
                            M_cd.Sql = String.Format("
          
                            -- ลบข้อมูลในตารางปลายทางที่มี IR_ID ซ้ำ
                            DELETE FROM TB_Home_Interested_Detail_Transfer
                            WHERE IR_ID = '" & IR_ID & "';

                            -- ย้ายข้อมูลจากต้นทางไปปลายทาง
                            INSERT INTO TB_Home_Interested_Detail_Transfer (
                                IR_ID,
                                Follo_Date,
                                Follo_Detail,
                                Follo_Status,
                                Follo_Type,
                                Follo_Appointment,
                                Follo_Appointment_date,
                                Follo_LinePost
                            )
                            SELECT
                                IR_ID,
                                Follo_Date,
                                Follo_Detail,
                                Follo_Status,
                                Follo_Type,
                                Follo_Appointment,
                                Follo_Appointment_date,
                                Follo_LinePost
                            FROM TB_Home_Interested_Detail
                            WHERE IR_ID = '" & IR_ID & "'")
                            ' The source details are deleted only after the delete-and-copy batch
                            ' reports success. A failure shows a message and keeps the source
                            ' rows.
                            If M_cd.cmd_excuteNonquery Then

                                M_cd.Sql = "DELETE FROM TB_Home_Interested_Detail Where IR_ID = '" & IR_ID & "'"
                                M_cd.cmd_excuteNonquery()

                            Else
                                M_cd.msg_confirm("โอยย้ายข้อมูลการติดตาม IR_ID (" & IR_ID & ") ไม่สำเร็จ", "แจ้งเตือน")

                            End If


                        End If

                        '' Step 2 

                        ' Step 2: เพิ่มข้อมูลแทรก 
                        M_cd.connect()
                        ' Logs one transfer row per record with the old and new user and theme
                        ' ids, the follow-up status, and a note containing the new user's name.
                        M_cd.Sql = "INSERT INTO TB_Home_Interested_Tracking_Transfer (InterestedID, FromUser, ToUser, FromThemeID, ToThemeID,TransferStatus, Note) VALUES (@InterestedID, @FromUser, @ToUser, @FromThemeID, @ToThemeID,@TransferStatus, @Note)"


                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("InterestedID", IR_ID)
                        M_cd.cmd.Parameters.AddWithValue("FromUser", ID_User)
                        M_cd.cmd.Parameters.AddWithValue("ToUser", Lbl_user_id_new.Text)
                        M_cd.cmd.Parameters.AddWithValue("FromThemeID", ThemeID)
                        M_cd.cmd.Parameters.AddWithValue("ToThemeID", lbl_Theme_id_New.Text)
                        ' The status captured from column 9 is recorded at the time of transfer.
                        M_cd.cmd.Parameters.AddWithValue("TransferStatus", ID_File)
                        M_cd.cmd.Parameters.AddWithValue("Note", "โอนต่อให้ " & Txt_user_name_New.Text)
                        M_cd.cmd.ExecuteNonQuery()


                        ' Ownership is changed by setting both IR_user_id and IR_Owner to the new
                        ' user, and ThemeID to the new theme.
                        M_cd.Sql = "UPDATE TB_Home_Interested SET IR_user_id=@IR_user_id, IR_Owner=@IR_Owner, ThemeID=@ThemeID WHERE Rows_ID=@Rows_ID"

                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If


                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Rows_ID", IR_ID)
                        M_cd.cmd.Parameters.AddWithValue("IR_user_id", Lbl_user_id_new.Text)
                        M_cd.cmd.Parameters.AddWithValue("IR_Owner", Lbl_user_id_new.Text)
                        M_cd.cmd.Parameters.AddWithValue("ThemeID", lbl_Theme_id_New.Text)

                        ' Zero affected rows means no record matched Rows_ID. Saving stops right
                        ' there, so later ticked rows are not processed and the refresh at the end
                        ' is skipped.
                        If M_cd.cmd.ExecuteNonQuery = 0 Then
                            M_cd.msg_error("ไม่สามารถบันทึกข้อมูลได้ !", "ผิดพลาด")
                            Exit Sub
                        Else
                            count_associated += 1
                        End If

                    End If

                End If


            Next

        End With

        ' The history form is refreshed through its default instance before this form reloads its
        ' own grid and closes.
        If count_associated > 0 Then
            frm_interested_Tranfer_Hist.get_combobox()
            frm_interested_Tranfer_Hist.Get_Data_To_GridView1()
            Get_Data_To_GridView1()
            M_cd.msg_ok("ย้ายข้อมูลสำเร็จจำนวน ( " & count_associated & " ) รายการ", "สำเร็จ")
            txt_clear()
            Me.Close()
        Else
            M_cd.msg_confirm("ไม่สามารถอัพเดทข้อมูลได้ !", "แจ้งเตือน")
        End If

    End Sub

    ''' <summary>
    ''' Opens the salesperson picker as a modal dialog. Before it appears, the picker's division
    ''' list is filled from tb_User_Account with the sentinel entry appended.
    ''' </summary>
    Private Sub Txt_user_name_New_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_user_name_New.ButtonClick
        With frm_interres_select_user_Theme
            .Text = "เลือกรายชื่อพนักงาน-ขายเพื่อรับโอนผู้ติดตาม"
            M_cd.Sql = "select Distinct Division from tb_User_Account Order by Division ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(.ComboEdit_Division)
            .ComboEdit_Division.Properties.Items.Add("ทั้งหมด")
            ' A fixed division name is preselected instead of the sentinel, so the picker opens
            ' already filtered to that division.
            .ComboEdit_Division.Text = "ฝ่ายขาย"
            .ShowDialog()
        End With
    End Sub

End Class
