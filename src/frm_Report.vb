''' <summary>
''' The report routines that frm_Filter_Select_Report, frm_Report_Select and frm_Report_Select_show
''' call after the user picks the filters. Each one reads the caller's filter controls, binds its
''' query (with parameters) to a report and shows it in frm_Repot_Print_Preview. "ทั้งหมด" in a
''' filter box means no filter on that column.
''' </summary>
Module frm_Report

    Private Sub Preview(rpt As Telerik.Reporting.Report, sql As String, ParamArray args() As Object)
        Cursor.Current = Cursors.WaitCursor
        Dim source As New Telerik.Reporting.SqlDataSource With {.ConnectionString = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn_Report, M_cd.Cn_Report2), .SelectCommand = sql}
        ' args alternate name, value; dates go as DateTime, everything else as text. Date ranges run
        ' from the first day's midnight up to (not including) the midnight after the last day.
        For i = 0 To args.Length - 2 Step 2
            source.Parameters.Add(CStr(args(i)), If(TypeOf args(i + 1) Is Date, DbType.DateTime, DbType.String), args(i + 1))
        Next
        rpt.DataSource = source
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.ReportSource = rpt
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.RefreshReport()
        frm_Repot_Print_Preview.ShowDialog()
    End Sub

    '---------------- frm_Filter_Select_Report: dates and username, current shop ----------------
    Friend Sub Preview_Report_Sale_Username_Group()
        Preview_Report_Sale_Day_Group()
    End Sub

    ''' <summary>Receipted sale lines of the current shop in the date range, by year, month and day.</summary>
    Friend Sub Preview_Report_Sale_Day_Group()
        With frm_Filter_Select_Report
            Dim rpt As New Report_Sale_Detail_Day
            rpt.Txt_Title.Value = .txt_Title.Text
            rpt.txt_Date1.Value = Format(.DateTimePicker1.Value, "dd MMMM yyyy")
            rpt.txt_Date2.Value = Format(.DateTimePicker2.Value, "dd MMMM yyyy")
            rpt.Txt_User_Name.Value = .Txt_Username.Text
            Preview(rpt, "SELECT D.SA_ID,D.Prd_ID,D.Prd_Name,D.Prd_Sale,D.Prd_Qty AS Qty,D.Total_prd_Discount,D.Total_Prd_SaleNex AS Prd_SaleNex,FORMAT(S.FT_Date,'dd MMMM yyyy','TH') AS FT_Date,FORMAT(S.FT_Date,'MMMM','TH') AS Month_TH,FORMAT(S.FT_Date,'yyyy','TH') AS FromYear,S.User_Name FROM tb_Sale S INNER JOIN tb_Sale_Detail D ON D.SA_ID=S.SA_ID WHERE S.Shop_ID=@Shop_ID AND S.SA_Status='RECEIPET' AND S.FT_Date>=@Date1 AND S.FT_Date<@Date2 AND (@User=N'ทั้งหมด' OR S.User_Name=@User) ORDER BY S.FT_Date,D.SA_ID",
                    "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Date1", .DateTimePicker1.Value.Date, "@Date2", .DateTimePicker2.Value.Date.AddDays(1), "@User", .Txt_Username.Text)
        End With
    End Sub

    '---------------- frm_Report_Select: product group or customer, current shop ----------------
    ''' <summary>Sold (stock-cut) lines of the current shop, grouped by product group.</summary>
    Friend Sub Preview_Report_Sale_Prd_Group()
        Dim rpt As New Report_Sale_Group_Product
        rpt.Txt_Title.Value = frm_Report_Select.Txt_Report_name.Text
        Preview(rpt, "SELECT P.Prd_Grp_ID,P.Prd_Grp_Name,D.Prd_ID,D.Prd_Name,D.Prd_Unit,D.Prd_Sale,D.Prd_Qty AS Qty,D.Total_prd_Discount AS Discount,D.Total_Prd_SaleNex AS Prd_SaleNex,FORMAT(S.FT_Date,'dd/MM/yyyy') AS FT_Date FROM tb_Sale S INNER JOIN tb_Sale_Detail D ON D.SA_ID=S.SA_ID INNER JOIN tb_Product P ON P.Prd_ID=D.Prd_ID WHERE S.Shop_ID=@Shop_ID AND S.SA_Status='RECEIPET' AND (@Grp=N'ทั้งหมด' OR P.Prd_Grp_Name=@Grp) ORDER BY P.Prd_Grp_Name,S.FT_Date,D.SA_ID",
                "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Grp", frm_Report_Select.ComBo_Group_Prd.Text)
    End Sub

    ''' <summary>Receipted sale lines of the current shop, one group per customer.</summary>
    Friend Sub Preview_Report_sale_customer()
        Dim rpt As New Report_Sale_Group_Product
        rpt.Txt_Title.Value = frm_Report_Select.Txt_Report_name.Text
        Preview(rpt, "SELECT C.Cus_ID AS Prd_Grp_ID,C.Cus_Name_Last AS Prd_Grp_Name,D.Prd_ID,D.Prd_Name,D.Prd_Unit,D.Prd_Sale,D.Prd_Qty AS Qty,D.Total_prd_Discount AS Discount,D.Total_Prd_SaleNex AS Prd_SaleNex,FORMAT(S.FT_Date,'dd/MM/yyyy') AS FT_Date FROM tb_Sale S INNER JOIN tb_Sale_Detail D ON D.SA_ID=S.SA_ID INNER JOIN tb_Customer C ON C.Cus_ID=S.Cus_ID WHERE S.Shop_ID=@Shop_ID AND S.SA_Status='RECEIPET' AND (@Cus=N'ทั้งหมด' OR C.Cus_Name_Last=@Cus) ORDER BY C.Cus_Name_Last,S.FT_Date,D.SA_ID",
                "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Cus", frm_Report_Select.ComBo_Cus.Text)
    End Sub

    ''' <summary>Stock of the current shop: every product, or only those with a quantity above 0.</summary>
    Private Sub Product_Stock(rpt As Telerik.Reporting.Report, onlyInStock As Boolean)
        Preview(rpt, "SELECT Prd_ID,Part_NO,Prd_Bran,Prd_Name,Prd_Detail,Prd_Qty,Prd_Unit,Prd_Cos,Prd_Sale,Prd_Grp_ID,Prd_Grp_Name,Prd_Remark FROM tb_Product WHERE Shop_ID=@Shop_ID AND Prd_Srv='0' AND (@Grp=N'ทั้งหมด' OR Prd_Grp_Name=@Grp)" & If(onlyInStock, " AND Prd_Qty>0", "") & " ORDER BY Prd_Grp_Name,Prd_Name,Prd_Detail",
                "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Grp", frm_Report_Select.ComBo_Group_Prd.Text)
    End Sub

    Friend Sub Preview_Report_Stock()
        Product_Stock(New Report_Produck_Stock_Check, False)
    End Sub

    Friend Sub Preview_Report_Stock_UP0()
        Product_Stock(New Report_Produck_Stock_Check, True)
    End Sub

    ''' <summary>The in-stock list with cost and sale prices.</summary>
    Friend Sub Preview_Report_Stock_UP0_PriceSale()
        Product_Stock(New Report_Produck_Stock, True)
    End Sub

    '---------------- frm_Report_Select_show: dates, dealer and shop name ----------------
    ''' <summary>Received lines (TB_Bil_RCV) in the date range.</summary>
    Friend Sub Report_Preview_RCV()
        With frm_Report_Select_show
            Dim rpt As New Report_Print_Preview_RCV_Lis
            rpt.Txt_From_Day.Value = Format(.DateTimePicker1.Value, "dd MMMM yyyy")
            rpt.Txt_To_Day.Value = Format(.DateTimePicker2.Value, "dd MMMM yyyy")
            Preview(rpt, "SELECT FORMAT(h.Bil_Date,'dd MMMM yyyy','TH') AS Bil_dateTH,NULL AS P_dateEndTH,h.Bil_ID,l.BilS_SN AS P_Lotid,l.BilS_Prd_ID AS P_ID,l.BilS_Qty_in AS P_Qtyin,l.BilS_PriceC AS P_Price,l.BilS_Qty_in*l.BilS_PriceC AS P_T_Price,p.P_Name,p.P_Unit,d.DL_Name FROM TB_Bil_RCV h JOIN TB_BilS_in_Out l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID JOIN TB_Dealer d ON d.DL_ID=h.Bil_DL_ID JOIN tb_Shop s ON s.Shop_ID=h.Bil_Shop_ID WHERE l.BilS_Qty_in>0 AND h.Bil_Date>=@Date1 AND h.Bil_Date<@Date2 AND (@DL=N'ทั้งหมด' OR d.DL_Name=@DL) AND (@Shop=N'ทั้งหมด' OR s.Shop_Name=@Shop) ORDER BY h.Bil_Date,h.Bil_ID,l.BilS_Prd_ID",
                    "@Date1", .DateTimePicker1.Value.Date, "@Date2", .DateTimePicker2.Value.Date.AddDays(1), "@DL", .Txt_DL_Name.Text, "@Shop", .Txt_Shop_Name.Text)
        End With
    End Sub

    ''' <summary>Sold lines (TB_Bil_Sale) in the date range.</summary>
    Friend Sub Report_Preview_Sale()
        With frm_Report_Select_show
            Dim rpt As New Report_Preview_Sale
            rpt.Txt_From_Day.Value = Format(.DateTimePicker1.Value, "dd MMMM yyyy")
            rpt.Txt_To_Day.Value = Format(.DateTimePicker2.Value, "dd MMMM yyyy")
            Preview(rpt, "SELECT FORMAT(h.Bil_Date,'dd MMMM yyyy','TH') AS Bil_dateTH,h.*,l.*,p.*,d.*,s.* FROM TB_Bil_Sale h JOIN TB_BilS_in_Out l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID JOIN TB_Dealer d ON d.DL_ID=h.Bil_DL_ID JOIN tb_Shop s ON s.Shop_ID=h.Bil_Shop_ID WHERE l.BilS_Qty_Out>0 AND h.Bil_Date>=@Date1 AND h.Bil_Date<@Date2 AND (@DL=N'ทั้งหมด' OR d.DL_Name=@DL) AND (@Shop=N'ทั้งหมด' OR s.Shop_Name=@Shop) ORDER BY h.Bil_Date,h.Bil_ID,l.BilS_Prd_ID,l.BilS_SN",
                    "@Date1", .DateTimePicker1.Value.Date, "@Date2", .DateTimePicker2.Value.Date.AddDays(1), "@DL", .Txt_DL_Name.Text, "@Shop", .Txt_Shop_Name.Text)
        End With
    End Sub

    ''' <summary>Balance per product from TB_BilS_in_Out, for the chosen shop or all shops.</summary>
    Friend Sub Report_Preview_Stock()
        Preview(New Report_Print_Preview_Stock, "SELECT p.P_ID,p.P_Name,p.P_GrName,p.P_Bran,p.P_Unit,p.P_Qty_Min,p.P_Price,b.Qty_Balance,b.Qty_Balance*ISNULL(p.P_Price,0) AS Total_Price FROM TB_Product p JOIN (SELECT l.BilS_Prd_ID,SUM(ISNULL(l.Bils_Qty_Balacn,0)) AS Qty_Balance FROM TB_BilS_in_Out l JOIN tb_Shop s ON s.Shop_ID=l.BilS_Shop_ID WHERE @Shop=N'ทั้งหมด' OR s.Shop_Name=@Shop GROUP BY l.BilS_Prd_ID) b ON b.BilS_Prd_ID=p.P_ID ORDER BY p.P_Bran,p.P_GrName,p.P_Name",
                "@Shop", frm_Report_Select_show.Txt_Shop_Name.Text)
    End Sub

End Module
