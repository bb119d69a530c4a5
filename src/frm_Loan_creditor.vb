' Adds a new loan creditor or changes an existing one; the confirm button's caption chooses which.
' The code box accepts no typing, so a code comes either from the button that builds the next "CR"
' number or from code that sets the box directly. On confirm, ValidateLoanInput runs its checks,
' the user confirms, and then a row in tbl_loan_creditor is inserted or updated through the shared
' Sql, cmd and connection members. After that the creditor list grid is refreshed and the fields
' are cleared. Editing needs creditor_id and creditor_code set before use, and closing the form
' empties both.
Imports ElvoVio._0._0.M_cd
Imports ElvoVio._0._0.M_loan
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frm_Loan_creditor
    ''' <summary>
    ''' Key of the row being edited. The update's WHERE clause uses it, and an empty value blocks an
    ''' edit. Within this form it is only read, and it is emptied on closing.
    ''' </summary>
    Public creditor_id As String
    ''' <summary>
    ''' Code the edited row had when loaded. In edit mode the duplicate check is skipped while the
    ''' box still holds this value, so a row is not reported as clashing with itself.
    ''' </summary>
    Public creditor_code As String

    Private Sub frm_Loan_creditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = My.Resources.Home_icon
    End Sub

    Private Sub frm_Loan_creditor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Resetting here means a reopened instance carries no fields or keys over from the
        ' previous record.
        Clear_Text()
        creditor_id = ""
        creditor_code = ""
    End Sub

    Friend Sub Clear_Text()
        txt_creditor_code.Text = ""
        txt_creditor_name.Text = ""
        txt_creditor_add.Text = ""
        txt_creditor_phone.Text = ""
        txt_creditor_remark.Text = ""
        ' The rate starts without the percent sign. Every reader in this form strips "%" first, so
        ' "0.00" and "0 %" are both accepted.
        txt_interest_rate.Text = "0.00"
        ' When the box was unchecked, setting Checked to True also raises CheckedChanged, which
        ' restores the active caption and colour.
        CheckEdit_on_off.Checked = True
    End Sub

    Private Sub txt_interest_rate_Leave(sender As Object, e As EventArgs) Handles txt_interest_rate.Leave

        ' Leaving normalises the rate for display: "12.50" becomes "12.5 %", "8" becomes "8 %",
        ' and anything not numeric, including an empty box, becomes "0 %".
        Dim value As String = txt_interest_rate.Text.Replace("%", "").Trim

        If IsNumeric(value) Then
            txt_interest_rate.Text = CDec(value).ToString("0.##") & " %"
        Else
            txt_interest_rate.Text = "0 %"
        End If
    End Sub

    Private Sub txt_interest_rate_MouseClick(sender As Object, e As MouseEventArgs) Handles txt_interest_rate.MouseClick
        txt_interest_rate.SelectAll()

    End Sub

    Private Sub txt_interest_rate_Enter(sender As Object, e As EventArgs) Handles txt_interest_rate.Enter

        ' Entering removes the suffix so the user edits a bare number; Leave adds it back.
        txt_interest_rate.Text = txt_interest_rate.Text.Replace("%", "").Trim
    End Sub

    Private Sub txt_creditor_code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_creditor_code.KeyPress
        ' Marking every key press handled stops typing, so the code changes only through the
        ' button or through code.
        e.Handled = True
    End Sub

    Private Sub txt_creditor_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_creditor_code.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' Builds the next code as "CR" plus a suffix of at least three digits one higher than the
    ''' largest stored suffix, so "007" gives "CR008".
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            ' An empty table has no suffix to increment, so rows are counted first.
            Sql = "select count(*) from tbl_loan_creditor"

            If cmd_excuteScalar() > 0 Then
                ' Longer codes sort first and codes of equal length are ordered as text, which
                ' matches numeric order for zero-padded suffixes.
                Sql = "select TOP(1) SUBSTRING(creditor_code,3,LEN(creditor_code))as MaxID from tbl_loan_creditor Order by LEN(creditor_code) DESC, MaxID DESC"

                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' The suffix comes back as text, and adding 1 converts it, so "041" gives 42 and
                ' the box shows "CR042". A suffix that is not a number lands in the Catch.
                Dim maxid As Integer = (dt.Rows(0)("Maxid") + 1)

                txt_creditor_code.Text = "CR" & maxid.ToString.PadLeft(3, "0")
            Else
                Dim maxid As Integer = 1
                txt_creditor_code.Text = "CR001"
            End If

        Catch ex As Exception
            ' A failure leaves the box unchanged and shows the exception text.
            msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

    Function ValidateLoanInput() As Boolean
        ' Checks run in order and stop at the first failure, which shows a message and moves focus
        ' to the offending box.
        If txt_creditor_code.Text = "" Then
            msg_confirm("กรุณาระบุ รหัสหรืออักษรย่อ !", "แจ้งเตือน")
            txt_creditor_code.Focus()
            Return False
        End If
        If txt_creditor_name.Text = "" Then
            msg_confirm("กรุณาระบุ ชื่อเจ้าหนี้ !", "แจ้งเตือน")
            txt_creditor_name.Focus()
            Return False
        End If

        ' ตรวจสอบอัตราดอกเบี้ย
        Dim value As String = txt_interest_rate.Text.Replace("%", "").Trim
        If Not IsNumeric(value) Then
            msg_confirm("กรุณาระบุอัตราดอกเบี้ยให้เป็นตัวเลข !", "แจ้งเตือน")
            txt_interest_rate.Focus()
            Return False
        End If

        ' ตรวจสอบ รหัสประเภท ไม่ให้ซ้ำก้นดูข้อมูลที่จะ Insert , update เข้าฐานข้อมูล
        If btn_Confrim.Text = "บันทึกข้อมูล" Then
            ' In insert mode any code already in the table is refused. Single quotes are doubled
            ' so the code forms a valid SQL string literal.
            Sql = "SELECT COUNT(*) FROM tbl_loan_creditor WHERE creditor_code='" & txt_creditor_code.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสเจ้าหนี้ มีอยู่แล้วไม่ควรซ้ำกัน !", "แจ้งเตือน")
                txt_creditor_code.Focus()
                Return False
            End If
        Else
            'ตรวจเช็คข้อมูลเป็มนกัน ถ้า รหัสประเภท ไม่ตรงกันใ ให้ เช็คข้อมูลโดยการใช้รหัสประเภท ดูข้อมูลก่ อนจะ  Insert , update ให้ตรวจเช็ค ข้อมูลก่อน
            If creditor_code <> txt_creditor_code.Text Then

                ' In edit mode the lookup runs only when the code was changed from the loaded
                ' value.
                Sql = "SELECT COUNT(*) FROM tbl_loan_creditor WHERE creditor_code='" & txt_creditor_code.Text.Replace("'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_confirm("รหัสเจ้าหนี้ มีอยู่แล้วไม่ควรซ้ำกัน !", "แจ้งเตือน")
                    txt_creditor_code.Focus()
                    Return False

                End If
            End If
        End If
        Return True 'ข้อมูลถูกต้อง
    End Function
    ''' <summary>
    ''' Validation runs before any prompt, so the user is asked to confirm only data that passed
    ''' every check.
    ''' </summary>
    Private Sub btn_Confrim_Click(sender As Object, e As EventArgs) Handles btn_Confrim.Click
        ' เรียกใช้ Validate ก่อนสั่งบันทึกหรือแก้ไข
        If Not ValidateLoanInput() Then Exit Sub
        ' ตรวจสอบว่าผู้ใช้กดปุ่ม "บันทึกข้อมูล"
        If btn_Confrim.Text = "บันทึกข้อมูล" Then
            ' แสดงข้อความยืนยันก่อนบันทึก
            If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            Insert_loan_type() ' เรียกฟังก์ชันบันทึก
        Else

            ' An edit without a row key cannot target a row, so it stops before asking.
            If creditor_id = "" Then
                msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
            ' แสดงข้อความยืนยันก่อนแก้ไข
            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            Update_loan_type()
        End If

    End Sub
    Private Sub Insert_loan_type()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            Sql = "insert into tbl_loan_creditor (
            creditor_code,
            creditor_name,
            address,
            phone,
            remark,
            interest_rate,
            is_active

         ) values(
            @creditor_code,
            @creditor_name,
            @address,
            @phone,
            @remark,
            @interest_rate,
            @is_active

         )"
            ' The command runs on cn when the switch setting is empty, otherwise on cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@creditor_code", txt_creditor_code.Text)
            cmd.Parameters.AddWithValue("@creditor_name", txt_creditor_name.Text)
            cmd.Parameters.AddWithValue("@address", txt_creditor_add.Text)
            cmd.Parameters.AddWithValue("@phone", txt_creditor_phone.Text)
            cmd.Parameters.AddWithValue("@remark", txt_creditor_remark.Text)

            ' The rate is sent as bare number text, so a displayed "12.5 %" is passed as "12.5".
            Dim value As String = txt_interest_rate.Text.Replace("%", "").Trim
            cmd.Parameters.AddWithValue("@interest_rate", value)

            ' CInt(True) is -1 in Visual Basic, so an active creditor is passed as -1 and an
            ' inactive one as 0.
            cmd.Parameters.AddWithValue("@is_active", CInt(CheckEdit_on_off.Checked))

            ' Zero affected rows is reported as failure, and the fields stay as typed.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            ' After an insert the list grid is reloaded and the fields are cleared, but the form
            ' stays open for the next entry.
            frm_Loan_creditor_list.Get_Data_To_GridView1()
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Clear_Text()
        Catch ex As Exception
            msg_confirm("การบันทึกผิดพลาด !" & ex.Message, "แจ้งเตือน")

        End Try
    End Sub

    Private Sub Update_loan_type()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            Sql = "UPDATE tbl_loan_creditor SET
            creditor_code=@creditor_code,
            creditor_name=@creditor_name,
            address=@address,
            phone=@phone,
            remark=@remark,
            interest_rate=@interest_rate,
            is_active=@is_active
            WHERE creditor_id = @creditor_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, cn2)
            End If
            cmd.Parameters.Clear()
            ' The row is found by creditor_id, so the code itself can be changed by this update.
            cmd.Parameters.AddWithValue("@creditor_id", creditor_id)
            cmd.Parameters.AddWithValue("@creditor_code", txt_creditor_code.Text)
            cmd.Parameters.AddWithValue("@creditor_name", txt_creditor_name.Text)
            cmd.Parameters.AddWithValue("@address", txt_creditor_add.Text)
            cmd.Parameters.AddWithValue("@phone", txt_creditor_phone.Text)
            cmd.Parameters.AddWithValue("@remark", txt_creditor_remark.Text)

            Dim value As String = txt_interest_rate.Text.Replace("%", "").Trim
            cmd.Parameters.AddWithValue("@interest_rate", value)

            cmd.Parameters.AddWithValue("@is_active", CInt(CheckEdit_on_off.Checked))

            ' Zero rows means no row had this creditor_id.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
            frm_Loan_creditor_list.Get_Data_To_GridView1()
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_Text()
            ' Closing also raises FormClosing, which clears the fields again and empties both
            ' keys.
            Me.Close()
        Catch ex As Exception
            msg_confirm("การแก้ไขผิดพลาด !" & ex.Message, "แจ้งเตือน")

        End Try
    End Sub

    Private Sub CheckEdit_on_off_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_on_off.CheckedChanged
        ' The caption and colour follow the state: blue with the active caption, red with the
        ' inactive one.
        If CheckEdit_on_off.Checked Then
            CheckEdit_on_off.Text = "เปิดใช้งาน"
            CheckEdit_on_off.ForeColor = Color.Blue
        Else
            CheckEdit_on_off.Text = "ปิดใช้งาน"
            CheckEdit_on_off.ForeColor = Color.Red
        End If
    End Sub

End Class
