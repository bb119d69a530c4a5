''' <summary>
''' Fills the username list for the current shop on load, then runs the sales-report preview
''' matching the form's title when OK is clicked.
''' </summary>
Public Class frm_Filter_Select_Report
    Private Sub frm_Filter_Select_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Single quotes are doubled so a shop ID with an apostrophe stays inside the SQL string
        ' literal.
        Sql = "select Distinct Username from tb_User_Account Where Shop_ID='" + Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") + "' Order by Username ASC"
        cmd_excuteComboBoxAndListBox(Txt_Username)
        Txt_Username.Items.Add("ทั้งหมด")
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' A title matching neither case shows an error instead of a report.
        Select Case txt_Title.Text
            Case "รายงานการขาย(แยกกตามยูเชอร์ผู้ใช้งาน)"
                frm_Report.Preview_Report_Sale_Username_Group()

            Case "รายงานการขาย(แยกกตามวันที่)"
                frm_Report.Preview_Report_Sale_Day_Group()
            Case Else
                msg_error("การสวิท เลือกข้อมูลผิดพลาด ! ", "ผิดพลาด")


        End Select
        ' Runs after every branch, so the form also closes on the error path.
        Me.Close()
    End Sub
End Class
