' Records a repayment against a loan contract and shows the contract's loan figures and creditor
' details alongside it. The contract is loaded by get_data_loan and the creditor by get_creditor,
' and both end with the form's figures being recalculated through Calculate_Loan, which reads the
' on-screen rate, term and mode and passes them to CalculateLoan. While the amount is typed, the
' remaining balance is worked out from the balance_amount field. The confirm button validates
' input and then either inserts a new payment or updates an existing one. After a successful save,
' check_balance_updatestatus sets the contract's status to OPEN or CLOSE, visible list forms are
' refreshed, and the bill preview is shown.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Telerik.Reporting

Public Class frm_Loan_paid

    ''' <summary>
    ''' Key of the payment being edited; Update_loan_type uses it in its WHERE clause.
    ''' Insert_loan_type does not set it.
    ''' </summary>
    Public payment_id As String
    ''' <summary>
    ''' Contract the payment belongs to; it keys the contract query, the insert and the status
    ''' update. It is cleared when the form closes.
    ''' </summary>
    Public contract_id As String
    Public creditor_id As String
    ''' <summary>
    ''' Outstanding amount before this payment, supplied from outside the form; Calculate_balance
    ''' subtracts the typed amount from it.
    ''' </summary>
    Public balance_amount As Double = 0

    ''' <summary>
    ''' Recalculates from whatever the controls hold at load time; with an empty term,
    ''' GetTotalMonths returns 0 and the calculation exits without changing the totals.
    ''' </summary>
    Private Sub frm_Loan_paid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Calculate_Loan()
    End Sub
    ''' <summary>
    ''' Resets the fields and ids so that values from this session are not carried into the next
    ''' load. balance_amount is not reset here.
    ''' </summary>
    Private Sub frm_Loan_paid_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_Text()
        payment_id = ""
        contract_id = ""
        creditor_id = ""
    End Sub
    ''' <summary>
    ''' Expects contract_id to match an existing contract, because every read uses dt.Rows(0) and an
    ''' empty result throws. Single quotes are doubled before the id is placed into the SQL text.
    ''' </summary>
    Friend Sub get_data_loan()
        Dim qry As String = "lc.contract_id = '" & Replace(contract_id, "'", "''") & "'"
        Sql = $"SELECT 
	            lc.contract_id, 
	            lc.contract_no, 
	            lc.creditor_id, 
	            lc.loan_type_id, 
	            lc.contract_date, 
	            lc.loan_amount, 
	            lc.interest_rate,
                lc.Interest_type,
	            lc.year_count, 
	            lc.Interest_Amount, 
	            lc.total_amount, 
	            lc.referen_no, 
	            lc.remark, 
				lc.book_id,
				bk.Book_Name,
	            lt.loan_type_code, 
	            lt.loan_type_name, 
	            ld.creditor_code, 
	            ld.creditor_name
            FROM dbo.tbl_loan_contract AS lc 
            LEFT OUTER JOIN dbo.tbl_loan_type AS lt ON lc.loan_type_id = lt.loan_type_id 
            LEFT OUTER JOIN dbo.tbl_loan_creditor AS ld ON lc.creditor_id = ld.creditor_id
			LEFT OUTER JOIN dbo.TB_Book_Bank AS bk ON lc.book_id = bk.book_id
            WHERE {qry}"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        txt_contract_no.Text = dt.Rows(0)("contract_no").ToString 'เลขที่สัญญา
        txt_contract_no_view.Text = dt.Rows(0)("contract_no").ToString '2
        DateTimePicker1_start.Value = dt.Rows(0)("contract_date").ToString  'วันที่เริ่มกู้ยืม
        ' Replaces creditor_id with the contract's creditor, so a later get_creditor call loads
        ' the matching creditor.
        creditor_id = dt.Rows(0)("creditor_id").ToString     'หา creditor
        txt_creditor_code.Text = dt.Rows(0)("creditor_code").ToString       'รหัสเจ้าหนี้
        txt_creditor_name.Text = dt.Rows(0)("creditor_name").ToString       'ชื่อเจ้าหนี้
        txt_type_code.Text = dt.Rows(0)("loan_type_code").ToString          'รหัสประเภท
        txt_type_name.Text = dt.Rows(0)("loan_type_name").ToString          'ชื่อประเภท
        Dim InterestType As String = dt.Rows(0)("Interest_type").ToString
        ' Any value other than exactly "Flat" selects the reducing-balance option.
        If InterestType = "Flat" Then
            Radio_Flat.Checked = True
            Radio_Reducing.Checked = False
        Else
            Radio_Flat.Checked = False
            Radio_Reducing.Checked = True
        End If
        ' Both options are locked so the interest method always follows the stored contract.
        Radio_Flat.Enabled = False
        Radio_Reducing.Enabled = False
        Combo_interest_rate.Text = dt.Rows(0)("interest_rate").ToString & " %" 'ดอกเบี้ย
        ' CDbl throws if the stored amount is NULL. Amounts are shown with thousands separators,
        ' which Decimal.TryParse in Calculate_Loan accepts.
        Txt_Loan_Amount.Text = (CDbl(dt.Rows(0)("loan_amount"))).ToString("#,##0.00")     'จำนวนเงินกู้'
        Txt_Interest_Amount.Text = (CDbl(dt.Rows(0)("Interest_Amount"))).ToString("#,##0.00")      'เงินดอกเบี้ย'
        Combo_Countvalue.Text = dt.Rows(0)("year_count").ToString           'ระยะเวลา
        Txt_Total_Amount.Text = (CDbl(dt.Rows(0)("total_amount"))).ToString("#,##0.00")        'เงินกู้+ดอกเบี้ย
        txt_referen_no.Text = dt.Rows(0)("referen_no").ToString            'เลขที่ยอ้างอิง
        txt_contract_remark.Text = dt.Rows(0)("remark").ToString        'หมายเหตุ
    End Sub
    ''' <summary>
    ''' Puts numeric fields back to "0.00" and the term to "1" rather than blank, so later parsing
    ''' of these fields sees valid numbers.
    ''' </summary>
    Friend Sub Clear_Text()
        txt_contract_no.Text = ""
        txt_contract_no_view.Text = ""
        txt_creditor_code.Text = ""
        txt_creditor_name.Text = ""
        txt_type_code.Text = ""
        txt_type_name.Text = ""
        Combo_interest_rate.Text = "0.00"
        Txt_Loan_Amount.Text = "0.00"
        Txt_Interest_Amount.Text = "0.00"
        Combo_Countvalue.Text = "1"
        Txt_Total_Amount.Text = "0.00"
        txt_referen_no.Text = ""
        txt_contract_remark.Text = ""
        txt_creditor_interest_rate.Text = "0.00"
        txt_creditor_name_view.Text = ""
        txt_creditor_add.Text = ""
        txt_creditor_phone.Text = ""
        txt_creditor_remark.Text = ""
        txt_payment_no.Text = ""
        Combo_method.Text = ""
        txt_payment_amount.Text = "0.00"
        txt_pay_remark.Text = ""
        Combo_Book_Name.Text = ""
        Lbl_Book_ID.Text = ""
    End Sub
    ''' <summary>
    ''' Suppresses every keystroke in these fields, so their values come only from lookups, the
    ''' number button or code.
    ''' </summary>
    Private Sub txt_contract_no_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_contract_no.KeyPress, txt_creditor_code.KeyPress, txt_type_code.KeyPress, txt_payment_no.KeyPress, txt_contract_no_view.KeyPress, Combo_interest_rate.KeyPress, Combo_Countvalue.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Opens the contract picker modally; its grid is loaded only when its search box is empty, so
    ''' an earlier search result is kept.
    ''' </summary>
    Private Sub txt_contract_no_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_contract_no.ButtonClick
        With frm_select_loan
            If .Txt_Search.Text = "" Then .Get_Data_To_GridView1()
            .ShowDialog()
        End With
    End Sub
    Private Sub txt_payment_no_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_payment_no.ButtonClick
        txt_payment_no.Text = Generate_Autonumber_No()
    End Sub
    ''' <summary>
    ''' Builds the payment number as PM-{server year-month}-{three-digit sequence}. It takes the
    ''' highest existing number with the same prefix and month, reads its last three characters, and
    ''' adds one. For example, if the highest number ends in 007, the new one ends in 008; with no
    ''' match the sequence starts at 001. On any error it shows a message and returns an empty
    ''' string, and callers treat that as failure.
    ''' </summary>
    Friend Function Generate_Autonumber_No() As String

        Try
            Dim prefix As String = "PM"
            Dim ym As String = ""
            Dim nextNo As Integer = 1

            ' ===== เอาปีเดือนจาก Server =====
            Sql = "SELECT (FORMAT(getdate(),'yyyyMM','TH'))AS ym"
            ' The year-month comes from the database server, under the 'TH' culture, so every
            ' client uses the same month key.
            Dim dt_date As DataTable = M_cd.cmd_excuteTeDataTable()

            If dt_date.Rows.Count = 0 Then
                Throw New Exception("ไม่สามารถดึงวันที่จาก Server ได้")
            End If

            ym = dt_date.Rows(0)("ym").ToString()

            ' ===== ดึงเลขล่าสุดของเดือนนั้น =====
            Sql = $"
            SELECT TOP 1 RIGHT(payment_no,3) AS last_no
            FROM tbl_loan_payment
            WHERE payment_no LIKE '{prefix}-{ym}-%'
            ORDER BY payment_no DESC"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            ' An empty table or a NULL suffix leaves nextNo at 1.
            If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)("last_no")) Then
                nextNo = CInt(dt.Rows(0)("last_no")) + 1
            End If

            ' ===== สร้างเลขที่บิล =====
            Return prefix & "-" & ym & "-" & nextNo.ToString("000")

        Catch ex As Exception
            M_cd.msg_confirm("สร้างเลขที่บิลผิดพลาด : " & ex.Message, "แจ้งเตือน")
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Fills the creditor fields from creditor_id and then recalculates. As in get_data_loan, it
    ''' relies on at least one row being returned.
    ''' </summary>
    Friend Sub get_creditor()
        Sql = "SELECT * FROM  dbo.tbl_loan_creditor WHERE creditor_id ='" & Replace(creditor_id, "'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        '                   ข้อมูลเจ้าหนี้
        txt_creditor_code.Text = dt.Rows(0)("creditor_code").ToString     'รหัสเจ้าหนี้
        txt_creditor_name.Text = dt.Rows(0)("creditor_name").ToString     'ชื่อเจ้าหนี้
        txt_creditor_name_view.Text = dt.Rows(0)("creditor_name").ToString     'ชื่อเจ้าหนี้
        txt_creditor_add.Text = dt.Rows(0)("address").ToString     'ที่อยู่
        txt_creditor_phone.Text = dt.Rows(0)("phone").ToString     'เบอร์โทร
        txt_creditor_remark.Text = dt.Rows(0)("remark").ToString     'หมายเตุ
        txt_creditor_interest_rate.Text = dt.Rows(0)("interest_rate").ToString & " %"     'อัตราดอกเบี้ย
        Calculate_Loan()
    End Sub
    Friend Enum InterestCalcType
        Flat = 0
        Reducing = 1
    End Enum
    ''' <summary>
    ''' Carries the three figures from CalculateLoan; all three stay 0 when the input is rejected.
    ''' </summary>
    Friend Class LoanCalcResult
        Public Property Monthly As Decimal = 0D
        Public Property Interest As Decimal = 0D
        Public Property Total As Decimal = 0D
    End Class
    ''' <summary>
    ''' Returns the interest, the total repayable and the monthly instalment. Flat: interest =
    ''' amount × rate × years. For example, 12,000 at 12% over 12 months gives interest 1,440, total
    ''' 13,440 and a monthly payment of 1,120. Reducing: it uses the annuity formula with monthly
    ''' rate r = rate / 1200. The same inputs give r = 0.01 and a monthly payment of about 1,066.18,
    ''' total 12,794.16 and interest 794.16.
    ''' </summary>
    Friend Function CalculateLoan(loanAmount As Decimal,
                                   annualRate As Decimal,
                                   totalMonths As Integer,
                                   calcType As InterestCalcType) As LoanCalcResult

        Dim result As New LoanCalcResult()

        ' A non-positive amount or term, or a negative rate, returns the all-zero result.
        If loanAmount <= 0 OrElse annualRate < 0 OrElse totalMonths <= 0 Then
            Return result
        End If

        Select Case calcType

            Case InterestCalcType.Flat

                Dim years As Decimal = totalMonths / 12D
                result.Interest = loanAmount * (annualRate / 100D) * years
                result.Total = loanAmount + result.Interest
                result.Monthly = result.Total / totalMonths

            Case InterestCalcType.Reducing

                Dim r As Decimal = (annualRate / 100D) / 12D

                ' With a zero rate the annuity formula would divide by zero (1 − 1^−n = 0), so the
                ' amount is simply split evenly.
                If r = 0 Then
                    result.Monthly = loanAmount / totalMonths
                    result.Total = loanAmount
                    result.Interest = 0D
                Else
                    ' The power is computed in Double, because the ^ operator works on Double, and
                    ' the result is converted back to Decimal.
                    result.Monthly = (loanAmount * r) /
                                     (1D - CDec((1 + CDbl(r)) ^ (-totalMonths)))

                    result.Total = result.Monthly * totalMonths
                    result.Interest = result.Total - loanAmount
                End If

        End Select

        Return result

    End Function

    ''' <summary>
    ''' Returns a yearly percentage. In the "รายปี" mode the entered rate is used as is. In the
    ''' "รายเดือน" mode it is multiplied by 12, so 1% gives 12. An unparsable or non-positive rate,
    ''' or any other mode, gives 0.
    ''' </summary>
    Private Function GetAnnualRate() As Decimal
        Dim interest As Decimal
        Decimal.TryParse(
        Combo_interest_rate.Text.Replace("%", "").Trim(),
        interest)

        If interest <= 0 Then Return 0

        Select Case Combo_LoanMode.Text
            Case "รายปี"
                Return interest
            Case "รายเดือน"
                Return interest * 12
            Case Else
                Return 0
        End Select
    End Function
    ''' <summary>
    ''' Converts the entered term to months: years × 12 in the "รายปี" mode, or as entered in the
    ''' "รายเดือน" mode. It also renames the rate and term labels and sets the end date from the
    ''' start date. Those changes happen only when the term is positive and the mode is known;
    ''' otherwise it returns 0.
    ''' </summary>
    Private Function GetTotalMonths() As Integer

        Dim yearCount As Integer
        Integer.TryParse(Combo_Countvalue.Text, yearCount)

        If yearCount <= 0 Then Return 0

        Dim totalMonths As Integer = 0

        Select Case Combo_LoanMode.Text
            Case "รายปี"
                lbl_interest_rate.Text = "อัตราดอกเบี้ย (% ต่อปี) :"
                lbl_TermCount.Text = "ระยะเวลากู้ (ปี) :"
                totalMonths = yearCount * 12
                DateTimePicker2_end.Value = DateTimePicker1_start.Value.AddYears(yearCount)
            Case "รายเดือน"
                lbl_interest_rate.Text = "อัตราดอกเบี้ย(% ต่อเดือน) :"
                lbl_TermCount.Text = "ระยะเวลากู้ (เดือน) :"
                totalMonths = yearCount
                DateTimePicker2_end.Value = DateTimePicker1_start.Value.AddMonths(yearCount)
            Case Else
                Return 0
        End Select

        Return totalMonths

    End Function
    ''' <summary>
    ''' Shows the recalculated interest, total and monthly amount. When there is no valid term it
    ''' leaves the displayed figures unchanged. The method follows the contract's locked interest
    ''' option.
    ''' </summary>
    Private Sub Calculate_Loan()
        Dim loanAmount As Decimal
        Decimal.TryParse(Txt_Loan_Amount.Text, loanAmount)

        Dim annualRate As Decimal = GetAnnualRate()
        Dim totalMonths As Integer = GetTotalMonths()

        If totalMonths <= 0 Then Exit Sub

        Dim calcType As InterestCalcType =
        If(Radio_Reducing.Checked,
           InterestCalcType.Reducing,
           InterestCalcType.Flat)

        Dim result = CalculateLoan(loanAmount,
                               annualRate,
                               totalMonths,
                               calcType)

        Txt_Interest_Amount.Text = result.Interest.ToString("N2")
        Txt_Total_Amount.Text = result.Total.ToString("N2")
        Txt_Monthly.Text = result.Monthly.ToString("N2")
    End Sub
    ''' <summary>
    ''' Remaining balance = balance_amount − typed amount; an unparsable amount counts as 0. For
    ''' example, a balance of 5,000 and an entry of "6,000" show -1,000.00.
    ''' </summary>
    Friend Sub Calculate_balance()
        Dim paymentAmount As Double = 0
        Dim balanceAmount As Double = 0

        ' Commas are removed first because the Leave handler reformats the amount with thousands
        ' separators.
        If Double.TryParse(txt_payment_amount.Text.Replace(",", ""), paymentAmount) = False Then
            paymentAmount = 0
        End If

        balanceAmount = balance_amount - paymentAmount

        txt_balance_amount_net.Text = balanceAmount.ToString("#,##0.00")
    End Sub
    Private Sub txt_payment_amount_TextChanged(sender As Object, e As EventArgs) Handles txt_payment_amount.TextChanged
        Calculate_balance()
    End Sub
    Private Sub Combo_Book_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Book_Name.SelectedIndexChanged
        ' Runs only when the user changes the selection. The looked-up Book_ID is kept in
        ' Lbl_Book_ID and sent as @book_id when saving.
        If Combo_Book_Name.Focused = True Then
            Sql = "select Book_ID from TB_Book_Bank where (Book_Name)='" & Replace(Combo_Book_Name.Text, "'", "''") & "'"
            Lbl_Book_ID.Text = M_cd.cmd_excuteScalar()
        End If
    End Sub
    Private Sub txt_payment_amount_Leave(sender As Object, e As EventArgs) Handles txt_payment_amount.Leave
        If IsNumeric(txt_payment_amount.Text) Then
            txt_payment_amount.Text = CDbl(txt_payment_amount.Text).ToString("#,##0.00")
        End If
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and usually moves
    ''' focus. The over-balance check applies only in save mode and reads the balance that
    ''' Calculate_balance last displayed.
    ''' </summary>
    Public Function ValidateLoanInput() As Boolean

        If txt_contract_no.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกเลขที่สัญญา !", "แจ้งเตือน")
            txt_contract_no.Focus()
            Return False
        End If

        If txt_payment_no.Text = "" Then
            M_cd.msg_confirm("กรุณาสร้างเลขที่ชำระ !", "แจ้งเตือน")
            txt_payment_no.Focus()
            Return False
        End If

        If Combo_method.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุช่องทางการชำระ !", "แจ้งเตือน")
            Combo_method.Focus()
            Return False
        End If


        If Not IsNumeric(txt_payment_amount.Text) Then
            M_cd.msg_confirm("กรุณาระบุยอดเงินให้เป็นตัวเลข !", "แจ้งเตือน")
            txt_payment_amount.Focus()
            Return False
        End If

        If CDbl(txt_payment_amount.Text) <= 0 Then
            M_cd.msg_confirm("กรุณาระบุยอดเงิน !", "แจ้งเตือน")
            txt_payment_amount.Focus()
            Return False
        End If

        If btn_Confrim.Text = "บันทึกข้อมูล" Then 'กรณีเพิ่มข้อมูล หรือยอดเงิน < ยอดคงค้าง
            If CDbl(txt_balance_amount_net.Text) < 0 Then 'ให้เตือนแจ้งลูกค้าว่า ยอดเงิน เกิน
                M_cd.msg_confirm("คุณไม่ควรชำระเกินกว่ายอดคงค้าง !", "แจ้งเตือน")
                txt_payment_amount.Focus()
                Return False
            End If
        End If

        If Combo_Book_Name.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกชื่อบัญชี !", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' The button caption selects the mode. In save mode the payment number is regenerated just
    ''' before inserting, so a number made earlier by the button is replaced by the latest free one.
    ''' Any other caption means edit mode, which requires contract_id.
    ''' </summary>
    Private Sub btn_Confrim_Click(sender As Object, e As EventArgs) Handles btn_Confrim.Click
        If ValidateLoanInput() = True Then
            If btn_Confrim.Text = "บันทึกข้อมูล" Then
                txt_payment_no.Text = Generate_Autonumber_No()
                If txt_payment_no.Text = "" Then Exit Sub
                If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                Insert_loan_type()
            Else

                If contract_id = "" Then
                    M_cd.msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
                    Exit Sub
                End If

                If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                Update_loan_type()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inserts the payment and reads the new identity through SCOPE_IDENTITY in the same batch.
    ''' </summary>
    Private Sub Insert_loan_type()
        Cursor.Current = Cursors.WaitCursor

        Try

            M_cd.connect()
            Sql = "insert into tbl_loan_payment (
            payment_no,
            contract_id,
            payment_date,
            payment_amount,
            payment_method,
            remark,
            book_id

         ) values(
            @payment_no,
            @contract_id,
            @payment_date,
            @payment_amount,
            @payment_method,
            @remark,
            @book_id

         ); SELECT SCOPE_IDENTITY();"

            ' An empty connection-switch setting selects Cn; any other value selects Cn2. The same
            ' choice is made for every command in this form.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()

            cmd.Parameters.AddWithValue("@payment_no", txt_payment_no.Text)
            cmd.Parameters.AddWithValue("@contract_id", contract_id)
            cmd.Parameters.AddWithValue("@payment_date", M_gn.GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("@payment_amount", CDbl(txt_payment_amount.Text))
            cmd.Parameters.AddWithValue("@payment_method", Combo_method.Text)
            cmd.Parameters.AddWithValue("@remark", txt_pay_remark.Text)
            cmd.Parameters.AddWithValue("@book_id", Lbl_Book_ID.Text)

            ' A NULL identity converts to an empty string, which fails the integer parse and is
            ' reported as a failed save.
            Dim insertedId As Object = cmd.ExecuteScalar()

            Dim newId As Integer

            If insertedId Is Nothing OrElse
               Not Integer.TryParse(insertedId.ToString(), newId) Then

                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If

            ' Set ค่าเข้าตัวแปร
            Dim payment_id As Integer = Convert.ToInt32(insertedId)
            M_cd.msg_ok("payment_id " & payment_id, "สำเร็จ")

            ' The status update runs after the insert so that the new payment is included in the
            ' sum.
            check_balance_updatestatus()
            If frm_Loan_list.Visible Then frm_Loan_list.Get_Data_To_GridView1()
            If frm_Loan_paid_list.Visible Then frm_Loan_paid_list.Get_Data_To_GridView1()

            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            frm_Loan_paid_list.print_preview_paid_bill(CStr(payment_id))
            Clear_Text()
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("การบันทึกผิดพลาด !" & ex.Message(), "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Updates the row identified by the payment_id field; the contract it belongs to is not
    ''' changed.
    ''' </summary>
    Private Sub Update_loan_type()
        Cursor.Current = Cursors.WaitCursor

        Try

            M_cd.connect()
            Sql = "UPDATE tbl_loan_payment SET
            payment_date=@payment_date,
            payment_amount=@payment_amount,
            payment_method=@payment_method,
            remark=@remark,
            book_id=@book_id
            WHERE payment_id = @payment_id"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()

            cmd.Parameters.AddWithValue("@payment_id", payment_id)
            cmd.Parameters.AddWithValue("@payment_date", M_gn.GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("@payment_amount", CDbl(txt_payment_amount.Text))
            cmd.Parameters.AddWithValue("@payment_method", Combo_method.Text)
            cmd.Parameters.AddWithValue("@remark", txt_pay_remark.Text)
            cmd.Parameters.AddWithValue("@book_id", Lbl_Book_ID.Text)

            Dim effected As Integer
            effected = cmd.ExecuteNonQuery

            ' Zero affected rows means no payment has that id, so nothing after this point runs.
            If effected = 0 Then
                M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If
            check_balance_updatestatus()
            If frm_Loan_list.Visible Then frm_Loan_list.Get_Data_To_GridView1()
            If frm_Loan_paid_list.Visible Then frm_Loan_paid_list.Get_Data_To_GridView1()
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            frm_Loan_paid_list.print_preview_paid_bill(payment_id)
            Clear_Text()
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("การแก้ไขผิดพลาด !" & ex.Message(), "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Computes balance = contract total − sum of all its payments, treating NULLs as 0. A result
    ''' of 0 or less marks the contract CLOSE; anything else marks it OPEN. For example, a total of
    ''' 13,440 with 13,440 paid gives 0 and CLOSE. Editing a payment down can therefore reopen a
    ''' contract.
    ''' </summary>
    Private Sub check_balance_updatestatus()
        Sql = "
        WITH cte_payment_amount AS (
            SELECT 
                contract_id,
                SUM(COALESCE(payment_amount, 0)) AS payment_amount
            FROM dbo.tbl_loan_payment
            GROUP BY contract_id
        )
        SELECT  
            lc.contract_id,
            lc.contract_no,
            COALESCE(lc.total_amount, 0) - COALESCE(pa.payment_amount, 0) AS balance
        FROM dbo.tbl_loan_contract lc
        LEFT JOIN cte_payment_amount pa ON lc.contract_id = pa.contract_id
        WHERE lc.contract_id='" & Replace(contract_id, "'", "''") & "'"

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' A missing contract returns no row, and then the status is left untouched.
        If dt.Rows.Count > 0 Then
            Dim status_contract As String = "OPEN"
            Dim balanceAmount As Double = dt.Rows(0)("balance").ToString
            If balanceAmount <= 0 Then
                status_contract = "CLOSE"
            End If

            M_cd.connect()
            Sql = "UPDATE tbl_loan_contract SET status=@status WHERE contract_id=@contract_id"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@contract_id", contract_id)
            cmd.Parameters.AddWithValue("@status", status_contract)

            cmd.ExecuteNonQuery()
        End If


    End Sub
End Class
