' Lets the user choose which compensation items apply to one employee, whose ID is read from
' lbl_em_id, along with an amount and remark for each. Get_datagridview lists every compensation
' item, filtered by search text and division, and ticks the ones the employee already has; the
' search box, search button and division combo all reload through it. btn_Save_Click then replaces
' the employee's stored records with the checked rows. Every command runs on M_cd.Cn or M_cd.Cn2,
' chosen by My.Settings.Swicht_ConnectionString_Control, and Create_command attaches the tran
' field so that commands built during a save join its transaction.
Imports DevExpress.XtraEditors

Public Class frm_select_compensation
    ''' <summary>The transaction btn_Save_Click replaces the records in; Nothing otherwise.</summary>
    Private tran As SqlClient.SqlTransaction

    Private Sub frm_select_compensation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 0 holds the running row number, and the hidden column 1 holds the
            ' Compensation_ID that btn_Save_Click reads back when inserting.
            .Columns(0).Width = 50
            .Columns(1).Visible = False
        End With

    End Sub

    Private Sub frm_select_compensation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clears the search text so that a later Get_datagridview on this form instance starts
        ' with no text filter.
        Txt_Search.Text = ""
    End Sub

    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division.SelectedIndexChanged
        ' Focus moves focus to the combo and returns whether that succeeded, so the grid reloads
        ' only when the combo can take focus.
        If Combo_Division.Focus Then
            Get_datagridview()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; setting Handled stops the text box from processing the key any
        ' further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_datagridview()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_datagridview()
    End Sub
    Friend Sub Get_datagridview()
        Dim Rowscount As Integer
        ' The text filter is always present, so the optional division clause can safely begin with
        ' AND. An empty search box gives '%%', which matches every non-null Detail.
        Dim Str_Find As String = "Detail LIKE '%' + @Find + '%'"
        Dim Str_Combobox As String = ""
        ' When the combo shows ทั้งหมด ("all"), no division filter or @Division parameter is
        ' added.
        If Combo_Division.Text <> "ทั้งหมด" Then
            Str_Combobox = "AND Division = @Division"
        End If

        '===============================================================
        M_cd.Sql = String.Format("SELECT  
            tc.Compensation_ID,
            tc.Division,
            tc.Detail,
            tcr.Em_ID,
            ISNULL(tcr.Amount, 0) AS Amount,
            tcr.Remark
        FROM 
            TB_Emproyee_compensation tc
        LEFT JOIN 
            TB_Emproyee_compensation_record tcr 
            ON tc.Compensation_ID = tcr.Compensation_ID AND tcr.Em_ID = @Em_ID
        WHERE {0} {1}
        ORDER BY 
            tc.Division,
            TRY_CAST(SUBSTRING(tc.Detail, 1, PATINDEX('%[^0-9]%', tc.Detail + ' ') - 1) AS INT), 
            tc.Detail ASC", Str_Find, Str_Combobox)

        ' tran is Nothing outside a save, so this query runs without a transaction.
        M_cd.cmd = Create_command(M_cd.Sql)
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Find", Txt_Search.Text)
        M_cd.cmd.Parameters.AddWithValue("@Em_ID", lbl_em_id.Text)
        If Str_Combobox <> "" Then
            M_cd.cmd.Parameters.AddWithValue("@Division", Combo_Division.Text)
        End If

        Dim Dt As New DataTable
        Using Da As New SqlClient.SqlDataAdapter(M_cd.cmd)
            Da.Fill(Dt)
        End Using
        '================================================
        With DataGridView1
            .Rows.Clear()
            ' For an empty result this is -1, so the loop does not run and the grid stays empty.
            Rowscount = Dt.Rows.Count - 1
            For i = 0 To Rowscount
                .Rows.Add()
                .Rows(i).Height = 28
                ' The employee-specific condition sits in the LEFT JOIN's ON clause, so every
                ' compensation item is listed. Items with no record for this employee get NULL
                ' Em_ID and Remark and an Amount of 0. The ORDER BY sorts on the leading digits of
                ' Detail, so "2 ..." sorts before "10 ...", whereas a plain text sort would put it
                ' after.
                .Rows(i).Cells(0).Value = i + 1                                  ' "ลำดับ"   
                .Rows(i).Cells(1).Value = Dt.Rows(i)("Compensation_ID").ToString ' "รหัส"                   
                .Rows(i).Cells(2).Value = Dt.Rows(i)("Division").ToString        '"แผนก/ฝ่าย"
                .Rows(i).Cells(3).Value = Dt.Rows(i)("Detail").ToString          '"รายการค่าตอบแทน พนง." 
                .Rows(i).Cells(4).Value = CDbl(Dt.Rows(i)("Amount")).ToString("#,##0.00") '"จำนวนเงิน"

                ' Amount cannot be NULL here because of ISNULL in the query, so zero amounts,
                ' including those for items the employee lacks, are shown in gray.
                If Dt.Rows(i)("Amount") = 0 Then
                    .Rows(i).Cells(4).Style.ForeColor = Color.Gray
                End If

                ' A non-empty Em_ID means the LEFT JOIN found a stored record, so the employee
                ' already has this item and its checkbox starts ticked.
                If IsDBNull(Dt.Rows(i)("Em_ID")) = False AndAlso Dt.Rows(i)("Em_ID").ToString <> "" Then
                    .Rows(i).Cells(5).Value = True     '"เลือก"
                Else
                    .Rows(i).Cells(5).Value = False
                End If

                .Rows(i).Cells(6).Value = Dt.Rows(i)("Remark").ToString     '"หมายเหตุ"
            Next
        End With

    End Sub
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = 4 Then ' คอลัมน์ index 4
                Dim value As Object = .Rows(e.RowIndex).Cells(4).Value
                ' A positive number such as 1500 is redisplayed as "1,500.00". Anything else,
                ' including text, zero or a negative value, is replaced by 0 and grayed out.
                If IsNumeric(value) AndAlso Val(value) > 0 Then
                    .Rows(e.RowIndex).Cells(4).Style.ForeColor = Color.Black    ' เปลี่ยนสี ถ้ามากกว่า 0
                    .Rows(e.RowIndex).Cells(4).Value = FormatDoubleSafe(value)  ' format
                Else
                    .Rows(e.RowIndex).Cells(4).Style.ForeColor = Color.Gray     ' เปลี่ยนสี ถ้าไม่มี
                    .Rows(e.RowIndex).Cells(4).Value = 0
                End If
            End If
        End With

    End Sub
    Private Function FormatDoubleSafe(value As Object) As String
        ' Called only after IsNumeric has passed, and returns "0" when the value is DBNull.
        If IsDBNull(value) Then
            Return "0"
        End If

        Return CDbl(value).ToString("#,##0.00") '" จำนวนเงิน"
    End Function
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        With DataGridView1
            Dim idx_chk As Integer = 5
            Dim value_chk As Integer = 0
            Dim value_saved As Integer = 0

            For i = 0 To .Rows.Count - 1
                ' This first pass only validates the rows, so a non-numeric amount on any checked
                ' row stops the save before anything in the database changes. value_chk counts the
                ' checked rows.
                If .Rows(i).Cells(idx_chk).Value = True Then
                    If Not IsNumeric(.Rows(i).Cells(4).Value) Then
                        M_cd.msg_confirm("กรุณระบุจำนวนเงินเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    value_chk += 1
                End If
            Next

            If value_chk > 0 Then
                If M_cd.confirm("จำนวนรายการที่ถูกเลือก ( " & value_chk & " )" & vbCrLf & vbCrLf & " คุณต้องการบันทึกรายการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

                ' All earlier records for this employee are deleted first. The checked rows are
                ' then inserted one by one, so the stored set ends up matching the checked rows.
                ' The delete and the inserts share one transaction, committed only when every
                ' checked row is saved; otherwise closing the connection rolls it back and the
                ' earlier records stay.
                M_cd.connect()
                ' The transaction must begin on the same connection that Create_command and the
                ' insert commands select. Both use the same setting test, so the delete and the
                ' inserts share this transaction.
                tran = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2).BeginTransaction()
                Try
                ' This runs through Create_command while tran is set, so the delete belongs to the
                ' transaction.
                Delete_compensation_record()

                For i = 0 To .Rows.Count - 1
                    If .Rows(i).Cells(idx_chk).Value = True Then

                        Dim Compensation_ID As String = .Rows(i).Cells(1).Value
                        Dim Detail As String = .Rows(i).Cells(3).Value
                        Dim Amount As Double = .Rows(i).Cells(4).Value
                        Dim Remark As String = .Rows(i).Cells(6).Value.ToString

                        M_cd.connect()
                        M_cd.Sql = "insert into TB_Emproyee_compensation_record (
                            Em_ID,
                            Compensation_ID,
                            Amount,
                            Remark
                        ) values(
                            @Em_ID,
                            @Compensation_ID,
                            @Amount,
                            @Remark
                        )"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        ' Commands built here are not made by Create_command, so the transaction
                        ' has to be attached explicitly.
                        M_cd.cmd.Transaction = tran
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("@Em_ID", lbl_em_id.Text)
                        M_cd.cmd.Parameters.AddWithValue("@Compensation_ID", Compensation_ID)

                        M_cd.cmd.Parameters.AddWithValue("@Amount", Amount)
                        M_cd.cmd.Parameters.AddWithValue("@Remark", Remark)

                        Dim rowsAffected As Integer = M_cd.cmd.ExecuteNonQuery()
                        ' If a row is not inserted, value_saved falls short of value_chk. The
                        ' transaction is then rolled back, and the refresh and close below are
                        ' skipped and the form stays open.
                        If rowsAffected = 0 Then
                            M_cd.msg_confirm("รายการ (" & Detail & ") ไม่ถูกบันทึก !", "แจ้งเตือน")
                        Else
                            value_saved += 1
                        End If

                    End If
                Next
                Catch ex As Exception
                    ' Any exception ends the save without a commit. The connection is closed and
                    ' tran is reset so that later commands do not pick it up.
                    M_cd.CloseConnect()
                    tran = Nothing
                    M_cd.msg_error("บันทึกข้อมูล ไม่สำเร็จ ! " & ex.Message, "ผิดพลาด")
                    Exit Sub
                End Try
                If value_saved = value_chk Then tran.Commit() Else M_cd.CloseConnect()
                tran = Nothing

            Else
                If M_cd.confirm("จำนวนรายการที่ถูกเลือก ( " & value_chk & " )" & vbCrLf &
                                "คุณไม่ได้เลือกรายการ !" & vbCrLf & " คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

                ' With nothing checked, every stored record for this employee is removed. tran is
                ' Nothing at this point, so the delete runs on its own without a transaction.
                Delete_compensation_record()
            End If

            ' Both counts are 0 after an empty-selection delete, so that case also refreshes the
            ' other forms and closes this one.
            If value_saved = value_chk Then
                ' Reloads grids on other forms through their default instances so that they show
                ' the saved records.
                My.Forms.frm_em_ad_compensation.Get_datagridview()
                My.Forms.frm_compensa_emproyee_list.Get_Data_To_GridView1()
                My.Forms.frm_compensa_emproyee_list.Get_Data_To_GridView2()

                M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                Me.Close()
            End If


        End With
    End Sub
    Private Sub Delete_compensation_record()

        ' The count query runs first, and the delete runs only when at least one record exists for
        ' the employee.
        M_cd.Sql = "Select count (*) from TB_Emproyee_compensation_record where Em_ID=@Em_ID"
        M_cd.cmd = Create_command(M_cd.Sql)
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Em_ID", lbl_em_id.Text)
        If CInt(M_cd.cmd.ExecuteScalar()) > 0 Then
            M_cd.Sql = "delete from TB_Emproyee_compensation_record where Em_ID=@Em_ID"
            M_cd.cmd = Create_command(M_cd.Sql)
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@Em_ID", lbl_em_id.Text)
            M_cd.cmd.ExecuteNonQuery()
        End If
    End Sub
    ''' <summary>
    ''' Opens the connection through M_cd.connect and builds the command on Cn when the setting is
    ''' empty, otherwise on Cn2. It passes tran, which is Nothing outside a save.
    ''' </summary>
    Private Function Create_command(Sql As String) As SqlClient.SqlCommand
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlClient.SqlCommand(Sql, M_cd.Cn, tran)
        End If
        Return New SqlClient.SqlCommand(Sql, M_cd.Cn2, tran)
    End Function

End Class
