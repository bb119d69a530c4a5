''' <summary>
''' Builds three Telerik sales reports for the shop ID shown in Frm_main's status label and the date
''' range set by the two pickers: line items with footer totals, receipted bills, and installment
''' payments. Each button handler writes its SQL into the shared M_cn.Sql. It passes that text to a
''' new SqlDataSource whose connection string depends on a settings switch, fills the report's date
''' boxes and shows the report in ReportViewer_Sale. The shop ID and dates are concatenated straight
''' into the SQL text. CheckButton1 does nothing but open ContextMenuStrip1 at the pointer.
''' </summary>
Public Class frm_Report_Credit_Sale
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Preview_Report_Sale()
    End Sub
    Private Sub Preview_Report_Sale()
        Dim p As System.Drawing.Point
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(Point)
        ' takes, so the menu opens at the pointer.
        p = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(p)
    End Sub

    ''' <summary>
    ''' Builds the line-item report. Its date filter is half-open: it runs from the first picker's
    ''' GetdateStart value up to, but not including, the GetdateStart value of the day after the
    ''' second picker, so bills on the last chosen day are kept. The bill and payment reports below
    ''' use an inclusive BETWEEN on the second picker's own value instead. The SQL text goes through
    ''' String.Format with no arguments, so a brace anywhere in it, including in the shop ID, would
    ''' be read as a format item.
    ''' </summary>
    Private Sub Btn_Report_sale_detail_Click(sender As Object, e As EventArgs) Handles Btn_Report_sale_detail.Click
        ' WinForms resets Cursor.Current by itself once the UI thread handles messages again, so
        ' nothing resets it here.
        Cursor.Current = Cursors.WaitCursor
        ' Detail rows are filtered on FT_Date, and the footer totals below use the same filter
        ' and joins, so the two cover the same bills. The inner joins drop any bill missing its
        ' customer, product or car row.
        M_cn.Sql = String.Format("SELECT 
    -- วันที่ / เอกสาร
    TS.FT_Date,
    TS.SA_Status,
	FORMAT(TS.FT_Date,'dd MMM yy','TH') AS FT_DateTH,
    TS.SA_Date,
    TS.SA_Remark,
    TS.Receipet_Date,
	TS.SA_Discount,
	TS.SA_Discou_Bill,
	TS.SaleEx_Vat,
	TS.S_Vat,

    -- ข้อมูลบิล
    TSD.SA_ID,

    -- ข้อมูลสินค้า (จาก Detail)
    TSD.Prd_ID,
    TSD.Prd_Qty,
    TSD.prd_Discount,
    TSD.Prd_Cos,
    TSD.Total_Prd_Cos,
    TSD.Total_Prd_SaleNex,
    TSD.Total_prd_Discount,
    TSD.Prd_Sale,
    TSD.Prd_Lotid,

    -- ข้อมูลลูกค้า
    TS.Cus_ID,
    TC.Cus_Name_Last,
    TC.Cus_Address,
    TC.Cus_Address2,
    TC.Cus_Phone,

    -- ข้อมูลร้าน / รถ 
    TS.Shop_ID,
	car.Car_Bran,
	car.Car_Model,
	car.Car_RegNo,
    TS.Car_Mile,
    TS.Car_Vin,

    -- ข้อมูลสินค้า (Master)
    TP.Prd_Name,
    TP.Prd_Detail,
    TP.Prd_Unit

FROM tb_Sale TS
INNER JOIN tb_Sale_Detail TSD ON TS.SA_ID = TSD.SA_ID
INNER JOIN tb_Customer TC ON TS.Cus_ID = TC.Cus_ID
INNER JOIN tb_Product TP ON TSD.Prd_ID = TP.Prd_ID
INNER JOIN tb_Car car ON TS.Car_Vin = car.Car_Vin
where TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' 
AND TS.FT_Date >= '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND TS.FT_Date < '" & M_gn.GetdateStart(DateTimePicker2.Value.AddDays(1)) & "' 
ORDER BY TSD.SA_ID")

        Dim cookbookReport As New Report_Sale_Bill_detail()
        ' The data source only stores the SQL text at this point; the query runs when the viewer
        ' refreshes at the end.
        Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()

        ' An empty switch setting selects Cn_Report and any other value selects Cn_Report2; both
        ' branches set the same SelectCommand.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If


        Dim Dt As DataTable
        ' The totals are summed from tb_Sale once per bill, not over the joined detail rows, so a
        ' bill with several lines is not counted several times. The EXISTS clause stands in for
        ' the detail and product inner joins, so the same bills are kept.
        Dt = M_cnreport.executeSql("SELECT 
    ISNULL(SUM(TS.SA_Discount), 0)      AS Sum_Discount,
    ISNULL(SUM(TS.SA_Discou_Bill), 0)   AS Sum_Discount_Bill,
    ISNULL(SUM(TS.SaleEx_Vat), 0)       AS Sum_SaleExVat,
    ISNULL(SUM(TS.S_Vat), 0)            AS Sum_Vat
FROM tb_Sale TS
INNER JOIN tb_Customer TC ON TS.Cus_ID = TC.Cus_ID
INNER JOIN tb_Car car ON TS.Car_Vin = car.Car_Vin
Where TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' 
AND TS.FT_Date >= '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND TS.FT_Date < '" & M_gn.GetdateStart(DateTimePicker2.Value.AddDays(1)) & "'
AND EXISTS (SELECT 1 FROM tb_Sale_Detail TSD INNER JOIN tb_Product TP ON TSD.Prd_ID = TP.Prd_ID WHERE TSD.SA_ID = TS.SA_ID)")
        ' An aggregate with no GROUP BY returns one row even when no bill matches, and the ISNULLs
        ' turn the sums into 0. If this check fails, the footer boxes are left as the report
        ' defines them.
        If Dt.Rows.Count > 0 Then
            ' Both discount columns are added into one figure, for example 100 + 50 = 150, and net
            ' sales plus VAT give the grand total, for example 1000 + 70 = 1070.
            Dim Sum_Discount As Double = Dt.Rows(0)("Sum_Discount") + Dt.Rows(0)("Sum_Discount_Bill")
            Dim Grand_Total As Double = Dt.Rows(0)("Sum_SaleExVat") + Dt.Rows(0)("Sum_Vat")
            ' "#,##0.00" groups thousands and keeps two decimals, so 1070 prints as 1,070.00.
            cookbookReport.txt_total_discout.Value = Sum_Discount.ToString("#,##0.00")
            cookbookReport.txt_total_ex_vat.Value = CDbl(Dt.Rows(0)("Sum_SaleExVat")).ToString("#,##0.00")
            cookbookReport.txt_total_s_vat.Value = CDbl(Dt.Rows(0)("Sum_Vat")).ToString("#,##0.00")
            cookbookReport.txt_grand_total.Value = Grand_Total.ToString("#,##0.00")
        End If
        ' The header dates are the GetdateStart values of the two pickers.
        cookbookReport.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
        cookbookReport.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)

        cookbookReport.DataSource = sqlDataSource1
        Me.ReportViewer_Sale.ReportSource = cookbookReport
        Me.ReportViewer_Sale.RefreshReport()
    End Sub

    ''' <summary>
    ''' Lists only bills whose SA_Status is 'RECEIPET', filtered on Receipet_Date with BETWEEN, so
    ''' both end values are included.
    ''' </summary>
    Private Sub Btn_Report_Sale_bill_Click(sender As Object, e As EventArgs) Handles Btn_Report_Sale_bill.Click
        Cursor.Current = Cursors.WaitCursor
        ' The inner joins drop a bill that has no matching car or customer row. The insurer is a
        ' left join wrapped in ISNULL, so a bill with no insurer still appears, with empty insurer
        ' fields.
        M_cn.Sql = String.Format("SELECT  
            FORMAT(TS.FT_Date, 'dd MMM yy', 'TH') AS FT_DateTH,
            FORMAT(TS.Receipet_Date, 'dd MMM yy', 'TH') AS Receipet_DateTH,
            FORMAT(TS.Car_Date_RV, 'dd MMM yy', 'TH') AS Car_Date_rvTH,
            TS.LineID, TS.SA_Date, TS.SA_ID, TS.Cus_ID, TS.Cus_Name,
            TS.SA_Qty, TS.SA_Total_Sale, TS.SA_Discount, TS.SA_Total_SaleNex, 
            TS.SA_Total_Cos, TS.SA_Status, TS.SA_Recive_Money, TS.SA_Rv_Credit_Money, 
            TS.SA_Ton_Money, TS.Vat_Persen, TS.Cus_Credit, TS.Cus_Tax_ID, 
            TS.PO_Number, TS.Delivery_Date, TS.Taxinvoice_Date, 
            TS.SA_Discou_Bill, TS.PO_Date_RV, TS.User_Name, TS.PC_name, TS.SA_Remark, 
            TS.Shop_ID, TS.SA_Pay_Date, TS.Car_Mile, 
            TS.User_Tech1, TS.User_Tech2, TS.User_Tech3, TS.Oln_Monney, TS.DL_ID, 
            TS.SaleEx_Vat, TS.S_Vat, TS.Time_Car_in, TS.Time_Car_Out,
            ISNULL(TS.insuran_id, N'') AS insuran_id,
            ISNULL(Tinsuran.Cus_Name_Last, N'') AS insuran_name,
            dbo.tb_Car.Car_EngNo, dbo.tb_Car.Car_RegNo, dbo.tb_Car.Car_Bran, 
            dbo.tb_Car.Car_Model, dbo.tb_Car.Car_Color, dbo.tb_Car.Car_Vin,
            TCUS.Grp_Cus_Name, TCUS.Cus_Name_Last, TCUS.Cus_Address, 
            TCUS.Cus_Address2, TCUS.Cus_Phone, TCUS.Cus_Phone2, TCUS.Cus_Email
        FROM dbo.tb_Sale AS TS
        INNER JOIN dbo.tb_Car ON TS.Car_Vin = dbo.tb_Car.Car_Vin
        INNER JOIN dbo.tb_Customer AS TCUS ON TS.Cus_ID = TCUS.Cus_ID
        LEFT OUTER JOIN dbo.tb_Customer AS Tinsuran ON TS.insuran_id = Tinsuran.Cus_ID
        WHERE TS.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' 
        AND TS.Receipet_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' 
        AND TS.SA_Status='RECEIPET' ORDER BY TS.SA_ID ASC")

        Dim cookbookReport As New Report_Sale_Bill()
        Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()

        ' Same connection switch as in the detail report: an empty setting selects Cn_Report.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If

        cookbookReport.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
        cookbookReport.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)

        cookbookReport.DataSource = sqlDataSource1
        Me.ReportViewer_Sale.ReportSource = cookbookReport
        Me.ReportViewer_Sale.RefreshReport()
    End Sub

    ''' <summary>
    ''' Lists installment payments whose Pay_Date falls inclusively between the two pickers'
    ''' GetdateStart values, ordered by payment date and then bill.
    ''' </summary>
    Private Sub Btn_Report_payment_Click(sender As Object, e As EventArgs) Handles Btn_Report_payment.Click
        Cursor.Current = Cursors.WaitCursor
        ' Payments are left-joined, but an installment with no payment has a NULL Pay_Date, and
        ' the BETWEEN filter drops it. Next_Due_Date is one month after Last_Pay_Date, on Due_Day,
        ' capped at that month's last day. For example, Due_Day 31 after a January payment gives
        ' February 28 or 29, while Due_Day 10 gives February 10. The same expression is repeated
        ' inside FORMAT to produce the 'TH' text version, so any change has to be made in both
        ' places.
        M_cn.Sql = String.Format("SELECT 
            tbs.Shop_ID,
			tbc.Car_Model,
			tbc.Car_RegNo,
			tbc.Cus_Name,
            tbh.Install_ID, 
            tbh.SA_ID, 
            SA_Total, 
            Paid_Total, 
            Balance_amount, 
            Pay_ID, 
            Receipt_No,
			Pay_Date,
            FORMAT(Pay_Date,'dd MMM yy','TH') AS Pay_DateTH,
            Pay_Amount, 
            Remark,
            Due_Day,

            -- Next Due Date
            Next_Due_Date =
                DATEFROMPARTS(
                    YEAR(DATEADD(MONTH, 1, Last_Pay_Date)),
                    MONTH(DATEADD(MONTH, 1, Last_Pay_Date)),
                    CASE 
                        WHEN Due_Day > DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                            THEN DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                        ELSE Due_Day
                    END
                ),

            FORMAT(
                DATEFROMPARTS(
                    YEAR(DATEADD(MONTH, 1, Last_Pay_Date)),
                    MONTH(DATEADD(MONTH, 1, Last_Pay_Date)),
                    CASE 
                        WHEN Due_Day > DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                            THEN DAY(EOMONTH(DATEADD(MONTH, 1, Last_Pay_Date)))
                        ELSE Due_Day
                    END
                ),
                'dd MMM yy','TH'
            ) AS Next_Due_DateTH

        FROM dbo.tb_Sale_Installment tbh 
        LEFT JOIN tb_Sale_Installment_Payment tbi ON tbh.Install_ID = tbi.Install_ID
		LEFT JOIN tb_Sale tbs ON tbh.SA_ID = tbs.SA_ID
		LEFT JOIN tb_Car tbc ON tbs.Car_Vin = tbc.Car_Vin
        WHERE tbs.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' 
        AND Pay_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' ORDER BY Pay_Date,tbh.SA_ID")

        ' As in the other reports, the SQL is only stored in the data source and runs when
        ' RefreshReport is called.
        Dim cookbookReport As New Report_payment()
        Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If

        cookbookReport.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
        cookbookReport.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)

        cookbookReport.DataSource = sqlDataSource1
        Me.ReportViewer_Sale.ReportSource = cookbookReport
        Me.ReportViewer_Sale.RefreshReport()
    End Sub
End Class
