' Moves credit from a customer card looked up here to the customer already chosen on frm_New_Sale.
' Pressing Enter in the ID box finds the card by ID or phone and keeps its balance in Mouney_Card.
' The Save button, or Enter in the pay box, runs ConfirmSave_Mouney. That method checks the amount
' against Mouney_Card, asks for confirmation and lowers the card's Cus_Mouney inside a
' transaction. Update_Cus_Credit_Adcredit then raises the sale customer's balance in the same
' transaction, commits it and refreshes the sale form. The methods share the module-level Sql, cmd
' and connection objects, so each step overwrites the previous command.
Imports System.Data.SqlClient
Public Class frm_New_Sale_Confirm_Adcredit
    ''' <summary>
    ''' Card balance as read at lookup; ConfirmSave_Mouney treats it as the limit and derives the
    ''' new balance from it, e.g. 1,000 - 400 = 600.
    ''' </summary>
    Private Mouney_Card As Double


    Private Sub txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_ID.KeyPress

        ' Chr(13) is Enter; marking it handled stops the key from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            ' Doubling single quotes keeps the key inside the quoted SQL literal; the one key is
            ' tried as both ID and phone.
            Dim Cus_Key As String = Replace(txt_Cus_ID.Text, "'", "''")
            Sql = "select count (*) from tb_Customer where Cus_ID='" & Cus_Key & "' OR Cus_Phone='" & Cus_Key & "'"
            ' With no match nothing happens: no message, and the typed text stays.
            If cmd_excuteScalar() > 0 Then
                Sql = "select * from tb_Customer where Cus_ID='" & Cus_Key & "' OR Cus_Phone='" & Cus_Key & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Only the first matching row is used, and the box is rewritten with its Cus_ID,
                ' so later updates key by ID even when a phone number was typed.
                txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
                txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString
                Dim Cus_Credit As Integer = dt.Rows(0)("Cus_Credit")
                ' Only Cus_Credit = 1 is a credit customer; loading the balance into both boxes
                ' makes the default amount the whole balance.
                If Cus_Credit = 1 Then
                    Mouney_Card = CDbl(dt.Rows(0)("Cus_Mouney"))
                    txt_Mouney_Credit.Text = CDbl(dt.Rows(0)("Cus_Mouney")).ToString("#,##0.00")
                    txt_Mouney_Credit_Pay.Text = CDbl(dt.Rows(0)("Cus_Mouney")).ToString("#,##0.00")
                    txt_Mouney_Credit.Select()
                Else
                    msg_confirm("ไม่ใช่ลูกค้าเครดิต !", "แจ้งเตือน")
                    txt_Cus_ID.Text = ""
                End If
            End If
        End If


    End Sub

    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click

        ConfirmSave_Mouney()

    End Sub

    Private Sub txt_Mouney_Credit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Mouney_Credit.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' Copies the amount into the pay box, which ConfirmSave_Mouney reads as the amount to
            ' use.
            txt_Mouney_Credit_Pay.Text = txt_Mouney_Credit.Text
            txt_Mouney_Credit_Pay.Focus()
            txt_Mouney_Credit_Pay.SelectAll()
        End If
    End Sub
    Private Sub ConfirmSave_Mouney()
        ' An amount equal to the balance passes and leaves 0; CDbl throws on empty or non-numeric
        ' text.
        If CDbl(txt_Mouney_Credit_Pay.Text) > Mouney_Card Then
            msg_confirm("ยอดเงินที่ใช้เกินวงเงินคงเหลือ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The remaining balance is shown here and later sent as the parameter text for Cus_Mouney.
        txt_Mouney_Credit.Text = Mouney_Card - CDbl(txt_Mouney_Credit_Pay.Text)
        If confirm("ระบบจะทำการอัพเดท ยอดวงเงินลูกค้า  " & txt_Cus_Name.Text & " เป็นวงเงิน " & txt_Mouney_Credit.Text & "  บาท แล้วจะนำยอดเงิน " & txt_Mouney_Credit_Pay.Text & " ไปใช้งาน  คุณต้องการดำเนินการต่อ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        connect()
        Sql = "update tb_Customer Set Cus_Mouney=@Cus_Mouney where Cus_ID=@Cus_ID"
        ' An empty setting selects Cn, anything else Cn2; Update_Cus_Credit_Adcredit repeats this
        ' choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        ' The card and the sale customer are updated in one transaction; closing the connection
        ' on a failure rolls back the card update too.
        Dim tran As SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Cus_Mouney", txt_Mouney_Credit.Text)
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)

        ' No row with that Cus_ID leaves the transaction uncommitted and exits without a message.
        If cmd.ExecuteNonQuery = 0 Then
            CloseConnect()
            Exit Sub
        End If

        Try
            Update_Cus_Credit_Adcredit(tran)
        Catch ex As Exception
            CloseConnect()
            msg_error("Update_tb_Customer อับเดทบัตรลูกค้าใบที่ 2 ไม่สำเร็จ " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Adds the amount used to the balance of the customer on frm_New_Sale, not the card looked up
    ''' here: 200 + 400 = 600. Runs in the card update's transaction tran and commits it; when the
    ''' update matches no row the connection is closed, which rolls back the card too.
    ''' </summary>
    Private Sub Update_Cus_Credit_Adcredit(tran As SqlTransaction)
        '----------------ยอดหลัก--------------------
        Sql = "select * from tb_Customer where Cus_ID='" & Replace(frm_New_Sale.txt_Cus_ID.Text, "'", "''") & "'"
        Dim dt As New DataTable
        ' The adapter's command carries tran, so this read joins the open transaction; Rows(0)
        ' needs the sale customer to exist.
        Call New SqlDataAdapter(New SqlCommand(Sql, tran.Connection, tran)).Fill(dt)
        Dim Mouney_ol As Double = dt.Rows(0)("Cus_Mouney")


        '--------------3.ยอดเบิกมาใส่บัตรหลัก
        Dim Mouney_add As Double = txt_Mouney_Credit_Pay.Text
        '--------------4.บวกยอดเบิกเข้าบัตรหลัก
        Dim Mouney_New As Double = Mouney_ol + Mouney_add
        '--------------5.เอาบวกแล้ว--->Update_Cus_Credit
        Sql = "update tb_Customer set Cus_Mouney=@Cus_Mouney where Cus_ID=@Cus_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Cus_Mouney", Mouney_New)
        cmd.Parameters.AddWithValue("Cus_ID", frm_New_Sale.txt_Cus_ID.Text)
        If cmd.ExecuteNonQuery = 0 Then
            CloseConnect()
            msg_error("Update_tb_Customer อับเดทบัตรลูกค้าใบที่ 2 ไม่สำเร็จ", "ผิดพลาด")
        Else
            ' After the commit, this form closes, frm_New_Sale reloads its customer credit and the
            ' delivery form is closed.
            tran.Commit()
            ' The card's balance is kept only once both updates are committed.
            Mouney_Card = CDbl(txt_Mouney_Credit.Text)
            Me.Close()
            frm_New_Sale.Check_Customer_Nomal_Credit()
            frm_New_Sale_Confirm_Dilevery_Adcredit.Close()
        End If
    End Sub
    Private Sub txt_Mouney_Credit_Pay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Mouney_Credit_Pay.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' Recomputes the remaining balance from Mouney_Card, then saves straight away without
            ' the button.
            Dim Mouney_all As Double = Mouney_Card
            txt_Mouney_Credit.Text = Mouney_all - txt_Mouney_Credit_Pay.Text
            ConfirmSave_Mouney()
            btn_Ad_Save.Focus()
        End If
    End Sub

    Private Sub txt_Mouney_Credit_Click(sender As Object, e As EventArgs) Handles txt_Mouney_Credit.Click
        txt_Mouney_Credit.SelectAll()
    End Sub

    Private Sub txt_Mouney_Credit_Pay_Click(sender As Object, e As EventArgs) Handles txt_Mouney_Credit_Pay.Click
        txt_Mouney_Credit_Pay.SelectAll()
    End Sub

    Private Sub frm_New_Sale_Confirm_Adcredit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Returns focus to the ID box as the form closes.
        txt_Cus_ID.Focus()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        ' Clears the lookup and puts the amounts back to 0 for a new search.
        txt_Cus_ID.Text = ""
        txt_Cus_Name.Clear()

        txt_Mouney_Credit.Text = "0"
        txt_Mouney_Credit_Pay.Text = "0"
        txt_Cus_ID.Focus()
    End Sub
End Class
