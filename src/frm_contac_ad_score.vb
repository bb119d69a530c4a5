' Records a scored questionnaire for a selected contact as one header row in TB_contac_bil and one
' detail row per grid question in TB_contac_Query_sub. A button on the number box builds the next
' number from the server date and the highest stored six-digit suffix. Clicking a score cell
' clears the other score cells in that row. Saving checks every row, the contact and the number,
' then replaces any stored header and details with that number. Generated_QR_ID and Sub_Save_OK
' let the save path tell a freshly generated number from a reused one, and tell detail success
' from failure.
Imports DevExpress.XtraEditors.Controls

Public Class frm_contac_ad_score
    Dim Maxid As Integer
    ''' <summary>
    ''' Holds the last number produced by genarate_ID_Auto. It is reset after a successful header
    ''' insert and when the form closes, so a match with the text box means the number was generated
    ''' and not yet saved.
    ''' </summary>
    Private Generated_QR_ID As String = ""
    ''' <summary>
    ''' Set only by TB_contac_Query_sub. It is False from that method's start until every detail
    ''' insert has run.
    ''' </summary>
    Private Sub_Save_OK As Boolean
    Private Sub frm_contac_ad_score_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .RowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 50
        End With
        ' The number can only be filled through the box's button, which calls genarate_ID_Auto.
        Txt_Bil_QR_ID.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Clears the inputs and the generated number so the next opening of this form starts empty.
    ''' </summary>
    Private Sub frm_Query_ad_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Txt_Bil_QR_ID.Text = "" : txt_Name_Last.Text = "" : Txt_add.Text = ""
        Txt_Phone.Text = "" : txt_Remark.Text = "" : lbl_ct_id.Text = "" : Generated_QR_ID = ""
    End Sub
    Private Sub Txt_Bil_QR_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Bil_QR_ID.ButtonClick
        Call genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto()
        Try
            '---< สำหรับ : คิวรี่ข้อมูล MaxID ตามรูปแบบ เดือนdateNow!RunID (6หลัก)>
            M_cd.Sql = "select TOP(1) count(QR_ID)as RowsID, Format(Getdate(),'yyMMdd','TH')as yyMMdd from TB_contac_bil"
            ' Row 0 gives the total header count and the server's yyMMdd text, which is the prefix
            ' used in both branches below.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            With dt
                If .Rows(0)!RowsID > 0 Then
                    ' The suffix is zero-padded to six digits, so a descending text sort matches
                    ' numeric order. The maximum is taken over all stored numbers whatever their
                    ' date prefix, so the counter never restarts.
                    M_cd.Sql = "select TOP(1) Right(QR_ID,6)as MaxID from TB_contac_bil Order by MaxID DESC"
                    With CType(M_cd.cmd_excuteTeDataTable, DataTable)
                        ' Example: a highest suffix of "000041" gives Maxid 42 and a number of
                        ' yyMMdd + "-QR000042".
                        Maxid = .Rows(0)!Maxid + 1
                        Txt_Bil_QR_ID.Text = dt.Rows(0)!yyMMdd.ToString + "-QR" + Maxid.ToString.PadLeft(6, "0")
                    End With
                Else
                    Maxid = 1
                    Txt_Bil_QR_ID.Text = .Rows(0)!yyMMdd.ToString + "-QR000001"
                End If
            End With
            Generated_QR_ID = Txt_Bil_QR_ID.Text
        Catch ex As Exception
            ' On any query or conversion error, the box keeps its previous text and
            ' Generated_QR_ID is left unchanged.
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

    End Sub
    Private Sub txt_Name_Last_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Name_Last.ButtonClick
        With frm_select_contac_name
            .Get_Data_To_GridView1()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Columns 2 to 6 hold the five score checkboxes, column 1 holds the question text, and column
    ''' 0 holds the row number. A click under any score header sets every score cell in that row to
    ''' False. Errors are ignored, including clicks on the header row, where RowIndex is -1.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "1. น้อยที่สุด" Or
                        .Columns(e.ColumnIndex).HeaderText = "2. น้อย" Or
                        .Columns(e.ColumnIndex).HeaderText = "3. ปานกลาง" Or
                        .Columns(e.ColumnIndex).HeaderText = "4. มาก" Or
                        .Columns(e.ColumnIndex).HeaderText = "5. มากที่สุด" Then
                    For i As Integer = 2 To .Columns.Count - 1
                        .Rows(e.RowIndex).Cells(i).Value = False
                    Next
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Btn_ad_Query_Click(sender As Object, e As EventArgs) Handles Btn_ad_Query.Click
        With DataGridView1
            If .Rows.Count > 0 Then
                For j As Integer = 0 To .Rows.Count - 1
                    ' Counts the checked score cells in row j. A row with none stops the save, and
                    ' focus moves to its first score cell.
                    Dim chk As Integer = 0
                    For i As Integer = 2 To .Columns.Count - 1
                        If .Rows(j).Cells(i).Value = True Then
                            chk += 1
                        End If
                    Next
                    If chk < 1 Then
                        .CurrentCell = .Rows(j).Cells(2)
                        M_cd.msg_confirm("กรุณาเช็คเลือกคะแนนแบบสอบถาม ( " & .Rows(j).Cells(1).Value & " ) !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Next
            Else
                M_cd.msg_confirm("กรุณาเพิ่มรายการแบบสอบถาม !", "แจ้งเตือน")
                Exit Sub
            End If
        End With

        ' The contact id label must hold a number, because it is written as ct_id in both tables.
        If IsNumeric(lbl_ct_id.Text) = False OrElse txt_Name_Last.Text = "" Then
            M_cd.msg_confirm("ไม่พบข้อมูล กรูณาเลือกรายชื่อ !", "แจ้งเตือน") : Exit Sub
        End If
        If Txt_Bil_QR_ID.Text.Trim = "" Then
            M_cd.msg_confirm("ไม่พบเลขที่ กรุณาสร้างเลขที่ !", "แจ้งเตือน") : Exit Sub
        End If

        If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        '------< ลบข้อมูลหากพบข้อมูลเลขที่บิล >
        M_cd.Sql = "select count (*) from TB_contac_bil Where QR_ID='" & Replace(Txt_Bil_QR_ID.Text, "'", "''") & "'"
        ' An existing header with the same number is deleted, so saving again replaces it, unless
        ' the number was just generated here and is already taken; then a new number is generated. Delete
        ' errors are swallowed, and no transaction spans the delete and the inserts.
        If M_cd.cmd_excuteScalar > 0 Then
            If Txt_Bil_QR_ID.Text = Generated_QR_ID Then
                Call genarate_ID_Auto()
                M_cd.msg_confirm("เลขที่นี้ถูกใช้แล้ว สร้างเลขที่ใหม่แล้ว กรุณาบันทึกอีกครั้ง !", "แจ้งเตือน") : Exit Sub
            End If
            Try
                M_cd.Sql = "delete from TB_contac_bil Where QR_ID='" & Replace(Txt_Bil_QR_ID.Text, "'", "''") & "'"
                If M_cd.cmd_excuteNonquery = 0 Then
                End If
            Catch ex As Exception
            End Try
        End If

        M_cd.connect()
        M_cd.Sql = "insert into TB_contac_bil " &
            "(QR_ID,QR_Date,ct_id,QR_User,QR_Remark)" &
            " values(@QR_ID,@QR_Date,@ct_id,@QR_User,@QR_Remark)"
        ' An empty switch setting selects connection Cn. Any other value selects Cn2. The detail
        ' inserts make the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("QR_ID", Txt_Bil_QR_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("QR_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString()
        M_cd.cmd.Parameters.AddWithValue("ct_id", lbl_ct_id.Text)
        M_cd.cmd.Parameters.AddWithValue("QR_User", Frm_main.Lbl_Username.Text)
        M_cd.cmd.Parameters.AddWithValue("QR_Remark", txt_Remark.Text)
        ' A zero row count here stops the save before any detail rows are touched. Generated_QR_ID
        ' is then still set, so a retry with the same new number is checked for collision again.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน") : Exit Sub
        Else
            Generated_QR_ID = ""
            ' Detail rows are written only after the header insert reports a row. Failures inside
            ' are shown there and stop the success message below.
            TB_contac_Query_sub()
            ' When the detail save failed, the form stays open and the header row that was just
            ' inserted remains.
            If Not Sub_Save_OK Then Exit Sub
            If frm_Query_List.Visible Then
                ' The list form is refreshed only when it is showing, so it displays the new or
                ' replaced record.
                frm_Query_List.Get_Data_To_GridView1()
            End If
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Me.Close()
        End If
    End Sub
    Private Sub TB_contac_Query_sub()
        ' Reset first so that a failure anywhere below leaves the flag False for the caller.
        Sub_Save_OK = False
        Cursor.Current = Cursors.WaitCursor
        '------< ลบข้อมูลหากพบข้อมูลเลขที่บิล >
        M_cd.Sql = "select count (*) from TB_contac_Query_sub Where QR_ID='" & Replace(Txt_Bil_QR_ID.Text, "'", "''") & "'"
        ' Earlier detail rows for this number are removed, so a save always writes the grid's
        ' current rows. Delete errors are swallowed, as they are for the header.
        If M_cd.cmd_excuteScalar > 0 Then
            Try
                M_cd.Sql = "delete from TB_contac_Query_sub Where QR_ID='" & Replace(Txt_Bil_QR_ID.Text, "'", "''") & "'"
                If M_cd.cmd_excuteNonquery = 0 Then
                End If
            Catch ex As Exception
            End Try
        End If

        Try
            M_cd.connect()
            With DataGridView1
                For i As Integer = 0 To .Rows.Count - 1
                    ' Rows with empty question text, such as an uncommitted new row, are skipped
                    ' and not stored.
                    If Not String.IsNullOrEmpty(.Rows(i).Cells(1).Value) Then
                        M_cd.Sql = "insert into TB_contac_Query_sub " &
                           "(ct_id,QR_ID,SF_Group,SF_Detail,SF_score1,SF_score2,SF_score3,SF_score4,SF_score5)" &
                           " values(@ct_id,@QR_ID,@SF_Group,@SF_Detail,@SF_score1,@SF_score2,@SF_score3,@SF_score4,@SF_score5)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("ct_id", lbl_ct_id.Text)
                        M_cd.cmd.Parameters.AddWithValue("QR_ID", Txt_Bil_QR_ID.Text)
                        ' The group column is always stored as an empty string.
                        M_cd.cmd.Parameters.AddWithValue("SF_Group", "")
                        M_cd.cmd.Parameters.AddWithValue("SF_Detail", .Rows(i).Cells(1).Value)
                        ' Each score column maps in order to SF_score1 through SF_score5, from the
                        ' least to the most.
                        M_cd.cmd.Parameters.AddWithValue("SF_score1", .Rows(i).Cells(2).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score2", .Rows(i).Cells(3).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score3", .Rows(i).Cells(4).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score4", .Rows(i).Cells(5).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score5", .Rows(i).Cells(6).Value)
                        ' The inserts are not wrapped in a transaction. If row k fails, rows
                        ' before k stay stored and the catch below reports the error.
                        M_cd.cmd.ExecuteNonQuery()
                    End If
                Next
            End With
            Sub_Save_OK = True
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_contac_Query_sub ได้ ! " & ex.Message, "แจ้งเตือน") : Exit Sub
        End Try
    End Sub
End Class
