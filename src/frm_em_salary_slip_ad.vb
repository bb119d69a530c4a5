' Creates or edits one salary slip: the user picks an employee, fills an income grid and a
' deduction grid, and the form keeps three total boxes in step with them. Both grids use column 2
' for the running number, column 3 for the detail and column 4 for the formatted amount. Saving
' writes one header row to TB_Emproyee_salary_bil and then, through insert_salary_sub, replaces
' every line of that slip in TB_Emproyee_salary_sub. The shared flag Sub_saved carries the result
' of that second step back to insert_salary and Update_salary. Every command goes through the
' module-level Sql and cmd, and the Swicht_ConnectionString_Control setting picks Cn or Cn2. After
' a successful save, clear_textbox empties the form and requests the next slip number.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frm_em_salary_slip_ad
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' insert_salary_sub sets this to False on entry and to True only after both grids' inserts
    ''' finish without an exception. insert_salary and Update_salary read it right after that call
    ''' to decide whether to report success.
    ''' </summary>
    Dim Sub_saved As Boolean = False
    ''' <summary>
    ''' All three go to M_bill_running_number. docType and prefix are used both when a number is
    ''' generated and when it is recorded, while tbleName is used only when the number is recorded
    ''' after an insert.
    ''' </summary>
    Dim tbleName As String = "TB_Emproyee_salary_bil"
    Dim docType As String = "ใบสลิปเงินเดือน"
    Dim prefix As String = "SL"

    ''' <summary>
    ''' Typing is blocked in the slip number and employee name boxes, so their values come from code
    ''' such as genarate_ID_Auto.
    ''' </summary>
    Private Sub frm_em_salary_slip_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_slip_id.ReadOnly = True
        txt_Name_Last.ReadOnly = True
    End Sub

    ''' <summary>
    ''' clear_textbox also calls genarate_ID_Auto, so closing the form requests a slip number too,
    ''' before the list form's grid is reloaded.
    ''' </summary>
    Private Sub frm_em_salary_slip_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Call clear_textbox()
        frm_em_salary_bil.Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' The grid passed in must already have at least three columns, because the width assignments
    ''' index Columns(0) to Columns(2) directly.
    ''' </summary>
    Sub SetDataGridViewProperties(ByVal dgv As DataGridView)
        ' แอดเวลา Set Properties ส่งตัวแปร DataGridView = dgv
        With dgv
            ' Font size of the GridView
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' Font size and style of the header
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' Align the header text to center
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Set AutoSizeColumnsMode to Fill for proportional scaling
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Set SelectionMode to CellSelect
            .SelectionMode = DataGridViewSelectionMode.CellSelect

            ' Set the WrapMode to True for multi-line text in cell
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Set column widths for specific columns
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 40

        End With
    End Sub

    Private Sub txt_Name_Last_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Name_Last.ButtonClick
        ' ShowDialog blocks here until the employee selection dialog closes.
        With frm_em_select
            .Text = "เลือกรายชื่อพนักงาน/ออกใบสลิปเงินเดือน"
            .ShowDialog()

        End With

    End Sub
    ''' <summary>
    ''' connect() runs before each command is built, and the setting decides which connection object
    ''' the command binds to. Callers add their own parameters.
    ''' </summary>
    Private Function CreateCommand(ByVal query As String) As SqlCommand
        Call connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlCommand(query, Cn)
        Else
            Return New SqlCommand(query, Cn2)
        End If
    End Function

    ''' <summary>
    ''' SqlDataAdapter.Fill opens the connection itself if it is closed and leaves an open one open.
    ''' A query with no matches returns an empty table, not Nothing.
    ''' </summary>
    Private Function FillDataTable(ByVal command As SqlCommand) As DataTable
        Dim Dt As New DataTable()
        Using da As New SqlDataAdapter(command)
            da.Fill(Dt)
        End Using
        Return Dt
    End Function

    ''' <summary>
    ''' Rebuilds both grids from the employee's stored entries in TB_Emproyee_salary_start, keyed by
    ''' Lbl_Em_id and split by M_type into income and deduction rows. It is Friend, so other forms
    ''' can call it once an employee id is set.
    ''' </summary>
    Friend Sub Reset_gridview()
        ' เรียกดูข้อมูลเดิม รายการเงินได้
        With DataGridView1
            Sql = "select * from TB_Emproyee_salary_start " &
                                                      "Where M_type='รายการเงินได้' " &
                                                    "AND Em_id=@Em_id"

            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Em_id", Lbl_Em_id.Text)
            Dim Dt As DataTable = FillDataTable(cmd)

            '  Add row to gridview 
            .Rows.Clear()
            Dim i As Integer = 0
            Dim no As Integer = 0
            If Dt.Rows.Count > 0 Then
                ' Rows are added by index after Rows.Clear. For example, three stored entries
                ' become grid rows 0 to 2, numbered 1 to 3.
                For i = 0 To Dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    no = i + 1
                    .Rows(i).Cells(2).Value = no
                    .Rows(i).Cells(3).Value = Dt.Rows(i)("M_detail").ToString()

                    ' CDbl followed by the format string turns a stored 1500 into "1,500.00". A
                    ' NULL M_income makes CDbl throw, and this method has no handler.
                    .Rows(i).Cells(4).Value = CDbl(Dt.Rows(i)("M_income")).ToString("#,##0.00")


                    .Rows(i).Cells(4).Style.ForeColor = Color.Green

                Next

            Else
                ' When there are no stored entries the grid still gets one blank row with "0.00",
                ' so there is something to edit and the numeric check in Datagridview_Sum_Price
                ' passes.
                Gridview1_adnew_rows()

            End If


        End With

        ' เรียกดูข้อมูลเดิม รายการเงินหัก
        With DataGridView2
            Sql = "select * from TB_Emproyee_salary_start " &
                                                                      "Where M_type='รายการเงินหัก' " &
                                                                    "AND Em_id=@Em_id"

            cmd = CreateCommand(Sql)
            cmd.Parameters.AddWithValue("Em_id", Lbl_Em_id.Text)
            Dim Dt As DataTable = FillDataTable(cmd)

            ' Add row to gridview 
            .Rows.Clear()

            If Dt.Rows.Count > 0 Then
                Dim i As Integer = 0
                Dim no As Integer = 0
                For i = 0 To Dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    no = i + 1
                    .Rows(i).Cells(2).Value = no
                    .Rows(i).Cells(3).Value = Dt.Rows(i)("M_detail").ToString()

                    .Rows(i).Cells(4).Value = CDbl(Dt.Rows(i)("M_paid")).ToString("#,##0.00")
                    .Rows(i).Cells(4).Style.ForeColor = Color.Red

                Next

            Else
                Gridview2_adnew_rows()

            End If


        End With

        ' Recomputes the totals from the rows just loaded.
        Datagridview_Sum_Price()
    End Sub

    ''' <summary>
    ''' The new row's index equals the row count before the add. With two rows present, the new row
    ''' gets index 2 and the displayed number 3. The amount starts as "0.00" so the later IsNumeric
    ''' check accepts it.
    ''' </summary>
    Friend Sub Gridview1_adnew_rows()

        With DataGridView1
            Dim add_row As Integer = .Rows.Count

            .Rows.Add()
            .Rows(add_row).Height = 28
            .Rows(add_row).Cells(2).Value = add_row + 1
            .Rows(add_row).Cells(3).Value = ""
            .Rows(add_row).Cells(4).Value = "0.00"
        End With


    End Sub

    ''' <summary>
    ''' Same as Gridview1_adnew_rows, applied to the deduction grid.
    ''' </summary>
    Friend Sub Gridview2_adnew_rows()
        With DataGridView2
            Dim add_row As Integer = .Rows.Count

            .Rows.Add()
            .Rows(add_row).Height = 28
            .Rows(add_row).Cells(2).Value = add_row + 1
            .Rows(add_row).Cells(3).Value = ""
            .Rows(add_row).Cells(4).Value = "0.00"
        End With


    End Sub



    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on a header cell arrives with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        Dim dgv1 As DataGridView = DataGridView1
        ' The count is taken before any change. A delete is allowed only when more than one row
        ' exists, so the grid always keeps at least one row.
        Dim one_check As Integer = dgv1.Rows.Count
        Try
            ' The add and delete buttons are found by the column's header text, not by its index.
            ' Adding does not recompute totals because the new amount is 0.00.
            If dgv1.Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                '------------------------------[  ADD    NEW   BUTTON ]--------------------------------------------------
                Call Gridview1_adnew_rows()

            ElseIf dgv1.Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                '------------------------------[  DELETE  BUTTON ]--------------------------------------------------
                If one_check > 1 Then
                    ' The clicked row is the current row here. After removal, column 2 is
                    ' renumbered from 1; deleting row 2 of 4 leaves the numbers 1, 2, 3.
                    dgv1.Rows.RemoveAt(dgv1.CurrentRow.Index)

                    ' update Column No.
                    For i = 0 To dgv1.Rows.Count - 1
                        dgv1.Rows(i).Cells(2).Value = i + 1
                    Next
                    Call Datagridview_Sum_Price()

                End If

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors DataGridView1_CellClick for the deduction grid. Any exception in this handler is
    ''' discarded by the empty Catch.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        Dim dgv1 As DataGridView = DataGridView2
        Dim one_check As Integer = dgv1.Rows.Count
        Try
            If dgv1.Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                '------------------------------[  ADD    NEW   BUTTON ]--------------------------------------------------
                Call Gridview2_adnew_rows()

            ElseIf dgv1.Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                '------------------------------[  DELETE  BUTTON ]--------------------------------------------------
                If one_check > 1 Then
                    dgv1.Rows.RemoveAt(dgv1.CurrentRow.Index)

                    ' update Column No.
                    For i = 0 To dgv1.Rows.Count - 1
                        dgv1.Rows(i).Cells(2).Value = i + 1
                    Next
                    Call Datagridview_Sum_Price()

                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any finished edit, including one in the detail column, re-validates and re-totals both
    ''' grids.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Call Datagridview_Sum_Price()

    End Sub
    Private Sub DataGridView2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        Call Datagridview_Sum_Price()

    End Sub

    ''' <summary>
    ''' Checks and reformats every amount in both grids, then refreshes the totals. The first
    ''' non-numeric amount shows a warning and returns, which leaves the totals and any later rows
    ''' untouched. An empty cell whose Value is Nothing also fails IsNumeric.
    ''' </summary>
    Friend Sub Datagridview_Sum_Price()

        ' แปลง 1.DataGridView1
        With DataGridView1
            Dim row As Integer = .Rows.Count - 1
            For index = 0 To row
                If IsNumeric(.Rows(index).Cells(4).Value) = False Then
                    msg_confirm("กรุณาระบุจำนวนเงินให้ถูกต้อง !", "แจ้งเตือน")
                    Exit Sub

                End If

                ' Re-parsing the form's own formatted text relies on the current culture accepting
                ' group separators. A typed "2500.5" becomes "2,500.50", and a later pass reads it
                ' back as 2500.5.
                Dim change As Double = CDbl(.Rows(index).Cells(4).Value)
                .Rows(index).Cells(4).Value = change.ToString("#,##0.00")

                .Rows(index).Cells(4).Style.ForeColor = Color.Green

            Next
        End With

        'แปลง  2. DataGridView2
        With DataGridView2
            Dim row As Integer = .Rows.Count - 1
            For index = 0 To row
                If IsNumeric(.Rows(index).Cells(4).Value) = False Then
                    msg_confirm("กรุณาระบุจำนวนเงินให้ถูกต้อง !", "แจ้งเตือน")
                    Exit Sub

                End If

                Dim change As Double = CDbl(.Rows(index).Cells(4).Value)
                .Rows(index).Cells(4).Value = change.ToString("#,##0.00")
                .Rows(index).Cells(4).Style.ForeColor = Color.Red

            Next
        End With

        ' Sum เลย ทั้ง 2 DataGridView
        Try
            ' Column 4 of each grid is summed by M_listview.Sum_Column_DataGridView. If that call
            ' or the formatting throws, the empty Catch leaves the three boxes as they were.
            Total_income = M_listview.Sum_Column_DataGridView(DataGridView1, 4)
            Total_pay = M_listview.Sum_Column_DataGridView(DataGridView2, 4)

            Txt_total_income.Text = Total_income.ToString("#,##0.00")
            Txt_total_pay.Text = Total_pay.ToString("#,##0.00")

            ' Net pay is income minus deductions; for example, 30,000.00 income and 1,500.00
            ' deductions show 28,500.00.
            Dim Total_next As Double = Total_income - Total_pay
            Txt_total_next.Text = Total_next.ToString("#,##0.00")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' These hold the latest sums and are written only by Datagridview_Sum_Price.
    ''' </summary>
    Dim Total_income As Double = 0
    Dim Total_pay As Double = 0

    Private Sub Txt_slip_id_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_slip_id.ButtonClick
        Call genarate_ID_Auto()


    End Sub
    ''' <summary>
    ''' On success the new number replaces the slip box text. On failure the message includes the
    ''' exception text and the box keeps its old value. The number is recorded with
    ''' UpdateBillRunning only after a successful insert in insert_salary.
    ''' </summary>
    Friend Sub genarate_ID_Auto()

        Try
            ' ใช้ GenerateNewBillNumber แทน ใน Modul รันเอง
            Dim newBillNumber As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)

            ' Update the UI or perform other actions with the newBillNumber
            Me.Txt_slip_id.Text = newBillNumber
        Catch ex As Exception
            msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try


    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' The checks run in order, and the first failure stops the save: an employee is chosen, at
        ' least one income row has a detail, the income total is above zero, and a company account
        ' book is chosen. Deduction rows are not required.
        If txt_Name_Last.Text = "" Then  ' พนักงาน
            msg_confirm("กรุณาเลือรายชื่อพนักงาน !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim Check_listview1 As Integer = 0
        With DataGridView1
            Dim row As Integer = .Rows.Count - 1
            For index = 0 To row
                ' In Visual Basic a cell Value of Nothing compares equal to "", so rows never
                ' typed into count as empty.
                If .Rows(index).Cells(3).Value <> "" Then
                    Check_listview1 += 1
                End If
            Next
        End With
        If Check_listview1 = 0 Then  ' รายละเอียด
            msg_confirm("กรุณาระบุรายการ !", "แจ้งเตือน")
            Exit Sub

        End If

        ' Txt_total_income holds text such as "30,000.00" written by Datagridview_Sum_Price, which
        ' CDbl parses back into a number.
        If CDbl(Txt_total_income.Text) <= 0 Then  ' จำนวนเงิน ช่อง รวมเินได้
            msg_confirm("กรุณาระบุจำนวนเงินได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Combo_Book_Name.Text = "" Then
            msg_confirm("กรุณาเลือกสมุดบัญชีบริษัท !", "แจ้งเตือน")
            Exit Sub
        End If


        ' The button caption decides whether this is a new slip or an edit of the slip whose
        ' number is in Txt_slip_id.
        If btn_Save.Text = "บันทึกข้อมูล" Then

            If confirm("คุณต้องกาบันทึกสลิปเงินเดือนของ (" & txt_Name_Last.Text & ") " & vbNewLine + vbNewLine + "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call insert_salary()

        Else
            If confirm("คุณต้องกาแก้ไขสลิปเงินเดือนของ (" & txt_Name_Last.Text & ") " & vbNewLine + vbNewLine + "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Call Update_salary()


        End If

    End Sub
    ''' <summary>
    ''' Inserts the header row with the four picker dates passed through GetdateStart, then stores
    ''' the lines through insert_salary_sub. If the header insert reports 0 rows, no lines are
    ''' written.
    ''' </summary>
    Private Sub insert_salary()

        Cursor.Current = Cursors.WaitCursor ' เปลี่ยน Mouse icon⌛
        Call connect()
        Sql = "insert into TB_Emproyee_salary_bil (bil_id,sr_date,sr_dateF_cycle,sr_dateT_cycle,sr_payment_date,Em_id,Book_ID,sr_remark) values(@bil_id,@sr_date,@sr_dateF_cycle,@sr_dateT_cycle,@sr_payment_date,@Em_id,@Book_ID,@sr_remark)"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("bil_id", Txt_slip_id.Text) '# 1
        cmd.Parameters.AddWithValue("sr_date", GetdateStart(DateTimePicker1_ad.Value)) '# 1
        cmd.Parameters.AddWithValue("sr_dateF_cycle", GetdateStart(DateTimePicker1_Form.Value)) '# 1
        cmd.Parameters.AddWithValue("sr_dateT_cycle", GetdateStart(DateTimePicker2_To.Value)) '# 1
        cmd.Parameters.AddWithValue("sr_payment_date", GetdateStart(DateTimePicker2_pay.Value)) '# 1

        cmd.Parameters.AddWithValue("Em_id", Lbl_Em_id.Text) '# 1
        cmd.Parameters.AddWithValue("Book_ID", Lbl_Book_ID.Text) '# 1
        cmd.Parameters.AddWithValue("sr_remark", txt_remark.Text) '# 1

        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            msg_error("ไม่สามารถบันทึกข้อมูลได้ !", "ผิดพลาด")
        Else
            ' ตาราง รายการย่อย
            Call insert_salary_sub()
            ' When insert_salary_sub failed, both tables are cleared for this bil_id and the
            ' method returns without the success message, the running-number update or printing.
            If Not Sub_saved Then
                ' Nothing of the slip stays stored, so saving again adds it under the same number.
                Sql = "delete from TB_Emproyee_salary_sub where bil_id=@bil_id; delete from TB_Emproyee_salary_bil where bil_id=@bil_id"
                cmd = CreateCommand(Sql)
                cmd.Parameters.AddWithValue("bil_id", Txt_slip_id.Text)
                cmd.ExecuteNonQuery()
                Exit Sub
            End If
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The running number is recorded only after both the header and its lines are stored.
            ' The slip is printed next, and then the form is cleared, which fetches the next
            ' number.
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_slip_id.Text) 'updar runnumber
            M_bil.Fuc_Print_salary_slip(Txt_slip_id.Text, Lbl_Em_id.Text)

            Call clear_textbox()

        End If


    End Sub

    ''' <summary>
    ''' Overwrites the header fields of the row whose bil_id matches the slip box. A result of 0
    ''' rows means no such slip exists, and no lines are written. The running number is not touched
    ''' because the number already exists.
    ''' </summary>
    Private Sub Update_salary()
        Cursor.Current = Cursors.WaitCursor ' เปลี่ยน Mouse icon⌛
        Call connect()
        Sql = "update TB_Emproyee_salary_bil set sr_date=@sr_date,sr_dateF_cycle=@sr_dateF_cycle,sr_dateT_cycle=@sr_dateT_cycle,sr_payment_date=@sr_payment_date,Em_id=@Em_id,Book_ID=@Book_ID,sr_remark=@sr_remark where bil_id=@bil_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("bil_id", Txt_slip_id.Text) '# 1
        cmd.Parameters.AddWithValue("sr_date", GetdateStart(DateTimePicker1_ad.Value)) '# 1
        cmd.Parameters.AddWithValue("sr_dateF_cycle", GetdateStart(DateTimePicker1_Form.Value)) '# 1
        cmd.Parameters.AddWithValue("sr_dateT_cycle", GetdateStart(DateTimePicker2_To.Value)) '# 1
        cmd.Parameters.AddWithValue("sr_payment_date", GetdateStart(DateTimePicker2_pay.Value)) '# 1

        cmd.Parameters.AddWithValue("Em_id", Lbl_Em_id.Text) '# 1
        cmd.Parameters.AddWithValue("Book_ID", Lbl_Book_ID.Text) '# 1
        cmd.Parameters.AddWithValue("sr_remark", txt_remark.Text) '# 1

        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            msg_error("ไม่สามารถบันทึกข้อมูลได้ !", "ผิดพลาด")
        Else
            Call insert_salary_sub()
            ' If the lines fail here, the updated header is not reverted. Only the warning from
            ' insert_salary_sub is shown, and the form keeps its contents.
            If Not Sub_saved Then Exit Sub
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")

            M_bil.Fuc_Print_salary_slip(Txt_slip_id.Text, Lbl_Em_id.Text)

            Call clear_textbox()


        End If

    End Sub
    ''' <summary>
    ''' Replaces the stored lines of the current slip: it deletes any existing rows for bil_id, then
    ''' inserts one row per income line with M_income and one per deduction line with M_paid, each
    ''' tagged by its M_type text.
    ''' </summary>
    Private Sub insert_salary_sub()
        Sub_saved = False
        Cursor.Current = Cursors.WaitCursor ' เปลี่ยน Mouse icon⌛
        Sql = "select count (*) from TB_Emproyee_salary_sub " &
                           "Where bil_id=@bil_id"
        cmd = CreateCommand(Sql)
        cmd.Parameters.AddWithValue("bil_id", Txt_slip_id.Text)
        ' update แก้ไข ถ้าลบ แล้ว นับว่ามีข้อมูลในตาราง      แต่บังเอิญ แก้ไข้อมูล แล้วมันนับ 0 มันจะได้ไม่เข้าเงื่อนไข การลบ ส่วนนี้

        If CInt(cmd.ExecuteScalar()) > 0 Then
            Try
                Sql = "delete from TB_Emproyee_salary_sub " &
                                     "Where bil_id=@bil_id"

                cmd = CreateCommand(Sql)
                cmd.Parameters.AddWithValue("bil_id", Txt_slip_id.Text)
                Dim cout_delete As Integer = cmd.ExecuteNonQuery()
                If cout_delete = 0 Then
                End If

            Catch ex As Exception
                ' The old lines are still stored, so inserting would duplicate them.
                msg_confirm("ไม่สามารถลบรายการเดิมได้ ! " & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try

        End If


        ' -------- [ ล่วน แปลงข้อมูลจริง ]----------------------------------------------------------------------------------------------

        ' แปลงข้อมูลใน DataGridView1 ไปยังฐานข้อมูล
        Try
            ' A failure partway through this loop keeps the income rows already inserted and skips
            ' the deduction grid entirely.
            Call connect()
            With DataGridView1
                Dim row As Integer = .Rows.Count - 1

                For index = 0 To row
                    ' Only rows with a detail are stored. A grid holding one filled row and one
                    ' blank row produces a single insert.
                    If .Rows(index).Cells(3).Value <> "" Then ' แปลงเฉพาะ ช่องที่ ไม่ว่าง

                        Sql = "insert into TB_Emproyee_salary_sub (bil_id,Em_id,M_type,M_detail,M_income) values(@bil_id,@Em_id,@M_type,@M_detail,@M_income)"

                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlCommand(Sql, Cn2)
                        End If

                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("bil_id", Txt_slip_id.Text) '# 1
                        cmd.Parameters.AddWithValue("Em_id", Lbl_Em_id.Text) '# 1

                        cmd.Parameters.AddWithValue("M_type", "รายการเงินได้") '# 1
                        cmd.Parameters.AddWithValue("M_detail", .Rows(index).Cells(3).Value) '# 1
                        ' The formatted text "30,000.00" is stored as the number 30000.
                        cmd.Parameters.AddWithValue("M_income", CDbl(.Rows(index).Cells(4).Value)) '# 1
                        cmd.ExecuteNonQuery()
                    End If
                Next
            End With

        Catch ex As Exception
            msg_confirm("ไม่สามารถบันทึกข้อมูล (รายการเงินได้) ได้ ! " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        ' แปลงข้อมูลใน DataGridView2 ไปยังฐานข้อมูล
        Try
            With DataGridView2
                Dim row As Integer = .Rows.Count - 1

                For index = 0 To row
                    If .Rows(index).Cells(3).Value <> "" Then ' แปลงเฉพาะ ช่องที่ ไม่ว่าง
                        Sql = "insert into TB_Emproyee_salary_sub (bil_id,Em_id,M_type,M_detail,M_paid) values(@bil_id,@Em_id,@M_type,@M_detail,@M_paid)"

                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlCommand(Sql, Cn2)
                        End If

                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("bil_id", Txt_slip_id.Text) '# 1
                        cmd.Parameters.AddWithValue("Em_id", Lbl_Em_id.Text) '# 1

                        cmd.Parameters.AddWithValue("M_type", "รายการเงินหัก") '# 1
                        cmd.Parameters.AddWithValue("M_detail", .Rows(index).Cells(3).Value) '# 1
                        cmd.Parameters.AddWithValue("M_paid", CDbl(.Rows(index).Cells(4).Value)) '# 1
                        cmd.ExecuteNonQuery()
                    End If
                Next
            End With
            ' This is reached only when both loops finish, which is the one point where Sub_saved
            ' becomes True.
            Sub_saved = True

        Catch ex As Exception
            msg_confirm("ไม่สามารถบันทึกข้อมูล (รายการเงินหัก) ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new slip: employee and book fields, one blank row per grid, totals
    ''' recomputed to 0.00, and a freshly generated slip number. Lbl_Book_ID is reset to "-", not to
    ''' an empty string.
    ''' </summary>
    Private Sub clear_textbox()
        ' พนักงาน
        Lbl_Em_id.Text = ""
        txt_Name_Last.Text = ""
        Txt_Division.Text = ""
        Txt_Phone.Text = ""
        Txt_add.Text = ""
        txt_remark.Text = ""
        Txt_Em_Book_number.Text = ""
        Lbl_Book_ID.Text = "-"
        ' Setting SelectedIndex raises SelectedIndexChanged, but the Focused check in that handler
        ' skips the lookup unless the combo has focus.
        Combo_Book_Name.SelectedIndex = -1
        PictureBox1.Image = Nothing

        ' GridView1
        DataGridView1.Rows.Clear()

        ' GridView2
        DataGridView2.Rows.Clear()

        ' add  row empty
        Gridview1_adnew_rows()
        Gridview2_adnew_rows()

        ' Sum Total
        Datagridview_Sum_Price()

        genarate_ID_Auto()

    End Sub

    Private Sub Combo_Book_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Book_Name.SelectedIndexChanged
        ' The lookup runs only while the combo has focus, so a selection made by code does not
        ' query the database.
        If Not Combo_Book_Name.Focused Then Exit Sub


        ' The combo text is matched against Book_Name and Book_Loca joined by one space; a book
        ' named "A" at location "B" matches the text "A B".
        Sql = "select Book_ID from TB_Book_Bank where (Book_Name+' '+Book_Loca)=@Book_Name"
        cmd = CreateCommand(Sql)
        cmd.Parameters.AddWithValue("Book_Name", Combo_Book_Name.Text)
        ' When nothing matches, ExecuteScalar returns Nothing and Convert.ToString turns it into
        ' an empty string. btn_Save_Click checks only the combo text, not this label.
        Lbl_Book_ID.Text = Convert.ToString(cmd.ExecuteScalar())
    End Sub
End Class
