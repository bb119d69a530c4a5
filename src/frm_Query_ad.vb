' Records customer-satisfaction surveys against a list of default questions kept in
' TB_Satisfaction_Query_default. Load reads the signed-in user's division and classification,
' which decide who may add and delete default questions, then fills the grid. Clicking the "..."
' column caches that row's key and text for the delete handler. Saving a survey checks that every
' row has a score, inserts a header into TB_Satisfaction, then writes per-question rows into
' TB_Satisfaction_Query, and deletes the header again if that second step fails. M_cd.Sql is set
' just before each execute call, because the same property carries every query.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Public Class frm_Query_ad
    ''' <summary>
    ''' Division and User_Classified are filled once in Load and read again each time the context
    ''' menu opens. Both checks compare them against the same two literal role values.
    ''' </summary>
    Dim Division, User_Classified As String
    Dim Maxid As Integer
    ''' <summary>
    ''' Rows_ID and QR_Detail hold the key and question text of the row whose "..." cell was last
    ''' clicked. Btn_Delete_Click uses them, so a delete targets that row, not the current
    ''' selection.
    ''' </summary>
    Dim Rows_ID, QR_Detail As String
    ''' <summary>
    ''' Insert_TB_Satisfaction_Query reports failure to its caller only through this flag. The
    ''' caller resets it before each call.
    ''' </summary>
    Dim Query_Failed As Boolean


    Private Sub frm_Query_ad_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        ' Quotes in the username are doubled so the SQL literal stays well formed.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        Division = dt.Rows(0).Item("Division").ToString
        User_Classified = dt.Rows(0).Item("Classified").ToString
        ' Either condition alone makes GroupBox1 visible. ContextMenuStrip1_Opening repeats the
        ' same test to enable deletion.
        If Division = "ผู้จัดการ" Or User_Classified = "หัวหน้าควบคุมงาน" Then
            GroupBox1.Visible = True
        Else
            GroupBox1.Visible = False

        End If

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 keeps a fixed 50-pixel width while the other columns share the remaining
            ' space under Fill mode.
            .Columns(0).Width = 50
        End With

        Get_datagridview()
    End Sub
    Private Sub frm_Query_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        txt_Remark.Text = ""
    End Sub
    ''' <summary>
    ''' Builds the next survey number as yyMMdd-QR followed by a six-digit counter. Sorting on the
    ''' last six characters as text gives the numeric maximum because they are zero-padded to equal
    ''' width. For example, a highest suffix "000041" becomes 42 and the ID reads
    ''' "&lt;today&gt;-QR000042". The counter does not restart each day, since the suffix is taken
    ''' across all rows whatever their date prefix.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            M_cd.Sql = "select TOP(1) count(QR_ID)as RowsID, Format(Getdate(),'yyMMdd','TH')as yyMMdd from TB_Satisfaction"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            ' An empty table gives a RowsID of 0, so the first ID ever issued ends in QR000001.
            If dt.Rows(0).Item("RowsID") > 0 Then
                M_cd.Sql = "select TOP(1) Right(QR_ID,6)as MaxID from TB_Satisfaction Order by MaxID DESC"
                Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable
                Maxid = dt1.Rows(0).Item("Maxid") + 1
                Txt_Bil_QR_ID.Text = dt.Rows(0).Item("yyMMdd").ToString + "-" + "QR" + Maxid.ToString.PadLeft(6, "0"c)

            Else
                Maxid = 1
                Txt_Bil_QR_ID.Text = dt.Rows(0).Item("yyMMdd").ToString + "-" + "QR" + "000001"
            End If
        Catch ex As Exception
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" + ex.Message, "แจ้งเตือน")

        End Try
    End Sub


    Private Sub Txt_QR_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_QR_Detail.KeyPress
        ' Enter is swallowed so the text box gets no newline, and focus moves to btn_Save instead.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Adds a default question. An exact text match already in the table is rejected before the
    ''' insert. After a successful insert, the grid is rebuilt from the table so the new item
    ''' appears in sorted position.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_QR_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุรายการแบบสอบถาม !", "แจ้งเตือน")
            Exit Sub
        End If

        'เช็ค ID ซ้ำ
        M_cd.Sql = "select count (*) from TB_Satisfaction_Query_default where QR_Detail='" & Replace(Txt_QR_Detail.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.msg_confirm("รายการแบบสอบถาม !", "แจ้งเตือน")
            Txt_QR_Detail.Focus()
            Txt_QR_Detail.SelectAll()
            Exit Sub
        End If

        ' connect runs before the command is built. The command is bound to Cn when the switch
        ' setting is empty and to Cn2 otherwise. Every direct ExecuteNonQuery in this form follows
        ' the same pattern.
        M_cd.connect()
        M_cd.Sql = "insert into TB_Satisfaction_Query_default (QR_Detail) values(@QR_Detail)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("QR_Detail", Txt_QR_Detail.Text)

        Dim N As Integer = M_cd.cmd.ExecuteNonQuery()
        If N = 0 Then
            M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else

            Get_datagridview()
            Clear_TextBox()
            Txt_QR_Detail.Focus()
            Txt_QR_Detail.SelectAll()
        End If

    End Sub
    Private Sub Clear_TextBox()
        Txt_QR_Detail.Text = ""


    End Sub
    ''' <summary>
    ''' Rebuilds the grid from TB_Satisfaction_Query_default, sorted by text. Column 1 gets a
    ''' 1-based running number, column 2 the RowsID key later read by the "..." click, and column 4
    ''' the question text. Score cells from column 5 on are left unset, so each refresh discards any
    ''' scores already ticked.
    ''' </summary>
    Friend Sub Get_datagridview()
        M_cd.Sql = String.Format("SELECT * FROM TB_Satisfaction_Query_default Order by QR_Detail")
        Dim A As DataTable = M_cd.cmd_excuteTeDataTable

        With DataGridView1
            .Rows.Clear()
            For N As Integer = 0 To A.Rows.Count - 1
                .Rows.Add()
                .Rows(N).Height = 28
                .Rows(N).Cells(1).Value = N + 1
                .Rows(N).Cells(2).Value = A.Rows(N).Item("RowsID").ToString
                .Rows(N).Cells(4).Value = A.Rows(N).Item("QR_Detail").ToString
            Next
        End With
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A click on a header cell or row-header cell gives an index of -1. That throws on the
        ' indexer and is absorbed by the empty Catch.
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' Key and text are cached now because the menu item handler runs later without
                    ' the click's row index.
                    Rows_ID = .Rows(e.RowIndex).Cells(2).Value
                    QR_Detail = .Rows(e.RowIndex).Cells(4).Value
                    Dim mp As New Point(MousePosition.X, MousePosition.Y)
                    Me.ContextMenuStrip1.Show(mp)
                End If

                ' A click in any of the five score columns resets every cell from index 5 to the
                ' last column of that row to False.
                If .Columns(e.ColumnIndex).HeaderText = "1. น้อยที่สุด" Or .Columns(e.ColumnIndex).HeaderText = "2. น้อย" Or .Columns(e.ColumnIndex).HeaderText = "3. ปานกลาง" Or .Columns(e.ColumnIndex).HeaderText = "4. มาก" Or .Columns(e.ColumnIndex).HeaderText = "5. มากที่สุด" Then

                    For I As Integer = 5 To .Columns.Count - 1
                        .Rows(e.RowIndex).Cells(I).Value = False
                    Next
                End If

            End With
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The item is enabled only for the users who see the group for adding items.
        Btn_Delete.Text = "1. ลบออก(จำกัดสิทธิ์)"
        Btn_Delete.Enabled = False
        If Division = "ผู้จัดการ" Or User_Classified = "หัวหน้าควบคุมงาน" Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "1. ลบออก"
        End If
    End Sub

    ''' <summary>
    ''' Deletes the default question cached by the last "..." click, after confirmation. The key is
    ''' compared as a quoted literal, and the grid is reloaded only when a row was actually removed.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        '1. confirm check before delete
        Dim q As Integer = M_cd.confirm("คุณต้องการลบข้อมูล (" & QR_Detail & ") " & vbNewLine + vbNewLine + "   ใช่หรือไม่ ?", "ยืนยัน")
        If q = vbNo Then
            Exit Sub
        End If

        M_cd.Sql = "delete from TB_Satisfaction_Query_default where RowsID = '" & Replace(Rows_ID, "'", "''") & "'"

        Dim N As Integer = M_cd.cmd_excuteNonquery
        If N = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        Else
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Get_datagridview()

        End If
    End Sub

    ''' <summary>
    ''' Saves one completed survey. Every grid row must have at least one ticked cell from column 5
    ''' on. The first row with none becomes the current cell, a warning is shown, and nothing is
    ''' written. Cells never ticked hold no value and do not compare equal to True.
    ''' </summary>
    Private Sub Btn_ad_Query_Click(sender As Object, e As EventArgs) Handles Btn_ad_Query.Click


        With DataGridView1
            For row = 0 To .Rows.Count - 1
                Dim C As Integer = 0
                For I As Integer = 5 To .Columns.Count - 1
                    If .Rows(row).Cells(I).Value = True Then
                        C += 1
                    End If
                Next
                If C < 1 Then
                    .CurrentCell = .Rows(row).Cells(4)
                    M_cd.msg_confirm("กรุณาเช็คเลือกคะแนนแบบสอบถาม ( " & .Rows(row).Cells(4).Value & " ) !", "แจ้งเตือน")
                    Exit Sub
                End If
            Next

        End With

        Dim q As Integer = M_cd.confirm("คุณต้องการบันทึกข้อมูล " & " ใช่หรือไม่ ?", "ยืนยัน")
        If q = vbNo Then
            Exit Sub
        End If
        M_cd.connect()

        Cursor.Current = Cursors.WaitCursor

        ' The header takes its ID from Txt_Bil_QR_ID, the box genarate_ID_Auto writes, and CL_ID
        ' from Lbl_CL_ID. The answer rows written next reuse the same ID.
        M_cd.Sql = "insert into TB_Satisfaction (QR_ID,QR_Date,CL_ID,QR_User,QR_Remark) values(@QR_ID,@QR_Date,@CL_ID,@QR_User,@QR_Remark)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("QR_ID", Txt_Bil_QR_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("QR_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString()
        M_cd.cmd.Parameters.AddWithValue("CL_ID", Lbl_CL_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("QR_User", Frm_main.Lbl_Username.Text)
        M_cd.cmd.Parameters.AddWithValue("QR_Remark", txt_Remark.Text)

        Dim n As Integer = M_cd.cmd.ExecuteNonQuery()


        If n = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' Answer rows are written only after the header row succeeds. If they fail, this
            ' method reports its own error, the header row is removed, and the form stays open.
            Query_Failed = False
            Insert_TB_Satisfaction_Query()
            If Query_Failed Then
                M_cd.connect()
                ' The cleanup uses whichever connection the switch setting selects, matching the
                ' insert above.
                M_cd.cmd = New SqlCommand("delete from TB_Satisfaction where QR_ID=@QR_ID", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                M_cd.cmd.Parameters.AddWithValue("QR_ID", Txt_Bil_QR_ID.Text)
                M_cd.cmd.ExecuteNonQuery()
                Exit Sub
            End If

            ' The list form is refreshed only when it is open, so its grid shows the new survey.
            If frm_Query_List.Visible Then
                frm_Query_List.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Writes one answer row per grid row into TB_Satisfaction_Query under the current survey ID.
    ''' Rows already stored for that ID are deleted first, so repeating a save replaces the answers
    ''' instead of adding to them. Errors in that delete are ignored.
    ''' </summary>
    Private Sub Insert_TB_Satisfaction_Query()

        Cursor.Current = Cursors.WaitCursor

        M_cd.Sql = "select count (*) from TB_Satisfaction_Query Where QR_ID='" & Replace(Txt_Bil_QR_ID.Text, "'", "''") & "'"
        Dim ccount As Integer = M_cd.cmd_excuteScalar
        If ccount > 0 Then

            Try
                M_cd.Sql = "delete from TB_Satisfaction_Query Where QR_ID='" & Replace(Txt_Bil_QR_ID.Text, "'", "''") & "'"

                Dim y As Integer = M_cd.cmd_excuteNonquery

                If y = 0 Then
                End If

            Catch ex As Exception

            End Try
        End If

        Try

            M_cd.connect()
            With DataGridView1
                For row = 0 To .Rows.Count - 1
                    ' Rows without question text are skipped. SF_Group is always the same literal.
                    ' The five scores are taken by position from cells 5 through 9, so the grid
                    ' must keep that column order.
                    If .Rows(row).Cells(4).Value <> "" Then
                        M_cd.Sql = "insert into TB_Satisfaction_Query (QR_ID,SF_Group,SF_Detail,SF_score1,SF_score2,SF_score3,SF_score4,SF_score5) values(@QR_ID,@SF_Group,@SF_Detail,@SF_score1,@SF_score2,@SF_score3,@SF_score4,@SF_score5)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("QR_ID", Txt_Bil_QR_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("SF_Group", "งานบริการ")
                        M_cd.cmd.Parameters.AddWithValue("SF_Detail", .Rows(row).Cells(4).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score1", .Rows(row).Cells(5).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score2", .Rows(row).Cells(6).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score3", .Rows(row).Cells(7).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score4", .Rows(row).Cells(8).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score5", .Rows(row).Cells(9).Value)
                        M_cd.cmd.ExecuteNonQuery()
                    End If
                Next
            End With
        Catch ex As Exception
            ' The first failing insert ends the loop. Setting the flag lets Btn_ad_Query_Click
            ' remove the header row.
            Query_Failed = True
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Satisfaction_Query ได้ ! " + ex.Message, "แจ้งเตือน")

        End Try

    End Sub


End Class
