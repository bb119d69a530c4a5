' Builds a receiving report for the current shop over a date range, in one of two layouts and
' optionally limited to one dealer. On load, the form fills the mode combo and the dealer list. On
' click, the form chooses a SQL query by mode and dealer, then hands the query to a Telerik
' SqlDataSource bound to a new report instance. The report is then shown in ReportViewer_Recive.
' In detail mode it also runs a separate aggregate query that fills the report's total fields.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Public Class frm_Report_Recive_Prd
    ''' <summary>
    ''' The mode item at index 0 is preselected, so the click handler takes the daily branch until
    ''' the user switches. The all-dealers entry is added after the database names, so it sits last
    ''' in the dealer list.
    ''' </summary>
    Private Sub frm_Report_Recive_Prd_Detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Combo1.Items.Clear()
        Combo1.Items.Add("แสดงรายวัน")
        Combo1.Items.Add("แสดงรายละเอียด")
        Combo1.SelectedIndex = 0
        M_cn.Sql = "select Distinct DL_Name from tb_Dealer Order by DL_Name ASC"
        ' Loads distinct dealer names, sorted, as the dealer filter choices.
        M_cn.cmd_excuteComboBoxAndListBox(txt_DL_Name)
        txt_DL_Name.Items.Add("ทั้งหมด")
    End Sub
    ''' <summary>
    ''' Each branch writes its query into M_cn.Sql before reading it back for the data source, so
    ''' the order of these steps matters. If the combo text matches neither mode item, nothing is
    ''' queried and only the cursor changes.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Cursor.Current = Cursors.WaitCursor
        If Combo1.Text = "แสดงรายละเอียด" Then
            ' The all-dealers entry drops the DL_Name condition. Any other text, even empty, is
            ' matched exactly against TR.DL_Name.
            If txt_DL_Name.Text = "ทั้งหมด" Then
                M_cn.Sql =
                    String.Format("SELECT TR.Rcv_Date, TR.Rcv_ID, TR.DL_ID, TR.DL_Name, TR.Rcv_Qty, TR.Rcv_Total_Cos,TR.Vat, tb_Recive_Detail.Prd_ID, tb_Recive_Detail.Prd_Unit, tb_Recive_Detail.Prd_Qty, tb_Recive_Detail.Prd_Cos, tb_Recive_Detail.Prd_Sale, tb_Recive_Detail.Total_Prd_Cos, TD.DL_Address, TD.DL_Address2, TD.DL_Phone, TD.DL_Email, TD.DL_Tax_ID, tb_Recive_Detail.Prd_AVG_Cos, TR.Rcv_OrderID, TR.Rcv_DL_inv_ID, TR.Discount, TP.Prd_Detail, TP.Prd_Name, tb_Recive_Detail.Prd_Lotid FROM tb_Recive_Detail INNER JOIN tb_Recive TR ON tb_Recive_Detail.Rcv_ID = TR.Rcv_ID INNER JOIN tb_Dealer TD ON TR.DL_ID = TD.DL_ID INNER JOIN tb_Product TP ON tb_Recive_Detail.Prd_ID = TP.Prd_ID Where TR.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TR.FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' ORDER By TR.Rcv_ID ")
            Else
                ' Single quotes in the dealer name are doubled so that a name such as O'Neil stays
                ' inside the SQL literal.
                M_cn.Sql =
                    String.Format("SELECT TR.Rcv_Date, TR.Rcv_ID, TR.DL_ID, TR.DL_Name, TR.Rcv_Qty, TR.Rcv_Total_Cos,TR.Vat, tb_Recive_Detail.Prd_ID, tb_Recive_Detail.Prd_Unit, tb_Recive_Detail.Prd_Qty, tb_Recive_Detail.Prd_Cos, tb_Recive_Detail.Prd_Sale, tb_Recive_Detail.Total_Prd_Cos, TD.DL_Address, TD.DL_Address2, TD.DL_Phone, TD.DL_Email, TD.DL_Tax_ID, tb_Recive_Detail.Prd_AVG_Cos, TR.Rcv_OrderID, TR.Rcv_DL_inv_ID, TR.Discount, TP.Prd_Detail, TP.Prd_Name, tb_Recive_Detail.Prd_Lotid FROM tb_Recive_Detail INNER JOIN tb_Recive TR ON tb_Recive_Detail.Rcv_ID = TR.Rcv_ID INNER JOIN tb_Dealer TD ON TR.DL_ID = TD.DL_ID INNER JOIN tb_Product TP ON tb_Recive_Detail.Prd_ID = TP.Prd_ID Where TR.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TR.FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' and TR.DL_Name='" & txt_DL_Name.Text.Replace("'", "''") & "' ORDER By TR.Rcv_ID ")
            End If

            Dim reports As New Report_Recive_Prd()
            Dim sqlDataSource As New Telerik.Reporting.SqlDataSource()
            ' An empty connection setting selects Cn_Report, and any other value selects
            ' Cn_Report2. The report's own query runs later, on that connection, when the viewer
            ' refreshes.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource.ConnectionString = M_cnreport.Cn_Report
                sqlDataSource.SelectCommand = M_cn.Sql
            Else
                sqlDataSource.ConnectionString = M_cnreport.Cn_Report2
                sqlDataSource.SelectCommand = M_cn.Sql
            End If
            ' Totals are summed from tb_Recive headers in their own query. In the detail query
            ' each header row repeats once per detail line, so summing there would count a
            ' receipt's cost several times. An aggregate without GROUP BY returns one row, so
            ' ds(0) exists. When no receipts match, the sums are NULL, CDbl raises, and the catch
            ' skips the remaining total fields.
            Try
                If txt_DL_Name.Text = "ทั้งหมด" Then
                    Dim ds As DataTable = M_cnreport.executeSql("select SUM (Rcv_Total_Cos)as Total_Cos, SUM (Discount)as Discount, (SUM (Rcv_Total_Cos)-SUM (Discount))as Total_CosNet , SUM (Vat)as Vat, ((SUM (Rcv_Total_Cos)-SUM (Discount))+SUM (Vat))as Total_CosNet_Vat from Tb_Recive Where tb_Recive.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'")
                    reports.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
                    reports.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)
                    ' Total cost is shown without decimals, so 1234.56 becomes "1,235". The other
                    ' totals keep two decimals.
                    reports.Txt_T_cos.Value = CDbl(ds(0)("Total_Cos")).ToString("#,##0")
                    reports.Txt_T_Discount.Value = CDbl(ds(0)("Discount")).ToString("#,##0.00")
                    reports.Txt_T_Net.Value = CDbl(ds(0)("Total_CosNet")).ToString("#,##0.00")
                    reports.Txt_T_Vat.Value = CDbl(ds(0)("Vat")).ToString("#,##0.00")
                    ' Net with VAT is (cost - discount) + VAT. For example, (1000 - 50) + 66.5
                    ' gives "1,016.50".
                    reports.Txt_T_Vat_Net.Value = CDbl(ds(0)("Total_CosNet_Vat")).ToString("#,##0.00")
                Else
                    Dim ds As DataTable = M_cnreport.executeSql("select SUM (Rcv_Total_Cos)as Total_Cos, SUM (Discount)as Discount, (SUM (Rcv_Total_Cos)-SUM (Discount))as Total_CosNet , SUM (Vat)as Vat, ((SUM (Rcv_Total_Cos)-SUM (Discount))+SUM (Vat))as Total_CosNet_Vat from Tb_Recive Where tb_Recive.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' and tb_Recive.DL_Name='" & txt_DL_Name.Text.Replace("'", "''") & "'")
                    reports.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
                    reports.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)
                    reports.Txt_T_cos.Value = CDbl(ds(0)("Total_Cos")).ToString("#,##0")
                    reports.Txt_T_Discount.Value = CDbl(ds(0)("Discount")).ToString("#,##0.00")
                    reports.Txt_T_Net.Value = CDbl(ds(0)("Total_CosNet")).ToString("#,##0.00")
                    reports.Txt_T_Vat.Value = CDbl(ds(0)("Vat")).ToString("#,##0.00")
                    reports.Txt_T_Vat_Net.Value = CDbl(ds(0)("Total_CosNet_Vat")).ToString("#,##0.00")
                End If

            Catch ex As Exception

            End Try

            ' The dates are set again outside the Try, so the range still shows when the totals
            ' step failed partway.
            reports.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
            reports.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)

            reports.DataSource = sqlDataSource

            ' Assigning the source and then calling RefreshReport makes the viewer run the
            ' SqlDataSource query and render the report.
            ReportViewer_Recive.ReportSource = reports
            ReportViewer_Recive.RefreshReport()
        ElseIf Combo1.Text = "แสดงรายวัน" Then
            If txt_DL_Name.Text = "ทั้งหมด" Then
                ' Daily mode reads receipt headers only. Computed year, month number and a
                ' Thai-culture month name come before all tb_Recive columns, and rows are ordered
                ' by FT_Date, then Rcv_ID.
                M_cn.Sql =
                    String.Format("SELECT Year(FT_Date)as FromYear,month(FT_Date)as fromMouth,format(FT_Date,'MMMM','TH')as Month_TH, * FROM tb_Recive Where tb_Recive.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' ORDER By FT_Date,Rcv_ID ASC")
            Else
                M_cn.Sql =
                    String.Format("SELECT Year(FT_Date)as FromYear,month(FT_Date)as fromMouth,format(FT_Date,'MMMM','TH')as Month_TH, * FROM tb_Recive Where tb_Recive.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' and DL_Name='" & txt_DL_Name.Text.Replace("'", "''") & "' ORDER By FT_Date,Rcv_ID ASC")
            End If

            ' The daily layout uses a different report class, but the connection choice matches
            ' the detail branch.
            Dim reports As New Report_Recive_Prd_Date()
            Dim sqlDataSource As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource.ConnectionString = M_cnreport.Cn_Report
                sqlDataSource.SelectCommand = M_cn.Sql
            Else
                sqlDataSource.ConnectionString = M_cnreport.Cn_Report2
                sqlDataSource.SelectCommand = M_cn.Sql
            End If

            Try
                reports.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
                reports.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)
            Catch ex As Exception

            End Try

            reports.DataSource = sqlDataSource

            ReportViewer_Recive.ReportSource = reports
            ReportViewer_Recive.RefreshReport()
        End If
        ' The wait cursor set at the start is restored only here, after either branch finishes.
        Cursor.Current = Cursors.Default
    End Sub
End Class
