''' <summary>
''' Builds a repair-notice record from a header (customer, project, home, two dates, receiver and
''' service user) and a grid of detail lines, and stores it in TB_infrom and TB_infrom_Detail. The
''' save button's caption picks the path: insert a new numbered record or update an existing one.
''' Both paths then rewrite the detail rows, check the result with a join count, refresh the list
''' form if it is open, may post a text summary to a web endpoint, print, clear and close. Bill
''' numbers come from M_bill_running_number and are committed to its counter only after an insert
''' succeeds. Commands use M_cd.Cn or M_cd.Cn2 depending on the connection-switch setting, and
''' several methods share M_cd.Sql and M_cd.cmd.
''' </summary>
Public Class frm_Bil_infrom_ad
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' Passed only to UpdateBillRunning, together with docType and prefix, once an insert is
    ''' confirmed.
    ''' </summary>
    Private tbleName As String = "TB_infrom"
    ''' <summary>
    ''' docType and prefix go to both GenerateNewBillNumber and UpdateBillRunning, so the number
    ''' that is generated and the number that is committed share the same key.
    ''' </summary>
    Private docType As String = "ใบแจ้งซ่อม"
    Private prefix As String = "RM"


    Private Sub frm_Bil_infrom_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon


        ' These three boxes take their values only from their button handlers: number generation,
        ' the customer picker and the user picker.
        Txt_Bil_IF_ID.ReadOnly = True
        Txt_Cus_ID.ReadOnly = True
        txt_User_SV.ReadOnly = True

        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Columns 0 and 1 keep a fixed width, and Fill mode shares the remaining width among
            ' the other columns; column 2 holds the line number and column 3 the detail text.
            .Columns(0).Width = 50
            .Columns(1).Width = 50

        End With


        ' Hidden here, but Line_Post_Messege still reads its Checked state, and nothing in this
        ' file sets that state.
        CheckEdit_Line_Post.Visible = False


    End Sub


    Private Sub frm_Bil_infrom_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Resets the header inputs on close, so they start empty if this form instance is shown
        ' again; the grid rows are left as they are.
        Call Clear_TextBox()
    End Sub
    Private Sub Txt_Bil_IF_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_IF_ID.ButtonClick
        Call genarate_ID_Auto()
    End Sub


    ''' <summary>
    ''' Asks the running-number module for the next number for this docType and prefix; nothing is
    ''' stored until a save. If generation throws, the box keeps its old text and the error is
    ''' shown.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            Dim newBillNo As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
            Txt_Bil_IF_ID.Text = newBillNo
        Catch ex As Exception
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Calls M_cd.connect first and uses Cn when the switch setting is empty, otherwise Cn2. The
    ''' caller adds parameters and executes the command.
    ''' </summary>
    Private Function New_Command(ByVal sqlText As String) As SqlClient.SqlCommand
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlClient.SqlCommand(sqlText, M_cd.Cn)
        Else
            Return New SqlClient.SqlCommand(sqlText, M_cd.Cn2)
        End If
    End Function

    ''' <summary>
    ''' Runs the command through a data adapter and returns every row it reads. Only the adapter is
    ''' disposed, not the command.
    ''' </summary>
    Private Function Fill_Table(ByVal command As SqlClient.SqlCommand) As DataTable
        Dim table As New DataTable
        Using adapter As New SqlClient.SqlDataAdapter(command)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' The clicked column's header text decides the action; clicks on header cells (index -1) are
    ''' ignored, and any exception is swallowed.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then

            With Me.DataGridView1
                ' Row count taken before adding, so it equals the new row's index. Example: with 2
                ' rows the new row gets index 2 and number 3.
                Dim T_row As Integer = .Rows.Count

                Try
                    If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                        .Rows.Add()
                        .Rows(T_row).Height = 30
                        .Rows(T_row).Cells(2).Value = T_row + 1
                        ' An empty detail text makes btn_Save refuse to save until the user fills
                        ' it in.
                        .Rows(T_row).Cells(3).Value = ""
                    ElseIf .Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                        ' Removal is allowed only when more than one row exists, so at least one
                        ' line always remains; after removal the lines are renumbered 1 to n.
                        If T_row > 1 Then
                            .Rows.RemoveAt(.CurrentRow.Index)
                            For i As Integer = 0 To .Rows.Count - 1
                                .Rows(i).Cells(2).Value = i + 1
                            Next
                        End If
                    End If

                Catch ex As Exception
                End Try

            End With

        End If
    End Sub
    ''' <summary>
    ''' Clears only the header controls listed here; the grid rows are not cleared.
    ''' </summary>
    Private Sub Clear_TextBox()

        M_gn.ClearInputs(Txt_PJ_ID, Txt_Project_Name, Txt_Cus_ID, Txt_Cus_Name, Txt_Cus_add, Txt_Home_ID, Txt_Home_Name, Txt_Home_add, Txt_Bil_IF_ID, txt_Remark, Combo_EM_Name, Lbl_User_EM, txt_User_SV, Txt_EM_Name_SV)


    End Sub
    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' The Focused check limits the lookup to selections the user makes, not text set from
        ' code. The full name is matched as first and last name joined by one space; if no user
        ' matches, CStr of the missing result leaves the label empty.
        If Combo_EM_Name.Focused = True Then
            Dim cmd_User As SqlClient.SqlCommand = New_Command("select Username from tb_User_Account where CONCAT_WS(' ', FirstName, LastName)=@FullName")
            cmd_User.Parameters.AddWithValue("FullName", Combo_EM_Name.Text)
            Lbl_User_EM.Text = CStr(cmd_User.ExecuteScalar)
        End If
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Counts detail lines with empty text; a cell that was never set compares equal to an
        ' empty string here. Example: with 3 lines and one blank, ck_row is 1 and the save stops.
        Dim ck_row As Integer = 0
        With Me.DataGridView1
            For c1 As Integer = 0 To .Rows.Count - 1
                If .Rows(c1).Cells(3).Value = "" Then
                    ck_row += 1
                End If
            Next
        End With
        If ck_row > 0 Then
            M_cd.msg_confirm("กรุณาระบุรายการแจ้งช่องที่ว่าง !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Bil_IF_ID.Text = "" Then
            M_cd.msg_confirm("กรุณารันเลข ID !", "แจ้งเตือน") : Txt_Bil_IF_ID.Focus()
            Exit Sub
        End If


        If Combo_EM_Name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุผู้รับแจ้ง !", "แจ้งเตือน") : Combo_EM_Name.Focus()
            Exit Sub
        End If


        If txt_User_SV.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุผู้บริการ !", "แจ้งเตือน") : txt_User_SV.Focus()
            Exit Sub
        End If
        ' The caption selects the mode. Only the insert path checks for a duplicate number in the
        ' current shop before asking the user to confirm.
        If btn_Save.Text = "บันทึกข้อมูล" Then

            Dim cmd_Count As SqlClient.SqlCommand = New_Command("select count (*) from TB_infrom Where Shop_ID=@Shop_ID AND IF_ID=@IF_ID")
            cmd_Count.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd_Count.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
            If CInt(cmd_Count.ExecuteScalar) > 0 Then
                M_cd.msg_confirm("เลขใบแจ้งซ้ำ ! กรุณากดรันเลขใหม่ ", "แจ้งเตือน")
                Txt_Bil_IF_ID.Focus()
                Txt_Bil_IF_ID.SelectAll()
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call Insert_into()

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then

            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call Update_Table()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the header, then the details, then checks that the join of header and details
    ''' returns at least one row. Refresh, message, counter update, post, print, clear and close
    ''' happen only after that check passes.
    ''' </summary>
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "insert into TB_infrom (Shop_ID,IF_ID,IF_Date,Cus_ID,PJ_ID,Home_ID,IF_Remark,User_EM,User_SV,Repair_Date) values(@Shop_ID,@IF_ID,@IF_Date,@Cus_ID,@PJ_ID, @Home_ID,@IF_Remark,@User_EM,@User_SV,@Repair_Date)"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()

        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        M_cd.cmd.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
        ' Both dates are normalised through M_gn.GetdateStart before storage.
        M_cd.cmd.Parameters.AddWithValue("IF_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString
        M_cd.cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("PJ_ID", Txt_PJ_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("IF_Remark", txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("User_EM", Lbl_User_EM.Text)
        M_cd.cmd.Parameters.AddWithValue("User_SV", txt_User_SV.Text)
        M_cd.cmd.Parameters.AddWithValue("Repair_Date", M_gn.GetdateStart(DateTimePicker2.Value)).ToString

        ' If no row is inserted, the method stops before any detail rows are written.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            Call Insert_TB_infrom_Detail()
            Dim cmd_Count As SqlClient.SqlCommand = New_Command("select count (*) from TB_infrom T1 inner join TB_infrom_Detail T2 ON T1.IF_ID=T2.IF_ID AND T1.Shop_ID=T2.Shop_ID where T1.Shop_ID=@Shop_ID AND T1.IF_ID=@IF_ID")
            cmd_Count.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd_Count.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
            ' A header with no detail rows counts as a failure. The header row stays stored, and
            ' the form stays open.
            If CInt(cmd_Count.ExecuteScalar) > 0 Then

                If frm_Bil_infrom_Lits.Visible = True Then
                    frm_Bil_infrom_Lits.Get_Data_To_GridView1()
                End If

                M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                ' The counter advances only after the record is verified, so a failed save does
                ' not use up a number.
                Call M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_Bil_IF_ID.Text)
                Call Line_Post_Messege()

                Call M_bil.Fuc_Print_IF(Txt_Bil_IF_ID.Text)

            Else
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If


            Call Clear_TextBox()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Rewrites the header columns for the row keyed by shop and number; the number itself is not
    ''' changed. If no row has that key, nothing is written and the failure message appears. Unlike
    ''' Insert_into, this path never advances the running counter.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor

        M_cd.connect()

        M_cd.Sql = "Update TB_infrom " &
                   "Set IF_Date=@IF_Date,Cus_ID=@Cus_ID,PJ_ID=@PJ_ID,Home_ID=@Home_ID,IF_Remark=@IF_Remark,User_EM=@User_EM,User_SV=@User_SV,Repair_Date=@Repair_Date Where Shop_ID=@Shop_ID AND IF_ID=@IF_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()

        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        M_cd.cmd.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("IF_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString
        M_cd.cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("PJ_ID", Txt_PJ_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("IF_Remark", txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("User_EM", Lbl_User_EM.Text)
        M_cd.cmd.Parameters.AddWithValue("User_SV", txt_User_SV.Text)
        M_cd.cmd.Parameters.AddWithValue("Repair_Date", M_gn.GetdateStart(DateTimePicker2.Value)).ToString

        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' Replaces the stored detail set with the current grid lines. The join count below
            ' then confirms that at least one line is stored.
            Call Insert_TB_infrom_Detail()
            Dim cmd_Count As SqlClient.SqlCommand = New_Command("select count (*) from TB_infrom T1 inner join TB_infrom_Detail T2 ON T1.IF_ID=T2.IF_ID AND T1.Shop_ID=T2.Shop_ID where T1.Shop_ID=@Shop_ID AND T1.IF_ID=@IF_ID")
            cmd_Count.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd_Count.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
            If CInt(cmd_Count.ExecuteScalar) > 0 Then

                If frm_Bil_infrom_Lits.Visible = True Then
                    frm_Bil_infrom_Lits.Get_Data_To_GridView1()
                End If

                M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                Call Line_Post_Messege()
                Call M_bil.Fuc_Print_IF(Txt_Bil_IF_ID.Text)

            Else
                M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If


            Call Clear_TextBox()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Deletes any detail rows already stored for this shop and number, then inserts one row per
    ''' non-empty grid line in grid order. Errors during the delete are swallowed.
    ''' </summary>
    Private Sub Insert_TB_infrom_Detail()
        Cursor.Current = Cursors.WaitCursor

        Dim cmd_Count As SqlClient.SqlCommand = New_Command("select count (*) from TB_infrom_Detail Where Shop_ID=@Shop_ID AND IF_ID=@IF_ID")
        cmd_Count.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd_Count.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)

        If CInt(cmd_Count.ExecuteScalar) > 0 Then
            Try
                Dim cmd_Delete As SqlClient.SqlCommand = New_Command("delete from TB_infrom_Detail Where Shop_ID=@Shop_ID AND IF_ID=@IF_ID")
                cmd_Delete.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                cmd_Delete.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
                cmd_Delete.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        End If

        ' If one insert fails, the loop stops: lines inserted before the failure stay stored, and
        ' the rest are skipped.
        Try


            M_cd.connect()

            With Me.DataGridView1
                For row As Integer = 0 To .Rows.Count - 1
                    ' Blank lines are skipped. btn_Save normally blocks them anyway, so this only
                    ' guards direct calls.
                    If .Rows(row).Cells(3).Value <> "" Then

                        M_cd.Sql = "insert into TB_infrom_Detail (Shop_ID,IF_ID,IF_Detail) values(@Shop_ID,@IF_ID,@IF_Detail)"

                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If

                        M_cd.cmd.Parameters.Clear()

                        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                        M_cd.cmd.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("IF_Detail", .Rows(row).Cells(3).Value)

                        M_cd.cmd.ExecuteNonQuery()
                    End If

                Next
            End With

        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_infrom_Detail ได้ ! " & ex.Message, "แจ้งเตือน")

            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Before opening the user picker modally, fills its division list from the distinct divisions,
    ''' adds one extra item and selects it as the starting filter.
    ''' </summary>
    Private Sub Txt_User_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_User_SV.ButtonClick

        With frm_select_username

            .Text = "เลือกรายชื่อพนักงาน-บริการ"
            M_cd.Sql = "select Distinct Division from tb_User_Account Order by Division ASC"
            M_cd.cmd_excuteComboBoxAndListBox_Dev(.ComboEdit_Division)
            .ComboEdit_Division.Properties.Items.Add("ทั้งหมด")
            .ComboEdit_Division.Text = "ทั้งหมด"


            .Get_Data_To_GridView1()

            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Runs only when the checkbox is checked and the connection check against the notify URL from
    ''' settings succeeds. It reads the service user's account, and only if Line_Post_ON_OFF is "1"
    ''' does it use that account's token to send.
    ''' </summary>
    Friend Sub Line_Post_Messege()
        If CheckEdit_Line_Post.Checked = True Then
            If M_gn.InternetConnecttion(My.Settings.Line_Notify_Url) = True Then
                Cursor.Current = Cursors.WaitCursor

                Dim cmd_User As SqlClient.SqlCommand = New_Command("select * from tb_User_Account Where Username=@Username")
                cmd_User.Parameters.AddWithValue("Username", txt_User_SV.Text)
                Dim dt As DataTable = Fill_Table(cmd_User)
                If dt.Rows(0)("Line_Post_ON_OFF").ToString = "1" Then
                    Dim Token As String = dt.Rows(0)("Line_Token").ToString

                    Try
                        ' The inner join on tb_User_Project keeps only rows whose project is
                        ' linked to the logged-in user, and the left join on details gives one row
                        ' per detail line.
                        Dim cmd_Detail As SqlClient.SqlCommand = New_Command("SELECT T1.* , T2.CS_Name, T2.CS_Phone , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name, T6.H_Name, T8.IF_Detail FROM TB_infrom T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID inner join tb_User_Project T7 ON T1.PJ_ID=T7.PJ_ID Left join TB_infrom_detail T8 ON T1.IF_ID=T8.IF_ID AND T1.Shop_ID=T8.Shop_ID Where T1.Shop_ID=@Shop_ID AND T1.IF_ID=@IF_ID AND T7.Username=@Username ORDER BY T1.IF_Date, T1.IF_ID, T8.IF_Detail ASC")
                        cmd_Detail.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                        cmd_Detail.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
                        cmd_Detail.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
                        Dim dts As DataTable = Fill_Table(cmd_Detail)
                        Dim txt_detall As String = ""
                        ' Builds the numbered list from every returned row. Example: details "a"
                        ' and "b" give two lines, "  1.a" and "  2.b", each ending with a newline.
                        For i As Integer = 0 To dts.Rows.Count - 1
                            txt_detall &= "  " & i + 1 & "." & dts.Rows(i)("IF_Detail").ToString & Environment.NewLine
                        Next

                        ' Placeholder {6} is a newline, so the list starts under its heading;
                        ' header fields come from the first row, and the remark follows the
                        ' newline after the last detail.
                        Dim Message As String = String.Format(Environment.NewLine & "(ใบแจ้งซ่อมบ้าน)" & Environment.NewLine & "เลขที่ใบแจ้ง : {0}" & Environment.NewLine & "วันที่ : {1}" & Environment.NewLine & "ชื่อโครงการ : {2}" & Environment.NewLine & "ชื่อบ้าน : {3}" & Environment.NewLine & "ชื่อ : {4}" & Environment.NewLine & "เบอร์โทร : {5}" & Environment.NewLine & "รายการแจ้ง : {6}{7}" & "หมายเหตุ : {8}",
                                                  dts.Rows(0)("IF_ID").ToString, Format(dts.Rows(0)("IF_Date"), "dd MMM yy").ToString, dts.Rows(0)("PJ_Name").ToString, dts.Rows(0)("H_Name").ToString, dts.Rows(0)("CS_Name").ToString, dts.Rows(0)("CS_Phone").ToString, Environment.NewLine, txt_detall, dts.Rows(0)("IF_Remark").ToString)


                        ' The full message is shown for confirmation, and answering No ends the
                        ' method without sending.
                        If M_cd.confirm(Message & Environment.NewLine & Environment.NewLine & "คุณต้องการส่งข้อความทางไลน์ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                            Exit Sub
                        End If

                        Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(My.Settings.Line_Notify_Url)
                        ' The text is URL-encoded as a single form field, and its UTF-8 byte
                        ' length is used as the content length.
                        Dim postData As Byte() = System.Text.Encoding.UTF8.GetBytes("message=" & System.Net.WebUtility.UrlEncode(Message))
                        request.Method = "POST"
                        request.ContentType = "application/x-www-form-urlencoded"
                        request.ContentLength = postData.Length
                        Dim header As String = String.Format("Bearer {0}", Token)
                        request.Headers.Add("Authorization", header)
                        Using stream As System.IO.Stream = request.GetRequestStream()
                            stream.Write(postData, 0, postData.Length)
                        End Using
                        ' The response body is read and then discarded. A failure status makes
                        ' GetResponse throw, and that error goes to the catch block below.
                        Using responseObj As System.Net.HttpWebResponse = request.GetResponse()
                            Using reader As New System.IO.StreamReader(responseObj.GetResponseStream())
                                Dim responseContent As String = reader.ReadToEnd()
                            End Using
                        End Using
                    Catch ex As Exception

                        Cursor.Current = Cursors.Default
                        M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
                        Exit Sub
                    End Try

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the customer picker modally.
    ''' </summary>
    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        With frm_customer_select
            .Text = "เลือกรายชื่อลูกค้าสำหรับแจ้งซ่อม"
            .ShowDialog()
        End With
    End Sub
End Class
