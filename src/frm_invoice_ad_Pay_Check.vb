' Dialog that collects cheque payment details (bank name, branch and cheque number), with Enter
' moving focus down and Up moving it back through the three fields. Save closes the form only when
' all three are non-empty, and focuses and warns about the first blank one in that order. Escape
' on the branch box closes the form without any check. The code shown stores nothing, so the
' entered values stay on the form's controls for whoever shows it.
Partial Public Class frm_invoice_ad_Pay_Check

    Private Sub frm_invoice_ad_Pay_Check_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        ' Checks run in field order, so with both bank and branch empty only the bank warning
        ' appears.
        If Combo_Bank_Name.Text = "" Then
            Combo_Bank_Name.Focus()
            msg_confirm("กรุณาระบุ ชื่อธนาคาร", "แจ้งเตือน")
            Exit Sub
        End If
        If Combo_Bank_NameSub.Text = "" Then
            Combo_Bank_NameSub.Focus()
            msg_confirm("กรุณาระบุ ชื่อสาขา", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Number_CheckID.Text = "" Then
            Txt_Number_CheckID.Focus()
            msg_confirm("กรุณาระบุ เลขที่เช็ค", "แจ้งเตือน")
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Sub Combo_Bank_Name_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_Bank_Name.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking the key handled stops the combo from acting on Enter itself.
            e.Handled = True
            Combo_Bank_NameSub.Focus()
            Combo_Bank_NameSub.SelectAll()
        End If
    End Sub

    Private Sub Combo_Bank_NameSub_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_Bank_NameSub.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Number_CheckID.Focus()
            Txt_Number_CheckID.SelectAll()
        ElseIf e.KeyCode = Keys.Up Then
            e.Handled = True
            Combo_Bank_Name.Focus()
            Combo_Bank_Name.SelectAll()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub Txt_Number_CheckID_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Number_CheckID.KeyDown
        ' Enter for this box is handled in KeyPress below, not here.
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            Combo_Bank_NameSub.Focus()
            Combo_Bank_NameSub.SelectAll()
        End If
    End Sub

    Private Sub Txt_Number_CheckID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Number_CheckID.KeyPress
        ' Enter (character 13) only moves focus to Save, so a second Enter clicks Save and runs
        ' the checks.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
End Class
