' Offers the next steps after a sale on frm_New_Sale: close, go on to credit-date entry, or go on
' to credit-money confirmation. Each step first needs a customer ID on the sale form, and
' otherwise opens customer selection there. Both steps then read the sale by shop ID and sale ID
' and continue only when its status is NEW. Each query is put in the shared Sql variable before
' cmd_excuteTeDataTable runs it. On load, the credit-money button is enabled from the customer in
' Lbl_Cus_ID, so that label must be filled before the form is shown.
Imports DevExpress.XtraEditors

Public Class frm_New_Sale_Confirm_Dilevery_Adcredit
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        With frm_New_Sale
            If .txt_Cus_ID.Text = "" Or .txt_Cus_ID.Text = "0" Then
                .frm_New_Sale_Select_Cus_ShowDialog()
            Else
                ' Single quotes are doubled so a value such as O'Neil stays inside the SQL
                ' literal, and the code expects the sale row to exist.
                Sql = "select * from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND SA_ID='" & .txt_SA_ID.Text.Replace("'", "''") & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                Dim statusx As String = dt.Rows(0)("SA_Status")
                If statusx = "NEW" Then
                    With frm_New_Sale_Select_Cus_DateCredit
                        Sql = "select * from tb_Customer where Cus_ID='" & frm_New_Sale.txt_Cus_ID.Text.Replace("'", "''") & "'"
                        Dim dt2 As DataTable = cmd_excuteTeDataTable()
                        Dim Credit_Data As Double = dt2.Rows(0)("Cus_Credit_Date").ToString
                        .Lbl_Cus_ID.Text = frm_New_Sale.txt_Cus_ID.Text
                        .Lbl_Cus_Name.Text = dt2.Rows(0)("Cus_Name_Last").ToString
                        .Lbl_Mouney_Cerdit.Text = frm_New_Sale.txt_Money_Chang.Text
                        .Txt_Credit_Date.Text = Credit_Data
                        .DateTimePicker1.Value = Today()
                        ' The due date is today plus the customer's credit days, so a
                        ' Cus_Credit_Date of 30 gives today plus 30 days.
                        .DateTimePicker1.Value = .DateTimePicker1.Value.AddDays(Credit_Data)

                        .Txt_Po_Number.Focus()
                        .Txt_Po_Number.SelectAll()
                        .ShowDialog()
                    End With

                End If

            End If
            ' This dialog closes on every path, including after the credit-date dialog returns.
            Me.Close()
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Credit_Money.Click
        With frm_New_Sale
            If .txt_Cus_ID.Text = "" Or .txt_Cus_ID.Text = "0" Then
                .frm_New_Sale_Select_Cus_ShowDialog()
                Me.Close()
            Else
                Sql = "select * from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND SA_ID='" & .txt_SA_ID.Text.Replace("'", "''") & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                Dim statusx As String = dt.Rows(0)("SA_Status")
                If statusx = "NEW" Then
                    frm_New_Sale_Confirm_Adcredit.ShowDialog()
                End If
            End If
        End With
    End Sub

    Private Sub frm_New_Sale_Confirm_Dilevery_Adcredit_Load(sender As Object, e As EventArgs) Handles Me.Load
        'ชี้วงเงินบัตรเครดิตลูกค้าหลัก
        Sql = "select * from tb_Customer where Cus_ID='" & Lbl_Cus_ID.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Dim creditx As Integer = CDbl(dt.Rows(0)("Cus_Credit"))
        ' Cus_Credit goes through CDbl into an Integer, so only a stored value of 1 enables the
        ' credit-money button.
        If creditx = "1" Then
            Btn_Ad_Credit_Money.Enabled = True
        Else
            Btn_Ad_Credit_Money.Enabled = False
        End If
    End Sub
End Class
