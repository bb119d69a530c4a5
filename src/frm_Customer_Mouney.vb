''' <summary>
''' Form for setting a customer's money amount. Pressing Enter in the amount box, or clicking the
''' confirm button, checks that the text is numeric and then calls ConfirmSave_Mouney. That method
''' writes the amount to tb_Customer for the ID in Txt_Cus_ID, calls the sale form's credit check
''' and closes this form. Pressing Escape in either control asks for confirmation before closing.
''' </summary>
Public Class frm_Customer_Mouney
    Private Sub Txt_Cus_Mouney_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Cus_Mouney.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marks the Enter key as handled so the text box does not process it.
            e.Handled = True

            If Txt_Cus_Mouney.Text = "" Then
                msg_error("กรุณากรอก ยอดเงิน !", "ผิดพลาด")
                Txt_Cus_Mouney.Focus()
                Exit Sub
            ElseIf Not IsNumeric(Txt_Cus_Mouney.Text) Then
                msg_error("ยอดเงิน ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
                Txt_Cus_Mouney.Focus()
                Exit Sub
            End If

            ConfirmSave_Mouney()
        End If
    End Sub

    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        ' The empty-text check in the Enter path is not repeated here, but IsNumeric rejects empty
        ' text, so an empty box is still refused.
        If Not IsNumeric(Txt_Cus_Mouney.Text) Then
            msg_error("ยอดเงิน ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
            Txt_Cus_Mouney.Focus()
            Exit Sub
        End If
        ConfirmSave_Mouney()
    End Sub
    Private Sub ConfirmSave_Mouney()
        '===================================================================================
        'บันทึกข้อมูล
        connect()
        Sql = "update tb_Customer Set Cus_Mouney=@Cus_Mouney where Cus_ID=@Cus_ID"
        ' An empty connection setting selects Cn, and any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        With cmd
            .Parameters.Clear()
            ' Both callers have already passed this text through IsNumeric before CDbl converts
            ' it.
            .Parameters.AddWithValue("Cus_Mouney", CDbl(Txt_Cus_Mouney.Text))
            .Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            ' If no row matches the ID, the method stops here, so the form stays open and the sale
            ' form is not called.
            If .ExecuteNonQuery = 0 Then Exit Sub
        End With
        frm_New_Sale.Check_Customer_Nomal_Credit()
        Me.Close()
    End Sub

    Private Sub Txt_Cus_Mouney_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Cus_Mouney.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Any answer other than No closes the form.
            If Not confirm("คุณต้องการออก ใช่หรือไม่ ?", "ยืนยัน") = Microsoft.VisualBasic.MsgBoxResult.No Then
                Me.Close()
                Exit Sub
            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub btn_Confirm_KeyDown(sender As Object, e As KeyEventArgs) Handles btn_Confirm.KeyDown
        If e.KeyCode = Keys.Escape Then
            If Not confirm("คุณต้องการออก ใช่หรือไม่ ?", "ยืนยัน") = Microsoft.VisualBasic.MsgBoxResult.No Then
                Me.Close()
                Exit Sub
            Else
                Exit Sub
            End If
        End If
    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
