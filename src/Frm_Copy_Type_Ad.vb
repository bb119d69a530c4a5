''' <summary>
''' Creates a new contract type by copying an existing one. On load it proposes the next type code
''' and fills the title list. On save it validates the inputs, inserts one TB_Type header under the
''' new code, then copies each TB_Type_Sub line that belongs to the code shown in Lbl_OLD_Bil_ID.
''' The RowsID field carries the number computed by genarate_ID_Auto into the insert, so the code in
''' Txt_Bil_ID and the stored RowsID come from the same calculation.
''' </summary>
Public Class Frm_Copy_Type_Ad
    ''' <summary>
    ''' Holds the RowsID to insert; genarate_ID_Auto sets it and btn_Save_Click reads it.
    ''' </summary>
    Dim RowsID As Integer = 0
    Private Sub Frm_Copy_Type_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        genarate_ID_Auto()
        sql = "select Distinct TY_Title from TB_Type ORDER BY TY_Title ASC"
        ' Fills the title combo with each distinct existing title, sorted, so the copy can reuse
        ' one.
        cmd_excuteComboBoxAndListBox(Combo_Title)
    End Sub
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress
        ' Swallowing every keystroke stops the code from being typed; it changes only through the
        ' button, which regenerates it.
        e.Handled = True
    End Sub
    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto()
        Try

            Sql = "select count(RowsID) from TB_Type"
            ' An empty table takes the else branch, where there is no maximum to add to.
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Type"
                Dim DT_ID As DataTable = cmd_excuteTeDataTable()
                ' The next number is the largest RowsID plus one, so a maximum of 41 gives RowsID
                ' 42 and the code "TY042". PadLeft only fills to three digits, so 1000 gives
                ' "TY1000".
                RowsID = DT_ID.Rows(0)("Maxid") + 1
                Txt_Bil_ID.Text = "TY" & RowsID.ToString.PadLeft(3, "0")
            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim DT_ID As DataTable = cmd_excuteTeDataTable()
                Txt_Bil_ID.Text = "TY0001"
            End If

        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        If Combo_Title.Text = "" Then
            msg_confirm("กรุณา ระบุหัวสัญญา !", "แจ้งเตือน")
            Combo_Title.Focus()
            Exit Sub
        End If
        If Txt_Bil_ID.Text = "" Then
            msg_confirm("กรุณา ระบุเลขบิล !", "แจ้งเตือน")
            Txt_Bil_ID.Focus()
            Exit Sub
        End If
        If Txt_Type_Name.Text = "" Then
            msg_confirm("กรุณา ระบุประเภทของสัญญา !", "แจ้งเตือน")
            Txt_Type_Name.Focus()
            Exit Sub
        End If
        '---------------------------------------------------------
        ' ตรวจสอบว่ามีรหัสประเภทซ้ำกันหรือไม่
        sql = "select count (*) from TB_Type where TY_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID บิล ซ้ำกันได้ !", "แจ้งเตือน")
            Txt_Bil_ID.Select()
            Exit Sub
        End If
        'ตรวจสอบประเภทซ้ำ
        sql = "select count (*) from TB_Type where TY_Name='" & Txt_Type_Name.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ชื่อซ้ำ คุณไม่สามารถเพิ่ม ชื่อที่ ซ้ำกันได้ !", "แจ้งเตือน")
            Txt_Bil_ID.Select()
            Exit Sub
        End If

        ' Nothing is written to the database until the user confirms.
        If confirm("คุณต้องการ Copy ข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        'บันทึกส่วนหัว
        connect()
        sql = "insert into TB_Type (RowsID,TY_ID,TY_Name,TY_Title) values(@RowsID,@TY_ID,@TY_Name,@TY_Title)"
        ' An empty switch setting selects connection cn, otherwise cn2; each sub-line insert
        ' repeats the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, cn2)
        End If
        cmd.Parameters.Clear()
        ' Uses the RowsID from the last generation, not a value re-read at save time.
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("TY_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("TY_Name", Txt_Type_Name.Text)
        cmd.Parameters.AddWithValue("TY_Title", Combo_Title.Text)


        ' Zero affected rows counts as failure, and in that case no sub-lines are copied.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Sql = String.Format("Select * From TB_Type_Sub Where TY_ID='" & Lbl_OLD_Bil_ID.Text.Replace("'", "''") & "'")
            Dim DT_Sub As DataTable = cmd_excuteTeDataTable()
            ' Each source line is inserted under the new code with its TYS_ID and detail
            ' unchanged. An exception ends the loop with a message and leaves the header and any
            ' lines already inserted in place.
            For i As Integer = 0 To DT_Sub.Rows.Count - 1
                Try
                    connect()
                    sql = "insert into TB_Type_Sub (TY_ID,TYS_ID,TYS_Detail) values(@TY_ID,@TYS_ID,@TYS_Detail)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("TY_ID", Txt_Bil_ID.Text)
                    cmd.Parameters.AddWithValue("TYS_ID", DT_Sub.Rows(i)("TYS_ID").ToString)
                    cmd.Parameters.AddWithValue("TYS_Detail", DT_Sub.Rows(i)("TYS_Detail").ToString)

                    If cmd.ExecuteNonQuery = 0 Then
                    End If
                Catch ex As Exception
                    msg_confirm("ไม่สามารถบันทึกข้อมูลได้ !" & ex.Message, "แจ้งเตือน")
                    Exit Sub
                End Try
            Next
            ' Counts the lines now stored under the new code for the success check below.
            sql = "select count (*) from TB_Type_Sub Where TY_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
            ' Success means the source had no lines, or at least one line exists under the new
            ' code.
            If DT_Sub.Rows.Count = 0 OrElse cmd_excuteScalar() > 0 Then
                Txt_Type_Name.Text = ""
                ' Only visible list forms are re-queried, so they show the new type before this
                ' form closes.
                If Frm_Type_List.Visible = True Then Frm_Type_List.Search_Data()
                If Frm_Type_Select.Visible = True Then Frm_Type_Select.Search_Data()
                msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                Me.Close()
            Else
                msg_confirm("ไม่สามารถบันทึกข้อมูลได้ !", "แจ้งเตือน")
                Exit Sub
            End If
        End If
    End Sub
End Class
