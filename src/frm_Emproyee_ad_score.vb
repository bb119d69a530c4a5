' Records one employee evaluation: a bill number, an employee, a date, a remark and a score for
' each question. Get_datagridview loads the questions for the category in txt_category into the
' grid. Saving first checks that every row has at least one score column ticked. It then writes
' one header row to TB_Emproyee_Query_bil. Only if that insert succeeds does TB_Emproyee_Query_sub
' replace the bill's per-question rows, and it reports failure back through Sub_Failed.
Imports System.Data.SqlClient

Imports DevExpress.XtraEditors

Public Class frm_Emproyee_ad_score
    ''' <summary>
    ''' Numeric suffix of the last bill number built by genarate_ID_Auto; the bill number itself is
    ''' read back from the text box, not from this field.
    ''' </summary>
    Private Maxid As Integer
    ''' <summary>
    ''' Set by TB_Emproyee_Query_sub when a detail insert throws; Btn_ad_Query_Click checks it to
    ''' skip the success message and keep the form open.
    ''' </summary>
    Private Sub_Failed As Boolean

    Private Sub frm_Emproyee_ad_score_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Grid layout used by the rest of the form: column 0 is the row number, column 1 the
            ' hidden QR_ID, column 2 the question text, and column 3 onward the score check
            ' columns.
            .Columns(0).Width = 50
            .Columns(1).Visible = False
        End With
        ' These boxes are filled only by their buttons (number generation and the employee
        ' selection dialog), not by typing.
        Txt_Bil_QR_ID.ReadOnly = True
        txt_Name_Last.ReadOnly = True

    End Sub
    Private Sub frm_Query_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clears the bill number as well, which Btn_ad_Query_Click requires before it will save.
        Clear_TextBox()
    End Sub
    Private Sub Txt_Bil_QR_ID_ButtonClick(sender As Object, e As Controls.ButtonPressedEventArgs) Handles Txt_Bil_QR_ID.ButtonClick
        '*** รันหมายเลขอัตโนมัติ
        genarate_ID_Auto()


    End Sub


    ''' <summary>
    ''' The first query always returns one row, because it is an aggregate, with the bill count and
    ''' the server date formatted as yyMMdd. When bills exist, the second query takes the last six
    ''' characters of every bill number, sorts them as text and adds 1 to the highest. The suffix is
    ''' therefore a single running counter across all dates, not reset each day. On any error only a
    ''' message is shown and the text box keeps its old value.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            '*** ดึงฐานที่เลขอันล่าสุดมา
            M_cd.Sql = "select TOP(1) count(QR_bill)as QR_bill, Format(Getdate(),'yyMMdd','TH')as yyMMdd from TB_Emproyee_Query_bil"
            Dim objDs As DataTable = M_cd.cmd_excuteTeDataTable
            '*** ถ้าไม่เท่ากับ 0 
            If objDs.Rows(0)("QR_bill") > 0 Then
                M_cd.Sql = "select TOP(1) Right(QR_bill,6)as MaxID from TB_Emproyee_Query_bil Order by MaxID DESC"
                Dim DT_ID As DataTable = M_cd.cmd_excuteTeDataTable
                ' The six-character text suffix is converted to a number by the addition, e.g.
                ' "000041" gives 42.
                Maxid = DT_ID.Rows(0)("Maxid") + 1
                ' Padding to six digits keeps the suffixes the same width, so the text sort in the
                ' query above still finds the largest one; 42 becomes "yyMMdd-QR000042".
                Txt_Bil_QR_ID.Text = objDs.Rows(0)("yyMMdd").ToString & "-QR" & Maxid.ToString.PadLeft(6, "0"c)
            Else
                Maxid = 1
                Txt_Bil_QR_ID.Text = objDs.Rows(0)("yyMMdd").ToString & "-QR000001"
            End If

        Catch ex As Exception
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub Clear_TextBox()

        Txt_Bil_QR_ID.Text = ""
        Lbl_Em_id.Text = ""
        txt_Name_Last.Text = ""
        txt_category.Text = ""
        Txt_add.Text = ""
        Txt_Phone.Text = ""
        txt_Remark.Text = ""

    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the default questions of the entered category in Row_Order. Quotes in
    ''' the category are doubled for the SQL literal. Clearing the rows discards any ticks already
    ''' made, and rows are numbered from 1.
    ''' </summary>
    Friend Sub Get_datagridview()
        M_cd.Sql = String.Format("SELECT 
        QR_ID,QR_Group,QR_Detail 
        FROM TB_Emproyee_Query_default 
        WHERE QR_Group = '" & txt_category.Text.Replace("'", "''") & "' Order by Row_Order")
        Dim objDt As DataTable = M_cd.cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            For i As Integer = 0 To objDt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28 '*** ขนาดความสูงของ row Gripview
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = objDt.Rows(i)("QR_ID").ToString
                .Rows(i).Cells(2).Value = objDt.Rows(i)("QR_Detail").ToString
            Next
        End With
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick

        ' Header and new-row clicks give negative indexes and are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Try
                '*** หาในกริดวิว
                With DataGridView1
                    ' Score columns are recognised only by their exact header text, so renaming a
                    ' header stops this clearing for that column.
                    If .Columns(e.ColumnIndex).HeaderText = "1. น้อยที่สุด" Or .Columns(e.ColumnIndex).HeaderText = "2. น้อย" Or .Columns(e.ColumnIndex).HeaderText = "3. ปานกลาง" Or .Columns(e.ColumnIndex).HeaderText = "4. มาก" Or .Columns(e.ColumnIndex).HeaderText = "5. มากที่สุด" Then
                        ' Unticks every score cell in the clicked row, the clicked one included;
                        ' any exception is swallowed.
                        For i As Integer = 3 To .Columns.Count - 1
                            .Rows(e.RowIndex).Cells(i).Value = False '*** แล้วใส่ค่า ........ 
                        Next
                    End If
                End With


            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub txt_Name_Last_ButtonClick(sender As Object, e As Controls.ButtonPressedEventArgs) Handles txt_Name_Last.ButtonClick
        With frm_em_select
            .Text = "เลือกรายชื่อพนักงาน/ให้คะแนน" '*** หัวข้อฟอม
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Checks run in order: bill number, employee, then a grid with at least one row. Every row
    ''' must have at least one ticked score column, and the first row that fails stops the save.
    ''' Only after the user confirms are the header and then the details written.
    ''' </summary>
    Private Sub Btn_ad_Query_Click(sender As Object, e As EventArgs) Handles Btn_ad_Query.Click
        If Txt_Bil_QR_ID.Text = "" Then
            M_cd.msg_confirm("กรุณารันเลขใบประเมิน !", "แจ้งเตือน") : Exit Sub
        End If

        If txt_Name_Last.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกรายชื่อพนักงาน !", "แจ้งเตือน") : Exit Sub
        End If
        Dim cnt As Integer = 0
        With DataGridView1
            If .Rows.Count > 0 Then

                For i As Integer = 0 To .Rows.Count - 1
                    cnt = 0  '*** ให้ทุกครั้งที่วน .... คือ ทุก Row ให้เป็น 0
                    For j As Integer = 3 To .Columns.Count - 1
                        If .Rows(i).Cells(j).Value = True Then
                            cnt = cnt + 1
                        End If
                    Next
                    If cnt < 1 Then
                        ' Moves the selection to the failing row's question so the message and the
                        ' grid point at the same item.
                        .CurrentCell = .Rows(i).Cells(2)
                        M_cd.msg_confirm("กรุณาเช็คเลือก ( " & .Rows(i).Cells(2).Value & " ) !", "แจ้งเตือน") : Exit Sub
                    End If
                Next
            Else
                M_cd.msg_confirm("กรุณาเพิ่มรายการแบบสอบถาม !", "แจ้งเตือน") : Exit Sub
            End If
        End With

        If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' Saving an existing bill number deletes its header first, so a re-save replaces it rather
        ' than duplicating it. Delete errors are swallowed and the insert still runs. A new bill
        ' (the number box is enabled; editing disables it) whose number another user has saved
        ' since it was generated takes the next number instead, so that bill is not replaced.
        M_cd.Sql = "select count (*) from TB_Emproyee_Query_bil Where QR_bill='" & Txt_Bil_QR_ID.Text.Replace("'", "''") & "'"
        Dim stored As Boolean = M_cd.cmd_excuteScalar() > 0
        If Txt_Bil_QR_ID.Enabled AndAlso stored Then
            genarate_ID_Auto()
        ElseIf stored Then
            Try
                M_cd.Sql = "delete from TB_Emproyee_Query_bil Where QR_bill='" & Txt_Bil_QR_ID.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteNonquery() = 0 Then
                    '*** ให้ข้ามไปทำที่เลย
                End If
            Catch ex As Exception

            End Try
        End If

        M_cd.connect()
        M_cd.Sql = "insert into TB_Emproyee_Query_bil (QR_bill,QR_Date,QR_em_id,user_id,userid_recorde,QR_Remark) values(@QR_bill,@QR_Date,@QR_em_id,@user_id,@userid_recorde,@QR_Remark)"
        ' Cn is used when the setting is empty and Cn2 otherwise; the detail inserts make the same
        ' choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@QR_bill", Txt_Bil_QR_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("@QR_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString
        M_cd.cmd.Parameters.AddWithValue("@QR_em_id", Lbl_Em_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@user_id", lbl_user_id.Text)
        M_cd.cmd.Parameters.AddWithValue("@userid_recorde", M_permiss.Login_userid)
        M_cd.cmd.Parameters.AddWithValue("@QR_Remark", txt_Remark.Text)

        ' If no header row is inserted, the details are not written and the form stays open.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")

        Else
            TB_Emproyee_Query_sub()
            ' If the detail insert failed, the header row stays saved and the form stays open
            ' without the success message.
            If Sub_Failed Then Exit Sub
            '*** ถ้าเปิดฟอม1 ไว้... มัน get ข้อมูลได้ เพราะมีค่า ไม่ใช่เปล่า....แสดงว่าฟอม ไม่ได้เปิด อยู่...กรณี ฟอ่ม 1 เปิดอยู่
            If frm_em_query_bil.Visible = True Then
                frm_em_query_bil.Get_Data_To_GridView1()
            End If
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Replaces the bill's detail rows: it deletes the existing ones, swallowing any delete errors,
    ''' and then inserts one row per grid row that has question text. The inserts run in a single
    ''' Try, so the first failure stops the rest. Rows already inserted stay in the table and
    ''' Sub_Failed is set.
    ''' </summary>
    Private Sub TB_Emproyee_Query_sub()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select count (*) from TB_Emproyee_Query_sub Where QR_bill='" & Txt_Bil_QR_ID.Text.Replace("'", "''") & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            Try
                M_cd.Sql = "delete from TB_Emproyee_Query_sub Where QR_bill='" & Txt_Bil_QR_ID.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteNonquery() = 0 Then
                    '*** ให้ข้ามไปทำที่เลย
                End If
            Catch ex As Exception

            End Try
        End If

        ' Reset before the inserts so that a failure on an earlier save does not block this one.
        Sub_Failed = False
        Try
            M_cd.connect()
            With DataGridView1
                For i As Integer = 0 To .Rows.Count - 1
                    If Not String.IsNullOrEmpty(.Rows(i).Cells(2).Value) Then '*** ให้บันทึกหัวข้อที่ไม่เป็นค่าว่าง
                        M_cd.Sql = "insert into TB_Emproyee_Query_sub (QR_em_id,QR_bill,QR_ID,SF_score1,SF_score2,SF_score3,SF_score4,SF_score5) values(@QR_em_id,@QR_bill,@QR_ID,@SF_score1,@SF_score2,@SF_score3,@SF_score4,@SF_score5)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If

                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("QR_em_id", Lbl_Em_id.Text)
                        M_cd.cmd.Parameters.AddWithValue("QR_bill", Txt_Bil_QR_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("QR_ID", .Rows(i).Cells(1).Value)
                        ' Cells 3 to 7 are sent as SF_score1 to SF_score5 in column order,
                        ' whatever values the check cells hold.
                        M_cd.cmd.Parameters.AddWithValue("SF_score1", .Rows(i).Cells(3).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score2", .Rows(i).Cells(4).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score3", .Rows(i).Cells(5).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score4", .Rows(i).Cells(6).Value)
                        M_cd.cmd.Parameters.AddWithValue("SF_score5", .Rows(i).Cells(7).Value)

                        M_cd.cmd.ExecuteNonQuery()
                    End If
                Next
            End With
        Catch ex As Exception
            Sub_Failed = True
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Emproyee_Query_sub ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
