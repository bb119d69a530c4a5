' Lists vacation records from TB_Work_Vacation in a grid, filtered by date range, supervisor,
' employee, type and a search on the detail text, and lets the user open, delete or print them.
' Every filter control and button leads into Get_dt_Datagridview. That method picks one of eight
' SQL strings according to which combos still hold the "ทั้งหมด" sentinel, runs it through M_cd
' and copies chosen columns into DataGridView1. Clicking a row stores its hidden Rows_id and its
' type in form fields, and the context-menu actions use them to load the record into
' frm_Vacation_ad or to delete it. Print_Preview rebuilds the same query and passes the text to a
' Telerik report instead of running it here.
Imports System.ComponentModel

Public Class frm_Vacation_List
    ''' <summary>
    ''' Rows_id of the grid row last clicked, read from hidden cell 10; the approve and delete
    ''' actions act on this value, so it holds nothing until a row has been clicked.
    ''' </summary>
    Dim Rows_id As String
    ''' <summary>
    ''' Type text of the last clicked row (cell 6), used only to name the record in the delete
    ''' confirmation.
    ''' </summary>
    Dim V_Type As String
    ''' <summary>
    ''' Activated sets this True just before a reload, and the last line of Get_dt_Datagridview sets
    ''' it back to False; while it is True further activations skip reloading, so a reload that
    ''' throws leaves it True and later activations no longer reload.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil; every user-chosen value joined into SQL in this form passes through it.
    ''' </summary>
    Private Function Sql_Text(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Fills the filter combos and date range before the first Activated reload. With chk_30 the
    ''' supervisor and employee lists come from the distinct values already in the table, each with
    ''' the sentinel appended and selected. Without it both are locked, supervisor on the sentinel
    ''' and employee on the login's full name, so every query restricts to that user's own rows.
    ''' </summary>
    Private Sub frm_Vacation_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If M_permiss.HasPermission("chk_30") Then
            M_cd.Sql = "Select Distinct  V_supervisor_name from TB_Work_Vacation  Order by V_supervisor_name ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(Combo_Supervisor_name)
            ' The sentinel is added after the fill so it appears last, and setting Text to it
            ' means "no filter" in Get_dt_Datagridview.
            Combo_Supervisor_name.Properties.Items.Add("ทั้งหมด")
            Combo_Supervisor_name.Text = "ทั้งหมด"
            Combo_Supervisor_name.Enabled = True

            M_cd.Sql = "Select Distinct  V_em_name from TB_Work_Vacation  Order by V_em_name ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboBox_Em_name)
            ComboBox_Em_name.Properties.Items.Add("ทั้งหมด")
            ComboBox_Em_name.Text = "ทั้งหมด"
            ComboBox_Em_name.Enabled = True
        Else
            Combo_Supervisor_name.Text = "ทั้งหมด"
            Combo_Supervisor_name.Enabled = False
            ComboBox_Em_name.Text = M_permiss.Login_Fullname
            ComboBox_Em_name.Enabled = False
        End If

        ' The type list is open to every user, whatever their permission.
        M_cd.Sql = "select Distinct V_Type from TB_Work_Vacation Order by V_Type ASC"
        M_cd.cmd_excuteComboBoxAndListBox_Dev(ComboBox_Type)
        ComboBox_Type.Properties.Items.Add("ทั้งหมด")
        ComboBox_Type.Text = "ทั้งหมด"

        ' Default range is the current month, first to last day, as computed by M_gn.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)


    End Sub

    ''' <summary>
    ''' Reloads the grid each time the form gains focus, e.g. after the edit dialog closes, so edits
    ''' made there show up; the flag keeps a nested activation from starting a second reload.
    ''' </summary>
    Private Sub frm_Vacation_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_dt_Datagridview()
    End Sub

    Private Sub Combo_Supervisor_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Supervisor_name.SelectedIndexChanged
        ' Only a change made while the user is in the editor reloads; the Text assignments in Load
        ' change the selection without focus, so they do not fire extra queries.
        If Combo_Supervisor_name.EditorContainsFocus = True Then
            Get_dt_Datagridview()
        End If
    End Sub

    Private Sub ComboBox_Em_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Em_name.SelectedIndexChanged
        If ComboBox_Em_name.EditorContainsFocus = True Then
            Get_dt_Datagridview()
        End If
    End Sub

    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Type.SelectedIndexChanged
        If ComboBox_Type.EditorContainsFocus = True Then
            Get_dt_Datagridview()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_dt_Datagridview()
    End Sub

    ''' <summary>
    ''' Every key release runs the full query again, so the detail search updates as the user types.
    ''' </summary>
    Private Sub Txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        Get_dt_Datagridview()
    End Sub

    ''' <summary>
    ''' Builds the filtered query, runs it and refills the grid; the filter events, Activated,
    ''' delete and print all call it. CellClick, CellPainting and the context menu read back the row
    ''' order and column positions written here.
    ''' </summary>
    Friend Sub Get_dt_Datagridview()
        'เงื่อนไขการกรอง
        If Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

            ' Each of the eight combinations of the three combos being sentinel or not has its own
            ' branch, so M_cd.Sql is always set. Every branch shares the date range and the detail
            ' LIKE and adds one equality test per non-sentinel combo; e.g. supervisor "A" with the
            ' other two on the sentinel takes the second branch and adds only
            ' V_supervisor_name='A'. The date test compares text, so the GetdateStart bounds must
            ' share the yyyy-MM-dd shape for text order to match date order.
            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' " &
                "ORDER BY V_Vacation_date ASC"

        ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' ORDER BY V_Vacation_date ASC"

        ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' ORDER BY V_Vacation_date ASC"


        ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "'  AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"

        ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"

        ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"

        ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' ORDER BY V_Vacation_date ASC"

        ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

            M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"


        End If

        'สร้าง table เพื่อเก็บข้อมูลจาก SQL
        Dim dt As DataTable
        ' Runs whatever M_cd.Sql holds at this point, which is the string just built.
        dt = M_cd.cmd_excuteTeDataTable()

        'วนลูปนำค่าจาก table ใส่ gridvew 
        With DataGridView1
            ' Clearing first keeps grid indexes equal to DataTable indexes, so table row i lands
            ' in grid row i.
            .Rows.Clear()
            ' With no matching rows the grid simply stays empty.
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add(1)
                    .Rows(i).Height = 25
                    ' Cell 1 is a 1-based running number, not a database value; cells 2 to 10 map
                    ' fixed columns, and cell 8 (status) is the one CellPainting colors.
                    .Rows(i).Cells(1).Value = i + 1 'ลำดับ
                    .Rows(i).Cells(2).Value = dt.Rows(i)("V_supervisor_name").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("V_em_name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("V_Vacation_dateTH").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i)("V_Vacation_date_endTH").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("V_Type").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i)("V_detail").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("V_Status").ToString
                    .Rows(i).Cells(9).Value = dt.Rows(i)("V_Remark").ToString
                    'ซ่อน
                    .Rows(i).Cells(10).Value = dt.Rows(i)("Rows_id").ToString


                Next


            End If
        End With
        ' Releases the Activated guard; reached only when the load completed.
        LoadErrorShown = False

    End Sub

    ''' <summary>
    ''' Index 8 is the grid column that receives V_Status, so the painting handler targets the
    ''' status cell through this value.
    ''' </summary>
    Private Enum Columns
        _Columns = 8
    End Enum

    ''' <summary>
    ''' Custom-paints the status column with a color chosen by its text and leaves every other cell
    ''' to default painting; any exception during painting is discarded.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting

        Try


            ' Negative indexes are header cells, which keep normal painting.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub


            If e.ColumnIndex = Columns._Columns Then

                ' Marking the event handled stops the grid from drawing the cell itself, so the
                ' Bar.PintaDegradado2 call below draws this cell.
                e.Handled = True

                Dim dwValue As Double = 100.0
                Dim dwValue2 As Double = 100.0

                Dim iBackColor As Color = Color.Orange

                ' "ขอลาหยุด" paints OrangeRed, "รออนุมัติ" Yellow, and any other text, including
                ' an empty cell, LightGreen; the Orange default is always replaced.
                If DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "ขอลาหยุด" Then

                    iBackColor = Color.OrangeRed
                    Bar.PintaDegradado2(iBackColor, e, dwValue2, dwValue, Color.OrangeRed)

                ElseIf DataGridView1.Rows(e.RowIndex).Cells(Columns._Columns).Value = "รออนุมัติ" Then

                    iBackColor = Color.Yellow
                    Bar.PintaDegradado2(iBackColor, e, dwValue2, dwValue, Color.Yellow)
                Else
                    iBackColor = Color.LightGreen
                    Bar.PintaDegradado2(iBackColor, e, dwValue2, dwValue, Color.LightGreen)
                End If


            End If


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Records which row the menu actions apply to; any cell click updates the fields, but only a
    ''' click in the column headed "..." opens the menu at the mouse position.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks report row -1 and are ignored, so the fields keep the previous row.
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1

            Rows_id = .Rows(e.RowIndex).Cells(10).Value
            V_Type = .Rows(e.RowIndex).Cells(6).Value

            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                Dim point As New Point
                point = New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(point)
            End If
        End With
    End Sub


    ''' <summary>
    ''' Each opening first resets both items to disabled with their restricted labels, then enables
    ''' each one only for its own permission, so state from an earlier opening never carries over.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        Btn_Open_Approve.Enabled = False
        Btn_Delete_List.Enabled = False
        Btn_Open_Approve.Text = "1. อนุมัติวันลาหยุดพนักงาน(จำกัดสิทธิ์)"
        Btn_Delete_List.Text = "2. ลบรายการ(จำกัดสิทธิ์)"


        If M_permiss.HasPermission("chk_30") Then
            Btn_Open_Approve.Enabled = True
            Btn_Open_Approve.Text = "1. อนุมัติวันลาหยุดพนักงาน"
        End If


        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete_List.Enabled = True
            Btn_Delete_List.Text = "2. ลบรายการ"

        End If

    End Sub

    ''' <summary>
    ''' Loads the selected record into the frm_Vacation_ad default instance and shows it modally.
    ''' Lists are filled before their Text is set so stored values line up with entries. The
    ''' supervisor list is rebuilt from users holding permission code 30, the employee name is
    ''' locked, and the form's own Rows_id is set so its save acts on this record.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_Approve.Click

        With frm_Vacation_ad

            M_cd.Sql = "select  * from TB_Work_Vacation Where Rows_id='" & Sql_Text(Rows_id) & "'"
            Dim dt As DataTable
            dt = M_cd.cmd_excuteTeDataTable()
            If dt.Rows.Count > 0 Then
                ' The column values pass through their string form and are converted back to Date
                ' on assignment.
                .DateTimePicker1.Value = dt.Rows(0)("V_Vacation_date").ToString
                .DateTimePicker2.Value = dt.Rows(0)("V_Vacation_date_end").ToString


                M_cd.Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName,us.user_id,permiss_code
            from tb_User_Permission_access acc
            inner join tb_User_Account us ON acc.user_id=us.user_id
            where permiss_code='30'
            group by us.user_id,permiss_code,CONCAT_WS(' ', FirstName, LastName) Order by FullName"
                M_cd.cmd_excuteComboBoxAndListBox_Dev(.Combo_Supervisor_name)
                .Combo_Supervisor_name.Text = dt.Rows(0)("V_supervisor_name").ToString
                .ComboBox_Em_name.Text = dt.Rows(0)("V_em_name").ToString
                .ComboBox_Em_name.Enabled = False


                M_cd.Sql = "select Distinct V_Type from TB_Work_Vacation Order by V_Type ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.ComboBox_Type)
                .ComboBox_Type.Text = dt.Rows(0)("V_Type").ToString

                ' Detail suggestions are capped at the first 100 distinct values in V_detail
                ' order.
                M_cd.Sql = "select Distinct TOP(100)  V_detail from TB_Work_Vacation Order by V_detail"
                M_cd.cmd_excuteComboBoxAndListBox(.ComboBox_Detail)
                .ComboBox_Detail.Text = dt.Rows(0)("V_detail").ToString

                ' Status choices are a fixed list of three, cleared first so repeated openings do
                ' not stack duplicates; a stored status outside them still shows as text.
                .ComboBox_Status.Items.Clear()
                .ComboBox_Status.Items.Add("ขอลาหยุด")
                .ComboBox_Status.Items.Add("รออนุมัติ")
                .ComboBox_Status.Items.Add("อนุมัติ")
                .ComboBox_Status.Text = dt.Rows(0)("V_Status").ToString


                .txt_Remark.Text = dt.Rows(0)("V_Remark").ToString
                .Rows_id = Rows_id

                .Btn_Save.Text = "แก้ไขข้อมูล"
                .Btn_Save.ForeColor = Color.Red

                'ดึงค่า datagridview
                .Get_dt_Datagridview()
                ' Refreshes that form's grid before the dialog opens; execution resumes here only
                ' after it closes.
                .ShowDialog()
            Else
                ' Reached when no row matches the stored Rows_id, for example one deleted since
                ' the grid was loaded.
                M_cd.msg_confirm("ไม่พบข้อมูลในระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
        End With


    End Sub


    ''' <summary>
    ''' Deletes the row named by Rows_id after a confirmation that shows its type. The result of
    ''' cmd_excuteNonquery is treated as the count of rows removed, so 0 means nothing matched and
    ''' the grid is left as it was.
    ''' </summary>
    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click

        If M_cd.confirm("คุณต้องการลบรายการ ( " & V_Type & " )  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        M_cd.Sql = "delete from TB_Work_Vacation Where Rows_id='" & Sql_Text(Rows_id) & "'"
        Dim ck As Integer
        ck = M_cd.cmd_excuteNonquery()
        If ck = 0 Then
            M_cd.msg_confirm("ลบรายการข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Reloading before the success message means the removed row is already gone when the
        ' message appears.
        Get_dt_Datagridview()
        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")

    End Sub

    ''' <summary>
    ''' Reloads the grid so it matches what the report will contain, then opens the preview.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click

        Get_dt_Datagridview()

        'เรียกไปเลย
        Print_Preview()


    End Sub

    ''' <summary>
    ''' Repeats the eight filter branches of Get_dt_Datagridview exactly, so grid and report show
    ''' the same rows; a change to one must be made in both. The SQL is not run here: its text
    ''' becomes the SelectCommand of a Telerik SqlDataSource, and the report runs it on its own
    ''' connection.
    ''' </summary>
    Private Sub Print_Preview()

        With frm_Repot_Print_Preview

            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            'เรียกใช้ sql
            'เงื่อนไขการกรอง
            If Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' " &
                    "ORDER BY V_Vacation_date ASC"

            ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' ORDER BY V_Vacation_date ASC"

            ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' ORDER BY V_Vacation_date ASC"


            ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "'  AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"

            ElseIf Combo_Supervisor_name.Text <> "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_supervisor_name='" & Sql_Text(Combo_Supervisor_name.Text) & "' AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"

            ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"

            ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text <> "ทั้งหมด" And ComboBox_Type.Text = "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_em_name='" & Sql_Text(ComboBox_Em_name.Text) & "' ORDER BY V_Vacation_date ASC"

            ElseIf Combo_Supervisor_name.Text = "ทั้งหมด" And ComboBox_Em_name.Text = "ทั้งหมด" And ComboBox_Type.Text <> "ทั้งหมด" Then

                M_cd.Sql = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vacation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacation " &
                    "Where FORMAT(V_Vacation_date,'yyyy-MM-dd','EN') Between'" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND V_detail Like '%" & Sql_Text(Txt_Search.Text) & "%' AND V_Type='" & Sql_Text(ComboBox_Type.Text) & "' ORDER BY V_Vacation_date ASC"


            End If


            Dim Reports As New Print_Preview_Vacationt_List
            Dim sqlDataSource As New Telerik.Reporting.SqlDataSource()

            ' An empty setting selects Cn_Report and any other value selects Cn_Report2; both
            ' branches use the same query.
            If My.Settings.Swicht_ConnectionString_Control = "" Then

                sqlDataSource.ConnectionString = M_cnreport.Cn_Report
                sqlDataSource.SelectCommand = M_cd.Sql

            Else

                sqlDataSource.ConnectionString = M_cnreport.Cn_Report2
                sqlDataSource.SelectCommand = M_cd.Sql

            End If


            ' Header dates use the current culture with the full month name, e.g. day 5 shows as
            ' "05" followed by the month name and a four-digit year.
            Reports.Txt_From_Day.Value = Format(CDate(DateTimePicker1.Value), "dd MMMM yyyy").ToString
            Reports.Txt_To_Day.Value = Format(CDate(DateTimePicker2.Value), "dd MMMM yyyy").ToString
            Reports.DataSource = sqlDataSource

            ' Assigning the report before RefreshReport makes the viewer run the query once with
            ' the current filters; ShowDialog blocks until the preview closes.
            .ReportViewer_PrintPreview.ReportSource = Reports
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()

        End With

    End Sub


End Class
