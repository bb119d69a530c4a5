''' <summary>
''' Windows form for entering a new loan contract or editing an existing one in tbl_loan_contract.
''' The contract, creditor and loan-type boxes reject typing and are filled by their buttons and the
''' modal selection forms. Amount, rate, term, mode, interest-type and start-date controls each
''' trigger Calculate_Loan, which reads them through GetAnnualRate and GetTotalMonths, runs the
''' form-independent CalculateLoan and writes interest, total and monthly text back.
''' Insert_loan_type and Update_loan_type later parse that text and save it. The confirm button's
''' caption chooses insert or update; both validate first, then refresh frm_Loan_list, open a bill
''' preview, clear and close. The public ids contract_id, creditor_id and loan_type_id are shared
''' state that the save SQL depends on and that FormClosing resets.
''' </summary>
Public Class frm_Loan_create
    ''' <summary>
    ''' Identifiers written with the contract: contract_id selects the row in Update_loan_type and
    ''' must be non-empty in edit mode, while creditor_id is the key get_creditor looks up. All
    ''' three are reset to empty in FormClosing.
    ''' </summary>
    Public contract_id As String
    Public creditor_id As String
    Public loan_type_id As String
    Private Sub frm_Loan_create_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon


    End Sub
    ''' <summary>
    ''' Clears every input and the three ids on close, so if this instance is shown again it starts
    ''' blank instead of carrying the previous contract's values.
    ''' </summary>
    Private Sub frm_Loan_create_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call Clear_Text()
        contract_id = ""
        creditor_id = ""
        loan_type_id = ""
    End Sub
    ''' <summary>
    ''' Resets inputs to blank defaults: text fields empty, money and rate fields "0.00", term "1".
    ''' Assigning Txt_Loan_Amount.Text raises its TextChanged handler, so a recalculation runs in
    ''' the middle of the reset.
    ''' </summary>
    Friend Sub Clear_Text()
        txt_contract_no.Text = ""
        txt_creditor_code.Text = ""
        txt_creditor_name.Text = ""
        txt_type_code.Text = ""
        txt_type_name.Text = ""
        txt_collateral.Text = ""
        Combo_interest_rate.Text = "0.00"
        Txt_Loan_Amount.Text = "0.00"
        Txt_Interest_Amount.Text = "0.00"

        Combo_Countvalue.Text = "1"
        Txt_Total_Amount.Text = "0.00"
        Txt_Monthly.Text = "0.00"
        txt_referen_no.Text = ""
        txt_contract_remark.Text = ""
        txt_creditor_interest_rate.Text = "0.00"
        txt_creditor_name_view.Text = ""
        txt_creditor_add.Text = ""
        txt_creditor_phone.Text = ""
        txt_creditor_remark.Text = ""
        Combo_Book_Name.Text = ""
        Lbl_Book_ID.Text = ""

    End Sub
    ''' <summary>
    ''' Discards every typed character in the contract number, loan-type code and creditor code
    ''' boxes, so they can only be filled by their buttons, the selection forms or code.
    ''' </summary>
    Private Sub txt_contract_no_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_contract_no.KeyPress, txt_type_code.KeyPress, txt_creditor_code.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Shows the next free number; on insert the number is generated again just before saving, so
    ''' the value shown here can be replaced.
    ''' </summary>
    Private Sub txt_contract_no_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_contract_no.ButtonClick
        txt_contract_no.Text = Generate_Autonumber_No()


    End Sub

    ''' <summary>
    ''' Builds a number shaped LN-&lt;yyyyMM&gt;-NNN, taking the year-month from the database server
    ''' and the sequence from the highest existing contract_no with the same prefix and month. If
    ''' the top match ends in 007 the result ends in 008; with no match it ends in 001. Any error
    ''' shows a message and returns an empty string, which btn_Confrim_Click treats as failure.
    ''' </summary>
    Friend Function Generate_Autonumber_No() As String
        Try
            Dim prefix As String = "LN"
            Dim yearMonth As String = ""
            Dim nextNo As Integer = 1

            ' 1. ดึงปี/เดือน จาก server
            M_cd.Sql = "SELECT (FORMAT(getdate(),'yyyyMM','TH'))AS ym"
            ' The year-month comes from the server's getdate(), so the number does not depend on
            ' the client machine's clock.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            If dt.Rows.Count = 0 Then
                Throw New Exception("ไม่สามารถดึงวันที่จาก Server ได้")
            End If

            yearMonth = dt.Rows(0)("ym").ToString()

            ' 2. ดึงเลขล่าสุด
            M_cd.Sql = "
            SELECT TOP 1 RIGHT(contract_no,3) AS last_no
            FROM tbl_loan_contract
            WHERE contract_no LIKE '" & prefix & "-" & yearMonth & "-%'
            ORDER BY contract_no DESC"

            ' contract_no is sorted as text; because the sequence is zero-padded to three digits,
            ' the highest text within one prefix and month is also the highest number.
            Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable()

            ' A missing row or NULL leaves nextNo at 1; a non-numeric three-character suffix makes
            ' CInt throw, which lands in the Catch.
            If dt2.Rows.Count > 0 AndAlso Not IsDBNull(dt2.Rows(0)("last_no")) Then
                nextNo = CInt(dt2.Rows(0)("last_no")) + 1
            End If

            ' ToString("000") pads to three digits, e.g. 8 becomes 008, matching the
            ' RIGHT(contract_no,3) read above.
            Dim result As String =
            prefix & "-" & yearMonth & "-" & nextNo.ToString("000")

            Return result

        Catch ex As Exception
            M_cd.msg_confirm("สร้างเลขที่บิลผิดพลาด : " & ex.Message, "แจ้งเตือน")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Opens the creditor picker modally, loading its grid only when its search box is empty so an
    ''' earlier search filter is kept.
    ''' </summary>
    Private Sub txt_creditor_code_ButtonClick_1(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_creditor_code.ButtonClick
        With frm_select_creditor
            If .Txt_Search.Text = "" Then
                .Get_Data_To_GridView1()
            End If

            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Same pattern as the creditor picker, for loan types.
    ''' </summary>
    Private Sub txt_type_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_type_code.ButtonClick
        With frm_select_loan_type
            If .Txt_Search.Text = "" Then
                .Get_Data_To_GridView1()
            End If

            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Loads the creditor row for creditor_id and copies its fields into the code box and the
    ''' detail fields, appending " %" to the rate, then recalculates. A matching row must exist,
    ''' since Rows(0) is read without a count check.
    ''' </summary>
    Friend Sub get_creditor()
        Dim dt As DataTable

        M_cd.Sql = "SELECT * FROM  dbo.tbl_loan_creditor WHERE creditor_id ='" & Replace(creditor_id, "'", "''") & "'"
        dt = M_cd.cmd_excuteTeDataTable()

        txt_creditor_code.Text = dt.Rows(0)("creditor_code").ToString
        txt_creditor_name.Text = dt.Rows(0)("creditor_name").ToString
        txt_creditor_name_view.Text = dt.Rows(0)("creditor_name").ToString
        txt_creditor_add.Text = dt.Rows(0)("address").ToString
        txt_creditor_phone.Text = dt.Rows(0)("phone").ToString
        txt_creditor_remark.Text = dt.Rows(0)("remark").ToString
        txt_creditor_interest_rate.Text = dt.Rows(0)("interest_rate").ToString & " %"

        Call Calculate_Loan()


    End Sub
    ''' <summary>
    ''' Chooses the formula in CalculateLoan; Calculate_Loan picks Reducing when Radio_Reducing is
    ''' checked and Flat otherwise.
    ''' </summary>
    Friend Enum InterestCalcType
        Flat ' ลดต้น
        Reducing ' ลดดอก
    End Enum



    ''' <summary>
    ''' Computes interest, total and instalment without touching the form. A non-positive amount or
    ''' month count, or a negative rate, returns a result with all three values 0. Flat example:
    ''' 100,000 at 12% for 24 months gives interest 100,000 × 0.12 × 2 = 24,000, total 124,000 and
    ''' monthly 5,166.67 once formatted with N2.
    ''' </summary>
    Friend Function CalculateLoan(
    loanAmount As Decimal,        ' เงินกู้
    annualRate As Decimal,        ' อัตราดอกเบี้ย % ต่อปี
    totalMonths As Integer,       ' ระยะเวลา (เดือน)
    calcType As InterestCalcType  ' รูปแบบดอกเบี้ย
) As LoanCalcResult

        Dim result As New LoanCalcResult
        ' ตรวจสอบเงินกู้และระยะเวลา
        If loanAmount <= 0 OrElse annualRate < 0 OrElse totalMonths <= 0 Then
            Return result
        End If

        Select Case calcType

            Case InterestCalcType.Flat

                ' ===== ลดต้น =====
                Dim termYears As Decimal = totalMonths / 12D

                result.Interest = loanAmount * (annualRate / 100D) * termYears
                result.Total = loanAmount + result.Interest
                result.Monthly = result.Total / totalMonths



            ' Uses the annuity instalment P·r / (1 − (1+r)^−n) with monthly rate r; the power is
            ' taken in Double, because Decimal has no exponent operator, and converted back.
            ' Example: 100,000 at 12% a year over 12 months gives r = 0.01, monthly ≈ 8,884.88,
            ' total ≈ 106,618.55 and interest ≈ 6,618.55.
            Case InterestCalcType.Reducing

                ' ===== ลดดอก =====
                ' r = อัตราเดือน
                Dim r As Decimal = (annualRate / 100D) / 12D
                ' A zero rate would make the annuity denominator 0, so the principal is split
                ' evenly instead.
                If r = 0 Then
                    result.Monthly = loanAmount / totalMonths
                    result.Total = loanAmount
                    result.Interest = 0
                Else
                    ' ยอดผ่อน
                    result.Monthly =
                    (loanAmount * r) /
                    (1 - CDec((1 + CDbl(r)) ^ (-totalMonths)))
                    result.Total = result.Monthly * totalMonths
                    result.Interest = result.Total - loanAmount
                End If
        End Select

        Return result

    End Function
    ' ===== อ่าน Interest Rate จาก Combo =====
    Private Function GetAnnualRate() As Decimal
        ' Returns a per-year percentage: the yearly mode returns the entered rate, and the monthly
        ' mode multiplies by 12, so 1.5 becomes 18. Unparsable, zero or negative text, or any
        ' other mode text, gives 0. The " %" suffix added on Leave is stripped before parsing.
        Dim rate As Decimal

        Decimal.TryParse(
        Combo_interest_rate.Text.Replace("%", "").Trim(),
        rate
    )

        If rate <= 0 Then Return 0

        Select Case Combo_LoanMode.Text

            Case "รายปี"
                Return rate
            Case "รายเดือน"
                Return rate * 12

            Case Else
                Return 0

        End Select

    End Function

    ' ===== แปลง Term = ปี → เดือน =====
    Private Function GetTotalMonths() As Integer
        ' Converts the term into months and, as a side effect, relabels the rate and term captions
        ' and moves DateTimePicker2_end to the start date plus the term. Yearly mode with 3 gives
        ' 36 months and an end three years after the start; monthly mode with 3 gives 3. A
        ' non-positive or unparsable count, or an unknown mode, returns 0 and leaves the captions
        ' and end date untouched.
        Dim value_ As Integer
        Integer.TryParse(Combo_Countvalue.Text, value_)

        If value_ <= 0 Then Return 0
        Dim totalMonths As Integer = 0

        Select Case Combo_LoanMode.Text

            Case "รายปี"
                lbl_interest_rate.Text = "อัตราดอกเบี้ย (% ต่อปี) :"
                lbl_TermCount.Text = "ระยะเวลากู้ (ปี) :"
                totalMonths = value_ * 12
                Me.DateTimePicker2_end.Value = DateTimePicker1_start.Value.AddYears(value_)
            Case "รายเดือน"
                lbl_interest_rate.Text = "อัตราดอกเบี้ย(% ต่อเดือน) :"
                lbl_TermCount.Text = "ระยะเวลากู้ (เดือน) :"
                totalMonths = value_
                Me.DateTimePicker2_end.Value = DateTimePicker1_start.Value.AddMonths(value_)
            Case Else
                Return 0

        End Select
        Return totalMonths

    End Function
    ' ===== คำนวณการกู้ =====
    Private Sub Calculate_Loan()
        ' ===== อ่าน Loan Amount =====
        Dim loanAmount As Decimal
        ' Unparsable text leaves loanAmount at 0, so CalculateLoan returns zeros, shown as 0.00;
        ' Decimal.TryParse accepts the thousands separators that FormatAndCalculateLoanAmount
        ' writes.
        Decimal.TryParse(Txt_Loan_Amount.Text, loanAmount)

        Dim annualRate As Decimal = GetAnnualRate()
        ' Besides returning months, this call keeps the end date and captions in step with the
        ' mode and term, so every recalculation updates them too.
        Dim totalMonths As Integer = GetTotalMonths()

        ' Without a valid term the method stops before writing results, so the previous interest,
        ' total and monthly text stays on screen.
        If totalMonths <= 0 Then Exit Sub

        Dim calcType As InterestCalcType =
        If(Radio_Reducing.Checked,
           InterestCalcType.Reducing,
           InterestCalcType.Flat)

        Dim result As LoanCalcResult =
        CalculateLoan(
            loanAmount,
            annualRate,
            totalMonths,
            calcType
        )

        ' ===== แสดงผล =====
        Txt_Interest_Amount.Text = result.Interest.ToString("N2")
        ' These three boxes are the source of the saved amounts: Insert_loan_type and
        ' Update_loan_type read them back with CDbl.
        Txt_Total_Amount.Text = result.Total.ToString("N2")
        Txt_Monthly.Text = result.Monthly.ToString("N2")

    End Sub
    ''' <summary>
    ''' One handler for mode, interest-type and start-date changes, since each can change the months
    ''' or the end date. After recalculating it moves focus to the term box with its text selected.
    ''' </summary>
    Private Sub Combo_TermValue_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_LoanMode.SelectedIndexChanged, Radio_Reducing.CheckedChanged, DateTimePicker1_start.ValueChanged
        Call Calculate_Loan()
        Combo_Countvalue.Focus()
        Combo_Countvalue.SelectAll()
    End Sub

    ''' <summary>
    ''' Normalises the rate on leaving: "7.50" becomes "7.5 %", anything non-numeric becomes "0 %".
    ''' The Enter handler strips the suffix again for editing.
    ''' </summary>
    Private Sub Combo_interest_rate_Leave(sender As Object, e As EventArgs) Handles Combo_interest_rate.Leave
        Dim rateText As String = Combo_interest_rate.Text.Replace("%", "").Trim()

        If IsNumeric(rateText) Then
            Combo_interest_rate.Text = CDec(rateText).ToString("0.##") & " %"
        Else
            Combo_interest_rate.Text = "0 %"
        End If

        Call Calculate_Loan()

    End Sub
    ''' <summary>
    ''' Recalculates while the term is typed, skipping keystrokes that leave non-numeric text.
    ''' </summary>
    Private Sub Combo_Countvalue_KeyUp(sender As Object, e As KeyEventArgs) Handles Combo_Countvalue.KeyUp
        If IsNumeric(Combo_Countvalue.Text) Then
            Call Calculate_Loan()
        End If
    End Sub

    Private Sub Combo_interest_rate_MouseClick(sender As Object, e As MouseEventArgs) Handles Combo_interest_rate.MouseClick
        Combo_interest_rate.SelectAll()
    End Sub

    Private Sub txt_interest_rate_Enter(sender As Object, e As EventArgs) Handles Combo_interest_rate.Enter
        Combo_interest_rate.Text = Combo_interest_rate.Text.Replace("%", "").Trim()
    End Sub
    Private Sub Txt_Loan_Amount_MouseClick(sender As Object, e As MouseEventArgs) Handles Txt_Loan_Amount.MouseClick
        Txt_Loan_Amount.SelectAll()
    End Sub

    ''' <summary>
    ''' Fires on every change of the amount text, including assignments from Clear_Text and
    ''' FormatAndCalculateLoanAmount.
    ''' </summary>
    Private Sub Txt_Loan_Amount_TextChanged(sender As Object, e As EventArgs) Handles Txt_Loan_Amount.TextChanged
        Call Calculate_Loan()
    End Sub

    Private Sub Combo_interest_rate_SelectedValueChanged(sender As Object, e As EventArgs) Handles Combo_interest_rate.SelectedIndexChanged
        Call Calculate_Loan()
    End Sub

    Private Sub Combo_yearCount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Countvalue.SelectedIndexChanged
        Call Calculate_Loan()
    End Sub
    ' ===== Format ตัวเลข + คำนวณ =====
    Private Sub FormatAndCalculateLoanAmount()
        ' Reformats a parsable amount with grouping and two decimals, e.g. 1500 becomes 1,500.00;
        ' unparsable text is left as typed. Assigning Text already raises TextChanged, so the
        ' calculation also runs before the explicit call.
        Dim amount As Decimal

        If Decimal.TryParse(Txt_Loan_Amount.Text, amount) Then
            Txt_Loan_Amount.Text = amount.ToString("#,##0.00")
            Calculate_Loan()


        End If
    End Sub
    Private Sub Txt_Loan_Amount_Leave(sender As Object, e As EventArgs) Handles Txt_Loan_Amount.Leave
        Call FormatAndCalculateLoanAmount()
    End Sub
    ''' <summary>
    ''' Enter formats and recalculates the amount without leaving the box.
    ''' </summary>
    Private Sub Txt_Loan_Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Loan_Amount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Call FormatAndCalculateLoanAmount()
        End If
    End Sub
    ''' <summary>
    ''' Lbl_Book_ID.Text is what Insert_loan_type and Update_loan_type save as book_id, so it only
    ''' changes on a selection made while the combo has focus.
    ''' </summary>
    Private Sub Combo_Book_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Book_Name.SelectedIndexChanged
        ' ใช้ Focused ตรวจสอบว่า user เลือกจริง ๆ
        If Combo_Book_Name.Focused Then
            M_cd.Sql = "select Book_ID from TB_Book_Bank where (Book_Name)='" & Replace(Combo_Book_Name.Text, "'", "''") & "'"
            Lbl_Book_ID.Text = M_cd.cmd_excuteScalar()

        End If
    End Sub
    ''' <summary>
    ''' Checks fields in screen order and stops at the first failure with a message; every check
    ''' except the book name also moves focus to the failing control. Returns True only when the
    ''' contract number, creditor and loan type are filled, rate, term and amount are numeric, the
    ''' amount is positive and a book name is chosen.
    ''' </summary>
    Public Function ValidateLoanInput() As Boolean

        ' ===== ข้อมูลหัวบิล =====
        If txt_contract_no.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ รหัสหรืออักษรย่อ !", "แจ้งเตือน")
            txt_contract_no.Focus()
            Return False
        End If
        If txt_creditor_code.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือก ชื่อเจ้าหนี้ !", "แจ้งเตือน")
            txt_creditor_code.Focus()
            Return False
        End If

        If txt_type_code.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกประเภทการกู้ !", "แจ้งเตือน")
            txt_type_code.Focus()
            Return False
        End If

        ' ===== ข้อมูลเงินกู้ =====
        Dim rateText As String = Combo_interest_rate.Text.Replace("%", "").Trim()

        If Not IsNumeric(rateText) Then
            M_cd.msg_confirm("กรุณาระบุอัตราดอกเบี้ยให้เป็นตัวเลข !", "แจ้งเตือน")
            Combo_interest_rate.Focus()
            Return False
        End If

        If Not IsNumeric(Combo_Countvalue.Text) Then
            M_cd.msg_confirm("กรุณาระบุระยะปีให้เป็นตัวเลข !", "แจ้งเตือน")
            Combo_Countvalue.Focus()
            Return False
        End If

        If Not IsNumeric(Txt_Loan_Amount.Text) Then
            M_cd.msg_confirm("กรุณาระบุยอดเงินกู้ให้เป็นตัวเลข !", "แจ้งเตือน")
            Txt_Loan_Amount.Focus()
            Return False
        End If

        ' The amount is rounded, so an amount that rounds to 0 is rejected here.
        If Math.Round(CDbl(Txt_Loan_Amount.Text)) <= 0 Then
            M_cd.msg_confirm("กรุณาระบุยอดเงินกู้ !", "แจ้งเตือน")
            Txt_Loan_Amount.Focus()
            Return False
        End If
        If Combo_Book_Name.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกชื่อบัญชี !", "แจ้งเตือน")
            Return False
        End If

        ' ===== ผ่านทุกเงื่อนไข =====
        Return True

    End Function
    ''' <summary>
    ''' The button caption chooses the path: the save caption inserts a new contract, and any other
    ''' caption updates the row named by contract_id. Both paths validate, then ask for
    ''' confirmation.
    ''' </summary>
    Private Sub btn_Confrim_Click(sender As Object, e As EventArgs) Handles btn_Confrim.Click
        If ValidateLoanInput() = False Then
            Exit Sub
        End If

        If btn_Confrim.Text = "บันทึกข้อมูล" Then
            ' A fresh number is generated right before inserting, replacing any shown value; an
            ' empty result means generation failed and its message was already shown.
            txt_contract_no.Text = Generate_Autonumber_No()
            If txt_contract_no.Text = "" Then
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Return
            End If
            Call Insert_loan_type()
        Else
            ' Edit mode cannot go on without the id that targets the row.
            If contract_id = "" Then
                M_cd.msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Return
            End If
            Call Update_loan_type()
        End If
    End Sub
    ''' <summary>
    ''' Inserts one contract row with parameters and reads the new identity back through
    ''' SCOPE_IDENTITY in the same batch. Money fields come from the calculated text boxes, the rate
    ''' is saved as text without its % sign, and the interest type is "Flat" or "Reducing" from
    ''' Radio_Flat. On success it reloads frm_Loan_list, previews the bill, clears and closes; an
    ''' exception shows its message and leaves the form open.
    ''' </summary>
    Private Sub Insert_loan_type()
        Cursor.Current = Cursors.WaitCursor

        Try
            M_cd.connect()
            M_cd.Sql = "insert into tbl_loan_contract (
            contract_no,
            creditor_id,
            loan_type_id,
            contract_date,
            contract_date_end,
            loan_amount,
            loan_mode,
            loan_collateral,
            interest_rate,
            Interest_type,
            year_count,
            Interest_Amount,
            total_amount,
            Monthly_amount,
            referen_no,
            remark,
            book_id

         ) values(
            @contract_no,
            @creditor_id,
            @loan_type_id,
            @contract_date,
            @contract_date_end,
            @loan_amount,
            @loan_mode,
            @loan_collateral,
            @interest_rate,
            @Interest_type,
            @year_count,
            @Interest_Amount,
            @total_amount,
            @Monthly_amount,
            @referen_no,
            @remark,
            @book_id

         ); SELECT SCOPE_IDENTITY();"

            ' The command is bound to Cn when the connection-switch setting is empty and to Cn2
            ' otherwise; Update_loan_type uses the same rule.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@contract_no", txt_contract_no.Text)
            cmd.Parameters.AddWithValue("@creditor_id", creditor_id)
            cmd.Parameters.AddWithValue("@loan_type_id", loan_type_id)
            cmd.Parameters.AddWithValue("@contract_date", GetdateStart(DateTimePicker1_start.Value))
            cmd.Parameters.AddWithValue("@contract_date_end", GetdateStart(DateTimePicker2_end.Value))
            cmd.Parameters.AddWithValue("@loan_amount", CDbl(Txt_Loan_Amount.Text))
            cmd.Parameters.AddWithValue("@loan_mode", Combo_LoanMode.Text)
            cmd.Parameters.AddWithValue("@loan_collateral", txt_collateral.Text)
            Dim rateText As String = Combo_interest_rate.Text.Replace("%", "").Trim()
            cmd.Parameters.AddWithValue("@interest_rate", rateText)
            If Me.Radio_Flat.Checked = True Then
                cmd.Parameters.AddWithValue("@Interest_type", "Flat")
            Else
                cmd.Parameters.AddWithValue("@Interest_type", "Reducing")
            End If

            cmd.Parameters.AddWithValue("@year_count", CInt(Combo_Countvalue.Text))
            cmd.Parameters.AddWithValue("@Interest_Amount", CDbl(Txt_Interest_Amount.Text))
            cmd.Parameters.AddWithValue("@total_amount", CDbl(Txt_Total_Amount.Text))
            cmd.Parameters.AddWithValue("@Monthly_amount", CDbl(Txt_Monthly.Text))
            cmd.Parameters.AddWithValue("@referen_no", txt_referen_no.Text)
            cmd.Parameters.AddWithValue("@remark", txt_contract_remark.Text)
            cmd.Parameters.AddWithValue("@book_id", Lbl_Book_ID.Text)
            ' SCOPE_IDENTITY returns a numeric value whose text, e.g. "42", parses as Integer;
            ' Nothing or non-integer text is reported as a failed save.
            Dim result = cmd.ExecuteScalar()

            Dim id_last As Integer

            If result Is Nothing OrElse Not Integer.TryParse(result.ToString(), id_last) Then
                Call M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            ' This local contract_id hides the form field, so the new identity reaches the preview
            ' while the field stays unchanged.
            Dim contract_id As Integer = Convert.ToInt32(result)
            ' relode
            frm_Loan_list.Get_Data_To_GridView1()

            Call M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Call frm_Loan_list.print_preview_loan_bill(contract_id)
            Call Clear_Text()

            ' Closing raises FormClosing, which clears the inputs again and resets the ids.
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("การบันทึกผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

    End Sub


    ''' <summary>
    ''' Updates every editable column of the row whose contract_id matches the form field, leaving
    ''' contract_no unchanged. Parameter values are gathered exactly as in Insert_loan_type.
    ''' </summary>
    Private Sub Update_loan_type()
        Cursor.Current = Cursors.WaitCursor

        Try
            Call M_cd.connect()
            M_cd.Sql = "UPDATE tbl_loan_contract SET
            creditor_id=@creditor_id,
            loan_type_id=@loan_type_id,
            contract_date=@contract_date,
            contract_date_end=@contract_date_end,
            loan_amount=@loan_amount,
            loan_mode=@loan_mode,
            loan_collateral=@loan_collateral,
            interest_rate=@interest_rate,
            Interest_type=@Interest_type,
            year_count=@year_count,
            Interest_Amount=@Interest_Amount,
            total_amount=@total_amount,
            Monthly_amount=@Monthly_amount,
            referen_no=@referen_no,
            remark=@remark,
            book_id=@book_id
            WHERE contract_id = @contract_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@contract_id", contract_id)
            cmd.Parameters.AddWithValue("@creditor_id", creditor_id)
            cmd.Parameters.AddWithValue("@loan_type_id", loan_type_id)
            cmd.Parameters.AddWithValue("@contract_date", GetdateStart(DateTimePicker1_start.Value))
            cmd.Parameters.AddWithValue("@contract_date_end", GetdateStart(DateTimePicker2_end.Value))
            cmd.Parameters.AddWithValue("@loan_amount", CDbl(Txt_Loan_Amount.Text))
            cmd.Parameters.AddWithValue("@loan_mode", Combo_LoanMode.Text)
            cmd.Parameters.AddWithValue("@loan_collateral", txt_collateral.Text)
            Dim rateText As String = Combo_interest_rate.Text.Replace("%", "").Trim()
            cmd.Parameters.AddWithValue("@interest_rate", rateText)
            If Me.Radio_Flat.Checked = True Then
                cmd.Parameters.AddWithValue("@Interest_type", "Flat")
            Else
                cmd.Parameters.AddWithValue("@Interest_type", "Reducing")
            End If

            cmd.Parameters.AddWithValue("@year_count", CInt(Combo_Countvalue.Text))
            cmd.Parameters.AddWithValue("@Interest_Amount", CDbl(Txt_Interest_Amount.Text))
            cmd.Parameters.AddWithValue("@total_amount", CDbl(Txt_Total_Amount.Text))
            cmd.Parameters.AddWithValue("@Monthly_amount", CDbl(Txt_Monthly.Text))
            cmd.Parameters.AddWithValue("@referen_no", txt_referen_no.Text)
            cmd.Parameters.AddWithValue("@remark", txt_contract_remark.Text)
            cmd.Parameters.AddWithValue("@book_id", Lbl_Book_ID.Text)


            ' Zero affected rows means no row had that contract_id, so nothing is refreshed or
            ' previewed and the form stays open.
            If cmd.ExecuteNonQuery() = 0 Then

                Call M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                ' relode
                frm_Loan_list.Get_Data_To_GridView1()
                Call M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            End If
            ' Here the form field contract_id is passed, the same id used in the WHERE clause.
            Call frm_Loan_list.print_preview_loan_bill(contract_id)
            Call Clear_Text()
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("การแก้ไขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


    ' reuest class
    Friend Class LoanCalcResult
        ''' <summary>
        ''' All three values start at 0, so the early return in CalculateLoan yields a zero result.
        ''' </summary>
        Public Property Monthly As Decimal = 0D
        Public Property Interest As Decimal = 0D
        Public Property Total As Decimal = 0D
    End Class



End Class
