' Builds Telerik reports of service bills for the shop shown in the main form, over the range set
' by the two date pickers. A date-basis combo decides which bill date column filters, groups and
' orders every query, and whether the status text box is locked. Each report handler writes its
' SQL into the shared Sql variable and appends the WHERE text from BuildReportFilter. It wraps the
' query in a data source from CreateReportDataSource, fills the header fields and shop details,
' then hands the report to the viewer. The search button opens a context menu whose Opening
' handler enables three of the four report items from a user permission flag.
Imports System.ComponentModel
Imports System.IO

Public Class Frm_Report_Myservice
    Private Sub Frm_Report_Myservice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Index 0 makes UsesReceiptDate true, so the form opens filtering on Date_Rcv. Setting the
        ' index also runs ComboDateBasis_SelectedIndexChanged when the value changes.
        ComboDateBasis.SelectedIndex = 0
        ' The default range starts at the month boundary one year back and ends at the current
        ' month's last day, as computed by the helpers.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

    End Sub


    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' The offset of 0 and Btn_Search.Height places the menu directly under the button's
        ' bottom-left corner.
        ContextMenuStrip1.Show(Btn_Search, 0, Btn_Search.Height)

    End Sub

    Private Sub Btn_Report_Day_Click(sender As Object, e As EventArgs) Handles Btn_Report_Day.Click

        Cursor.Current = Cursors.WaitCursor
        Try
            ' The LEFT JOIN keeps a bill that has no sub-item lines, with NULL sub-item columns,
            ' and a bill with several lines appears once per line. The INNER JOINs drop bills
            ' whose shop or customer row is absent. The filter is pasted straight before ORDER BY,
            ' so any non-empty filter text must end in whitespace.
            Sql = "SELECT Format(TBM." & ReportDateColumn & ",'dd-MMMM-yyyy','TH')as Date_Bil,Format(TBM.Date_End_Waranty,'dd-MMMM-yyyy','TH')as Date_End_Waranty,
