' Maintains contract types in TB_Type, each with a grid of text lines stored in TB_Type_Sub, and
' previews them as a report. A save first writes the TB_Type row through an insert or an update,
' then rewrites that type's lines from DataGridView1. In add mode, genarate_ID_Auto fills the
' RowsID field and the ID box. That field is later written by Insert_into, so an ID must be
' generated before an insert. Every database step sets the shared Sql variable and then calls a
' helper, so that order must be kept. The btn_Save caption is the mode flag that decides between
' insert and update.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient

Public Class Frm_Type_Ad
    ''' <summary>
    ''' Next TB_Type RowsID, set only by genarate_ID_Auto and read by Insert_into; an update leaves
    ''' the stored RowsID unchanged.
    ''' </summary>
    Dim RowsID As Integer = 0
    ''' <summary>
    ''' T1 to T3 hold the first three grid lines for the report; they are reset before each preview.
    ''' </summary>
    Dim T1 As String
    Dim T2 As String
    Dim T3 As String
    Private Sub Frm_Type_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Resources.Home_icon
        ' Column 0 and column 1 get fixed widths here, while column 2 holds the line text read by
        ' save and preview.
        With DataGridView1
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 50
            .Columns(1).Width = 60
            .AllowUserToResizeRows = True
        End With
        ' Fills the title combo with each distinct existing title, in alphabetical order.
        Sql = "select Distinct TY_Title from TB_Type ORDER BY TY_Title ASC"
        cmd_excuteComboBoxAndListBox(Combo_Title)
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_TextBox()
    End Sub

    Private Sub Frm_Type_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_TextBox()
        DataGridView1.Rows.Clear()
    End Sub
    Private Sub Clear_TextBox()
        ' The add caption means the form is in insert mode, so the ID is regenerated; under any
        ' other caption the stored lines for the current ID are reloaded into the grid instead.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            Txt_Bil_ID.Text = ""
            Txt_Type_Name.Text = ""
            genarate_ID_Auto()
            btn_Save.Text = "บันทึกข้อมูล"
            btn_Save.ForeColor = Color.Blue
            btn_Save.Enabled = True
        Else
            Getdata_togridview()
        End If
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto()
        Try
            ' An empty table falls through to the else branch, because Max(RowsID) over zero rows
            ' would give NULL rather than a number.
            Sql = "select count(RowsID) from TB_Type"
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Type"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' The next ID is one past the current maximum; for example, a Max of 12 gives
                ' RowsID 13 and the text "TY013".
                RowsID = dt.Rows(0).Item("Maxid") + 1
                Txt_Bil_ID.Text = "TY" & RowsID.ToString.PadLeft(3, "0"c)
            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                Txt_Bil_ID.Text = "TY0001"
            End If
        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress
        ' Marking every keypress as handled blocks typing, so the ID comes only from
        ' genarate_ID_Auto or from a reload.
        e.Handled = True
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Checks run in order of title, then ID, then name; the first empty field gets focus and
        ' stops the save.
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

        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Both duplicate checks run only in insert mode, and quotes are doubled before being
            ' placed inside the literal.
            Sql = "select count (*) from TB_Type where TY_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID บิล ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If
            Sql = "select count (*) from TB_Type where TY_Name='" & Txt_Type_Name.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ชื่อซ้ำ คุณไม่สามารถเพิ่ม ชื่อที่ ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If
            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call Insert_into()
        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call Update_Table()
        End If
    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Type (RowsID,TY_ID,TY_Name,TY_Title,TY_Remark) values(@RowsID,@TY_ID,@TY_Name,@TY_Title,@TY_Remark)"
        ' An empty setting selects connection Cn; any other value selects Cn2. Update_Table and
        ' inser_into_TB_Type_Sub repeat this same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("TY_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("TY_Name", Txt_Type_Name.Text)
        cmd.Parameters.AddWithValue("TY_Title", Combo_Title.Text)
        cmd.Parameters.AddWithValue("TY_Remark", Txt_Remark.Text)
        ' Zero affected rows means nothing was written, so the sub-line rewrite is skipped.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Call inser_into_TB_Type_Sub()
        End If
    End Sub

    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        ' The row is matched by TY_ID, and RowsID is not part of the update.
        Sql = "Update TB_Type Set TY_Name=@TY_Name,TY_Title=@TY_Title,TY_Remark=@TY_Remark Where TY_ID=@TY_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("TY_Name", Txt_Type_Name.Text)
        cmd.Parameters.AddWithValue("TY_Title", Combo_Title.Text)
        cmd.Parameters.AddWithValue("TY_Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("TY_ID", Txt_Bil_ID.Text)
        ' If no row carries this TY_ID, zero rows change and the sub-lines stay untouched.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Call inser_into_TB_Type_Sub()
        End If
    End Sub
    Private Sub inser_into_TB_Type_Sub()
        ' Existing lines for this ID are deleted first, so the rows inserted next replace them
        ' rather than adding to them; any error from the delete is ignored.
        Sql = "select count (*) from TB_Type_Sub Where TY_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                Sql = "delete from TB_Type_Sub Where TY_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                If cmd_excuteNonquery() = 0 Then
                End If
            Catch ex As Exception
            End Try
        End If
        Try
            connect()
            ' Each grid row becomes one TB_Type_Sub row. TYS_ID comes from column 1 and the detail
            ' from column 2; with no grid rows the loop does nothing.
            Dim Count As Integer = DataGridView1.Rows.Count - 1
            For I As Integer = 0 To Count
                Dim Detail As String = GetCellValue(DataGridView1, I, 2)
                Sql = "insert into TB_Type_Sub (TY_ID,TYS_ID,TYS_Detail) values(@TY_ID,@TYS_ID,@TYS_Detail)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("TY_ID", Txt_Bil_ID.Text)
                cmd.Parameters.AddWithValue("TYS_ID", DataGridView1.Rows(I).Cells(1).Value)
                cmd.Parameters.AddWithValue("TYS_Detail", Detail)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            ' If an insert fails partway, the rows already inserted stay in the table and the
            ' final count check is skipped.
            msg_confirm("ไม่สามารถบันทึกข้อมูลได้ !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        ' Success is judged only by at least one line existing for this ID; an empty grid
        ' therefore reports failure.
        Sql = "select count (*) from TB_Type_Sub Where TY_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        Else
            msg_confirm("ไม่สามารถบันทึกข้อมูลได้ !", "แจ้งเตือน")
        End If
    End Sub
    Friend Sub gridview_Newrows()
        With DataGridView1
            .Rows.Clear()
            ' Adds eight fixed opening lines, indexes 0 to 7, numbered 1 to 8. These are the same
            ' rows that CellFormatting colours and btn_delete refuses to remove.
            For K As Integer = 0 To 7
                .Rows.Add()
                .Rows(K).Height = 50
                .Rows(K).Cells(1).Value = K + 1
                If K = 0 Then
                    .Rows(K).Cells(2).Value = "หนังสือสัญญาฉบับนี้ทำขึ้นระหว่าง"
                ElseIf K = 1 Then
                    .Rows(K).Cells(2).Value = "โดยเจ้าของสินค้าหรือทรัพย์สินผู้มีอำนาจ"
                ElseIf K = 2 Then
                    .Rows(K).Cells(2).Value = "ซึ่งต่อไปในสัญญาฉบับนี้เรียกว่า ""ผู้ให้เช่าซื้อ""  ฝ่ายหนึ่ง กับ"
                ElseIf K = 3 Then
                    .Rows(K).Cells(2).Value = "ซึ่งต่อไปในสัญญานี้เรียกว่า  ""ผู้เช่าซื้อ"" ทั้งสองฝ่าย  ตกลงทำสัญญาซื้อขายนี้ขึ้นโดยมีรายละเอียดดังต่อไปนี้"
                ElseIf K = 4 Then
                    .Rows(K).Cells(2).Value = "1.ผู้ให้เช่าซื้อตกลงให้เช่าซื้อ  ผู้เช่าซื้อตกลงเช่าซื้อและได้รับสินค้าที่ขายไปเรียบร้อย ถูกต้อง พอใจแล้วในวันทำสัญญานี้ สินค้าที่เช่าซื้อ คือ"
                ElseIf K = 5 Then
                    .Rows(K).Cells(2).Value = "2. สินค้าที่เช่าซื้อ ตาม ข้อ 1  ผู้เช่าซื้อได้ชำระเงินในวันทำสัญญานี้เป็นเงิน"
                ElseIf K = 6 Then
                    .Rows(K).Cells(2).Value = "และงวดต่อๆไปจะชำระเป็น ""รายเดือน"" โดยจะนำเงินไปชำระ ณ ภูมิลำเนาของเจ้าของ ในกรณีเจ้าของส่งตัวแทนไปรับชำระก็ถือว่าเป็นเพียงการให้ความสะดวกผู้เช่าซื้อเท่านั้นมิใช่เป็นการเปลี่ยนแปลงสถานที่ชำระเงิน       " &
                               "โดยชำระงวดต่อไปดังนี้ คือ ผู้เช่าซื้อจะต้องชำระงวดละ"
                ElseIf K = 7 Then
                    .Rows(K).Cells(2).Value = "จนครบจำนวนงวดทั้งหมดข้างต้น รวมเป็นเงินที่ผู้เช่าซื้อจะต้องชำระทั้งสิ้น จำนวน"
                End If
            Next
        End With
    End Sub

    Friend Sub Getdata_togridview()
        ' CONVERT(INT, TYS_ID) sorts the lines numerically, so "10" comes after "9". The displayed
        ' numbers are then rebuilt from 1 rather than copied from TYS_ID.
        Sql = String.Format("Select * From TB_Type_Sub Where TY_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' ORDER BY CONVERT(INT, TYS_ID)")
        Dim dt As DataTable = cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            Dim Count As Integer = dt.Rows.Count - 1
            For I As Integer = 0 To Count
                .Rows.Add()
                .Rows(I).Height = 50
                .Rows(I).Cells(1).Value = I + 1
                .Rows(I).Cells(2).Value = dt.Rows(I)!TYS_Detail.ToString
            Next
        End With
    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Colours columns 0 to 3 of rows 0 to 7 red, which marks the eight protected lines.
        If ((e.ColumnIndex >= 0 AndAlso e.ColumnIndex <= 3) AndAlso (e.RowIndex >= 0 AndAlso e.RowIndex <= 7)) Then
            e.CellStyle.ForeColor = Color.Red
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' A click on a row header gives ColumnIndex -1, so Columns(-1) throws; the empty Catch
            ' swallows that case.
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "..." Then
                Dim ms As System.Drawing.Point = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(ms)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_ad_Click(sender As Object, e As EventArgs) Handles btn_ad.Click
        With DataGridView1
            ' The new row's index equals the old row count; for example, with 8 rows it becomes
            ' index 8 and is numbered 9.
            Dim newrowIndex As Integer = .Rows.Count
            .Rows.Add()
            .Rows(newrowIndex).Height = 50
            .Rows(newrowIndex).Cells(1).Value = newrowIndex + 1
            .Rows(newrowIndex).Cells(2).Value = "xxxx"
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Try
            With DataGridView1
                If confirm("คุณต้องการลบรายการออก ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                ' Any current row with an index from 0 to 7 is refused, so only lines from 9
                ' onward can be deleted.
                For U As Integer = 7 To 0 Step -1
                    If .CurrentRow.Index = U Then
                        msg_confirm("ไม่สามารถลบรายบันทัดที่ 1 ถึง 8 ได้", "แจ้งเตือน")
                        Exit Sub
                    End If
                Next
                .Rows.RemoveAt(.CurrentRow.Index)
                Dim Count As Integer = .Rows.Count - 1
                For I As Integer = 0 To Count
                    .Rows(I).Cells(1).Value = I + 1
                Next
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Btn_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Preview.Click
        Call Print_Preview_Type()
    End Sub
    Private Sub Print_Preview_Type()
        With My.Forms.frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim detail As String = ""
            Dim report As New Print_Preview_Type
            Dim Count As Integer = Me.DataGridView1.Rows.Count - 1
            T1 = Nothing : T2 = Nothing : T3 = Nothing
            ' Rows 0, 1 and 2 go to T1, T2 and T3, and every later row is joined into detail with
            ' five leading spaces and a newline. With the default eight rows, detail therefore
            ' holds five lines.
            For I As Integer = 0 To Count
                If I = 0 Then
                    ' Only the first line gets a ten-space indent; the "" & on T2 and T3 turns a
                    ' Nothing cell value into text.
                    T1 = "          " & Me.DataGridView1.Rows(I).Cells(2).Value
                ElseIf I = 1 Then
                    T2 = "" & Me.DataGridView1.Rows(I).Cells(2).Value
                ElseIf I = 2 Then
                    T3 = "" & Me.DataGridView1.Rows(I).Cells(2).Value
                ElseIf I > 2 Then
                    detail = detail & "     " & Me.DataGridView1.Rows(I).Cells(2).Value & vbNewLine
                End If
            Next
            report.titleTextBox.Value = Me.Combo_Title.Text
            report.T1.Value = T1
            report.T2.Value = T2
            report.T3.Value = T3
            report.T_detail.Value = detail
            ' The report is built fresh on each click and shown modally, so control returns here
            ' only after the preview closes.
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
End Class
