' Builds a tax sales report for the date range picked on the form and shows it in the report
' viewer. On load, the two pickers default to the first and last day of the current month. The
' print button composes the invoice query and hands it to a report SQL data source without running
' it. It then fills the report header from the shop row matching the main form's shop ID, and
' binds and refreshes the viewer. M_cd.Sql holds both queries in turn, so the invoice query must
' be copied into the data source before it is overwritten.
Imports System.IO

Public Class frm_Report_tax_sale
    Private Sub frm_Report_tax_sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
    End Sub

    Private Sub Btn_print_Click(sender As Object, e As EventArgs) Handles Btn_print.Click
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = String.Format("Select FORMAT(TIV.Bil_Tax_Date,'yyyyMM','TH')as yyyyMM_TH," &
                                 "TIV.Bil_Tax_ID,FORMAT(TIV.Bil_Tax_Date,'MMMM yyyy','TH')as MMMyyyy," &
                                 "FORMAT(TIV.Bil_Tax_Date,'dd MMM yyyy','TH')as Bil_DateTH, " &
                                 "TC.CS_Taxid,TC.Cs_Name,TIV.Bil_Tax_Type_Sale,TIV.Bil_Tax_Type_VatName," &
                                 "TIV.Bil_Tax_Qty,TIV.Bil_Tax_PriceS,TIV.Bil_Tax_Discount,TIV.Bil_Tax_PriceSNext," &
                                 "TIV.Bil_Tax_PriceSExvat,TIV.Bil_Tax_Vat_Persen,TIV.Bil_Tax_Vat,TIV.Bil_Tax_PriceSNext_Vat," &
                                 "TIV.Bil_Tax_Remark " &
                                 "from TB_Bil_Taxinvoice TIV inner join tb_Shop TSH ON TIV.Bil_Tax_Shop_ID=TSH.Shop_ID " &
                                 "inner join tb_Customer TC ON TIV.Bil_Tax_CusID=TC.CS_ID " &
                                 "Where TIV.Bil_Tax_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' " &
                                 "ORDER BY Bil_Tax_Date")
        '-----------
        Dim rp As New Report_tax_sale
        Dim Pass_sql As New Telerik.Reporting.SqlDataSource
        '--------------
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Pass_sql.ConnectionString = M_cd.Cn_Report
            Pass_sql.SelectCommand = M_cd.Sql
        Else
            Pass_sql.ConnectionString = M_cd.Cn_Report2
            Pass_sql.SelectCommand = M_cd.Sql
        End If
        '----------
        M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
        ' Rows(0) below assumes the shop query returns a row, and an empty result throws before
        ' the report is shown.
        Dim Dt_Shop As DataTable = M_cd.cmd_excuteTeDataTable
        rp.Txt_Shop_Name.Value = Dt_Shop.Rows(0)("Shop_Name").ToString
        rp.Txt_Add1.Value = Dt_Shop.Rows(0)("Shop_Address").ToString
        rp.Txt_Add2.Value = Dt_Shop.Rows(0)("Shop_Address2").ToString
        rp.Txt_Phone_Email.Value = Dt_Shop.Rows(0)("Shop_Phone").ToString
        rp.Txt_shop_Tax_id.Value = Dt_Shop.Rows(0)("Shop_Taxid").ToString

        ' A null or undecodable Pic makes the cast or decode throw, and the report keeps its
        ' default picture.
        Try
            Dim picByte As Byte() = DirectCast(Dt_Shop.Rows(0)("Pic"), Byte())
            Dim ms As New MemoryStream(picByte)
            Dim img As Image = System.Drawing.Image.FromStream(ms)
            rp.PictureBox1.Value = img
        Catch ex As Exception

        End Try

        ' The invoice query runs only when the viewer refreshes and the report reads from this
        ' data source.
        rp.DataSource = Pass_sql
        ReportViewer1.ReportSource = rp
        ReportViewer1.RefreshReport()
    End Sub
End Class