TBM.Bil_ID,
TBM.Date_Rcv,
TBM.Cus_ID,
TBM.Prd_ID,
TBM.Prd_IMEI,
TBM.Prd_Name,
TBM.Prd_Bran,
TBM.Prd_Type,
TBM.Prd_Color,
TBM.Prd_Stock,
TBM.Prd_Remark,
TBM.EM_Name,
TBM.Shop_ID,
TBM.Unlong_Phone,
TBM.Reaction,
TBM.Status_Waranty,
TBM.Qty_Waranty,
TBM.Bil_Remark,
TBM.Type_Vat,
TBM.Total_Cost,
TBM.Total_Price,
TBM.Total_Discount,
TBM.Total_Price_Next,
TBM.Total_Vat,
TBM.Total_Price_Vat_Next,
TBM.Status_Bil,
TBMS.Bil_ID AS Expr1,
TBMS.Type_List,
TBMS.Prd_ID AS Expr2,
TBMS.Detail_List,
TBMS.Qty_List,
TBMS.Price_Cost,
TBMS.Price_Cost_Next,
TBMS.Price_Sale,
TBMS.Price_Sale_Next,
TBMS.Shop_ID AS Expr3,
TBS.LineID,
TBS.Shop_Date,
TBS.Shop_ID AS Expr4,
TBS.Shop_Name,
TBS.Shop_Detail,
TBS.Shop_Address,
TBS.Shop_Address2,
TBS.Shop_Phone,
TBS.Shop_Email,
TBS.Shop_Tax_ID,
TBS.BK_Name,
TBS.BK_Number,
TBC.LineID AS Expr5,
TBC.Cus_Date,
TBC.Grp_Cus_Name,
TBC.Cus_ID AS Expr6,
TBC.Cus_Name_Last,
TBC.Cus_Address,
TBC.Cus_Address2,
TBC.Cus_Phone,
TBC.Cus_Email
FROM tb_Myservice AS TBM
LEFT JOIN tb_Myservice_Sub AS TBMS ON TBM.Bil_ID = TBMS.Bil_ID AND TBM.Shop_ID = TBMS.Shop_ID
INNER JOIN tb_Shop AS TBS ON TBM.Shop_ID = TBS.Shop_ID
INNER JOIN tb_Customer AS TBC ON TBM.Cus_ID = TBC.Cus_ID
" & BuildReportFilter("TBM") & "ORDER BY TBM." & ReportDateColumn & ",TBM.Bil_ID ASC"

            Dim rpt As New Report_Bil_Detail_Day
            rpt.TextBox1.Value = "รายงานบริการ-ประจำวัน (" & ComboDateBasis.Text & ")"
            ' The value is a report expression: the label text in double quotes joined to
            ' Fields.Date_Bil. Date_Bil holds whichever date column the basis selected, and a
            ' double quote inside the label would break the expression.
            rpt.TextBox15.Value = "= """ & LabelControl5.Text & " "" + Fields.Date_Bil"
            Dim oSource As Telerik.Reporting.SqlDataSource = CreateReportDataSource(Sql)
            ' Both range boxes go through GetdateStart, including the end date.
            rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Value)
            rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Value)

            ' Single quotes in the shop ID are doubled so the literal stays closed.
            Dim dtShop As DataTable = M_cdreport.executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
            ' A missing shop row, a NULL Pic or unreadable image bytes is swallowed here, and the
            ' report simply shows no logo.
            Try
                Dim Bytes() As Byte = dtShop.Rows(0).Item("Pic")
                rpt.PictureBox1.Value = Image.FromStream(New MemoryStream(Bytes))
            Catch ex As Exception

            End Try

            'Total
            Sql = ServiceReportQuery.BuildTotals(BuildReportFilter(""))
            Dim dtTotal As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
            ' CDbl throws on a DBNull total, and the outer Catch then shows the error instead of
            ' the report.
            rpt.Txt_Total_Price.Value = CDbl(dtTotal.Rows(0).Item("Total_Price")).ToString("#,##0.00")
            rpt.Txt_Total_Discount.Value = CDbl(dtTotal.Rows(0).Item("Total_Discount")).ToString("#,##0.00")
            rpt.Txt_Total_Price_Net.Value = CDbl(dtTotal.Rows(0).Item("Total_Price_Next")).ToString("#,##0.00")
            rpt.Txt_Total_vat.Value = CDbl(dtTotal.Rows(0).Item("Total_Vat")).ToString("#,##0.00")
            rpt.Txt_Total_Price_vat_Net.Value = CDbl(dtTotal.Rows(0).Item("Total_Price_Vat_Next")).ToString("#,##0.00")

            ' The data source is attached only after all header fields are set, just before the
            ' viewer refresh.
            rpt.DataSource = oSource
            ReportViewer1.ReportSource = rpt
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Any failure in building the SQL, querying or filling the report ends here as a
            ' message. The Finally block still restores the cursor.
            M_cd.msg_confirm("ไม่สามารถแสดงรายงานได้ !" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub Btn_Report_Dok_Mouth_Click(sender As Object, e As EventArgs) Handles Btn_Report_Dok_Mouth.Click

        Cursor.Current = Cursors.WaitCursor
        Try
            ' Rows are grouped per calendar day through CONVERT(date,…). YYYY_MM and MMMM_YYYY
            ' repeat the month so the report can group days into months. Balanch is net price
            ' minus cost, for example 1,500 net and 900 cost gives 600.
            Sql = "select format(CONVERT(date, " & ReportDateColumn & "),'yyyy MM','TH')as YYYY_MM,format(CONVERT(date, " & ReportDateColumn & "),'MMMM yyyy','TH')as MMMM_YYYY,format(CONVERT(date, " & ReportDateColumn & "),'dd MMM yyyy','TH')as Bil_D_M_Y,
COUNT(Bil_ID)as Bil_Amount,
SUM(Total_Cost)as Total_Cost ,SUM(Total_Price)as Total_Price,
SUM(Total_Discount)as Total_Discount,
SUM(Total_Price_Next)as Total_Price_Next ,SUM(Total_Vat)as Total_Vat ,SUM(Total_Price_Vat_Next)as Total_Price_Vat_Next ,(SUM(Total_Price_Next)-SUM(Total_Cost))as Balanch
From tb_Myservice
" & BuildReportFilter("") & "GROUP BY CONVERT(date, " & ReportDateColumn & ") ORDER BY CONVERT(date, " & ReportDateColumn & ") ASC"
            Dim rpt As New Report_Bil_Mouth
            rpt.TextBox47.Value = "รายงานบริการ-ประจำเดือน (" & ComboDateBasis.Text & ")"
            Dim oSource As Telerik.Reporting.SqlDataSource = CreateReportDataSource(Sql)
            rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Value)
            rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Value)
            Dim dtShop As DataTable = M_cdreport.executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
            ' Unlike the logo, these reads are outside the inner Try. With no shop row, Rows(0)
            ' throws and the whole report fails through the outer Catch.
            rpt.Txt_Shop_Name.Value = dtShop.Rows(0).Item("Shop_Name").ToString
            rpt.Txt_Shop_Add.Value = dtShop.Rows(0).Item("Shop_Address").ToString & " " & dtShop.Rows(0).Item("Shop_Address2").ToString
            rpt.Txt_Shop_Phone.Value = dtShop.Rows(0).Item("Shop_Phone").ToString
            Try
                Dim Bytes() As Byte = dtShop.Rows(0).Item("Pic")
                rpt.PictureBox1.Value = Image.FromStream(New MemoryStream(Bytes))
            Catch ex As Exception

            End Try
            rpt.DataSource = oSource
            ReportViewer1.ReportSource = rpt
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถแสดงรายงานได้ !" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub Btn_Report_Type_Service_Click(sender As Object, e As EventArgs) Handles Btn_Report_Type_Service.Click

        Cursor.Current = Cursors.WaitCursor
        Try
            ' The month is formatted twice. The EN 'yyyy MM' key sorts chronologically as text,
            ' while the TH 'MMMM yyyy' text is for display. Through the LEFT JOIN, bills without
            ' sub-items form a group with NULL Shop_ID and Type_List.
            Sql = "SELECT TBMS.Shop_ID,format(" & ReportDateColumn & ",'yyyy MM','EN')as yyyy_MM,format(" & ReportDateColumn & ",'MMMM yyyy','TH')as MMMM_yyyy,
