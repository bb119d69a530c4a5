<Collection("App")>
Public Class PlanningTests
    Public Sub New(app As AppFixture)
    End Sub

    <Fact>
    Public Sub Loan_type_is_saved_once_and_a_repeated_code_is_refused()
        Dim code = "LT" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_loan_contract.Expanded = True
                   main.btn_loan.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_Loan_type)
        Dim list = Ui.WaitFor(Of frm_Loan_type_list)()
        Ui.Post(Sub() list.btn_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Loan_type)()
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Assert.Equal("กรุณาระบุ รหัสหรืออักษรย่อ !", Ui.AnswerMessage())
        For Each name In {"เงินกู้ธนาคาร", "เงินกู้ซ้ำ"}
            Ui.Run(Sub()
                       f.txt_type_code.Text = code
                       f.txt_type_name.Text = name
                   End Sub)
            Ui.Post(Sub() f.btn_Confrim.PerformClick())
            If name = "เงินกู้ธนาคาร" Then
                Ui.AnswerMessage("Yes")
                Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
            Else
                Assert.Equal("รหัสหรืออักษรย่อนี้ มีอยู่แล้วไม่ควรซ้ำกัน !", Ui.AnswerMessage())
            End If
        Next
        Ui.Run(Sub() f.Close())
        Assert.Equal("เงินกู้ธนาคาร|1", CStr(Behind.Scalar("select max(loan_type_name)+'|'+cast(count(*) as nvarchar(10)) from tbl_loan_type where loan_type_code=@p0", code)))
    End Sub

    <Fact>
    Public Sub Lender_gets_the_next_code_and_needs_a_numeric_rate()
        Dim name = "เจ้าหนี้ " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_loan_contract.Expanded = True
                   main.btn_loan.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_loan_creditor)
        Dim list = Ui.WaitFor(Of frm_Loan_creditor_list)()
        Dim last = Behind.Scalar("select max(right(creditor_code,3)) from tbl_loan_creditor")
        Ui.Post(Sub() list.btn_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Loan_creditor)()
        Dim code = Ui.Run(Function()
                              f.txt_creditor_name.Text = name
                              f.txt_interest_rate.Text = "ห้า"
                              Return f.txt_creditor_code.Text
                          End Function)
        Assert.Equal("CR" & (If(IsDBNull(last), 0, CInt(last)) + 1).ToString("000"), code)
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Assert.Equal("กรุณาระบุอัตราดอกเบี้ยให้เป็นตัวเลข !", Ui.AnswerMessage())
        Ui.Run(Sub() f.txt_interest_rate.Text = "5.5 %")
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Assert.Equal(code & "|5.50", CStr(Behind.Scalar("select creditor_code+'|'+format(interest_rate,'0.00') from tbl_loan_creditor where creditor_name=@p0", name)))
    End Sub
End Class
