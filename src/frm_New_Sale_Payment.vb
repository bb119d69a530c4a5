' Records the first payment of a sale and turns the sale into an installment plan. CalcBalance
' keeps the balance box in step with the total and the amount typed. Btn_Confirm_Click checks the
' input, gets a receipt number into ReceiptNo and asks the user to confirm before calling Confirm.
' Confirm writes the sale, installment and payment rows in one transaction. It stores the new
' payment ID in PayID, hands off to frm_New_Sale, previews the bill and closes the form.
Imports System.Data.SqlClient
Public Class frm_New_Sale_Payment

    ' ===== Auto Generated Receipt Number =====
    Dim ReceiptNo As String = ""
    ''' <summary>
    ''' Set only after the transaction commits, from the payment row's identity, and passed to the
    ''' bill preview with the sale ID.
    ''' </summary>
    Dim PayID As String = ""
    Private Sub frm_New_Sale_Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CalcBalance()
    End Sub

    ''' <summary>
    ''' Text that fails to parse counts as 0. For example, a total of 1,000 with 1,200 typed caps
    ''' paid at 1,000, rewrites the box as "1,000.00" and shows a balance of "0.00".
    ''' </summary>
    Friend Sub CalcBalance()

        Dim total As Decimal = 0
        Dim paid As Decimal = 0
        Dim balance As Decimal = 0

        ' อ่านยอดรวมทั้งหมด
        Decimal.TryParse(Txt_Total_Price_next.Text, total)

        ' อ่านยอดที่ชำระ
        Decimal.TryParse(txt_payment_amount.Text, paid)

        ' ❌ ถ้าชำระมากกว่าจำนวนเงินทั้งสิ้น → cap ให้ = ยอดรวม
        If paid > total Then
            paid = total
            ' Rewriting the box raises TextChanged and runs CalcBalance again, but on that pass
            ' paid equals total, so the text is not rewritten again.
            txt_payment_amount.Text = total.ToString("N2")
        End If

        ' คำนวณยอดคงเหลือ
        balance = total - paid

        ' ป้องกันยอดลบ (เผื่อ)
        If balance < 0 Then balance = 0

        ' แสดงผล
        txt_balance.Text = balance.ToString("N2")
    End Sub


    Private Sub txt_payment_amount_TextChanged(sender As Object, e As EventArgs) Handles txt_payment_amount.TextChanged
        CalcBalance()

    End Sub

    Private Sub txt_payment_amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_payment_amount.KeyPress
        ' Chr(13) is the Enter key. Marking it handled keeps the keystroke out of the textbox.
        If e.KeyChar = Chr(13) Then
            ' กด Enter เพื่อยืนยัน
            e.Handled = True
            ' Only moves focus, so the user still has to press the button to confirm.
            Btn_Confirm.Focus()
        End If
    End Sub

    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        ' IsNumeric accepts the "N2" text CalcBalance writes, such as "1,000.00", so a capped
        ' amount passes.
        If Not IsNumeric(txt_payment_amount.Text) Then
            M_cn.msg_error("กรุณาระบุยอดชำระเป็นตัวเลข !", "ผิดพลาด")
            Exit Sub
        End If
        If CDbl(txt_payment_amount.Text) < 0 Then
            M_cn.msg_confirm("กรุณาระบุยอดชำระให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Due day must be numeric because Confirm converts it straight to an Integer.
        If Not IsNumeric(Combo_Due_Day.Text) Then
            M_cn.msg_error("กรุณาระบุวันครบกำหนดเป็นตัวเลข !", "ผิดพลาด")
            Exit Sub
        End If

        ' ===== Generate Receipt No =====
        ReceiptNo = M_payment.AutoNumber_ReceiptNo()

        ' An empty result from AutoNumber_ReceiptNo is treated as failure to number the receipt.
        If ReceiptNo = "" Then
            M_cn.msg_confirm("ไม่สามารถสร้าเลขที่ใบชำระได้", "แจ้งเตือน")
            Exit Sub
        End If
        If MsgBox("คุณยืนยันการขายสินค้า ใช่หรือไม่ ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันการขาย") = MsgBoxResult.No Then
            Exit Sub
        End If
        Confirm()
    End Sub

    Private Sub Confirm()
        Dim PayDate As String = M_gn.GetdateStart(DateTimePicker1.Value)
        ' Converts the combo text implicitly; the numeric check in Btn_Confirm_Click runs first.
        Dim DueDay As Integer = Combo_Due_Day.Text

        M_cn.Sql = "Update tb_Sale Set SA_Pay_Date=@SA_Pay_Date where SA_ID=@SA_ID"
        ' An empty setting selects Cn, any other value Cn2. The same choice is repeated for the
        ' transaction so every statement goes to the same connection.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If

        M_cn.cmd.Parameters.Clear()
        M_cn.cmd.Parameters.AddWithValue("SA_Pay_Date", PayDate)
        M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)

        ' Zero rows means no sale matches txt_SA_ID, so no installment is created.
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("อัพเดท ข้อมูล SA_Pay_Date ไม่สำเร็จ !", "ผิดพลาด")
        Else

            ' ---------- Start SQL Transaction ----------
            Dim tran As SqlTransaction

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                tran = M_cn.Cn.BeginTransaction()
                ' A fresh command is built so it can be bound to the transaction before any
                ' statement runs inside it.
                M_cn.cmd = New SqlCommand()
                M_cn.cmd.Connection = M_cn.Cn
            Else
                tran = M_cn.Cn2.BeginTransaction()
                M_cn.cmd = New SqlCommand()
                M_cn.cmd.Connection = M_cn.Cn2
            End If

            M_cn.cmd.Transaction = tran

            Dim InstallID As Integer
            Dim PayIDD As Integer

            Try
                ' ------------------- Update Sale --------------
                M_cn.cmd.CommandText =
                   "Update tb_Sale Set SA_Pay_Date=@SA_Pay_Date, SA_Status=@SA_Status where SA_ID=@SA_ID"
                ' The same command object is reused for each statement, so its parameters are
                ' cleared each time.
                M_cn.cmd.Parameters.Clear()
                M_cn.cmd.Parameters.AddWithValue("@SA_Pay_Date", PayDate)
                M_cn.cmd.Parameters.AddWithValue("@SA_Status", "INSTALLMENT")
                M_cn.cmd.Parameters.AddWithValue("@SA_ID", txt_SA_ID.Text)
                M_cn.cmd.ExecuteNonQuery()

                ' ------------------- Insert Installment -------------------
                M_cn.cmd.CommandText =
                   "INSERT INTO tb_Sale_Installment
                 (SA_ID, Cus_ID, SA_Total, Due_Day,
                  First_Pay_Date, Last_Pay_Date, Install_Status)
                 VALUES
                 (@SA_ID2, @Cus_ID, @SA_Total,
                  @Due_Day, @First_Pay_Date, @Last_Pay_Date, 'INSTALLMENT');
                 SELECT SCOPE_IDENTITY();"
                M_cn.cmd.Parameters.Clear()
                M_cn.cmd.Parameters.AddWithValue("@SA_ID2", txt_SA_ID.Text)
                M_cn.cmd.Parameters.AddWithValue("@Cus_ID", txt_cus_id.Text)
                M_cn.cmd.Parameters.AddWithValue("@SA_Total", CDbl(Txt_Total_Price_next.Text))
                M_cn.cmd.Parameters.AddWithValue("@Due_Day", DueDay)
                M_cn.cmd.Parameters.AddWithValue("@First_Pay_Date", PayDate)
                M_cn.cmd.Parameters.AddWithValue("@Last_Pay_Date", PayDate)
                ' SCOPE_IDENTITY returns the new installment's ID, which becomes Install_ID on the
                ' payment row.
                InstallID = Convert.ToInt32(M_cn.cmd.ExecuteScalar())

                ' ------------------- Insert Payment -------------------
                M_cn.cmd.CommandText =
                   "INSERT INTO tb_Sale_Installment_Payment
             (Install_ID, Pay_Date, Pay_Amount, Receipt_No, Remark, Paid_Total, Balance_amount, username)
             VALUES
             (@Install_ID, @Pay_Date, @Pay_Amount, @Receipt_No, @Remark, @Paid_Total, @Balance_amount, @username)
            SELECT SCOPE_IDENTITY();"
                M_cn.cmd.Parameters.Clear()
                M_cn.cmd.Parameters.AddWithValue("@Install_ID", InstallID)
                M_cn.cmd.Parameters.AddWithValue("@Pay_Date", PayDate)
                M_cn.cmd.Parameters.AddWithValue("@Pay_Amount", CDbl(txt_payment_amount.Text))
                M_cn.cmd.Parameters.AddWithValue("@Receipt_No", ReceiptNo)
                M_cn.cmd.Parameters.AddWithValue("@Remark", txt_remark.Text)
                ' Paid_Total equals this payment because it is the only payment on the new
                ' installment.
                M_cn.cmd.Parameters.AddWithValue("@Paid_Total", CDbl(txt_payment_amount.Text))
                M_cn.cmd.Parameters.AddWithValue("@Balance_amount", CDbl(txt_balance.Text))
                M_cn.cmd.Parameters.AddWithValue("@username", Frm_main.StatusLabel_Username.Text)
                PayIDD = Convert.ToInt32(M_cn.cmd.ExecuteScalar())

                ' PayID is assigned after the commit, so it holds a value only when all three
                ' statements succeed.
                tran.Commit()
                PayID = PayIDD
            Catch ex As Exception
                ' Rolling back undoes the status update and both inserts. The SA_Pay_Date update
                ' made before the transaction stays in place.
                tran.Rollback()
                M_cn.msg_error("เกิดข้อผิดพลาด: " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try

            ' Reached only after a successful commit, with the document title passed to the sale
            ' form.
            frm_New_Sale.Confirm_sale_full("ใบส่งของ/ใบแจ้งหนี้")

            Dim PP As New M_payment.PrinterServiceBill
            ' The bill is previewed by sale ID and by the payment ID from the insert.
            PP.Preview(txt_SA_ID.Text, PayID)

            Me.Close()
            ' -----------------------------------------------

        End If
    End Sub

End Class