TBMS.Type_List,SUM(TBMS.Qty_List)as Qty_List,SUM(TBMS.Price_Cost_Next)as Price_Cost_Next,SUM(TBMS.Price_Sale_Next)as Price_Sale_Next,(SUM(Price_Sale_Next)-SUM(Price_Cost_Next))as Balanch
FROM tb_Myservice AS TBM
LEFT JOIN tb_Myservice_Sub AS TBMS ON TBM.Bil_ID = TBMS.Bil_ID AND TBM.Shop_ID = TBMS.Shop_ID
" & BuildReportFilter("TBM") & "GROUP BY TBMS.Shop_ID,format(" & ReportDateColumn & ",'yyyy MM','EN'),format(" & ReportDateColumn & ",'MMMM yyyy','TH'), TBMS.Type_List ORDER BY yyyy_MM,TBMS.Type_List ASC"
            Dim rpt As New Report_Detail_Type_Service
            rpt.TextBox29.Value = "รายงานประเภทสินค้า-บริการ (" & ComboDateBasis.Text & ")"
            Dim oSource As Telerik.Reporting.SqlDataSource = CreateReportDataSource(Sql)
            rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Value)
            rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Value)
            Dim dtShop As DataTable = M_cdreport.executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
            rpt.Txt_Shop_Name.Value = dtShop.Rows(0).Item("Shop_Name").ToString
            rpt.Txt_Shop_Add.Value = dtShop.Rows(0).Item("Shop_Address").ToString & " " & dtShop.Rows(0).Item("Shop_Address2").ToString
            rpt.Txt_Shop_Phone.Value = dtShop.Rows(0).Item("Shop_Phone").ToString
            Try
                Dim Bytes() As Byte = dtShop.Rows(0).Item("Pic")
                rpt.PictureBox1.Value = Image.FromStream(New MemoryStream(Bytes))
            Catch ex As Exception

            End Try
            rpt.DataSource = oSource
            ReportViewer1.ReportSource = rpt
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถแสดงรายงานได้ !" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Btn_Report_Amount_Prd_Name_Click(sender As Object, e As EventArgs) Handles Btn_Report_Amount_Prd_Name.Click

        Cursor.Current = Cursors.WaitCursor
        Try
            ' COUNT(Bil_ID) counts bills per month and per product type, brand and name. The sums
            ' are taken from the bill header totals.
            Sql = "SELECT format(" & ReportDateColumn & ",'yyyy MM','EN')as yyyy_MM,format(" & ReportDateColumn & ",'MMMM yyyy','TH')as MMMM_yyyy,
