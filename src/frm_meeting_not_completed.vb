' Lists meeting follow-up items from TB_Meeting joined with TB_Meeting_sub, filtered by a date
' range, a status choice and topic text, and lets the user change an item's status or print
' reports. Grid loading, the status update and both prints all rebuild SQL in the shared Sql
' variable. Each step then passes it to a query helper or report source, so Sql must be assigned
' immediately before each use. Row clicks store the selected item's key and status in form fields.
' The Edit and detail-print buttons then read those fields, so a row must be clicked first.
Imports System.Data.DataTable
Imports System.Data.SqlClient
Public Class frm_meeting_not_completed
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Hidden date picker hosted inside the grid; its TextChanged handler writes the picked date
    ''' into whatever cell is current.
    ''' </summary>
    Dim dtp2 As DateTimePicker = New DateTimePicker
    Dim rect As Rectangle
    Private Sub frm_meeting_not_completed_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The default range is the current month, so the first search shows this month's meetings.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)

        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            ' Columns 0 and 1 are kept narrow; the load routine fills column 1 with a running row
            ' number.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
        End With

        With DataGridView1
            .Controls.Add(dtp2)
            dtp2.Format = DateTimePickerFormat.Custom
            dtp2.Visible = False
            AddHandler dtp2.TextChanged, AddressOf dtp_TextChange2
        End With

        ' The third entry means "all statuses": the queries drop the Meet_4 filter when it is
        ' chosen. The other two are the only values offered in each row's status combo.
        ComboBox_status.Items.Clear()
        ComboBox_status.Items.Add("กำลังดำเนินการ")
        ComboBox_status.Items.Add("ดำเนินการสำเร็จ")
        ComboBox_status.Items.Add("ทั้งหมด")
        ComboBox_status.Text = "ทั้งหมด"


    End Sub
    Private Sub dtp_TextChange2(ByVal sender As Object, ByVal e As EventArgs)
        ' Reformats the picker's text to the same "dd MMM yy" style the grid uses for dates.
        Dim dat As Date = CDate(dtp2.Text.ToString)
        DataGridView1.CurrentCell.Value = Format(dat, "dd MMM yy").ToString
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marks Enter as handled so the key press is not processed further, then runs the
            ' search.
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch on each call, clearing old rows before adding one per result
    ''' row.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()

        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            ' Quotes in the combo and search text are doubled so the text stays inside its SQL
            ' string literal.
            If ComboBox_status.Text = "ทั้งหมด" Then
                ' day_count is the number of days from now until the due date Meet_2. It is
                ' negative once that date has passed, for example -1 for a date one day ago.
                Sql = ("select *, DATEDIFF(DAY, getdate(), Meet_2) AS day_count from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id Where T1.Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Meet_topic Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY T1.Meet_date ASC ")
            Else
                Sql = ("select *, DATEDIFF(DAY, getdate(), Meet_2) AS day_count from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id Where T1.Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T2.Meet_4 = '" & ComboBox_status.Text.Replace("'", "''") & "' AND T1.Meet_topic Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY T1.Meet_date ASC ")
            End If

            Dim dtSource As DataTable = cmd_excuteTeDataTable()
            .Rows.Clear()
            If dtSource.Rows.Count > 0 Then
                For i As Integer = 0 To dtSource.Rows.Count - 1
                    .Rows.Add()
                    ' Rows are added one at a time, so index i always refers to the row just
                    ' created.
                    .Rows(i).Height = 30
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dtSource.Rows(i)("Meet_id").ToString()
                    .Rows(i).Cells(3).Value = Format(dtSource.Rows(i)("Meet_date"), "dd MMM yy").ToString
                    .Rows(i).Cells(4).Value = dtSource.Rows(i)("Meet_division").ToString()
                    .Rows(i).Cells(5).Value = dtSource.Rows(i)("Meet_topic").ToString()
                    .Rows(i).Cells(6).Value = dtSource.Rows(i)("Meet_1").ToString()
                    .Rows(i).Cells(7).Value = Format(dtSource.Rows(i)("Meet_2"), "dd MMM yy").ToString
                    .Rows(i).Cells(8).Value = dtSource.Rows(i)("Meet_3").ToString()

                    ' Each row gets its own combo cell so its colour can reflect that row's status
                    ' and due date.
                    Dim dgvcbc As New DataGridViewComboBoxCell
                    dgvcbc.FlatStyle = FlatStyle.Flat
                    ' Completed items are always green. Other items turn red only when day_count
                    ' is below 1: a due date of today gives 0 and yesterday gives -1, both
                    ' flagged, while tomorrow gives 1 and is not.
                    If dtSource.Rows(i)("Meet_4").ToString = "ดำเนินการสำเร็จ" Then
                        dgvcbc.Style.BackColor = Color.LightGreen
                    Else
                        If CDbl(dtSource.Rows(i)("day_count")) < 1 Then
                            .Rows(i).Cells(7).Style.ForeColor = Color.Red
                            dgvcbc.Style.BackColor = Color.OrangeRed
                        End If
                    End If
                    dgvcbc.Value = dtSource.Rows(i)("Meet_4").ToString
                    dgvcbc.Items.Add("กำลังดำเนินการ")
                    dgvcbc.Items.Add("ดำเนินการสำเร็จ")
                    ' Replaces the column-9 cell with the configured combo cell.
                    .Item(9, i) = dgvcbc

                Next
            Else

            End If
        End With

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub ComboBox_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_status.SelectedIndexChanged
        ' The Focused check means only a user's change of selection reloads the grid. Setting the
        ' text in Load does not trigger a query.
        If ComboBox_status.Focused Then
            Call Get_Data_To_GridView1()
        Else

            Return

        End If

    End Sub
    ''' <summary>
    ''' Filled by the most recent row click and read by Btn_Edit_Click and Btn_Print_detail_Click;
    ''' until a row is clicked they are Nothing.
    ''' </summary>
    Private Meet_id, Meet_1, Meet_status As String
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            ' A click on the row header gives column -1, which only ends the handler and captures
            ' nothing.
            If e.ColumnIndex < 0 Then
                Exit Sub
            End If

            With DataGridView1
                Dim nrow = .Rows.Count
                Meet_id = .Rows(e.RowIndex).Cells(2).Value
                Meet_1 = .Rows(e.RowIndex).Cells(6).Value
                ' Reads the status shown in the row's combo cell, so the Edit button saves
                ' whatever status that cell held at the last click.
                Meet_status = .Rows(e.RowIndex).Cells(9).Value

                ' The context menu opens at the mouse pointer only for the column whose header is
                ' "...".
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    Dim ptAdd As New Point(MousePosition.X, MousePosition.Y)

                    ContextMenuStrip1.Show(ptAdd)
                End If
            End With

        End If

    End Sub

    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click

        If confirm("คุณต้องการบันทึกอัพเดทสถานะเป็น ( " & Meet_status & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Call connect()

        ' Meet_id together with Meet_1 selects the sub-item row, since the grid can hold several
        ' sub rows per meeting id.
        Sql = "Update TB_Meeting_sub set Meet_4=@Meet_4 where Meet_id=@Meet_id and Meet_1=@Meet_1"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Meet_4", Meet_status)
        cmd.Parameters.AddWithValue("Meet_id", Meet_id)
        cmd.Parameters.AddWithValue("Meet_1", Meet_1)
        Dim R As Integer = cmd.ExecuteNonQuery()
        ' R counts the affected rows. Zero means no row matched the stored key, and the user is
        ' warned with the grid left unchanged.
        If R = 0 Then
            msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else
            ' The grid is reloaded before the success message so the new status colour is already
            ' visible.
            Get_Data_To_GridView1()
            msg_ok("บันทึกอัพเดทสถานะสำเร็จ", "สำเร็จ")
            Exit Sub
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview

            If ComboBox_status.Text = "ทั้งหมด" Then
                ' Uses the same filters as the grid, but SQL Server formats both dates with the
                ' 'TH' culture for the report.
                Sql = ("Select format(Meet_date,'dd MMMM yyyy','TH') MeetdateTH, format(Meet_2,'dd MMM yyyy','TH') Meet_2_TH,* from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id Where T1.Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Meet_topic Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY T1.Meet_date ASC")
            Else
                Sql = ("select format(Meet_date,'dd MMMM yyyy','TH') MeetdateTH, format(Meet_2,'dd MMM yyyy','TH') Meet_2_TH,* from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id Where T1.Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T2.Meet_4 = '" & ComboBox_status.Text.Replace("'", "''") & "' AND T1.Meet_topic Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY T1.Meet_date ASC")
            End If

            Dim report1 = New Roport_Meeting()
            Dim source = New Telerik.Reporting.SqlDataSource()


            If My.Settings.Swicht_ConnectionString_Control = "" Then
                source.ConnectionString = Cn_Report
                ' The report source takes the current Sql string here, before Sql is overwritten
                ' with the shop query below.
                source.SelectCommand = Sql
            Else
                source.ConnectionString = Cn_Report2
                source.SelectCommand = Sql
            End If
            report1.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  ถึง  " & Format(DateTimePicker2.Value, "dd MMM yy")

            Sql = String.Format("select * from tb_Shop")
            Dim tb As DataTable = cmd_excuteTeDataTable()
            ' Shop name and address come from the first tb_Shop row, so that table needs at least
            ' one row.
            report1.txt_shop_name.Value = tb.Rows(0)("Shop_Name").ToString
            report1.txt_shop_add.Value = tb.Rows(0)("Shop_Address").ToString & " " & tb.Rows(0)("Shop_Address2").ToString & " " & tb.Rows(0)("Shop_Phone").ToString

            ' Any failure while reading or decoding the logo is swallowed and the report prints
            ' without a picture.
            Try
                Dim imageData As Byte() = tb.Rows(0)("Pic")
                Dim ms As New IO.MemoryStream(imageData)
                report1.PictureBox1.Value = Image.FromStream(ms)
            Catch ex As Exception
            End Try

            report1.DataSource = source
            .ReportViewer_PrintPreview.ReportSource = report1
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Print_detail_Click(sender As Object, e As EventArgs) Handles Btn_Print_detail.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview

            ' The detail report selects a single meeting by the id captured on the last row click,
            ' ignoring the date and status filters.
            Sql = String.Format("select format(Meet_date,'dd MMMM yyyy','TH') MeetdateTH, format(Meet_2,'dd MMM yyyy','TH') Meet_2_TH,* from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id Where T1.Meet_id ='" & Replace(Meet_id, "'", "''") & "'")

            Dim report1 = New Roport_Meeting()
            Dim source = New Telerik.Reporting.SqlDataSource()


            If My.Settings.Swicht_ConnectionString_Control = "" Then
                source.ConnectionString = Cn_Report
                source.SelectCommand = Sql
            Else
                source.ConnectionString = Cn_Report2
                source.SelectCommand = Sql
            End If
            ' The date-range label and value are blanked because this report is not limited to a
            ' period.
            report1.Lbl_From_Day.Value = ""
            report1.Txt_From_Day.Value = ""

            Sql = String.Format("select * from tb_Shop")
            Dim tb As DataTable = cmd_excuteTeDataTable()
            report1.txt_shop_name.Value = tb.Rows(0)("Shop_Name").ToString
            report1.txt_shop_add.Value = tb.Rows(0)("Shop_Address").ToString & " " & tb.Rows(0)("Shop_Address2").ToString & " " & tb.Rows(0)("Shop_Phone").ToString

            Try
                Dim imageData As Byte() = tb.Rows(0)("Pic")
                Dim ms As New IO.MemoryStream(imageData)
                report1.PictureBox1.Value = Image.FromStream(ms)
            Catch ex As Exception
            End Try

            ' The report is bound only after every header field is set, then refreshed and shown
            ' modally.
            report1.DataSource = source
            .ReportViewer_PrintPreview.ReportSource = report1
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With

    End Sub

End Class
