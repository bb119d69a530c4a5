''' <summary>
''' Asks for a cheque's bank name, branch and cheque number, filling both combo boxes with the
''' distinct values already stored in tbl_receipt. Save only checks that the three fields are filled
''' in, then closes the form. Key handlers move focus between the fields: Enter goes forward, Up
''' arrow goes back, and Escape in the branch box closes the form.
''' </summary>
Public Class frm_receipt_ad_Pay_Check
    Private Sub frm_invoice_ad_Pay_Check_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ''เลือกธนาคาร
        Sql = ("select Distinct Bil_Tax_BankName from tbl_receipt ORDER BY Bil_Tax_BankName ASC")
        cmd_excuteComboBoxAndListBox(Combo_Bank_Name)
        ''เลือกสาขา ธนาคาร
        Sql = ("select Distinct Bil_Tax_BankNameSub from tbl_receipt ORDER BY Bil_Tax_BankNameSub ASC")
        cmd_excuteComboBoxAndListBox(Combo_Bank_NameSub)
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Fields are checked in screen order, and only the first empty one gets focus and a
        ' message. Text made only of spaces is not "", so it passes.
        If Combo_Bank_Name.Text = "" Then
            Combo_Bank_Name.Focus()
            msg_confirm("กรุณาระบุ ชื่อธนาคาร", "แจ้งเตือน")

        ElseIf Combo_Bank_NameSub.Text = "" Then
            Combo_Bank_NameSub.Focus()
            msg_confirm("กรุณาระบุ ชื่อสาขา", "แจ้งเตือน")

        ElseIf Txt_Number_CheckID.Text = "" Then
            Txt_Number_CheckID.Focus()
            msg_confirm("กรุณาระบุ เลขที่เช็ค", "แจ้งเตือน")
        Else

            ' Nothing is written here; closing is the only effect of a valid save.
            Me.Close()
        End If
    End Sub

    Private Sub Combo_Bank_Name_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_Bank_Name.KeyDown
        ' Key code 13 is Enter; marking it handled keeps the combo box from also acting on the
        ' key.
        If e.KeyCode = 13 Then
            e.Handled = True
            Combo_Bank_NameSub.Focus()
            Combo_Bank_NameSub.SelectAll()
        Else
            Return
        End If
    End Sub

    Private Sub Combo_Bank_NameSub_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_Bank_NameSub.KeyDown
        If e.KeyCode = 13 Then
            e.Handled = True
            Txt_Number_CheckID.Focus()
            Txt_Number_CheckID.SelectAll()
        ElseIf e.KeyCode = 38 Then
            e.Handled = True

            Combo_Bank_Name.Focus()
            Combo_Bank_Name.SelectAll()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            Me.Close()
        Else
            Return
        End If
    End Sub

    Private Sub Txt_Number_CheckID_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Number_CheckID.KeyDown
        If e.KeyCode = 38 Then
            e.Handled = True
            Combo_Bank_NameSub.Focus()
            Combo_Bank_NameSub.SelectAll()
        Else
            Return
        End If
    End Sub

    Private Sub Txt_Number_CheckID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Number_CheckID.KeyPress
        ' Enter is caught in KeyPress rather than KeyDown, so marking it handled stops the textbox
        ' from taking the Enter character.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
End Class