Prd_Type,Prd_Bran,Prd_Name,COUNT(Bil_ID)as Qty_Count,SUM(Total_Cost)as Total_Cost ,SUM(Total_Price)as Total_Price,
SUM(Total_Discount)as Total_Discount,
SUM(Total_Price_Next)as Total_Price_Next ,SUM(Total_Vat)as Total_Vat ,SUM(Total_Price_Vat_Next)as Total_Price_Vat_Next ,(SUM(Total_Price_Next)-SUM(Total_Cost))as Balanch
FROM tb_Myservice
" & BuildReportFilter("") & "GROUP BY format(" & ReportDateColumn & ",'yyyy MM','EN'),format(" & ReportDateColumn & ",'MMMM yyyy','TH'), Prd_Type,Prd_Bran,Prd_Name ORDER BY yyyy_MM,Prd_Type,Prd_Bran,Prd_Name ASC"
            Dim rpt As New Report_Type_SmartPhone_Service
            ' The title follows the date basis: one wording for the receipt date and another for
            ' the service-entry date.
            rpt.TextBox37.Value = If(UsesReceiptDate, "รายงานจำนวนเครื่องที่รับกลับ", "รายงานจำนวนเครื่องที่เข้าบริการ") & " (" & ComboDateBasis.Text & ")"
            Dim oSource As Telerik.Reporting.SqlDataSource = CreateReportDataSource(Sql)
            rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Value)
            rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Value)
            Dim dtShop As DataTable = M_cdreport.executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'")
            rpt.Txt_Shop_Name.Value = dtShop.Rows(0).Item("Shop_Name").ToString
            rpt.Txt_Shop_Add.Value = dtShop.Rows(0).Item("Shop_Address").ToString & " " & dtShop.Rows(0).Item("Shop_Address2").ToString
            rpt.Txt_Shop_Phone.Value = dtShop.Rows(0).Item("Shop_Phone").ToString
            Try
                Dim Bytes() As Byte = dtShop.Rows(0).Item("Pic")
                rpt.PictureBox1.Value = Image.FromStream(New MemoryStream(Bytes))
            Catch ex As Exception

            End Try
            rpt.DataSource = oSource
            ReportViewer1.ReportSource = rpt
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถแสดงรายงานได้ !" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        '----------------------รายงาน---------------------------'

        Sql = "select count (*) from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "' AND Chk_5='1'"
        Dim Count_Report As Integer = CInt(M_cd.cmd_excuteScalar())
        ' The daily report item is never disabled here. Only the monthly, type and product reports
        ' depend on the flag.
        If Count_Report <= 0 Then
            Btn_Report_Dok_Mouth.Enabled = False
            Btn_Report_Type_Service.Enabled = False
            Btn_Report_Amount_Prd_Name.Enabled = False
        Else
            Btn_Report_Dok_Mouth.Enabled = True
            Btn_Report_Type_Service.Enabled = True
            Btn_Report_Amount_Prd_Name.Enabled = True
        End If
    End Sub

    Private ReadOnly Property UsesReceiptDate As Boolean
        Get
            ' Every index other than 1, including -1 before anything is selected, counts as the
            ' receipt-date basis.
            Return ComboDateBasis.SelectedIndex <> 1
        End Get
    End Property

    Private ReadOnly Property ReportDateColumn As String
        Get
            ' The result is concatenated into SQL text, so it is limited to these two fixed column
            ' names.
            Return If(UsesReceiptDate, "Date_Rcv", "Date_Bil")
        End Get
    End Property

    ''' <summary>
    ''' Queries that join tables pass "TBM" so the filter's columns are not ambiguous. Single-table
    ''' queries pass "" for unqualified names.
    ''' </summary>
    Private Function BuildReportFilter(Optional tableAlias As String = "") As String
        Return ServiceReportQuery.BuildWhere(
            DateTimePicker1.Value,
            DateTimePicker2.Value,
            Frm_main.StatusLbl_Shop_ID.Text,
            UsesReceiptDate,
            Txt_Status_Bil.Text,
            tableAlias
        )
    End Function

    Private Sub ComboDateBasis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDateBasis.SelectedIndexChanged
        ' This label text also feeds the daily report's date heading expression.
        LabelControl5.Text = If(UsesReceiptDate, "วันที่ใบเสร็จ :", "วันที่เข้าบริการ :")
        ' On the receipt-date basis, the status box is locked to a fixed status. Otherwise the
        ' user may edit it, starting from the all-status text.
        Txt_Status_Bil.Enabled = Not UsesReceiptDate
        Txt_Status_Bil.Text = If(UsesReceiptDate, "รับสินค้ากลับแล้ว", "ทั้งหมด")
        ' Clearing the viewer keeps a report built under the old basis from staying on screen.
        ReportViewer1.ReportSource = Nothing
        ReportViewer1.RefreshReport()
    End Sub

    Private Function CreateReportDataSource(query As String) As Telerik.Reporting.SqlDataSource
        Return New Telerik.Reporting.SqlDataSource() With {
            .ConnectionString = If(My.Settings.Swicht_ConnectionString_Control = "", M_cdreport.Cn_Report, M_cdreport.Cn_Report2),
            .SelectCommand = query
        }
    End Function
End Class
