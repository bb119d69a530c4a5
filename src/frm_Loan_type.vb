' Provides a form for adding or editing one row of tbl_loan_type. The confirm button's caption
' sets the mode: the save caption inserts a new row, and any other caption updates the row whose
' id is in loan_type_id. Both paths validate the inputs and ask for confirmation. They then run a
' parameterised command on the connection chosen by a setting, refresh the grid on
' frm_Loan_type_list and reset the inputs. Closing the form clears the inputs and both public
' fields, so the next opening starts empty.
Imports System.Data.SqlClient
Public Class frm_Loan_type
    ''' <summary>
    ''' Id of the row being edited; it is set from outside this class. Here it is only read by the
    ''' update path and cleared on closing. If it is empty in edit mode, the update is refused.
    ''' </summary>
    Public loan_type_id As String
    ''' <summary>
    ''' Code the edited row had when it was loaded. Validation compares against it, so keeping the
    ''' same code is not reported as a duplicate.
    ''' </summary>
    Public loan_type_code As String

    Private Sub frm_Loan_type_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    ''' <summary>
    ''' Resetting here matters because the two public fields decide edit behaviour the next time the
    ''' form opens.
    ''' </summary>
    Private Sub frm_Loan_type_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Call Clear_Text()
        loan_type_id = ""
        loan_type_code = ""
    End Sub
    ''' <summary>
    ''' Leaves the active checkbox ticked, which also switches its caption to the enabled text
    ''' through CheckedChanged.
    ''' </summary>
    Friend Sub Clear_Text()
        txt_type_code.Text = ""
        txt_type_name.Text = ""
        txt_type_detail.Text = ""
        CheckEdit_on_off.Checked = True
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''ตรวจสอบข้อมูล'''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Function ValidateLoanInput() As Boolean
        ' Stops at the first failing check. It shows a message and moves focus to the offending
        ' box, so at most one warning appears per click.
        If txt_type_code.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ รหัสหรืออักษรย่อ !", "แจ้งเตือน")
            txt_type_code.Focus()
            Return False
        ElseIf txt_type_name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ ชื่อประเภทการกู้ !", "แจ้งเตือน")
            txt_type_name.Focus()
            Return False
        End If
        ' Insert mode needs any existing row with this code to count as a clash.
        If btn_Confrim.Text = "บันทึกข้อมูล" Then
            ' Doubling single quotes keeps a code such as A'B inside the literal, making it
            ' 'A''B'.
            M_cd.Sql = "SELECT COUNT(*) FROM tbl_loan_type WHERE loan_type_code='" & txt_type_code.Text.Replace("'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("รหัสหรืออักษรย่อนี้ มีอยู่แล้วไม่ควรซ้ำกัน !", "แจ้งเตือน")
                txt_type_code.Focus()
                Return False
            End If
        Else
            ' Edit mode checks only when the code was changed. Keeping code L01 on the row it
            ' already belongs to skips the query, while changing it to another row's code is
            ' rejected.
            If loan_type_code <> txt_type_code.Text Then
                M_cd.Sql = "SELECT COUNT(*) FROM tbl_loan_type WHERE loan_type_code='" & txt_type_code.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.msg_confirm("รหัสหรืออักษรย่อนี้ มีอยู่แล้วไม่ควรซ้ำกัน !", "แจ้งเตือน")
                    txt_type_code.Focus()
                    Return False
                End If
            End If
        End If
        Return True
    End Function
    Private Sub btn_Confrim_Click(sender As Object, e As EventArgs) Handles btn_Confrim.Click
        ' Mode is read from the caption again, so the caption must not change between validation
        ' and this branch.
        If ValidateLoanInput() = False Then Exit Sub
        If btn_Confrim.Text = "บันทึกข้อมูล" Then
            '///ยืนยัน///
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Call Insert_loan_type()
        Else
            ' Without an id the UPDATE's WHERE would match no row, so the update is stopped before
            ' asking.
            If loan_type_id = "" Then
                M_cd.msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Call Update_loan_type()
        End If
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''เพิ่ม ข้อมูล'''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub Insert_loan_type()
        '/////บันทึก/////'
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()

            M_cd.Sql = "insert into tbl_loan_type (
            loan_type_code,
            loan_type_name,
            description,
            is_active

         ) values(
            @loan_type_code,
            @loan_type_name,
            @description,
            @is_active

         )"
            ' An empty setting selects Cn, and any other value selects Cn2. Insert and update
            ' share this choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@loan_type_code", txt_type_code.Text)
            M_cd.cmd.Parameters.AddWithValue("@loan_type_name", txt_type_name.Text)
            M_cd.cmd.Parameters.AddWithValue("@description", txt_type_detail.Text)
            ' In VB, CInt(True) is -1 and CInt(False) is 0. A bit column stores any nonzero value
            ' as 1.
            M_cd.cmd.Parameters.AddWithValue("@is_active", CInt(CheckEdit_on_off.Checked)) ' บันทึกเป็น bit (true/false)

            ' Zero affected rows is shown as a failure, and the grid refresh and the reset are
            ' skipped.
            If (M_cd.cmd.ExecuteNonQuery() = 0) Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            'แสดงผล gridview list ที่หน้า frm_Loan_type_list
            frm_Loan_type_list.Get_Data_To_GridView1()

            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The form stays open after an insert, so several types can be entered in a row.
            Call Clear_Text() 'เมื่อทำการบันทึกเสร็จแล้วActiveติ๊กถูกค้างไว้
        Catch ex As Exception
            M_cd.msg_confirm("การบันทึกผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''แก้ไข ข้อมูล'''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub Update_loan_type()
        ' Same command setup as the insert, plus the id parameter that picks the row to change.
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()
            M_cd.Sql = "UPDATE tbl_loan_type SET
            loan_type_code=@loan_type_code,
            loan_type_name=@loan_type_name,
            description=@description,
            is_active=@is_active
            WHERE loan_type_id = @loan_type_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@loan_type_id", loan_type_id)
            M_cd.cmd.Parameters.AddWithValue("@loan_type_code", txt_type_code.Text)
            M_cd.cmd.Parameters.AddWithValue("@loan_type_name", txt_type_name.Text)
            M_cd.cmd.Parameters.AddWithValue("@description", txt_type_detail.Text)
            M_cd.cmd.Parameters.AddWithValue("@is_active", CInt(CheckEdit_on_off.Checked)) ' บันทึกเป็น bit (true/false)
            ' Zero rows here means no row has the given id; the form stays open.
            If (M_cd.cmd.ExecuteNonQuery() = 0) Then
                M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            'แสดงผล gridview list ที่หน้า frm_Loan_type_list
            frm_Loan_type_list.Get_Data_To_GridView1()

            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Call Clear_Text()
            ' Unlike the insert path, a successful edit closes the form. The FormClosing handler
            ' then clears loan_type_id and loan_type_code.
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("การแก้ไขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Caption and colour follow the checked state: blue for enabled and red for disabled.
    ''' </summary>
    Private Sub CheckEdit_on_off_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_on_off.CheckedChanged
        If CheckEdit_on_off.Checked = True Then
            CheckEdit_on_off.Text = "เปิดใช้งาน"
            CheckEdit_on_off.ForeColor = System.Drawing.Color.Blue
        Else
            CheckEdit_on_off.Text = "ปิดใช้งาน"
            CheckEdit_on_off.ForeColor = System.Drawing.Color.Red
        End If
    End Sub
End Class
