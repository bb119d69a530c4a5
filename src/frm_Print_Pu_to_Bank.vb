' Prints a purchase agreement for the bill ID in Txt_Bil_ID through a Telerik report shown in the
' shared preview form. The user types a house price, which is reformatted on leaving the box and
' must be numeric before printing. One SQL query is built, run once to read the deposit and damage
' amounts, then handed to the report as its data source. Amounts are also spelled out in Thai
' words through MoneyExt.
Imports DevExpress.XtraEditors

Public Class frm_Print_Pu_to_Bank
    Private Sub frm_Print_Pu_to_Bank_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon
        ' The receipt ID box is display-only; the user cannot edit it.
        Txt_Re_ID.ReadOnly = True

    End Sub

    Private Sub Txt_H_Price_Print_Leave(sender As Object, e As EventArgs) Handles Txt_H_Price_Print.Leave
        If IsNumeric(Txt_H_Price_Print.Text) Then
            Dim vNum As Double = CDbl(Txt_H_Price_Print.Text)
            ' For example, 1234567.5 becomes "1,234,567.50", which IsNumeric and CDbl in the print
            ' step still accept.
            Txt_H_Price_Print.Text = vNum.ToString("#,##0.00")
        End If
    End Sub

    Private Sub btn_Print_Click(sender As Object, e As EventArgs) Handles btn_Print.Click

        If Not IsNumeric(Txt_H_Price_Print.Text) Then
            Txt_H_Price_Print.Focus()
            Txt_H_Price_Print.SelectAll()
            msg_confirm("กรุณาระบุราคาให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' My.Forms returns the default instance, so the viewer is reused between prints.
        Dim frm As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        ' Single quotes in the bill ID are doubled before it is put into the WHERE clause.
        Sql = String.Format("SELECT Format(T1.Pu_date, 'dd MMMM yyyy', 'TH') AS Pu_dateTH, Format(T1.Pu_Within_date, 'dd MMMM yyyy', 'TH') AS Pu_Within_dateTH, T1.Shop_ID, T1.Pu_ID, T1.Pu_ID2, T1.Re_ID, T1.Cus_ID, T1.PJ_Name, T1.Home_ID, T1.Home_Location, T1.Home_name, T1.Home_Detail, T1.Home_Loca_size, T1.Pu_H_Price, T1.Pu_H_Deposit, T1.Pu_H_Remaining_balance,T1.Pu_Num_of_payment,T1.Pu_instalment_Price,  T1.Pu_Department_Lands, Format(T1.Pu_Department_Date, 'dd MMMM yyyy', 'TH') AS Pu_Department_DateTH, T1.Pu_Pay_Damager,T1.Pu_Pay_Service, T1.Pu_Remark,T2.CS_Smart_ID, T2.CS_Name, DATEDIFF(year,T2.CS_Birth, getdate()) AS YearDiff, Format(T2.CS_Issue,'dd MMMM yyyy','TH')as CS_IssueTH, T2.CS_Phone, T2.CS_Email, T2.CS_ad1, T2.CS_ad2, T2.CS_ad3, T2.CS_ad4, T2.CS_ad5, T2.CS_ad6, T2.CS_ad7, T2.CS_Post_ID, T3.PJ_ID, T3.H_Name, T3.H_Detail, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T4.Shop_Name, T4.Shop_Detail, T4.Shop_Address, T4.Shop_Address2, T4.Shop_Phone, T4.Shop_Email, T3.H_Post_ID, T1.Home_Qty, T1.Pu_date, T1.Pu_Within_date FROM  dbo.TB_Purchase_agreement AS T1 INNER JOIN dbo.TB_Customer AS T2 ON T1.Cus_ID = T2.CS_ID INNER JOIN dbo.TB_Home AS T3 ON T1.Home_ID = T3.H_ID LEFT OUTER JOIN dbo.tb_Shop AS T4 ON T1.Shop_ID = T4.Shop_ID  Where T1.Pu_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'")

        ' Sql is assigned before this call and is also the report's select command, so the row
        ' read here and the report share one query.
        Dim Dt_print As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
        Dim report = New Print_Preview_Purchase_Agreement
        Dim oSQLsource As New Telerik.Reporting.SqlDataSource
        ' An empty setting selects Cn_Report; any other value selects Cn_Report2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            oSQLsource.ConnectionString = Cn_Report
            oSQLsource.SelectCommand = Sql
        Else
            oSQLsource.ConnectionString = Cn_Report2
            oSQLsource.SelectCommand = Sql
        End If
        Dim clMoneyExt As New MoneyExt
        ' The price in words comes from the typed box, not from Pu_H_Price in the row.
        report.Txt_H_Price.Value = "( " & clMoneyExt.NumberToThaiWord(CDbl(Txt_H_Price_Print.Text)) & " )"
        report.Txt_H_Price_TH.Value = "( " & clMoneyExt.NumberToThaiWord(CDbl(Txt_H_Price_Print.Text)) & " )"
        ' Rows(0) requires the query to return at least one row for this bill ID.
        report.Txt_H_Deposit_TH.Value = "( " & clMoneyExt.NumberToThaiWord(CDbl(Dt_print.Rows(0).Item("Pu_H_Deposit"))) & " )"
        report.Txt_Pu_Pay_Damager_TH.Value = "( " & clMoneyExt.NumberToThaiWord(CDbl(Dt_print.Rows(0).Item("Pu_Pay_Damager"))) & " )"
        ' The monthly and instalment boxes are hidden on this agreement.
        report.TextBox_M1.Visible = False
        report.TextBox_M2.Visible = False
        report.TextBox_M3.Visible = False
        report.TextBox_M4.Visible = False
        report.TextBox_M5.Visible = False
        report.TextBox_M6.Visible = False
        report.TextBox_M7.Visible = False
        report.Txt_instalment_priceTH.Visible = False
        report.DataSource = oSQLsource
        frm.ReportViewer_PrintPreview.ReportSource = report
        frm.ReportViewer_PrintPreview.RefreshReport()

        ' The dialog is modal, so the reference is cleared only after the preview closes.
        frm.ShowDialog()
        frm = Nothing

    End Sub
End Class
