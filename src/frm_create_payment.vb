' Records a payment against a sale's installment plan, or edits an existing payment, and then
' prints the bill. The caller fills InstallID, PaidTotal and, for edits, PayID before showing the
' form. CalcBalance keeps the balance box in step with the typed amount. Btn_Confirm_Click
' validates the input and picks Confirm_create or Confirm_edit from the button caption. Each of
' these stamps the sale's pay date, runs the installment and payment writes in one transaction,
' refreshes frm_payment_list, previews the bill and closes the form.
Imports DevExpress.XtraEditors
Public Class frm_create_payment
    Public InstallID As String
    Public PayID As String
    Public PaidTotal As String
    ''' <summary>
    ''' Filled by Btn_Confirm_Click before either confirm path runs, but only Confirm_create writes
    ''' it to the database.
    ''' </summary>
    Private ReceiptNo As String = ""

    Private Sub create_payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CalcBalance()
    End Sub
    ''' <summary>
    ''' Clears the caller-supplied keys so a reused form instance does not carry a previous
    ''' installment or payment into the next use.
    ''' </summary>
    Private Sub create_payment_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        InstallID = ""
        PayID = ""
        PaidTotal = ""
    End Sub
    ''' <summary>
    ''' Derives the remaining balance from the total due and the typed payment, and caps the payment
    ''' at the total. Example: a total of 1500 and a typed 400 give 1,100.00, while a typed 2000 is
    ''' rewritten to 1,500.00 and gives 0.00.
    ''' </summary>
    Friend Sub CalcBalance()
        Dim totalBalance As Decimal = 0
        Dim paid As Decimal = 0
        Dim balance As Decimal = 0

        ' A failed parse leaves the value at 0, so empty or non-numeric text counts as zero here;
        ' Btn_Confirm_Click rejects such amounts later.
        Decimal.TryParse(Txt_Total_Balance_amount.Text, totalBalance)
        Decimal.TryParse(txt_payment_amount.Text, paid)

        If paid > totalBalance Then
            paid = totalBalance
            ' Rewriting the text raises TextChanged and re-enters this method once; on that pass
            ' paid equals the total, so it does not loop.
            txt_payment_amount.Text = totalBalance.ToString("N2")
        End If

        balance = totalBalance - paid
        ' Only reachable when the total itself is negative, since the clamp above keeps paid at or
        ' below the total.
        If balance < 0 Then balance = 0

        txt_balance.Text = balance.ToString("N2")
    End Sub

    Private Sub txt_payment_amount_TextChanged(sender As Object, e As EventArgs) Handles txt_payment_amount.TextChanged
        CalcBalance()
    End Sub

    Private Sub txt_payment_amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_payment_amount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled stops the Enter character from being processed by the box,
            ' and focus moves on so the next Enter can press Confirm.
            e.Handled = True
            Btn_Confirm.Focus()
        End If
    End Sub

    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        If Not IsNumeric(txt_payment_amount.Text) Then
            M_cn.msg_error("กรุณาระบุยอดชำระเป็นตัวเลข !", "ผิดพลาด")
            Exit Sub
        End If
        If Not IsNumeric(Combo_Due_Day.Text) Then
            M_cn.msg_error("กรุณาระบุวันครบกำหนดเป็นตัวเลข !", "ผิดพลาด")
            Exit Sub
        End If

        ' The receipt number is taken before the balance and mode checks, so an edit or a later
        ' rejection still calls the generator.
        ReceiptNo = M_payment.AutoNumber_ReceiptNo()
        If ReceiptNo = "" Then
            M_cn.msg_confirm("ไม่สามารถสร้าเลขที่ใบชำระได้", "แจ้งเตือน")
            Exit Sub
        End If

        ' These text-versus-number comparisons rely on implicit conversion; the IsNumeric check
        ' above guarantees the payment text converts.
        If Txt_Total_Balance_amount.Text <= 0 Then
            M_cn.msg_confirm("ลูกค้าชำระครบแล้วไม่สามารถรับชชำระได้ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The button caption decides the mode: the create caption leads to a new payment, and any
        ' other caption is treated as an edit of PayID.
        If Btn_Confirm.Text = "ยืนยันการรับชำระ" Then
            If txt_payment_amount.Text <= 0 Then
                M_cn.msg_confirm("กรุณาระบุยอดชำระให้ถูกต้อง !", "แจ้งเตือน")
                Exit Sub
            End If
            'เช็ค กดยืนยันอีกครั้ง
            Dim intResult As Integer
            intResult = MsgBox("คุณยืนยันการรับชำระ ใช่หรือไม่ ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันรับชำระ")
            If intResult = vbNo Then
                Exit Sub
            End If
            Confirm_create()
        Else
            If PayID = "" Then
                M_cn.msg_confirm("ไม่พบเลขที่ชำระ!", "แจ้งเตือน")
                Exit Sub
            End If
            ' Edits accept a zero amount, unlike creation, which requires a positive one.
            If txt_payment_amount.Text < 0 Then
                M_cn.msg_confirm("กรุณาระบุยอดชำระให้ถูกต้อง !", "แจ้งเตือน")
                Exit Sub
            End If
            'เช็ค กดยืนยันอีกครั้ง
            Dim intResult As Integer
            intResult = MsgBox("คุณยืนยันการแก้ไขรับชำระ ใช่หรือไม่ ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันแก้ไขรับชำระ")
            If intResult = vbNo Then
                Exit Sub
            End If
            Confirm_edit()
        End If
    End Sub

    Private Sub Confirm_create()
        ' Both the pay date text and the due day come from the controls; the due day converts
        ' implicitly after IsNumeric passed in the click handler.
        Dim Day_str As String = M_gn.GetdateStart(DateTimePicker1.Value)
        Dim DueDay As Integer = Combo_Due_Day.Text

        ' --- UPDATE SALE ---
        M_cn.Sql = "Update tb_Sale Set SA_Pay_Date=@SA_Pay_Date where SA_ID=@SA_ID"
        ' An empty setting selects the primary connection Cn and any other value selects Cn2; the
        ' transaction below must use the same connection.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If
        M_cn.cmd.Parameters.Clear()
        M_cn.cmd.Parameters.AddWithValue("SA_Pay_Date", Day_str)
        M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        ' Zero affected rows means no sale matches txt_SA_ID, so nothing else is written. This
        ' update runs outside the transaction and is not undone by a later rollback.
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("อัพเดท ข้อมูล SA_Pay_Date ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If

        ' --- ใช้ Transaction ---
        Dim trans As SqlClient.SqlTransaction
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            trans = M_cn.Cn.BeginTransaction()
            M_cn.cmd = New SqlClient.SqlCommand
            M_cn.cmd.Connection = M_cn.Cn
        Else
            trans = M_cn.Cn2.BeginTransaction()
            M_cn.cmd = New SqlClient.SqlCommand
            M_cn.cmd.Connection = M_cn.Cn2
        End If
        M_cn.cmd.Transaction = trans

        Try
            ' --- UPDATE Installment ---
            M_cn.cmd.CommandText =
            "
                UPDATE tb_Sale_Installment
                SET 
                    SA_Total = @SA_Total,
                    Due_Day = @Due_Day,
                    Last_Pay_Date = @Last_Pay_Date,
                    Install_Status = 'INSTALLMENT'
                WHERE Install_ID = @Install_ID;
            "
            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("@Install_ID", InstallID)
            ' SA_Total stores the balance shown before this payment, not the balance after it.
            M_cn.cmd.Parameters.AddWithValue("@SA_Total", CDbl(Txt_Total_Balance_amount.Text))
            M_cn.cmd.Parameters.AddWithValue("@Due_Day", DueDay)
            M_cn.cmd.Parameters.AddWithValue("@Last_Pay_Date", Day_str)
            M_cn.cmd.ExecuteNonQuery()

            ' --- INSERT Payment ---
            M_cn.cmd.CommandText = "INSERT INTO tb_Sale_Installment_Payment
             (Install_ID, Pay_Date, Pay_Amount, Receipt_No, Remark, Paid_Total, Balance_amount, username)
             VALUES
             (@Install_ID, @Pay_Date, @Pay_Amount, @Receipt_No, @Remark, @Paid_Total, @Balance_amount, @username)
            SELECT SCOPE_IDENTITY();"
            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("@Install_ID", InstallID)
            M_cn.cmd.Parameters.AddWithValue("@Pay_Date", Day_str)
            M_cn.cmd.Parameters.AddWithValue("@Pay_Amount", CDbl(txt_payment_amount.Text))
            M_cn.cmd.Parameters.AddWithValue("@Receipt_No", ReceiptNo)
            M_cn.cmd.Parameters.AddWithValue("@Remark", txt_remark.Text)
            ' Paid_Total is cumulative: a previous PaidTotal of 2000 plus a payment of 500 stores
            ' 2500.
            M_cn.cmd.Parameters.AddWithValue("@Paid_Total", CDbl(txt_payment_amount.Text) + CDbl(PaidTotal))
            M_cn.cmd.Parameters.AddWithValue("@Balance_amount", CDbl(txt_balance.Text))
            M_cn.cmd.Parameters.AddWithValue("@username", Frm_main.StatusLabel_Username.Text)
            ' SCOPE_IDENTITY after the insert returns the new payment's identity, which becomes
            ' PayID once the transaction commits.
            Dim PaymentID As Integer = Convert.ToInt32(M_cn.cmd.ExecuteScalar())
            ' A zero balance means the sale is fully paid, so its status becomes RECEIPET inside
            ' the same transaction.
            If txt_balance.Text <= 0 Then
                M_cn.cmd.CommandText = "Update tb_Sale Set SA_Pay_Date=@SA_Pay_Date, SA_Status=@SA_Status where SA_ID=@SA_ID"
                M_cn.cmd.Parameters.Clear()
                M_cn.cmd.Parameters.AddWithValue("@SA_Pay_Date", Day_str)
                M_cn.cmd.Parameters.AddWithValue("@SA_Status", "RECEIPET")
                M_cn.cmd.Parameters.AddWithValue("@SA_ID", txt_SA_ID.Text)
                M_cn.cmd.ExecuteNonQuery()
            End If
            trans.Commit()
            PayID = PaymentID
        Catch ex As Exception
            ' Any failure undoes the installment update, the payment insert and the status change
            ' together, and leaves the form open for another try.
            trans.Rollback()
            M_cn.msg_error("เกิดข้อผิดพลาด: " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        frm_payment_list.Filter_Date()
        frm_payment_list.get_bill_payment()
        M_cn.msg_ok("บันทึกข้อมูลการรับชำระสำเร็จ", "สำเร็จ")
        Dim printer As New M_payment.PrinterServiceBill
        printer.Preview(txt_SA_ID.Text, PayID)

        ' Reads the committed status back so the A4 sale receipt is offered only when this payment
        ' settled the sale; the quote doubling keeps the ID literal intact.
        M_cn.Sql = $"SELECT SA_Status FROM tb_Sale WHERE SA_ID='" & txt_SA_ID.Text.Replace("'", "''") & "'"
        Dim dtt As DataTable = M_cn.cmd_excuteTeDataTable
        ' A row is expected because the first update already matched this SA_ID.
        Dim SA_Status As String = dtt.Rows(0)("SA_Status").ToString()
        If SA_Status = "RECEIPET" Then
            Dim PrintSale As New M_sale.PrinterSaleReceiptA4
            PrintSale.Preview(txt_SA_ID.Text, "")
        End If
        ' Closing runs FormClosing, which clears InstallID, PayID and PaidTotal.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Follows the same steps as Confirm_create, but updates the payment row identified by PayID
    ''' instead of inserting one, and leaves Receipt_No unchanged.
    ''' </summary>
    Private Sub Confirm_edit()
        Dim Day_str As String = M_gn.GetdateStart(DateTimePicker1.Value)
        Dim DueDay As Integer = Combo_Due_Day.Text

        ' --- UPDATE SALE ---
        M_cn.Sql = "Update tb_Sale Set SA_Pay_Date=@SA_Pay_Date where SA_ID=@SA_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If
        M_cn.cmd.Parameters.Clear()
        M_cn.cmd.Parameters.AddWithValue("SA_Pay_Date", Day_str)
        M_cn.cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("อัพเดท ข้อมูล SA_Pay_Date ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If

        ' --- ใช้ Transaction ---
        Dim trans As SqlClient.SqlTransaction
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            trans = M_cn.Cn.BeginTransaction()
            M_cn.cmd = New SqlClient.SqlCommand
            M_cn.cmd.Connection = M_cn.Cn
        Else
            trans = M_cn.Cn2.BeginTransaction()
            M_cn.cmd = New SqlClient.SqlCommand
            M_cn.cmd.Connection = M_cn.Cn2
        End If
        M_cn.cmd.Transaction = trans

        Try
            ' --- UPDATE Installment ---
            M_cn.cmd.CommandText =
            "
                UPDATE tb_Sale_Installment
                SET 
                    SA_Total = @SA_Total,
                    Due_Day = @Due_Day,
                    Last_Pay_Date = @Last_Pay_Date,
                    Install_Status = 'INSTALLMENT'
                WHERE Install_ID = @Install_ID;
            "
            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("@Install_ID", InstallID)
            M_cn.cmd.Parameters.AddWithValue("@SA_Total", CDbl(Txt_Total_Balance_amount.Text))
            M_cn.cmd.Parameters.AddWithValue("@Due_Day", DueDay)
            M_cn.cmd.Parameters.AddWithValue("@Last_Pay_Date", Day_str)
            M_cn.cmd.ExecuteNonQuery()

            ' --- UPDATE Payment ---
            M_cn.cmd.CommandText = "UPDATE tb_Sale_Installment_Payment SET
             Pay_Date=@Pay_Date, Pay_Amount=@Pay_Amount, Remark=@Remark, Paid_Total=@Paid_Total, 
             Balance_amount=@Balance_amount, username=@username, updat_last=getdate() WHERE Pay_ID=@Pay_ID"
            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("@Pay_Date", Day_str)
            M_cn.cmd.Parameters.AddWithValue("@Pay_Amount", CDbl(txt_payment_amount.Text))
            M_cn.cmd.Parameters.AddWithValue("@Remark", txt_remark.Text)
            ' PaidTotal is added to the edited amount, so the caller must pass the total paid
            ' before this payment for the stored figure to stay cumulative.
            M_cn.cmd.Parameters.AddWithValue("@Paid_Total", CDbl(txt_payment_amount.Text) + CDbl(PaidTotal))
            M_cn.cmd.Parameters.AddWithValue("@Balance_amount", CDbl(txt_balance.Text))
            M_cn.cmd.Parameters.AddWithValue("@username", Frm_main.StatusLabel_Username.Text)
            M_cn.cmd.Parameters.AddWithValue("@Pay_ID", PayID)
            ' The payment row also gets a server-side timestamp through getdate().
            M_cn.cmd.ExecuteNonQuery()
            M_cn.cmd.CommandText = "Update tb_Sale Set SA_Pay_Date=@SA_Pay_Date, SA_Status=@SA_Status where SA_ID=@SA_ID"
            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("@SA_Pay_Date", Day_str)
            ' Unlike creation, the status is always written, so an edit that leaves a balance
            ' above zero sets the sale back to INSTALLMENT.
            If txt_balance.Text <= 0 Then
                M_cn.cmd.Parameters.AddWithValue("@SA_Status", "RECEIPET")
            Else
                M_cn.cmd.Parameters.AddWithValue("@SA_Status", "INSTALLMENT")
            End If
            M_cn.cmd.Parameters.AddWithValue("@SA_ID", txt_SA_ID.Text)
            M_cn.cmd.ExecuteNonQuery()
            trans.Commit()
        Catch ex As Exception
            trans.Rollback()
            M_cn.msg_error("เกิดข้อผิดพลาด: " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        frm_payment_list.Filter_Date()
        frm_payment_list.get_bill_payment()
        M_cn.msg_ok("แก้ไขข้อมูลการรับชำระสำเร็จ", "สำเร็จ")
        Dim printer As New M_payment.PrinterServiceBill
        ' PayID already holds the edited payment's ID, so the same bill is previewed again with
        ' the new values.
        printer.Preview(txt_SA_ID.Text, PayID)

        M_cn.Sql = $"SELECT SA_Status FROM tb_Sale WHERE SA_ID='" & txt_SA_ID.Text.Replace("'", "''") & "'"
        Dim dtt As DataTable = M_cn.cmd_excuteTeDataTable
        Dim SA_Status As String = dtt.Rows(0)("SA_Status").ToString()
        If SA_Status = "RECEIPET" Then
            Dim PrintSale As New M_sale.PrinterSaleReceiptA4
            PrintSale.Preview(txt_SA_ID.Text, "")
        End If
        ' Closing clears the caller-supplied fields through FormClosing, as after a new payment.
        Me.Close()
    End Sub

End Class
