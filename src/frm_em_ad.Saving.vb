' Code-behind for an employee entry form: it validates the typed fields, checks the applicant's
' age, and then inserts or updates one row of TB_Emproyee. The caption of btn_Save selects the
' mode, and Clear_TextBox resets it to insert. After a successful write, Insert_into and
' Update_Table follow the same steps: they save the grids and picture, refresh frm_em_list if it
' is open, print the form for the employee ID, and clear the inputs. Three DataGridViews each keep
' at least one numbered row, and clicks on their "เพิ่ม" and "ลบ" columns add or remove rows.
Imports System.Data.SqlClient

Partial Public Class frm_em_ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checking CheckEdit4 unticks CheckEdit1 to CheckEdit3, so the four flags saved as Em_1 to
    ''' Em_4 never have CheckEdit4 set alongside another one when it is ticked last. Unticking
    ''' CheckEdit4 leaves the others as they are.
    ''' </summary>
    Private Sub CheckEdit4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit4.CheckedChanged
        If CheckEdit4.Checked = True Then
            CheckEdit1.Checked = False
            CheckEdit2.Checked = False
            CheckEdit3.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Reformats the amount on leave with thousands separators and two decimals. For example,
    ''' 1234.5 becomes "1,234.50". IsNumeric accepts that grouped text, so leaving the box again
    ''' keeps the value. Whatever is left in the box is stored as text in Em_11.
    ''' </summary>
    Private Sub TextBox11_Leave(sender As Object, e As EventArgs) Handles TextBox11.Leave
        'แปลงให้มีทศนยม
        If IsNumeric(TextBox11.Text) Then
            Dim mone As Double = TextBox11.Text
            TextBox11.Text = mone.ToString("#,##0.00")
        Else
            ' Any non-numeric entry, including an empty box, is replaced by the Double 0.0
            ' converted to text.
            TextBox11.Text = 0.0
        End If
    End Sub


    ''' <summary>
    ''' Checks the required fields top to bottom and stops at the first empty one, showing its
    ''' message and moving focus there. The age check and the mode dispatch run only if every field
    ''' passes.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If txt_Em_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            txt_Em_ID.Focus()
            Exit Sub
        End If
        If Txt_SmartCard_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล เลขบัตรประชาชน !", "แจ้งเตือน")
            Txt_SmartCard_ID.Focus()
            Exit Sub

        End If
        If txt_Name_Last.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล Name - Lastname !", "แจ้งเตือน")
            txt_Name_Last.Focus()
            Exit Sub

        End If
        If Txt_Add1.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add1.Focus()
            Exit Sub

        End If
        If Txt_Add2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add2.Focus()
            Exit Sub

        End If

        If Txt_Add6.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add6.Focus()
            Exit Sub

        End If

        If Txt_Add7.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add7.Focus()
            Exit Sub

        End If
        If Txt_Post_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล รหัสไปรษณีย์ !", "แจ้งเตือน")
            Txt_Post_ID.Focus()
            Exit Sub

        End If


        If Combo_category_Division.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุตำแหน่งงาน !", "แจ้งเตือน")
            Combo_category_Division.Focus()
            Exit Sub
        End If

        'check status 
        If Combo_status.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุสถานะ !", "แจ้งเตือน")
            Combo_status.Focus()
            Exit Sub
        End If

        ' The combo text can be filled while lbl_category_id is still empty, because category_id
        ' is taken from the label and not the combo. In that case the user is sent back to the
        ' combo to choose again.
        If String.IsNullOrEmpty(lbl_category_id.Text) Then
            M_cd.msg_confirm("กรุณา ระบุตำแหน่งงานใหม่ !", "แจ้งเตือน")
            Combo_category_Division.Focus()
            Exit Sub

        End If


        Try
            ' The birthday is rebuilt in the current year. For a 29 February birth in a non-leap
            ' year it falls on 28 February.
            Dim dateOfBirth As DateTime = DateTime_Date_Of_Bridth.Value.Date.AddYears(DateTime.Today.Year - DateTime_Date_Of_Bridth.Value.Year)
            ' Completed years are the difference in calendar years, reduced by one below if this
            ' year's birthday is still ahead. For example, someone born on month 5 day 1, eighteen
            ' calendar years ago, when today is month 3 day 10: the rebuilt birthday is later than
            ' today, so year becomes 17, month becomes 3-5+12 = 10 and day becomes 9, and the save
            ' is refused.
            Dim year As Integer = DateTime.Today.Year - DateTime_Date_Of_Bridth.Value.Year
            Dim month As Integer = DateTime.Today.Month - DateTime_Date_Of_Bridth.Value.Month
            Dim day As Integer = DateTime.Today.Day - DateTime_Date_Of_Bridth.Value.Day
            If dateOfBirth > DateTime.Today Then
                year -= 1
                month += 12
            End If
            Dim _alai = $"อายุ {year.ToString()} ปี {month.ToString()} เดือน {day.ToString()} วัน"

            ' The 18 gate compares the completed years shown in _alai.
            Dim age As Integer = year
            If age < 18 Then
                M_cd.msg_confirm(_alai & vbCrLf & vbCrLf & "อายุต้องไม่ต่ำกว่า 18 ปี !", "แจ้งเตือน")
                Exit Sub
            End If
        Catch ex As Exception
            ' Any exception in the date arithmetic blocks the save, and its message is appended to
            ' the warning.
            M_cd.msg_confirm("ข้อมูลวันเกิดผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        ' The button caption acts as the mode flag. "บันทึกข้อมูล" inserts and "แก้ไขข้อมูล"
        ' updates, and any other caption makes the click do nothing after validation.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Single quotes are doubled so that an ID containing an apostrophe stays inside the
            ' SQL literal. A count above zero means the ID already exists.
            M_cd.Sql = "select count (*) from TB_Emproyee where Em_ID='" & txt_Em_ID.Text.Replace("'", "''") & "'"
            If M_cd.cmd_excuteScalar() > 0 Then
                M_cd.msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                txt_Em_ID.Select()
            Else
                ' A new record is also refused when another row has exactly the same Em_Name, even
                ' with a different ID.
                M_cd.Sql = "select count (*) from TB_Emproyee where Em_Name='" & txt_Name_Last.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteScalar() > 0 Then
                    M_cd.msg_confirm("ชื่อซ้ำ ชื่อนี้เคยมีการสร้างใว้แล้ว !", "แจ้งเตือน")
                    txt_Name_Last.Select()
                Else
                    ' Declining the confirmation leaves every field as typed, so the user can edit
                    ' and click again.
                    If M_cd.confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                    Insert_into()
                End If
            End If
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            'แก้ไขข้อมูล Update
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Update_Table()
        End If

    End Sub

    ''' <summary>
    ''' Writes a new TB_Emproyee row from every input on the form. On success it runs the follow-up
    ''' steps in a fixed order that ends with clearing the form.
    ''' </summary>
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        ' Opens the shared connection before the command is built on Cn or Cn2.
        M_cd.connect()

        M_cd.Sql = "insert into TB_Emproyee " &
           "(Em_ID,Em_Name,Em_Phone,Em_Email,Em_Smart_ID,Em_ad1,Em_ad2,Em_ad3,Em_ad4,Em_ad5,Em_ad6,Em_ad7,Em_Post_ID,Em_BookName,Em_BookNumber,Em_BankName,Em_Birth,Em_Issue,Em_status,Em_Remark,Em_1,Em_2,Em_3,Em_4,Em_5,Em_6,Em_7,Em_8,Em_9,category_id,Em_11,Em_12)" &
            " values(@Em_ID,@Em_Name,@Em_Phone,@Em_Email, @Em_Smart_ID,@Em_ad1,@Em_ad2,@Em_ad3,@Em_ad4,@Em_ad5,@Em_ad6,@Em_ad7,@Em_Post_ID,@Em_BookName,@Em_BookNumber,@Em_BankName,@Em_Birth,@Em_Issue,@Em_status,@Em_Remark,@Em_1,@Em_2,@Em_3,@Em_4,@Em_5,@Em_6,@Em_7,@Em_8,@Em_9,@category_id,@Em_11,@Em_12)"

        ' An empty Swicht_ConnectionString_Control setting selects Cn, and any other value selects
        ' Cn2. Update_Table uses the same rule, so inserts and updates go to the same database.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()

        ' The parameters match the 32 placeholders in the VALUES list. Text boxes pass strings,
        ' and the CheckEdits pass Booleans.
        M_cd.cmd.Parameters.AddWithValue("Em_ID", txt_Em_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Name", txt_Name_Last.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Phone", txt_Phone.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Email", txt_Email.Text)

        M_cd.cmd.Parameters.AddWithValue("Em_Smart_ID", Txt_SmartCard_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad1", Txt_Add1.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad2", Txt_Add2.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad3", Txt_Add3.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad4", Txt_Add4.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad5", Txt_Add5.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad6", Txt_Add6.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad7", Txt_Add7.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Post_ID", Txt_Post_ID.Text)


        M_cd.cmd.Parameters.AddWithValue("Em_BookName", Txt_Book_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_BookNumber", Txt_Book_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_BankName", Txt_Bank_Name.Text)

        ' All four date pickers go through M_gn.GetdateStart before they are stored. Insert and
        ' update treat them the same way.
        M_cd.cmd.Parameters.AddWithValue("Em_Birth", M_gn.GetdateStart(DateTime_Date_Of_Bridth.Value))
        M_cd.cmd.Parameters.AddWithValue("Em_Issue", M_gn.GetdateStart(DateTime_IssueDate.Value))

        M_cd.cmd.Parameters.AddWithValue("Em_status", Combo_status.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Remark", txt_remark.Text)

        M_cd.cmd.Parameters.AddWithValue("Em_1", CheckEdit1.Checked)
        M_cd.cmd.Parameters.AddWithValue("Em_2", CheckEdit2.Checked)
        M_cd.cmd.Parameters.AddWithValue("Em_3", CheckEdit3.Checked)
        M_cd.cmd.Parameters.AddWithValue("Em_4", CheckEdit4.Checked)

        M_cd.cmd.Parameters.AddWithValue("Em_5", TextBox5.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_6", TextBox6.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_7", TextBox7.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_8", TextBox8.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_9", M_gn.GetdateStart(DateTimePicker9_drive_end.Value))
        ' category_id comes from the hidden label filled by the category selection, not from the
        ' combo's visible text.
        M_cd.cmd.Parameters.AddWithValue("category_id", lbl_category_id.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_11", TextBox11.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_12", M_gn.GetdateStart(DateTimePicker12_job_start.Value))


        ' A zero row count is reported as failure, and the form keeps its contents so the user can
        ' retry.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            'save Gridview for Etable
            Gridview_insert_update()
            insert_Em_pic()
            'ทำการ update textbox เพื่อแสดงผล
            If frm_em_list.Visible Then
                ' Reloads the list grid only when that form is shown, so an open list reflects the
                ' new row.
                frm_em_list.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            ' The printout is made before Clear_TextBox, because it reads txt_Em_ID.Text, which
            ' Clear_TextBox empties.
            M_bil.Fuc_Print_job_apication_from_EM(txt_Em_ID.Text)
            Clear_TextBox()
        End If

    End Sub


    ''' <summary>
    ''' Overwrites every column of the row whose Em_ID matches the ID box. Em_ID is used only in the
    ''' WHERE clause, so this path never changes the key.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "Update TB_Emproyee Set Em_Name=@Em_Name, Em_Phone=@Em_Phone, Em_Email=@Em_Email,Em_Smart_ID=@Em_Smart_ID,Em_ad1=@Em_ad1," &
                   "Em_ad2=@Em_ad2,Em_ad3=@Em_ad3,Em_ad4=@Em_ad4,Em_ad5=@Em_ad5,Em_ad6=@Em_ad6,Em_ad7=@Em_ad7,Em_Post_ID=@Em_Post_ID, Em_BookName=@Em_BookName,Em_BookNumber=@Em_BookNumber,Em_BankName=@Em_BankName,Em_Birth=@Em_Birth,Em_Issue=@Em_Issue,Em_status=@Em_status,Em_Remark=@Em_Remark,Em_1=@Em_1,Em_2=@Em_2,Em_3=@Em_3,Em_4=@Em_4,Em_5=@Em_5,Em_6=@Em_6,Em_7=@Em_7,Em_8=@Em_8,Em_9=@Em_9,category_id=@category_id,Em_11=@Em_11,Em_12=@Em_12 " &
                   "Where Em_ID=@Em_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()

        M_cd.cmd.Parameters.AddWithValue("Em_ID", txt_Em_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Name", txt_Name_Last.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Phone", txt_Phone.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Email", txt_Email.Text)

        M_cd.cmd.Parameters.AddWithValue("Em_Smart_ID", Txt_SmartCard_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad1", Txt_Add1.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad2", Txt_Add2.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad3", Txt_Add3.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad4", Txt_Add4.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad5", Txt_Add5.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad6", Txt_Add6.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_ad7", Txt_Add7.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Post_ID", Txt_Post_ID.Text)


        M_cd.cmd.Parameters.AddWithValue("Em_BookName", Txt_Book_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_BookNumber", Txt_Book_Number.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_BankName", Txt_Bank_Name.Text)

        M_cd.cmd.Parameters.AddWithValue("Em_Birth", M_gn.GetdateStart(DateTime_Date_Of_Bridth.Value))
        M_cd.cmd.Parameters.AddWithValue("Em_Issue", M_gn.GetdateStart(DateTime_IssueDate.Value))

        M_cd.cmd.Parameters.AddWithValue("Em_status", Combo_status.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_Remark", txt_remark.Text)

        M_cd.cmd.Parameters.AddWithValue("Em_1", CheckEdit1.Checked)
        M_cd.cmd.Parameters.AddWithValue("Em_2", CheckEdit2.Checked)
        M_cd.cmd.Parameters.AddWithValue("Em_3", CheckEdit3.Checked)
        M_cd.cmd.Parameters.AddWithValue("Em_4", CheckEdit4.Checked)

        M_cd.cmd.Parameters.AddWithValue("Em_5", TextBox5.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_6", TextBox6.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_7", TextBox7.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_8", TextBox8.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_9", M_gn.GetdateStart(DateTimePicker9_drive_end.Value))
        M_cd.cmd.Parameters.AddWithValue("category_id", lbl_category_id.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_11", TextBox11.Text)
        M_cd.cmd.Parameters.AddWithValue("Em_12", M_gn.GetdateStart(DateTimePicker12_job_start.Value))

        ' Zero affected rows means no row has that Em_ID.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            'ทำการ update textbox เพื่อแสดงผล
            Gridview_insert_update()
            insert_Em_pic()
            If frm_em_list.Visible Then
                frm_em_list.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            M_bil.Fuc_Print_job_apication_from_EM(txt_Em_ID.Text)
            ' Clearing also switches the button back to insert mode.
            Clear_TextBox()
        End If
    End Sub

    ''' <summary>
    ''' Resetting on close means the form starts blank, in insert mode and with Save enabled the
    ''' next time it is shown.
    ''' </summary>
    Private Sub Frm_Loan_Adnew_EM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Clear_TextBox()
        btn_Save.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns the form to insert mode: it re-enables the ID box and Btn_SMT_Open, restores the
    ''' insert caption in blue, empties the inputs, and sets both date pickers to today. The amount
    ''' box gets "0.00", which matches the TextBox11_Leave format.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_Em_ID.Text = ""
        txt_Name_Last.Text = ""
        txt_Phone.Text = ""
        txt_Email.Text = ""

        txt_Em_ID.Enabled = True
        Btn_SMT_Open.Enabled = True
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = System.Drawing.Color.Blue
        Txt_SmartCard_ID.Text = ""
        Txt_Add1.Text = ""
        Txt_Add2.Text = ""
        Txt_Add3.Text = ""
        Txt_Add4.Text = ""
        Txt_Add5.Text = ""
        Txt_Add6.Text = ""
        Txt_Add7.Text = ""
        Txt_Post_ID.Text = ""
        Txt_Book_Name.Text = ""
        Txt_Book_Number.Text = ""
        Txt_Bank_Name.Text = ""
        DateTime_Date_Of_Bridth.Value = Today
        DateTime_IssueDate.Value = Today

        txt_remark.Text = ""
        lbl_category_id.Text = ""
        Combo_category_Division.Text = ""
        TextBox5.Text = ""
        TextBox8.Text = ""
        TextBox11.Text = "0.00"
        PictureBox1.Image = Nothing
        ' Each grid is emptied and then given one fresh row, so the ลบ handlers always find at
        ' least one row and numbering restarts at 1.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()


        Gridview1_adnew_rows()
        Gridview2_adnew_rows()
        Gridview3_adnew_rows()

    End Sub

    ''' <summary>
    ''' Adds one blank row with height 28. Cell 2 holds its 1-based position and cells 3 to 7 hold
    ''' empty strings.
    ''' </summary>
    Private Sub Gridview1_adnew_rows()
        With DataGridView1
            ' Rows.Count is read before Add, so it is also the index of the row being added. For
            ' example, with 2 rows the new row is index 2 and shows number 3.
            Dim rows = .Rows.Count

            .Rows.Add()
            .Rows(rows).Height = 28
            .Rows(rows).Cells(2).Value = rows + 1
            .Rows(rows).Cells(3).Value = ""
            .Rows(rows).Cells(4).Value = ""
            .Rows(rows).Cells(5).Value = ""
            .Rows(rows).Cells(6).Value = ""
            .Rows(rows).Cells(7).Value = ""
        End With
    End Sub

    Private Sub Gridview2_adnew_rows()
        With DataGridView2
            Dim rows = .Rows.Count

            .Rows.Add()
            .Rows(rows).Height = 28
            .Rows(rows).Cells(2).Value = rows + 1
            .Rows(rows).Cells(3).Value = ""
            .Rows(rows).Cells(4).Value = ""
            .Rows(rows).Cells(5).Value = ""
            .Rows(rows).Cells(6).Value = ""
            .Rows(rows).Cells(7).Value = ""
        End With
    End Sub

    ''' <summary>
    ''' Same as the other two row builders, but this grid has text only in cell 3 after the number
    ''' column.
    ''' </summary>
    Private Sub Gridview3_adnew_rows()
        With DataGridView3
            Dim rows = .Rows.Count
            .Rows.Add()
            .Rows(rows).Height = 28
            .Rows(rows).Cells(2).Value = rows + 1
            .Rows(rows).Cells(3).Value = ""

        End With
    End Sub
    ''' <summary>
    ''' Runs for data cells only, because header clicks give a negative row index and row-header
    ''' clicks a negative column index. The action depends on the column header text, not the column
    ''' position.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.RowIndex >= 0 AndAlso Not e.ColumnIndex < 0 Then
            With DataGridView1
                Dim rows = .Rows.Count
                '============================= เพิ่่มหรือลบ  แถว DataGridView1  ===========================
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                    Call Gridview1_adnew_rows()

                ElseIf .Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                    ' The row count is taken before any removal, so the last remaining row cannot
                    ' be deleted and the grid never becomes empty.
                    If rows > 1 Then
                        .Rows.RemoveAt(.CurrentRow.Index)

                        ' Renumbers after a deletion so the numbers stay continuous. For example,
                        ' deleting row 2 of 1,2,3 leaves rows numbered 1 and 2.
                        For i As Integer = 0 To .Rows.Count - 1
                            .Rows(i).Cells(2).Value = i + 1
                        Next

                    End If

                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Same add and remove behaviour as DataGridView1_CellClick, applied to DataGridView2 and
    ''' Gridview2_adnew_rows.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick

        If e.RowIndex >= 0 AndAlso Not e.ColumnIndex < 0 Then
            With DataGridView2
                Dim rows = .Rows.Count
                '============================= เพิ่่มหรือลบ  แถว DataGridView2  ===========================
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                    Call Gridview2_adnew_rows()

                ElseIf .Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                    If rows > 1 Then
                        .Rows.RemoveAt(.CurrentRow.Index)

                        For i As Integer = 0 To .Rows.Count - 1
                            .Rows(i).Cells(2).Value = i + 1
                        Next

                    End If

                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Same add and remove behaviour, applied to DataGridView3. Its new rows come from
    ''' Gridview3_adnew_rows, which fills only cell 3 after the number.
    ''' </summary>
    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If e.RowIndex >= 0 AndAlso Not e.ColumnIndex < 0 Then
            With DataGridView3
                Dim rows = .Rows.Count
                '============================= เพิ่่มหรือลบ  แถว DataGridView3  ===========================
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                    Call Gridview3_adnew_rows()

                ElseIf .Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                    If rows > 1 Then
                        .Rows.RemoveAt(.CurrentRow.Index)

                        For i As Integer = 0 To .Rows.Count - 1
                            .Rows(i).Cells(2).Value = i + 1
                        Next

                    End If

                End If
            End With
        End If

    End Sub
End Class
