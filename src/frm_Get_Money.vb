''' <summary>
''' Collects payment for a sale on frm_Bil_Sale_Ad, with radio buttons switching between a cash page
''' and a transfer page. In cash mode each edit of the received amount recomputes the change text
''' against the total price. Enter in the amount box and the confirm button both run Confirm_Sale,
''' which validates cash input, asks for confirmation, then saves through the sale form and closes
''' only if that save succeeds.
''' </summary>
Public Class frm_Get_Money
    Private Sub frm_Money_Cash_Tranfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon
        Radio_Cash.Checked = True
        Txt_Get_money.Focus()
        Txt_Get_money.SelectAll()
        NavigationFrame1.SelectedPage = NavigationPage1
    End Sub
    Private Sub Radio_Cash_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Cash.CheckedChanged
        If Radio_Cash.Checked = True Then
            NavigationFrame1.SelectedPage = NavigationPage1
            Txt_Get_money.Focus()
            Txt_Get_money.SelectAll()
        End If
    End Sub
    Private Sub Radio_Tranfer_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Tranfer.CheckedChanged
        If Radio_Tranfer.Checked = True Then
            NavigationFrame1.SelectedPage = NavigationPage2
        End If
    End Sub
    ''' <summary>
    ''' Returns a warning text when received is below due; otherwise the formatted change, e.g.
    ''' received 1000 and due 735.5 give change 264.5, shown as "264.50" with thousands separators.
    ''' </summary>
    Public Function CalculateChange(received As Double, due As Double) As String
        If received < due Then
            Return "เงินที่รับมาไม่พอจ่าย"
        End If

        Dim change As Double = received - due

        Dim result As String = "เงินทอน " & change.ToString("#,##0.00") & " บาท "

        Dim denominations() As Integer = {1000, 500, 100, 50, 20, 10, 5, 2, 1}

        For i As Integer = 0 To denominations.Length - 1
            Dim count As Integer = CInt(Math.Round(change) \ denominations(i))
            change = change Mod denominations(i)
        Next

        Return result
    End Function
    Private Sub Txt_Get_money_MouseClick(sender As Object, e As MouseEventArgs) Handles Txt_Get_money.MouseClick
        Txt_Get_money.SelectAll()
    End Sub
    Private Sub Txt_Get_money_TextChanged(sender As Object, e As EventArgs) Handles Txt_Get_money.TextChanged
        ' Runs on every keystroke; while either box is non-numeric the change box keeps its
        ' previous text.
        If IsNumeric(Txt_Get_money.Text) And IsNumeric(txt_Total_Price.Text) Then
            Txt_Change.Text = CalculateChange(CDbl(Txt_Get_money.Text), CDbl(txt_Total_Price.Text))
        End If
    End Sub
    Private Sub Txt_Get_money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Get_money.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True ' Prevent the beep sound
            Call Confirm_Sale()
        End If
    End Sub
    Private Sub Btn_confirm_money_Click(sender As Object, e As EventArgs) Handles Btn_confirm_money.Click
        Call Confirm_Sale()
    End Sub
    Private Sub Confirm_Sale()
        ' Only cash mode is validated; a transfer goes straight to the confirmation prompt.
        If Radio_Cash.Checked = True Then
            If Txt_Get_money.Text = "" Then
                msg_confirm("กรุณาระบุยอดเงิน !", "แจ้งเตือน")
                Txt_Get_money.Focus()
                Txt_Get_money.SelectAll()
                Exit Sub
            ElseIf Not IsNumeric(Txt_Get_money.Text) OrElse CDbl(Txt_Get_money.Text) < CDbl(txt_Total_Price.Text) Then
                msg_confirm("กรุณาระบุยอดเงินให้ถูกต้อง !", "แจ้งเตือน")
                Txt_Get_money.Focus()
                Txt_Get_money.SelectAll()
                Exit Sub
            End If
        End If
        Select Case confirm("คุณต้องการยืนยันบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
            Case vbNo : Exit Sub
        End Select
        With frm_Bil_Sale_Ad
            ' The sale form's save button caption chooses insert or update; any other caption does
            ' nothing and leaves this dialog open.
            If .btn_Save.Text = "บันทึกข้อมูล" Then
                ' Closes only when the save reports success, so a failed save keeps the payment
                ' screen open.
                If .Insert_into = True Then
                    Me.Close()
                End If
            ElseIf .btn_Save.Text = "แก้ไขข้อมูล" Then
                If .Update_Table = True Then
                    Me.Close()
                End If
            End If
        End With
    End Sub
End Class
