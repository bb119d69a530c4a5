' Builds and shows bill printouts for the entry in Txt_Bil_ID and posts a summary of the book to
' Line. Both print methods run a detail query keyed on the bill number. They give the same SQL
' text to a Telerik SqlDataSource, set report captions from Bil_Status and the entry type, and
' show the shared preview form modally. Print_Preview_Label80mm also reads tb_Setting and the
' remark tables to build the shared Bil_Remark field, which it clears first. Line_Post_Message
' reads the token row for the book in Txt_Book_ID, sums the book's totals and sends the composed
' text through M_gn.line_messaging_api.
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports System.Data.OleDb
Imports System.Net.NetworkInformation
Imports System.Drawing.Printing
Imports Newtonsoft.Json

Partial Public Class frm_Save_Money
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the full-size Receipt report. The report fetches its own rows through ds, so
    ''' ds.SelectCommand must copy the detail query before the total query overwrites M_cd.Sql.
    ''' </summary>
    Private Sub Print_Preview2()
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            ' Single quotes in the bill number are doubled so the value stays inside the quoted
            ' literal. The customer and shop joins are left joins, so a bill with no matching
            ' customer or shop still returns rows, with those fields empty.
            M_cd.Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            Dim Dt_P As DataTable = M_cd.cmd_excuteTeDataTable
            Dim Reports As New Receipt
            Dim ds As New SqlDataSource()
            ' An empty setting selects M_cd.Cn_R and any other value selects M_cd.Cn_R2. In both
            ' cases the report runs the detail query just built against the chosen connection.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ds.ConnectionString = M_cd.Cn_R
                ds.SelectCommand = M_cd.Sql
            Else
                ds.ConnectionString = M_cd.Cn_R2
                ds.SelectCommand = M_cd.Sql
            End If

            ' Any other Bil_Status leaves the title and receiver captions as they were designed in
            ' Receipt.
            If Bil_Status = "Receipt" Then
                Reports.Txt_TitleTH.Value = "ใบเสร็จรับเงิน"
                Reports.Txt_TitleEN.Value = "RECEIPT"
                Reports.Lbl_M_RCV.Value = "ผู้รับเงิน"
            ElseIf Bil_Status = "Quotation" Then
                Reports.Txt_TitleTH.Value = "ใบเสนอราคา"
                Reports.Txt_TitleEN.Value = "QUOTATION"
                Reports.Lbl_M_RCV.Value = "ผู้เสนอ"
            End If

            ' The sum covers every row stored under this bill number. If the bill has no rows, SUM
            ' returns a single DBNull value and CDbl below throws.
            M_cd.Sql = String.Format("SELECT SUM(Total_Money_RCV)as Total_Money FROM TB_Book_ACC Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            Dim Dt_Total As DataTable = M_cd.cmd_excuteTeDataTable
            Dim Mn As New M_gn.MoneyExt
            ' The total is spelled out in Thai words by MoneyExt.NumberToThaiWord and wrapped as "
            ' ( words )".
            Reports.Txt_Total_TH.Value = " ( " & Mn.NumberToThaiWord(CDbl(Dt_Total.Rows(0)("Total_Money"))) & " )"

            ' The report is bound only after all captions are set. ShowDialog blocks until the
            ' preview form closes.
            Reports.DataSource = ds
            .ReportViewer_PrintPreview.ReportSource = Reports
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()


        End With
    End Sub
    ''' <summary>
    ''' Shows the 80 mm receipt. Bil_Remark is cleared first because the remark loops below append
    ''' to it and the field keeps its value between calls.
    ''' </summary>
    Private Sub Print_Preview_Label80mm()
        Cursor.Current = Cursors.WaitCursor
        Bil_Remark = ""
        With frm_Repot_Print_Preview

            ' Income entries read Money_RCV and Total_Money_RCV. Other entries alias Money_Pay and
            ' Total_Money_Pay to the same names, so the report reads Money_RCV and Total_Money for
            ' both kinds.
            If Txt_Type_M.Text = "บันทึกรายรับ" Then
                M_cd.Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH, Format( TB.Date_MOln,'dd MMMM yyyy','EN')as Date_MOlnEN,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic,TBC.Cus_Print_TH_EN,TBS.Shop_NameEN,TBS.Shop_AddressEN,TBS.Shop_Address2EN FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            Else
                M_cd.Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH, Format( TB.Date_MOln,'dd MMMM yyyy','EN')as Date_MOlnEN,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,(TB.Money_Pay)as Money_RCV, (TB.Total_Money_Pay)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic,TBC.Cus_Print_TH_EN,TBS.Shop_NameEN,TBS.Shop_AddressEN,TBS.Shop_Address2EN FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            End If
            ' Dt_P is used here to read the language and remark fields. Rows(0) is read without a
            ' count check, so the bill must exist.
            Dim Dt_P As DataTable = M_cd.cmd_excuteTeDataTable

            Dim Reports As New ReceiptLabel80mm


            Dim ds As New SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ds.ConnectionString = M_cd.Cn_R
                ds.SelectCommand = M_cd.Sql
            Else
                ds.ConnectionString = M_cd.Cn_R2
                ds.SelectCommand = M_cd.Sql
            End If

            ' Income entries get a receipt or quotation title. All other entries get the
            ' payment-voucher title, and the customer name is filled into Txt_EM_Cus_Name.
            If Txt_Type_M.Text = "บันทึกรายรับ" Then
                If Bil_Status = "Receipt" Then
                    Reports.Lbl_Title_Bil.Value = "ใบเสร็จรับเงิน"
                    Reports.Lbl_M_RCV.Value = "ผู้รับเงิน"
                ElseIf Bil_Status = "Quotation" Then
                    Reports.Lbl_Title_Bil.Value = "ใบเสนอราคา"
                    Reports.Lbl_M_RCV.Value = "ผู้เสนอ"
                End If

                M_cd.Sql = "select * from tb_Setting"
                Dim Dt_Set As DataTable = M_cd.cmd_excuteTeDataTable
                ' Only the first tb_Setting row is checked, and the terms block is shown only when
                ' its value is the text "1".
                If Dt_Set.Rows(0)("Pring_Bil_Remark").ToString = "1" Then

                    ' A Cus_Print_TH_EN value of "EN" switches the remark table to the English one
                    ' and, for income bills, switches the fixed captions to English as well.
                    If Dt_P.Rows(0)("Cus_Print_TH_EN").ToString = "EN" Then
                        M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายรับ'")
                        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
                        If Dt.Rows.Count > 0 Then
                            For i = 0 To Dt.Rows.Count - 1
                                ' Remarks are numbered from one; for example, two rows give "(1)
                                ' first" and "(2) second", each followed by a newline.
                                Bil_Remark = Bil_Remark & "(" & (i + 1) & ") " & Dt.Rows(i)("Detail_Print").ToString & vbNewLine
                            Next
                        End If

                        Reports.Txt_Shop_Name.Value = Dt_P.Rows(0)("Shop_NameEN").ToString
                        ' The address, second address, phone and tax ID are joined with single
                        ' spaces, so an empty field leaves a doubled space.
                        Reports.Txt_Shop_Add.Value = Dt_P.Rows(0)("Shop_AddressEN").ToString & " " & Dt_P.Rows(0)("Shop_Address2EN").ToString & " " & Dt_P.Rows(0)("Shop_Phone").ToString & " " & Dt_P.Rows(0)("Shop_Tax_ID").ToString

                        ' This replaces the Thai title chosen above with its English form.
                        Reports.Lbl_Title_Bil.Value = If(Bil_Status = "Quotation", "QUOTATION", "RECEIPT")

                        Reports.Lbl_Bil_number.Value = "INVOICE NUMBER"
                        Reports.Lbl_Date.Value = "DATE"
                        ' Date_MOlnEN comes from the query's Format call with the "EN" argument.
                        Reports.Txt_Date.Value = Dt_P.Rows(0)("Date_MOlnEN").ToString
                        Reports.Lbl_Qty.Value = "TOTAL :"
                        Reports.Lbl_Total_Price.Value = "TOTAL PRICE:"
                        Reports.Lbl_M_RCV.Value = "PAYEE :"
                        Reports.Lbl_Remark_Bil.Value = "REMARK :"
                        Reports.Lbl_Bil_condition.Value = "TERMS AND CONDITIONS "
                    Else
                        M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายรับ'")
                        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
                        If Dt.Rows.Count > 0 Then
                            For i = 0 To Dt.Rows.Count - 1
                                Bil_Remark = Bil_Remark & "(" & (i + 1) & ") " & Dt.Rows(i)("Detail_Print").ToString & vbNewLine
                            Next
                        End If
                    End If

                    ' If the remark table has no rows, the conditions caption is still shown, with
                    ' an empty remark text.
                    Reports.Lbl_Bil_condition.Visible = True
                    Reports.Txt_Bil_Remark.Value = Bil_Remark
                Else
                    Reports.Lbl_Bil_condition.Visible = False
                End If
            Else
                Reports.Lbl_Title_Bil.Value = "ใบสำคัญจ่าย"
                Reports.Lbl_M_RCV.Value = "ผู้รับเงิน"
                M_cd.Sql = "select * from tb_Setting"
                Dim Dt_Set As DataTable = M_cd.cmd_excuteTeDataTable
                If Dt_Set.Rows(0)("Pring_Bil_Remark").ToString = "1" Then

                    ' For payment entries, English changes only the remark source; the captions
                    ' keep their designed values.
                    If Dt_P.Rows(0)("Cus_Print_TH_EN").ToString = "EN" Then
                        M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายจ่าย'")
                        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
                        If Dt.Rows.Count > 0 Then
                            For i = 0 To Dt.Rows.Count - 1
                                Bil_Remark = Bil_Remark & "(" & (i + 1) & ") " & Dt.Rows(i)("Detail_Print").ToString & vbNewLine
                            Next
                        End If
                    Else

                        M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายจ่าย'")
                        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
                        If Dt.Rows.Count > 0 Then
                            For i = 0 To Dt.Rows.Count - 1
                                Bil_Remark = Bil_Remark & "(" & (i + 1) & ") " & Dt.Rows(i)("Detail_Print").ToString & vbNewLine
                            Next
                        End If

                    End If

                    Reports.Lbl_Bil_condition.Visible = True
                    Reports.Txt_Bil_Remark.Value = Bil_Remark
                Else
                    Reports.Lbl_Bil_condition.Visible = False
                End If

                Reports.Txt_EM_Cus_Name.Value = Dt_P.Rows(0)("Cus_Name_Last").ToString
            End If


            ' When the bill's own remark is empty, both its caption and its text are hidden. When
            ' the remark is shown, the English caption set above still applies.
            If Dt_P.Rows(0)("Remark_Bil").ToString <> "" Then
                Reports.Lbl_Remark_Bil.Visible = True
                Reports.Txt_Remark_Bil.Value = Dt_P.Rows(0)("Remark_Bil").ToString
            Else
                Reports.Lbl_Remark_Bil.Visible = False
                Reports.Txt_Remark_Bil.Visible = False
            End If
            Reports.DataSource = ds
            .ReportViewer_PrintPreview.ReportSource = Reports
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()


        End With

    End Sub
    ''' <summary>
    ''' Posts a text summary to Line for the book in Txt_Book_ID when that book's token row is
    ''' switched on. The first row is read without a count check, so a book with no row fails before
    ''' the Try block.
    ''' </summary>
    Private Sub Line_Post_Message()
        M_cd.Sql = String.Format("SELECT * FROM tb_Token_Line WHERE Book_Number = '{0}'", Txt_Book_ID.Text.Replace("'", "''"))
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Any value other than "ON" skips the post without telling the user.
        If dt.Rows(0)("ON_OFF") = "ON" Then

            Dim token As String = dt.Rows(0)("Token_Line").ToString
            Dim uid As String = dt.Rows(0)("Userid_Line").ToString
            Dim GroupID As String = dt.Rows(0)("Groupid_Line").ToString
            ' An empty token also ends the method silently.
            If token = "" Then Exit Sub

            Try
                ' The totals cover every entry in the book, not just this bill. benJung is
                ' received minus paid; for example, 10,000 received and 2,500 paid gives 7,500,
                ' shown as 7,500.00. A DBNull sum makes CDbl throw, and the Catch below reports
                ' it.
                Dim sumData As DataTable = M_cd.executeSql("SELECT SUM(Total_Money_RCV) AS Total_RCV, SUM(Total_Money_Pay) AS Total_Pay FROM tb_Book_ACC WHERE Book_Number = '" & Me.Txt_Book_ID.Text.Replace("'", "''") & "'")
                Dim tRCV As Double = CDbl(sumData(0)("Total_RCV"))
                Dim tPay As Double = CDbl(sumData(0)("Total_Pay"))
                Dim benJung As Double = tRCV - tPay

                ' Each line pairs a caption with a form value. The date uses the "dd MMM yy"
                ' pattern and the amount is Txt_Total_Price exactly as typed.
                Dim msg As String = $"{Txt_Type_M.Text}{Environment.NewLine}" &
                   $"วันที่ : {Format(DateTimePicker1.Value, "dd MMM yy")}{Environment.NewLine}" &
                   $"ยอดเงิน : {Txt_Total_Price.Text}{Environment.NewLine}" &
                   $"ผู้ส่ง : {Frm_main.Lbl_User_Ful_Name.Text}{Environment.NewLine}" &
                   $"ผู้ตรวจสอบ : {Combo_EmCheck.Text}{Environment.NewLine}" &
                   $"ผู้อนุมัติ : {Combo_Approve.Text}{Environment.NewLine}" &
                   $"ชื่อบัญชี : {Combo_BookName.Text}{Environment.NewLine}" &
                   $"ยอดคงเหลือ : {benJung.ToString("#,##0.00")}{Environment.NewLine}" &
                   $"หมายเหตุ : {Txt_Remark_Bil.Text}"
                ' With Alert_sen set to "1", the user sees the full message and can cancel. With
                ' any other value, it is sent without asking.
                If dt.Rows(0)("Alert_sen") = "1" Then
                    If M_cd.confirm("คุณต้องการจะส่งข้อความทาง Line ใช่หรือไม่?" & Environment.NewLine & msg, "ยืนยัน") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If

                ' The message goes to uid using the stored token. Failure is detected only when an
                ' exception is thrown.
                Dim ret As String = M_gn.line_messaging_api(uid, msg, token) ' ส่งข้อความ

            Catch ex As Exception
                ' The cursor is reset before the error box appears, and the method then returns
                ' without the success message.
                Cursor.Current = Cursors.Default
                M_cd.msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์! กรุณาตรวจสอบการเชื่อมต่ออินเทอร์เน็ต " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try

            ' The success box appears only when confirmation is enabled, so a send that skipped
            ' the confirmation also skips this box.
            If dt.Rows(0)("Alert_sen") = "1" Then
                M_cd.msg_ok("ส่งข้อความทาง Line สำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub
End Class
