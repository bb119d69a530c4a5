' A dialog that adds or edits one income or deduction line for the employee shown on
' frm_em_salary_start. btn_Save_Click checks the detail and amount, asks for confirmation, and
' then either inserts or updates depending on the save button's caption. Both routines build a
' parameterized command on the shared M_cd object, choosing connection Cn or Cn2 from a settings
' switch. After a successful write, the parent form's grid is refreshed through Reset_gridview.
Imports System.Data.SqlClient
Public Class frm_em_salary_start_ad
    Private Sub frm_em_salary_start_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
    End Sub

    ''' <summary>
    ''' The fields are reset whenever the dialog closes, including the close that follows a
    ''' successful update.
    ''' </summary>
    Private Sub frm_em_salary_start_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_text()
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_detail.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุรายการ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' This check runs before the CDbl conversions in the insert and update routines, so they
        ' only receive text that IsNumeric accepts.
        If IsNumeric(Txt_M_money.Text) = False Then
            M_cd.msg_confirm("กรุณาระบุจำนวนเงินให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The caption selects the mode: the save caption means insert, and any other caption means
        ' update of the row in Lbl_Rows_id.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            'insert
            If M_cd.confirm("คุณต้องกาบันทึกข้อมูล (" & Txt_detail.Text & ") " & Chr(13) & Chr(10) & Chr(13) & Chr(10) &
                            "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            insert_salary_income()
        Else
            'update
            If M_cd.confirm("คุณต้องกาแก้ไขข้อมูล (" & Txt_detail.Text & ") " & Chr(13) & Chr(10) & Chr(13) & Chr(10) &
                            "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Update_salary_income()
        End If
    End Sub

    Private Sub insert_salary_income()
        M_cd.connect()
        M_cd.Sql = "insert into TB_Emproyee_salary_start (Em_id,M_type,M_detail,M_income,M_paid) values(@Em_id,@M_type,@M_detail,@M_income,@M_paid)"
        ' An empty setting uses Cn; any other value routes the command to Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        ' The employee key comes from the parent form's label, not from this dialog.
        M_cd.cmd.Parameters.AddWithValue("Em_id", frm_em_salary_start.Lbl_Em_id.Text)
        ' The title decides which column gets the amount and which gets zero. For example, a
        ' deduction of 1500 stores M_income 0 and M_paid 1500.0.
        If Lbl_Title.Text = "รายการเงินได้" Then
            M_cd.cmd.Parameters.AddWithValue("M_type", "รายการเงินได้")
            M_cd.cmd.Parameters.AddWithValue("M_detail", Txt_detail.Text)
            M_cd.cmd.Parameters.AddWithValue("M_income", CDbl(Txt_M_money.Text))
            M_cd.cmd.Parameters.AddWithValue("M_paid", 0)
        Else
            M_cd.cmd.Parameters.AddWithValue("M_type", "รายการเงินหัก")
            M_cd.cmd.Parameters.AddWithValue("M_detail", Txt_detail.Text)
            M_cd.cmd.Parameters.AddWithValue("M_income", 0)
            M_cd.cmd.Parameters.AddWithValue("M_paid", CDbl(Txt_M_money.Text))
        End If
        ' If no row is affected, an error is shown and the typed values are kept so the user can
        ' retry.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถบันทึกข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        Else
            frm_em_salary_start.Reset_gridview()
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' After an insert the dialog stays open and is cleared for the next line, whereas an
            ' update closes it.
            Clear_text()
        End If
    End Sub

    Private Sub Update_salary_income()
        M_cd.connect()
        M_cd.Sql = "update TB_Emproyee_salary_start set M_detail=@M_detail,M_income=@M_income,M_paid=@M_paid where Rows_id=@Rows_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        ' Only Rows_id is in the where clause, and the statement sets no M_type column, so an edit
        ' keeps the row's existing type.
        M_cd.cmd.Parameters.AddWithValue("Rows_id", Lbl_Rows_id.Text)
        If Lbl_Title.Text = "รายการเงินได้" Then
            M_cd.cmd.Parameters.AddWithValue("M_type", "รายการเงินได้")
            M_cd.cmd.Parameters.AddWithValue("M_detail", Txt_detail.Text)
            M_cd.cmd.Parameters.AddWithValue("M_income", CDbl(Txt_M_money.Text))
            M_cd.cmd.Parameters.AddWithValue("M_paid", 0)
        Else
            M_cd.cmd.Parameters.AddWithValue("M_type", "รายการเงินหัก")
            M_cd.cmd.Parameters.AddWithValue("M_detail", Txt_detail.Text)
            M_cd.cmd.Parameters.AddWithValue("M_income", 0)
            M_cd.cmd.Parameters.AddWithValue("M_paid", CDbl(Txt_M_money.Text))
        End If
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถแก้ไขข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        Else
            frm_em_salary_start.Reset_gridview()
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_text()
            Me.Close()
        End If
    End Sub

    Private Sub Clear_text()
        Txt_detail.Text = ""
        ' The amount is reset to a value that already passes the IsNumeric check.
        Txt_M_money.Text = "0.00"
        Txt_detail.Focus()
    End Sub

    Private Sub Txt_detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_detail.KeyPress
        ' Enter moves focus from the detail box to the amount box. Setting Handled stops the
        ' keystroke from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_M_money.Focus()
        End If
    End Sub

    Private Sub Txt_M_money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_M_money.KeyPress
        ' Enter in the amount box moves focus to the save button, so a second Enter saves.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
End Class
