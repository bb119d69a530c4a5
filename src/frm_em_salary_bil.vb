' Lists employee salary bills for a date range, with optional name or phone, status and category
' filters, and drives printing, adding, editing and deleting them. Every query goes through M_cd:
' the SQL text is assigned to M_cd.Sql and then one of its cmd_excute methods runs it, so each
' assignment must come right before its execute call. Get_Data_To_GridView1 rebuilds the grid,
' with a totals row, on activation, on search and on filter changes. A click on the '...' column
' stores bil_id and Em_name in fields that the context-menu handlers for print, edit and delete
' then read. Btn_Print repeats the grid's filter in a query for a Telerik report, and add and edit
' both open the frm_em_salary_slip_ad dialog, filled differently.
Imports Telerik.ReportViewer.WinForms
Imports System.IO
Imports System.ComponentModel

Public Class frm_em_salary_bil
    ''' <summary>
    ''' Guards the Activated reload. It is set before each Activated load and cleared only when
    ''' Get_Data_To_GridView1 finishes without an exception. After a failed load, further
    ''' activations skip reloading and so do not repeat the error message, until some later load
    ''' succeeds.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_em_salary_bil_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Columns are addressed by index throughout: 1 row number, 2 bil_id, 3 sr_date, 4
            ' cycle range, 5 sr_payment_date, 6 category, 7 name, 8 address, 9 phone and email, 10
            ' remark, 11 to 16 amounts; column 0 is never filled.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 80

            ' Address and contact columns start hidden; Get_Data_To_GridView1 shows them again
            ' when CheckEdit1 is checked.
            .Columns(8).Visible = False
            .Columns(9).Visible = False

        End With

        ' The combo Text assignments in Get_combo do not hold focus, so the change handlers do not
        ' query; the first load comes from Activated.
        Get_combo()

    End Sub

    ''' <summary>
    ''' Fills both filter combos with distinct values, then appends a sentinel item and selects it;
    ''' Get_Data_To_GridView1 skips a filter whenever its combo shows that sentinel text. The
    ''' category list comes through an inner join, so only categories with at least one employee
    ''' appear.
    ''' </summary>
    Private Sub Get_combo()

        M_cd.Sql = "select Distinct Em_status from TB_Emproyee Order by Em_status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_status)
        Combo_status.Items.Add("ทั้งหมด")
        Combo_status.Text = "ทั้งหมด"

        M_cd.Sql = "SELECT Distinct cat.category_name 
            FROM TB_Emproyee AS em
            INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
            ORDER BY cat.category_name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Division)
        Combo_Division.Items.Add("ทั้งหมด")
        Combo_Division.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, e.g. a'b becomes
    ''' a''b; Nothing becomes an empty string. The search text, combo texts, bil_id and Em_id
    ''' concatenated into this form's queries pass through here.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Opens the shared slip dialog in add mode: the ID box stays editable and gets a generated ID,
    ''' the date pickers get defaults from the M_gn month helpers and today, and the save button
    ''' gets the add label in blue. Btn_Edit_Click instead disables the ID box and uses a red edit
    ''' label.
    ''' </summary>
    Private Sub Btn_ad_bil_Em_Click(sender As Object, e As EventArgs) Handles Btn_ad_bil.Click

        With My.Forms.frm_em_salary_slip_ad
            .Txt_slip_id.Enabled = True
            .genarate_ID_Auto()

            .DateTimePicker1_Form.Value = M_gn.GetFirstDayOfMonth(Today)
            .DateTimePicker2_To.Value = M_gn.GetLastDayOfMonth(Today)
            .DateTimePicker1_ad.Value = Today
            .DateTimePicker2_pay.Value = M_gn.GetLastDayOfMonth(Today)

            ' Only bank books whose status and Activate7 flag match are offered; each entry is the
            ' book name and location joined with a space.
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate7='1' Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            ' Modal; when it closes this form is activated again, which reloads the grid through
            ' the Activated handler if the last load succeeded.
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Reloads on every activation, including the first showing of the form, as long as the
    ''' previous load did not fail; see LoadErrorShown.
    ''' </summary>
    Private Sub frm_interested_in_Home_List_ALL_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True

        Get_Data_To_GridView1()

    End Sub

    Private Sub Combo_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_status.SelectedIndexChanged
        ' Only a pick made in the combo itself, which then holds focus, reloads, so the
        ' programmatic selection in Get_combo does not trigger a reload.
        If Combo_status.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    ''' <summary>
    ''' Same focus rule as the status combo, applied to the category filter.
    ''' </summary>
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division.SelectedIndexChanged
        If Combo_Division.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub


    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter (character 13) runs the search, and marking the key handled stops further
        ' processing of it.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch. It ANDs the date range with the optional search, status and
    ''' category conditions, runs one query that totals each bill's sub lines, and writes one row
    ''' per bill followed by a bold totals row. Any exception is shown in a message box and leaves
    ''' LoadErrorShown unchanged.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try

            Cursor.Current = Cursors.WaitCursor 'ทำให้เมาส์หมุนๆรอ
            Dim txt_s = M_gn.CleanTextinput(Txt_Search.Text)

            ' 1. สร้าง List สำหรับเก็บเงื่อนไข WHERE
            Dim whereList As New List(Of String)

            ' 2. เพิ่มเงื่อนไขลงใน List
            whereList.Add("bil.sr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'")

            ' The search text matches either the name or the phone as a substring.
            If Not String.IsNullOrEmpty(txt_s) Then
                whereList.Add("(em.Em_Name LIKE '%" & SqlText(txt_s) & "%' OR em.Em_Phone LIKE '%" & SqlText(txt_s) & "%')")
            End If

            ' A combo still showing the sentinel text from Get_combo adds no condition; any other
            ' text is matched exactly.
            If Combo_status.Text <> "ทั้งหมด" Then
                whereList.Add("em.Em_status='" & SqlText(Combo_status.Text) & "'")
            End If

            If Combo_Division.Text <> "ทั้งหมด" Then
                whereList.Add("cat.category_name='" & SqlText(Combo_Division.Text) & "'")
            End If

            ' 3. รวมเงื่อนไข (AND)
            Dim whereClause As String = String.Join(" AND ", whereList)

            ' cte totals income, paid and balance over all of a bill's sub lines. cte2 and cte3
            ' total M_paid over deduction lines whose M_detail contains one of two keywords,
            ' giving M_paid_vat and M_paid_social. M_paid_Other is the remainder: with 1500 paid
            ' in all, 300 from cte2 and 750 from cte3 it is 1500 - 300 - 750 = 450. The inner join
            ' to the category table drops bills whose employee or category row is missing, even
            ' though the employee join is a left join. The WHERE text always holds at least the
            ' date condition, so it is never empty.
            M_cd.Sql = String.Format("WITH cte AS (
        SELECT T1.bil_id, SUM(M_income) AS M_income, SUM(M_paid) AS M_paid, SUM(M_balance) AS M_balance 
        FROM TB_Emproyee_salary_bil T1 
        INNER JOIN TB_Emproyee_salary_sub T2 ON T1.bil_id = T2.bil_id 
        GROUP BY T1.bil_id
    ),
    cte2 AS (
        SELECT T1.bil_id, SUM(M_paid) AS M_paid 
        FROM TB_Emproyee_salary_bil T1 
        INNER JOIN TB_Emproyee_salary_sub T2 ON T1.bil_id = T2.bil_id 
        WHERE T2.M_type = 'รายการเงินหัก' AND T2.M_detail LIKE '%ภาษี%' 
        GROUP BY T1.bil_id
    ),
    cte3 AS (
        SELECT T1.bil_id, SUM(M_paid) AS M_paid 
        FROM TB_Emproyee_salary_bil T1 
        INNER JOIN TB_Emproyee_salary_sub T2 ON T1.bil_id = T2.bil_id 
        WHERE T2.M_type = 'รายการเงินหัก' AND T2.M_detail LIKE '%ประกันสังคม%' 
        GROUP BY T1.bil_id
    )
    SELECT 
        bil.*, 
        em.Em_ID, em.Em_Name, em.Em_ad1, em.Em_ad2, em.Em_ad3, em.Em_ad4, em.Em_ad5, 
        em.Em_ad6, em.Em_ad7, em.Em_Phone, em.Em_Email, em.Em_Remark, em.Em_status,
        cat.category_name,
        ISNULL(cte2.M_paid, 0) AS M_paid_vat, 
        ISNULL(cte3.M_paid, 0) AS M_paid_social, 
        ISNULL(cte.M_paid - ISNULL(cte2.M_paid, 0) - ISNULL(cte3.M_paid, 0), 0) AS M_paid_Other, 
        cte.*
    FROM TB_Emproyee_salary_bil bil
    LEFT JOIN TB_Emproyee em ON bil.Em_id = em.Em_id 
    INNER JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id
    LEFT JOIN cte ON bil.bil_id = cte.bil_id 
    LEFT JOIN cte2 ON bil.bil_id = cte2.bil_id 
    LEFT JOIN cte3 ON bil.bil_id = cte3.bil_id
    WHERE {0}", whereClause)

            Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
            With Me.DataGridView1
                ' Rows are cleared before the empty check, so a query with no results leaves an
                ' empty grid and no totals row.
                .Rows.Clear()

                If DT.Rows.Count > 0 Then
                    For i As Integer = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Grid row i matches DataTable row i, so i + 1 is the 1-based display
                        ' number.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = DT.Rows(i)("bil_id").ToString
                        .Rows(i).Cells(3).Value = Format(DT.Rows(i)("sr_date"), "dd MMM yy").ToString

                        ' The cycle shows only the start day, a dash, then the full end date;
                        ' start day 01 and end day 31 give 01-31 followed by the end month and
                        ' year.
                        .Rows(i).Cells(4).Value = Format(DT.Rows(i)("sr_dateF_cycle"), "dd").ToString & "-" & Format(DT.Rows(i)("sr_dateT_cycle"), "dd MMM yy").ToString
                        .Rows(i).Cells(5).Value = Format(DT.Rows(i)("sr_payment_date"), "dd MMM yy").ToString

                        .Rows(i).Cells(6).Value = DT.Rows(i)("category_name").ToString

                        .Rows(i).Cells(7).Value = DT.Rows(i)("Em_Name").ToString

                        .Rows(i).Cells(8).Value = DT.Rows(i)("Em_ad1").ToString & " " & DT.Rows(i)("Em_ad2").ToString & " " & DT.Rows(i)("Em_ad3").ToString &
                                                      " " & DT.Rows(i)("Em_ad4").ToString & " " & DT.Rows(i)("Em_ad5").ToString & " " & DT.Rows(i)("Em_ad6").ToString &
                                                      " " & DT.Rows(i)("Em_ad7").ToString


                        .Rows(i).Cells(9).Value = DT.Rows(i)("Em_Phone").ToString & " " & DT.Rows(i)("Em_Email").ToString
                        .Rows(i).Cells(10).Value = DT.Rows(i)("sr_remark").ToString

                        ' A bill with no sub lines gets a null M_income from the left join. Such
                        ' nulls are shown as 0.00.
                        .Rows(i).Cells(11).Value = CDbl(If(IsDBNull(DT.Rows(i)("M_income")), 0, DT.Rows(i)("M_income"))).ToString("#,##0.00")
                        ' M_paid_social, M_paid_vat and M_paid_Other already pass through ISNULL
                        ' in the query, so unlike the three sub-line totals they need no DBNull
                        ' check.
                        .Rows(i).Cells(12).Value = CDbl(DT.Rows(i)("M_paid_social")).ToString("#,##0.00")
                        .Rows(i).Cells(13).Value = CDbl(DT.Rows(i)("M_paid_vat")).ToString("#,##0.00")
                        .Rows(i).Cells(14).Value = CDbl(DT.Rows(i)("M_paid_Other")).ToString("#,##0.00")
                        .Rows(i).Cells(15).Value = CDbl(If(IsDBNull(DT.Rows(i)("M_paid")), 0, DT.Rows(i)("M_paid"))).ToString("#,##0.00")
                        .Rows(i).Cells(16).Value = CDbl(If(IsDBNull(DT.Rows(i)("M_balance")), 0, DT.Rows(i)("M_balance"))).ToString("#,##0.00")

                        ' เปลี่ยนสี
                        .Rows(i).Cells(11).Style.ForeColor = Color.Green
                        .Rows(i).Cells(15).Style.ForeColor = Color.Red
                        .Rows(i).Cells(16).Style.ForeColor = Color.Blue

                    Next

                    ' Column visibility is updated only when the query returned rows; with no rows
                    ' the columns keep their previous state.
                    If Me.CheckEdit1.Checked = True Then
                        Me.DataGridView1.Columns(8).Visible = True
                        Me.DataGridView1.Columns(9).Visible = True
                    Else
                        Me.DataGridView1.Columns(8).Visible = False
                        Me.DataGridView1.Columns(9).Visible = False
                    End If

                    ' Totals are summed from the formatted grid cells of columns 11 to 16 rather
                    ' than from the DataTable, and each total is written back into the column it
                    ' was summed from.
                    Dim Sum_M_income As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 11)
                    Dim Sum_M_paid_vat As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 12)
                    Dim Sum_M_paid_social As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 13)
                    Dim Sum_M_paid_Other As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 14)
                    Dim Sum_M_paid As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 15)
                    Dim Sum_M_balance As Double = M_listview.Sum_Column_DataGridView(Me.DataGridView1, 16)
                    Dim FM As String = "#,##0.00"

                    ' Rows.Count is read before the Add, so the totals row lands right after the
                    ' last bill row; with 3 bills it takes index 3.
                    Dim i_row_sum As Integer = .Rows.Count
                    .Rows.Add(1)
                    .Rows(i_row_sum).Height = 25
                    ' Only cell 10 gets a label, so cell 2 stays empty; DataGridView1_CellClick
                    ' relies on that empty bil_id to keep the context menu closed on this row.
                    .Rows(i_row_sum).Cells(10).Value = "ยอดรวม"
                    .Rows(i_row_sum).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                    .Rows(i_row_sum).Cells(11).Value = Format(Sum_M_income, FM)
                    .Rows(i_row_sum).Cells(12).Value = Format(Sum_M_paid_vat, FM)
                    .Rows(i_row_sum).Cells(13).Value = Format(Sum_M_paid_social, FM)
                    .Rows(i_row_sum).Cells(14).Value = Format(Sum_M_paid_Other, FM)

                    .Rows(i_row_sum).Cells(15).Value = Format(Sum_M_paid, FM)
                    .Rows(i_row_sum).Cells(16).Value = Format(Sum_M_balance, FM)

                    ' เปลี่ยนสี
                    .Rows(i_row_sum).Cells(11).Style.ForeColor = Color.Green
                    .Rows(i_row_sum).Cells(15).Style.ForeColor = Color.Red
                    .Rows(i_row_sum).Cells(16).Style.ForeColor = Color.Blue

                    ' Column 0 is left out of the bold font loop.
                    For ac As Integer = 1 To (.Columns.Count - 1)
                        .Rows(i_row_sum).Cells(ac).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next

                End If

            End With

            ' More than one row means at least one bill plus the totals row, since an empty result
            ' leaves no rows at all.
            If DataGridView1.Rows.Count > 1 Then
                Btn_Print.Enabled = True
            Else
                Btn_Print.Enabled = False

            End If
            ' Reached only without an exception, which re-arms the Activated reload.
            LoadErrorShown = False
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs after the Catch too, so the wait cursor is reset on both paths.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Set by DataGridView1_CellClick and read by the print, edit and delete handlers; they keep
    ''' the last clicked row's values until the next '...' click.
    ''' </summary>
    Private bil_id As String
    Private Em_name As String

    ''' <summary>
    ''' Only a click in the column headed '...' records the row's bil_id (cell 2) and name (cell 7)
    ''' and opens ContextMenuStrip1 at the mouse pointer. On the totals row cell 2 is Nothing, which
    ''' VB compares equal to an empty string, so no menu appears.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then

            With Me.DataGridView1
                Dim i = .Rows.Count

                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    'bill ID
                    bil_id = .Rows(e.RowIndex).Cells(2).Value
                    'employee name
                    Em_name = .Rows(e.RowIndex).Cells(7).Value

                    If bil_id <> "" Then
                        Dim menuPosition As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(menuPosition)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Looks up the stored bil_id again to get its Em_id and passes both to
    ''' M_bil.Fuc_Print_salary_slip; reading Rows(0) needs the bill to still exist.
    ''' </summary>
    Private Sub Btn_Print_salary_Click(sender As Object, e As EventArgs) Handles Btn_Print_salary.Click
        M_cd.Sql = String.Format("select * from TB_Emproyee_salary_bil Where bil_id= '" & SqlText(bil_id) & "'")
        Dim da As DataTable = M_cd.cmd_excuteTeDataTable
        M_bil.Fuc_Print_salary_slip(da.Rows(0)("bil_id").ToString, da.Rows(0)("Em_id").ToString)
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' Focus both requests focus for the check box and returns whether it got it, so the reload
        ' runs only when that request succeeds.
        If Me.CheckEdit1.Focus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    ''' <summary>
    ''' Runs each time the menu opens. Edit and delete start disabled with restricted labels and are
    ''' re-enabled only for holders of chk_64 and chk_65 respectively, so rights are rechecked on
    ''' every opening.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Me.Btn_Edit.Enabled = False
        Me.Btn_Delete.Enabled = False

        Me.Btn_Edit.Text = "2. แก้ไขข้อมูล(จำกัดสิทธิ์)"
        Me.Btn_Delete.Text = "3. ลบข้อมูล(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_64") = True Then
            Me.Btn_Edit.Enabled = True
            Me.Btn_Edit.Text = "2. แก้ไขข้อมูล"

        End If

        If M_permiss.HasPermission("chk_65") = True Then
            Me.Btn_Delete.Enabled = True
            Me.Btn_Delete.Text = "3. ลบข้อมูล"

        End If


    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Answering No stops before any delete; the name shown is the one stored by the last '...'
        ' click.
        If M_cd.confirm("คุณต้องการลบใบสลิป พนง. ชื่อ (" & Em_name & ") " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The bill header is deleted first; if no header row was removed, the sub lines are left
        ' alone and an error is shown.
        M_cd.Sql = "delete from TB_Emproyee_salary_bil where bil_id = '" & SqlText(bil_id) & "'"
        Dim N As Integer = M_cd.cmd_excuteNonquery()
        If N = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If

        Try
            ' Sub lines are removed second; any failure here is swallowed, so the success message
            ' still appears once the header is gone.
            M_cd.Sql = "delete from TB_Emproyee_salary_sub where bil_id = '" & SqlText(bil_id) & "'"
            M_cd.cmd_excuteNonquery()

        Catch ex As Exception

        End Try
        ' The reload runs before the message, so the grid no longer shows the bill when the
        ' message appears.
        Get_Data_To_GridView1()

        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")

    End Sub

    ''' <summary>
    ''' Builds the same WHERE conditions as Get_Data_To_GridView1, so the report covers the same
    ''' bills as the grid; the two condition lists have to change together to stay aligned.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor 'ทำให้เมาส์หมุนๆรอ
        Dim txt_s = M_gn.CleanTextinput(Txt_Search.Text)

        Dim whereList As New List(Of String)
        whereList.Add("bil.sr_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'")

        If Not String.IsNullOrEmpty(txt_s) Then
            whereList.Add("(em.Em_Name LIKE '%" & SqlText(txt_s) & "%' OR em.Em_Phone LIKE '%" & SqlText(txt_s) & "%')")
        End If

        If Combo_status.Text <> "ทั้งหมด" Then
            whereList.Add("em.Em_status='" & SqlText(Combo_status.Text) & "'")
        End If

        If Combo_Division.Text <> "ทั้งหมด" Then
            whereList.Add("cat.category_name='" & SqlText(Combo_Division.Text) & "'")
        End If


        Dim whereClause As String = String.Join(" AND ", whereList)

        ' Same bill totals as the grid query, but dates are formatted on the server with FORMAT
        ' and the 'TH' culture, and columns are listed one by one. These aliases are the column
        ' names the report's data source will see.
        M_cd.Sql = String.Format("WITH cte AS (
                SELECT 
                    T1.bil_id, 
                    SUM(T2.M_income) AS M_income, 
                    SUM(T2.M_paid) AS M_paid, 
                    SUM(T2.M_balance) AS M_balance
                FROM dbo.TB_Emproyee_salary_bil AS T1
                INNER JOIN dbo.TB_Emproyee_salary_sub AS T2 ON T1.bil_id = T2.bil_id
                GROUP BY T1.bil_id
            ), 
            cte2 AS (
                SELECT 
                    T1.bil_id, 
                    SUM(T2.M_paid) AS M_paid
                FROM dbo.TB_Emproyee_salary_bil AS T1
                INNER JOIN dbo.TB_Emproyee_salary_sub AS T2 ON T1.bil_id = T2.bil_id
                WHERE 
                    T2.M_type = 'รายการเงินหัก' AND 
                    T2.M_detail LIKE '%ภาษี%'
                GROUP BY T1.bil_id
            ), 
            cte3 AS (
                SELECT 
                    T1.bil_id, 
                    SUM(T2.M_paid) AS M_paid
                FROM dbo.TB_Emproyee_salary_bil AS T1
                INNER JOIN dbo.TB_Emproyee_salary_sub AS T2 ON T1.bil_id = T2.bil_id
                WHERE 
                    T2.M_type = 'รายการเงินหัก' AND 
                    T2.M_detail LIKE '%ประกันสังคม%'
                GROUP BY T1.bil_id
            )

            SELECT 
                FORMAT(bil.sr_date, 'dd MMM yy', 'TH') AS sr_dateTH,
                (FORMAT(bil.sr_dateF_cycle, 'dd', 'TH') + '-' + FORMAT(bil.sr_dateT_cycle, 'dd MMM yy', 'TH')) AS cycleMonthTH,
                FORMAT(bil.sr_payment_date, 'dd MMM yy', 'TH') AS sr_payment_dateTH,
                bil.sr_dateF_cycle,
                bil.sr_dateT_cycle,
                bil.sr_payment_date,
                bil.Em_id,
                bil.Book_ID,
                bil.sr_remark,
    
                em.Em_Name,
                em.Em_ad1, em.Em_ad2, em.Em_ad3,
                em.Em_ad4, em.Em_ad5, em.Em_ad6, em.Em_ad7,
                em.Em_Phone,
                em.Em_Email,
                em.Em_Remark,
                em.Em_status,
                em.category_id,
    
                cat.category_name,
    
                ISNULL(cte2_1.M_paid, 0) AS M_paid_vat,
                ISNULL(cte3_1.M_paid, 0) AS M_paid_social,
                ISNULL(cte_1.M_paid - ISNULL(cte2_1.M_paid, 0) - ISNULL(cte3_1.M_paid, 0), 0) AS M_paid_Other,
    
                cte_1.M_income,
                cte_1.M_paid,
                cte_1.M_balance,
                bil.bil_id

            FROM dbo.TB_Emproyee_salary_bil AS bil
            LEFT OUTER JOIN dbo.TB_Emproyee AS em ON bil.Em_id = em.Em_ID
            INNER JOIN dbo.TB_Emproyee_Category AS cat ON em.category_id = cat.category_id
            LEFT OUTER JOIN cte AS cte_1 ON bil.bil_id = cte_1.bil_id
            LEFT OUTER JOIN cte2 AS cte2_1 ON bil.bil_id = cte2_1.bil_id
            LEFT OUTER JOIN cte3 AS cte3_1 ON bil.bil_id = cte3_1.bil_id
            WHERE {0}", whereClause)

        ' The SQL is not run here: the report gets a SqlDataSource whose SelectCommand is copied
        ' from M_cd.Sql now, before M_cd.Sql is reused below for the shop query. An empty
        ' Swicht_ConnectionString_Control setting picks Cn_Report, and any other value picks
        ' Cn_Report2.
        Dim report_slip As New Report_salary_bil
        Dim datasource As New Telerik.Reporting.SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            datasource.ConnectionString = M_cnreport.Cn_Report
            datasource.SelectCommand = M_cd.Sql
        Else
            datasource.ConnectionString = M_cnreport.Cn_Report2
            datasource.SelectCommand = M_cd.Sql
        End If
        report_slip.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  ถึง  " & Format(DateTimePicker2.Value, "dd MMM yy")

        '===========================================
        M_cd.Sql = String.Format("select * from tb_Shop")
        ' Header text comes from the first tb_Shop row, so Rows(0) requires at least one shop row.
        Dim da_shop As DataTable = M_cd.cmd_excuteTeDataTable

        report_slip.txt_shop_name.Value = da_shop.Rows(0)("Shop_Name").ToString
        report_slip.txt_shop_add.Value = da_shop.Rows(0)("Shop_Address").ToString & " " & da_shop.Rows(0)("Shop_Address2").ToString & " " & da_shop.Rows(0)("Shop_Phone").ToString

        ' The logo is optional: a null or unreadable Pic leaves the report picture unset, since
        ' every error here is ignored.
        Try
            Dim img As Byte() = CType(da_shop.Rows(0)("Pic"), Byte())
            Dim ms As New MemoryStream(img)
            report_slip.PictureBox1.Value = Image.FromStream(ms)

        Catch ex As Exception

        End Try

        ' The data source is attached and the viewer refreshed before the modal preview opens.
        With My.Forms.frm_Repot_Print_Preview
            report_slip.DataSource = datasource
            .ReportViewer_PrintPreview.ReportSource = report_slip
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Opens the shared slip dialog in edit mode for the stored bil_id. The ID box is filled and
    ''' disabled, and the dates, employee details, photo, remark and both line grids are loaded from
    ''' the database. The save button gets the red edit label.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With My.Forms.frm_em_salary_slip_ad
            M_cd.Sql = String.Format("select bil.*, 
			       em.Em_ID,em.Em_Name,
                   em.Em_ad1,em.Em_ad2,
                   em.Em_ad3,em.Em_ad4,em.Em_ad5,
                   em.Em_ad6,em.Em_ad7,
                   em.Em_Phone,em.Em_Email,
                   em.Em_Remark,em.Em_BookNumber,
				   em.Em_BookName,em.Em_BankName,
				   cat.category_name 
			from TB_Emproyee_salary_bil bil 
			LEFT JOIN TB_Emproyee em ON bil.Em_id=em.Em_ID
			INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id Where bil.bil_id='" & SqlText(bil_id) & "'")
            ' Rows(0) needs the bill, its employee and its category to exist, because of the inner
            ' join to the category table.
            Dim da As DataTable = M_cd.cmd_excuteTeDataTable
            .Txt_slip_id.Text = da.Rows(0)("bil_id").ToString  ' ID หลัก
            .Txt_slip_id.Enabled = False

            ' Each date goes through ToString and is converted back to a Date on assignment, both
            ' steps using the current culture.
            .DateTimePicker1_Form.Value = da.Rows(0)("sr_dateF_cycle").ToString  ' วันที่เริ่มงาน
            .DateTimePicker2_To.Value = da.Rows(0)("sr_dateT_cycle").ToString  ' วันที่หยุดงาน

            .DateTimePicker1_ad.Value = da.Rows(0)("sr_date").ToString  ' วันที่ออก
            .DateTimePicker2_pay.Value = da.Rows(0)("sr_payment_date").ToString  ' วันที่ชำระ

            '=================================================================================

            .Lbl_Em_id.Text = da.Rows(0)("Em_id").ToString
            .txt_Name_Last.Text = da.Rows(0)("Em_name").ToString
            .Txt_Division.Text = da.Rows(0)("category_name").ToString
            .Txt_add.Text = da.Rows(0)("Em_ad1").ToString & " " & da.Rows(0)("Em_ad2").ToString & " " & da.Rows(0)("Em_ad3").ToString &
                            " " & da.Rows(0)("Em_ad4").ToString & " " & da.Rows(0)("Em_ad5").ToString & " " & da.Rows(0)("Em_ad6").ToString &
                            " " & da.Rows(0)("Em_ad7").ToString
            .Txt_Phone.Text = da.Rows(0)("Em_phone").ToString

            .Txt_Em_Book_number.Text = da.Rows(0)("Em_BookNumber").ToString & " " & da.Rows(0)("Em_BookName").ToString & " " & da.Rows(0)("Em_BankName").ToString

            ' Cleared first, so a missing or unreadable photo, whose error is ignored below, does
            ' not leave the previous employee's picture in the reused dialog.
            .PictureBox1.Image = Nothing
            Try
                M_cd.Sql = String.Format("select * from TB_Emproyee_pic Where Em_ID='" & SqlText(da.Rows(0)("Em_id").ToString) & "'")
                Dim DA_Pic As DataTable = M_cd.cmd_excuteTeDataTable
                Dim img As Byte() = CType(DA_Pic.Rows(0)("Em_Pic"), Byte())
                Dim ms As New MemoryStream(img)
                .PictureBox1.Image = Image.FromStream(ms)

            Catch ex As Exception

            End Try

            .txt_remark.Text = da.Rows(0)("sr_remark").ToString  'หมายเหตุ

            With .DataGridView1
                ' Income lines fill DataGridView1; when the bill has none, Gridview1_adnew_rows is
                ' called instead of summing.
                M_cd.Sql = String.Format("select * from TB_Emproyee_salary_sub Where M_type='รายการเงินได้' AND bil_id='" & SqlText(bil_id) & "'")
                Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
                .Rows.Clear()
                If DT.Rows.Count > 0 Then
                    For i As Integer = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(2).Value = i + 1
                        .Rows(i).Cells(3).Value = DT.Rows(i)("M_detail").ToString
                        .Rows(i).Cells(4).Value = CDbl(DT.Rows(i)("M_income")).ToString("#,##0.00")
                        .Rows(i).Cells(4).Style.ForeColor = Color.Green
                    Next
                    ' frm_em_salary_slip_ad here is VB's default form instance, the same object as
                    ' the My.Forms.frm_em_salary_slip_ad used by the With block.
                    frm_em_salary_slip_ad.Datagridview_Sum_Price()
                Else
                    frm_em_salary_slip_ad.Gridview1_adnew_rows()

                End If

            End With

            With .DataGridView2
                ' Deduction lines fill DataGridView2, with Gridview2_adnew_rows when there are
                ' none. Datagridview_Sum_Price runs after this grid in both cases, so totals are
                ' recomputed once both grids are loaded.
                M_cd.Sql = String.Format("select * from TB_Emproyee_salary_sub Where M_type='รายการเงินหัก' AND bil_id='" & SqlText(bil_id) & "'")
                Dim DT As DataTable = M_cd.cmd_excuteTeDataTable
                .Rows.Clear()
                If DT.Rows.Count > 0 Then
                    For i As Integer = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(2).Value = i + 1
                        .Rows(i).Cells(3).Value = DT.Rows(i)("M_detail").ToString
                        .Rows(i).Cells(4).Value = CDbl(DT.Rows(i)("M_paid")).ToString("#,##0.00")

                        .Rows(i).Cells(4).Style.ForeColor = Color.Red
                    Next
                Else
                    frm_em_salary_slip_ad.Gridview2_adnew_rows()

                End If
                frm_em_salary_slip_ad.Datagridview_Sum_Price()
            End With

            ' The bank-book combo is refilled with the same query as the add path.
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate7='1' Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red

            ' Modal; closing it reactivates this form, which reloads the grid through the
            ' Activated handler if the last load succeeded.
            .ShowDialog()
        End With
    End Sub

End Class
