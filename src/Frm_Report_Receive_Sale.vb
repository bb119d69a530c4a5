' Builds receive and sale reports for one shop over a chosen date range, either for all customers
' or for one customer name. On load, the form reads the current user's two permission flags and
' fills the customer combo box. The search button opens a menu whose two report items are enabled
' from those flags each time it opens. Each report item builds a SELECT that joins its bill table
' to tb_Customer, binds it to a Telerik SqlDataSource with the shop and customer as parameters,
' and shows the result in ReportViewer1.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing


Public Class Frm_Report_Receive_Sale
    ''' <summary>
    ''' Holds the user's Chk_8 column as text; only "1" enables the receive report item.
    ''' </summary>
    Dim Chk_8 As String
    ''' <summary>
    ''' Holds the user's Chk_9 column as text; only "1" enables the sale report item.
    ''' </summary>
    Dim Chk_9 As String
    Private Sub Frm_Report_Receive_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '==========CheckChkmanage============
        Sql = "select (FirstName+' '+LastName)as Name_Lastname , * from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        ' Rows(0) throws if no account row matches, so the form expects a logged-in user with an
        ' account.
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Chk_8 = dt.Rows(0)("Chk_8").ToString
        Chk_9 = dt.Rows(0)("Chk_9").ToString
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        Txt_Cusname_Search.Items.Clear()
        Sql = "select Distinct Cus_Name_Last from tb_Customer Order by Cus_Name_Last ASC"
        ' The combo is cleared first so that reopening the form does not duplicate names.
        cmd_excuteComboBoxAndListBox(Txt_Cusname_Search) ' ถ้าเรียกใช้ใน combobox ให้ เอา item ออก 
        ' This entry goes after the sorted names and acts as the sentinel the print methods test
        ' to drop the customer filter.
        Txt_Cusname_Search.Items.Add("ทั้งหมด")
        ' Sets the default range to the whole current month, so the 15th of a 30-day month gives
        ' the 1st through the 30th.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

    End Sub

    Private Sub Btn_Open_Cus_Click(sender As Object, e As EventArgs) Handles Btn_Open_Cus.Click
        ' Puts a fixed text in Lbl_Open, focuses and selects the search box so typing replaces it,
        ' then shows the dialog modally.
        With frm_Select_Cus
            .Lbl_Open.Text = "Report_Receive_Sale"
            .ActiveControl = .txt_Search
            .txt_Search.SelectAll()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' Opens the menu directly under the button, left edges aligned.
        ContextMenuStrip1.Show(Btn_Search, 0, Btn_Search.Height)
    End Sub

    Private Sub Btn_Report_Receive_Click_1(sender As Object, e As EventArgs) Handles Btn_Report_Receive.Click
        Print_Report_Receive()
    End Sub
    Private Sub Print_Report_Receive()

        Cursor.Current = Cursors.WaitCursor
        ' Text matching the sentinel entry selects the query without the customer condition.
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then

            ' Dates are joined into the text as literals, and the shop is a bound parameter;
            ' Between includes both ends.
            Sql = String.Format("SELECT format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, A.Cus_ID, A.Bil_R_ID, A.Date_Bil, A.Bil_R_ID2, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, A.Prd_Stock, A.Prd_Remark, A.EM_Name, A.EM_Name2, A.Bil_DateTime_at, A.Bil_Status,A.Prd_Price_rcv , B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, B.Cus_Phone, B.Cus_Email, B.Cus_Lineid, B.Cus_Facebook FROM  tb_Receive A INNER JOIN tb_Customer B ON A.Cus_ID = B.Cus_ID Where A.Date_Bil Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND A.Shop_ID =@Shop_ID Order By A.Prd_Bran,A.Bil_R_ID ASC")

        Else
            Sql = String.Format("SELECT format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, A.Cus_ID, A.Bil_R_ID, A.Date_Bil, A.Bil_R_ID2, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, A.Prd_Stock, A.Prd_Remark, A.EM_Name, A.EM_Name2, A.Bil_DateTime_at, A.Bil_Status,A.Prd_Price_rcv , B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, B.Cus_Phone, B.Cus_Email, B.Cus_Lineid, B.Cus_Facebook FROM  tb_Receive A INNER JOIN tb_Customer B ON A.Cus_ID = B.Cus_ID Where A.Date_Bil Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND A.Shop_ID =@Shop_ID AND B.Cus_Name_Last =@Cus_Name_Last Order By A.Prd_Bran,A.Bil_R_ID ASC")
        End If


        Dim Rpt As New Report_Receive_Day()

        Dim newSqlDataSource As New Telerik.Reporting.SqlDataSource()
        ' An empty setting picks Cn_Report; any other value picks Cn_Report2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            newSqlDataSource.ConnectionString = Cn_Report
            newSqlDataSource.SelectCommand = Sql

        Else
            newSqlDataSource.ConnectionString = Cn_Report2
            newSqlDataSource.SelectCommand = Sql
        End If
        newSqlDataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
        ' Added in both branches; the all-customers query simply has no @Cus_Name_Last
        ' placeholder.
        newSqlDataSource.Parameters.Add("@Cus_Name_Last", DbType.String, Txt_Cusname_Search.Text)

        ' The header dates come from the pickers' Text, while the query used their Value.
        Rpt.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Text)
        Rpt.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Text)
        Rpt.Txt_Customer.Value = Txt_Cusname_Search.Text
        ' The data source must be set before the viewer refreshes, or the report renders without
        ' the new query.
        Rpt.DataSource = newSqlDataSource
        Me.ReportViewer1.ReportSource = Rpt
        Me.ReportViewer1.RefreshReport()

        Cursor.Current = Cursors.Default
    End Sub


    Private Sub Btn_Report_Sale_Click(sender As Object, e As EventArgs) Handles Btn_Report_Sale.Click
        Print_Report_Sale()
    End Sub
    Private Sub Print_Report_Sale()

        Cursor.Current = Cursors.WaitCursor
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then
            ' Only rows whose Bil_Status equals the fixed status string are included, on top of
            ' the same date and shop limits as the receive report.
            Sql = String.Format("SELECT format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, A.Cus_ID, A.Bil_S_ID, A.Date_Bil, A.Bil_S_ID2, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, A.Prd_Stock, A.Prd_Remark, A.EM_Name, A.EM_Name2, A.Bil_DateTime_at, A.Bil_Status,A.Prd_Price_sale , B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, B.Cus_Phone, B.Cus_Email, B.Cus_Lineid, B.Cus_Facebook FROM  tb_Sale A INNER JOIN tb_Customer B ON A.Cus_ID = B.Cus_ID Where A.Bil_Status='ขายแล้ว' AND A.Date_Bil Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND A.Shop_ID =@Shop_ID Order By  A.Prd_Bran,A.Bil_R_ID ASC")
        Else
            Sql = String.Format("SELECT format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, A.Cus_ID, A.Bil_S_ID, A.Date_Bil, A.Bil_S_ID2, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, A.Prd_Stock, A.Prd_Remark, A.EM_Name, A.EM_Name2, A.Bil_DateTime_at, A.Bil_Status,A.Prd_Price_sale , B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, B.Cus_Phone, B.Cus_Email, B.Cus_Lineid, B.Cus_Facebook FROM  tb_Sale A INNER JOIN tb_Customer B ON A.Cus_ID = B.Cus_ID Where A.Bil_Status='ขายแล้ว' AND A.Date_Bil Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND A.Shop_ID =@Shop_ID AND B.Cus_Name_Last =@Cus_Name_Last Order By A.Prd_Bran,A.Bil_S_ID ASC")
        End If

        ' Every step below mirrors Print_Report_Receive except the report class and the sale
        ' query.
        Dim Rpt As New Report_Sale_Day()

        Dim newSqlDataSource As New Telerik.Reporting.SqlDataSource()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            newSqlDataSource.ConnectionString = Cn_Report
            newSqlDataSource.SelectCommand = Sql
        Else
            newSqlDataSource.ConnectionString = Cn_Report2
            newSqlDataSource.SelectCommand = Sql
        End If
        newSqlDataSource.Parameters.Add("@Shop_ID", DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
        newSqlDataSource.Parameters.Add("@Cus_Name_Last", DbType.String, Txt_Cusname_Search.Text)
        Rpt.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Text)
        Rpt.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Text)
        Rpt.Txt_Customer.Value = Txt_Cusname_Search.Text
        Rpt.DataSource = newSqlDataSource
        Me.ReportViewer1.ReportSource = Rpt
        Me.ReportViewer1.RefreshReport()

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Runs on every opening, so flag values read at load decide the items each time the menu
    ''' appears.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        If Chk_8 = "1" Then
            Btn_Report_Receive.Enabled = True
        Else
            Btn_Report_Receive.Enabled = False
        End If
        If Chk_9 = "1" Then
            Btn_Report_Sale.Enabled = True
        Else
            Btn_Report_Sale.Enabled = False
        End If
    End Sub
End Class
