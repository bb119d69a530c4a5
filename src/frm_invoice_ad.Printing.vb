' Builds and shows the tax invoice print preview for the bill ID in Txt_Bil_ID, and opens the
' cheque details dialog when the sale type changes to cheque. Print_Preview_invoice gives a
' Telerik SqlDataSource a query joining the invoice header, shop, customer and invoice line
' tables, and fills two report text boxes from the first row of a DataTable. It then hands the
' report to the preview form and shows it modally. Both dialogs come from My.Forms default
' instances, so each call reuses the same form object.
Imports DevExpress.XtraEditors

Imports M_gn


Partial Public Class frm_invoice_ad
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Print_Preview_invoice()
        Dim F As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        ' Single quotes in the bill ID are doubled so the ID stays inside its SQL string literal;
        ' the two dates come back preformatted as Thai long dates.
        Sql = String.Format("Select FORMAT(TIV.Bil_Tax_Date,'dd MMMM yyyy','TH')as Bil_DateTH,FORMAT(TIV.Bil_Tax_DateCheck,'dd MMMM yyyy','TH')as DateCheckTH,* from TB_Bil_Taxinvoice TIV inner join tb_Shop TSH ON TIV.Bil_Tax_Shop_ID=TSH.Shop_ID inner join tb_Customer TC ON TIV.Bil_Tax_CusID=TC.Cus_ID inner join TB_Bil_Taxinvoice_Sub TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID Where TIV.Bil_Tax_ID='" + Txt_Bil_ID.Text.Replace("'", "''") + "'")

        Dim Rp As New Print_Preview_Bil_invoice()
        Dim source As New Telerik.Reporting.SqlDataSource()
        ' A setting picks which of the two report connection strings the data source uses.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            source.ConnectionString = Cn_Report
        Else
            source.ConnectionString = Cn_Report2
        End If
        source.SelectCommand = Sql

        Dim Money_Ex As New MoneyExt
        Dim DT_iv As DataTable = cmd_excuteTeDataTable()
        ' Rows(0) needs at least one row, so an unknown bill ID ends here before the preview
        ' opens.
        If DT_iv Is Nothing OrElse DT_iv.Rows.Count = 0 Then
            Cursor.Current = Cursors.Default
            msg_confirm("ไม่พบเลขที่เอกสารนี้ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Only the first row is read, so the amount in words comes from the header columns
        ' repeated on every joined line row.
        Dim Bil_Tax_PriceSNext_Vat As Double = DT_iv.Rows(0)("Bil_Tax_PriceSNext_Vat")
        Rp.Txt_Money_TH.Value = "( " & Money_Ex.NumberToThaiWord(Bil_Tax_PriceSNext_Vat) & " )"

        ' For a cash sale the cheque date box is blanked, since only cheque sales carry that date.
        If DT_iv.Rows(0)("Bil_Tax_Type_Sale").ToString = "เงินสด" Then
            Rp.Txt_DateCheckTH.Value = ""
        End If

        ' The report's own rows come from the Telerik source running Sql, while DT_iv only feeds
        ' the two text boxes set above.
        Rp.DataSource = source
        F.ReportViewer_PrintPreview.ReportSource = Rp
        F.ReportViewer_PrintPreview.RefreshReport()
        F.ShowDialog()

        F = Nothing
    End Sub
    Private Sub Combo_Type_Sale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Sale.SelectedIndexChanged
        Open_frm_invoice_ad_Pay_ChecK()
    End Sub

    Private Sub Open_frm_invoice_ad_Pay_ChecK()
        ' Changes to the combo while the form is hidden open no dialog.
        If Me.Visible Then
            If Combo_Type_Sale.Text = "เช็ค" Then
                Dim F As frm_invoice_ad_Pay_Check = My.Forms.frm_invoice_ad_Pay_Check
                F.ShowDialog()

                F = Nothing
            End If
        End If

    End Sub

End Class
