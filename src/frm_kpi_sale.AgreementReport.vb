' Builds and shows a KPI report of purchase agreements for the date range picked on the form. A
' SQL statement groups agreements by month, KPI target and salesperson, compares each group's
' count with its target, and is handed as the select command of a Telerik report data source. The
' salesperson combo adds an optional name filter. The report header is filled from the shop table,
' and the report opens in a modal preview window.
Imports ThaiNationalIDCard
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class frm_kpi_sale
    Inherits DevExpress.XtraEditors.XtraForm

    Private Enum Columns
        Columns_count_folloDay = 6
        Columns_Interested = 7
        Columns_Reservation = 8

    End Enum
    Private Sub print_report_Agreement()
        Cursor.Current = Cursors.WaitCursor

        ' The upper bound is the day after the second picker, compared with strict less-than, so
        ' agreements on the chosen end date are still counted.
        Dim P1_date As String = "TA.Pu_date >= '" & M_gn.GetdateStart(DateTimePicker1.Value) &
            "' AND TA.Pu_date < '" & M_gn.GetdateStart(DateTimePicker2.Value.AddDays(1)) & "'"
        Dim Q1_EM As String = ""

        ' The Thai entry means all salespeople, so no name filter is added; any other text filters
        ' on first and last name joined by a space.
        If Not Combo_EM_Name.Text = "ทั้งหมด" Then
            Q1_EM = " AND (Tus.FirstName + ' ' + Tus.LastName) = @em_name"
        End If

        ' Receipts are summed per sale in a subquery before the join, so each agreement meets at
        ' most one receipt row and COUNT(*) and the deposit sum are not multiplied. The percentage
        ' is rounded to a whole number and capped at 100; for example, 7 agreements against a
        ' target of 8 gives 87.5, shown as 88, while 7 against 5 gives 140, shown as 100. A target
        ' of zero or less gives 0.
        M_cd.Sql = String.Format("
                WITH CTE_Agreement AS (
                    SELECT  
                        TA.kpi_target_id,
                        FORMAT(TA.Pu_date, 'yyyy MM', 'EN') AS Year_Month,
                        FORMAT(TA.Pu_date, 'MMM yyyy', 'th-TH') AS Month_YearTH,
                        Tus.FirstName,
                        Tus.LastName,
                        CONCAT(Tus.FirstName, ' ', Tus.LastName) AS FullName,
                        SUM(TA.Pu_H_Deposit) AS Pu_H_Deposit, 
                        SUM(ISNULL(Tiv.Bil_Tax_PriceSNext_Vat, 0)) AS Bil_Tax_PriceSNext_Vat, 
                        COUNT(*) AS Agreement_Count
                    FROM TB_Purchase_agreement TA 
                        LEFT JOIN (SELECT Bil_Tax_SaleID, SUM(Bil_Tax_PriceSNext_Vat) AS Bil_Tax_PriceSNext_Vat FROM tbl_receipt GROUP BY Bil_Tax_SaleID) Tiv ON TA.Pu_ID = Tiv.Bil_Tax_SaleID 
                        LEFT JOIN TB_Reservation Tre ON TA.Re_ID = Tre.Re_ID 
                        LEFT JOIN tb_User_Account Tus ON Tre.User_EM = Tus.Username
                    WHERE 
                        {0} {1}
                    GROUP BY 
                        FORMAT(TA.Pu_date, 'yyyy MM', 'EN'),
                        FORMAT(TA.Pu_date, 'MMM yyyy', 'th-TH'),
                        TA.kpi_target_id,
                        Tus.FirstName,
                        Tus.LastName
                )
                SELECT 
                    CA.*,
                    Tg.target_detail,
                    Tg.target_value,
                    CASE 
                        WHEN Tg.target_value > 0 THEN 
                            CASE 
                                WHEN CAST(CA.Agreement_Count * 100.0 / Tg.target_value AS DECIMAL(10, 0)) > 100 THEN 100
                                ELSE CAST(CA.Agreement_Count * 100.0 / Tg.target_value AS DECIMAL(10, 0))
                            END
                        ELSE 0
                    END AS Percentage_Achieved -- ค่าเปอร์เซ็นต์ที่ทำได้ (ไม่เกิน 100%)
                FROM CTE_Agreement CA 
                INNER JOIN TB_Grand_Default_target Tg 
                    ON CA.kpi_target_id = Tg.target_id

                ORDER BY 
                    Year_Month, -- เรียงลำดับตามเดือน-ปี
                    FirstName ASC;", P1_date, Q1_EM)


        Dim rptx As New Print_ReportKpi_Agreement
        Dim sqlDataSourcex As New Telerik.Reporting.SqlDataSource
        ' An empty setting selects the first report connection and any other value selects the
        ' second; the query is the same either way.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSourcex.ConnectionString = M_cnreport.Cn_Report
            sqlDataSourcex.SelectCommand = M_cd.Sql
        Else
            sqlDataSourcex.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSourcex.SelectCommand = M_cd.Sql
        End If
        ' The parameter is added only when the filter text was added, because only then does the
        ' query use @em_name.
        If Q1_EM <> "" Then
            sqlDataSourcex.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@em_name", System.Data.DbType.String, Combo_EM_Name.Text))
        End If

        'Report header
        M_cd.Sql = String.Format("select * from tb_Shop")
        ' Header values come from the first shop row, so tb_Shop needs at least one row.
        Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable()
        rptx.txt_shop_name.Value = dt1.Rows(0).Item("Shop_Name").ToString
        rptx.txt_shop_add.Value = dt1.Rows(0).Item("Shop_Address").ToString & " " & dt1.Rows(0).Item("Shop_Address2").ToString & " " & dt1.Rows(0).Item("Shop_Phone").ToString
        ' If the picture cannot be read as an image, the exception is caught and the report shows
        ' without a logo.
        Try
            Dim Image As Byte()
            Image = DirectCast(dt1.Rows(0)("Pic"), Byte())
            rptx.PictureBox1.Value = System.Drawing.Image.FromStream(New MemoryStream(Image))

        Catch ex As Exception

        End Try

        ' The range text uses the end date as picked, not the extra day used in the query.
        rptx.Txt_From_Day.Value = M_gn.FormatDateTH(DateTimePicker1.Value) & " ถึง " & M_gn.FormatDateTH(DateTimePicker2.Value)
        rptx.DataSource = sqlDataSourcex
        With frm_Repot_Print_Preview
            ' The report source is set and refreshed before the modal preview opens.
            CType(.ReportViewer_PrintPreview, Telerik.ReportViewer.WinForms.ReportViewerBase).ReportSource = rptx
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With


    End Sub
End Class
