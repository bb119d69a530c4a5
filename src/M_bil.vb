' Opens the program's bill, contract and report previews and a few edit dialogs. Each function
' builds a SELECT and either hands it to a Telerik SqlDataSource, reads it into a DataTable, or
' both, then shows frm_Repot_Print_Preview or an entry form modally. The older functions pass each
' query through the shared Sql variable, which cmd_excuteTeDataTable runs without arguments, so
' Sql must be assigned just before each call; those functions quote ids inline with single quotes
' doubled. The Bill previews functions instead use Bil_Table and Preview_Bill, which bind @ID and
' @Level as parameters and fill the signed-in shop's letterhead by item name. Most functions
' return the id they were given once the dialog closes.
Imports Telerik.Reporting

Module M_bil


    ''' <summary>
    ''' Loads one home with its reservation, customer, sale and project into frm_Cancle_ad. It then
    ''' fills the amount received from the home summary query, generates a new id and opens the form
    ''' modally in save mode. The home must exist, because Rows(0) is read without a count check.
    ''' The reservation, customer and sale are LEFT JOINed, so a home with several reservations or
    ''' sale rows yields several rows, and only the first one is shown.
    ''' </summary>
    Friend Function Fuc_Cancle_Bil(Home_ID As String) As String

        ' Re_ID is wrapped in isnull, so a home with no reservation gives an empty label rather
        ' than DBNull; the customer columns from T3.* are then empty as well. Single quotes in
        ' Home_ID are doubled so the value stays inside the quoted literal.
        Sql = $"SELECT 
	        T1.* ,  
	        isnull(T2.Re_ID,'')as Re_ID , 
	        T3.* , 
	        T4.*, 
	        T5.PJ_Name 
        FROM  dbo.TB_Home AS T1 
        Left JOIN dbo.TB_Reservation AS T2 ON T1.H_ID = T2.Home_ID 
        Left JOIN dbo.TB_Customer AS T3 ON T2.Cus_ID = T3.CS_ID 
        Left join TB_Home_Sale T4 ON T1.H_ID=T4.S_H_ID 
        Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID 
        Where T1.H_ID='{Replace(Home_ID, "'", "''")}'"

        ' Runs whatever the shared Sql holds, so the query above must be assigned first; every
        ' cmd_excuteTeDataTable call in this module follows that order.
        Dim dt As DataTable = cmd_excuteTeDataTable()

        With frm_Cancle_ad
            ' PJ_ID and H_Name are kept because the home summary query below is keyed by project
            ' and home name, not by H_ID.
            Dim PJ_ID As String = dt.Rows(0)("PJ_ID").ToString
            Dim H_Name As String = dt.Rows(0)("H_Name").ToString

            .Txt_Project_Name.Text = dt.Rows(0)("PJ_Name").ToString
            .Txt_Home_ID.Text = dt.Rows(0)("H_ID").ToString
            .Lbl_Re_ID.Text = dt.Rows(0)("Re_ID").ToString
            .Txt_Home_Name.Text = dt.Rows(0)("H_Name").ToString
            ' The seven address parts and the postcode are joined with single spaces. A NULL part
            ' becomes an empty string through DBNull.ToString, so a missing part leaves a double
            ' space instead of raising an error.
            .Txt_Home_add.Text = dt.Rows(0)("H_ad1").ToString & " " & dt.Rows(0)("H_ad2").ToString & " " & dt.Rows(0)("H_ad3").ToString & " " & dt.Rows(0)("H_ad4").ToString & " " & dt.Rows(0)("H_ad5").ToString & " " & dt.Rows(0)("H_ad6").ToString & " " & dt.Rows(0)("H_ad7").ToString & " " & dt.Rows(0)("H_Post_ID").ToString
            .Txt_Cus_ID.Text = dt.Rows(0)("CS_ID").ToString
            .Txt_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = dt.Rows(0)("CS_ad1").ToString & " " & dt.Rows(0)("CS_ad2").ToString & " " & dt.Rows(0)("CS_ad3").ToString & " " & dt.Rows(0)("CS_ad4").ToString & " " & dt.Rows(0)("CS_ad5").ToString & " " & dt.Rows(0)("CS_ad6").ToString & " " & dt.Rows(0)("CS_ad7").ToString & " " & dt.Rows(0)("CS_Post_ID").ToString

            ' GetHomeSummarySQL only returns SQL text, built from the signed-in user, the project
            ' and the home name, with an empty fourth argument. The text is stored in Sql and run
            ' on the next line.
            Sql = M_home_sale.GetHomeSummarySQL(Login_username, PJ_ID, H_Name, "")
            Dim dt_m As DataTable = cmd_excuteTeDataTable()
            If dt_m.Rows.Count > 0 Then
                ' Total_net_income is shown with thousands separators and two decimals; for
                ' example, 1234567.5 becomes 1,234,567.50. With no summary row, the price box
                ' keeps whatever it held and only a warning is shown.
                .Txt_Price_Cancle.Text = CDbl(dt_m.Rows(0)("Total_net_income")).ToString("#,##0.00")
            Else

                msg_confirm("ไม่พบยอดรับจากบ้านหลังนี้ !", "แจ้งเตือน")
            End If

            ' The new cancellation id is generated on the form before it opens. The blue
            ' บันทึกข้อมูล label marks a new record, unlike the red แก้ไขข้อมูล label set by the
            ' edit functions below.
            .genarate_ID_Auto()

            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue

            ' ShowDialog blocks until the user closes the form, so the function returns only
            ' afterwards, always with the Home_ID it was given.
            .ShowDialog()
        End With

        Return Home_ID
    End Function
    ''' <summary>
    ''' Previews a cancellation bill. The same SQL runs once into dtH to turn CL_Price into Thai
    ''' words, and again inside the report through the SqlDataSource for all other fields. CL_ID
    ''' must match a row, because dtH.Rows(0) is read unconditionally.
    ''' </summary>
    Friend Function Fuc_Print_CL_Bil(CL_ID As String) As String
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Format with the 'TH' culture renders CL_date as day, full Thai month name and year
            ' inside SQL Server, so the report receives ready text in CL_DateTH. LEFT OUTER JOINs
            ' keep the bill even when its reservation, home, project or customer row is missing.
            Sql = $"SELECT    T1.RowsID, T1.CL_ID, Format(T1.CL_date,'dd MMMM yyyy','TH')as CL_DateTH , T1.Re_ID, T1.CL_Detail, T1.CL_Price, T1.CL_Remark,T1.CL_Status , T1.Cus_ID, T1.H_ID, T3.PJ_ID, T3.H_Name, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T3.H_Post_ID, T4.PJ_Name , T4.PJ_FM_Name, T5.CS_Name,T5.CS_Phone, T5.CS_Search, T3.H_Detail, T5.* FROM     dbo.TB_Cancle_Bil AS T1 LEFT OUTER JOIN dbo.TB_Reservation AS T2 ON T1.Re_ID = T2.Re_ID LEFT OUTER JOIN dbo.TB_Home AS T3 ON T1.H_ID = T3.H_ID LEFT OUTER JOIN dbo.TB_Project AS T4 ON T3.PJ_ID = T4.PJ_ID LEFT OUTER JOIN dbo.TB_Customer AS T5 ON T1.Cus_ID = T5.CS_ID Where T1.CL_ID='{Replace(CL_ID, "'", "''")}'"

            Dim dtH As DataTable = cmd_excuteTeDataTable()
            Dim rp As New Print_Preview_Cancle

            Dim sqldata As New SqlDataSource
            ' An empty Swicht_ConnectionString_Control selects Cn_Report and any other value
            ' selects Cn_Report2. The same switch is repeated in each SqlDataSource function of
            ' this module.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If

            Dim ex As New MoneyExt

            ' NumberToThaiWord receives the raw CL_Price value. Its result is wrapped as ( ... )
            ' and written straight into the report text box.
            rp.Txt_Price_THBath.Value = "( " & ex.NumberToThaiWord(dtH.Rows(0)("CL_Price")) & " )"

            rp.DataSource = sqldata

            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()

        End With

        Return CL_ID

    End Function
    ''' <summary>
    ''' Previews a purchase agreement. The customer and home are INNER JOINed while the shop is
    ''' optional, so an agreement whose customer or home row is missing returns no row, and
    ''' dtH.Rows(0) then throws. Four amounts from the same row the report shows are turned into
    ''' Thai words: price, deposit, instalment and damages.
    ''' </summary>
    Friend Function Fuc_Prin_Pu(Pu_ID As String) As String
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' YearDiff is DATEDIFF(year, CS_Birth, getdate()), which counts calendar-year
            ' boundaries; for example, a 1990 birth date printed in 2024 gives 34 whatever the day
            ' and month. The three dates arrive as Thai-culture text.
            Sql = $"SELECT Format(T1.Pu_date, 'dd MMMM yyyy', 'TH') AS Pu_dateTH, Format(T1.Pu_Within_date, 'dd MMMM yyyy', 'TH') AS Pu_Within_dateTH, T1.Shop_ID, T1.Pu_ID, T1.Pu_ID2, T1.Re_ID, T1.Cus_ID, T1.PJ_Name, T1.Home_ID, T1.Home_Location, T1.Home_name, T1.Home_Detail, T1.Home_Loca_size, T1.Pu_H_Price, T1.Pu_H_Deposit, T1.Pu_H_Remaining_balance,T1.Pu_Num_of_payment,T1.Pu_instalment_Price,  T1.Pu_Department_Lands, Format(T1.Pu_Department_Date, 'dd MMMM yyyy', 'TH') AS Pu_Department_DateTH, T1.Pu_Pay_Damager,T1.Pu_Pay_Service, T1.Pu_Remark,T2.CS_Smart_ID, T2.CS_Name, DATEDIFF(year,T2.CS_Birth, getdate()) AS YearDiff, Format(T2.CS_Issue,'dd MMMM yyyy','TH')as CS_IssueTH, T2.CS_Phone, T2.CS_Email, T2.CS_ad1, T2.CS_ad2, T2.CS_ad3, T2.CS_ad4, T2.CS_ad5, T2.CS_ad6, T2.CS_ad7, T2.CS_Post_ID, T3.PJ_ID, T3.H_Name, T3.H_Detail, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T4.Shop_Name, T4.Shop_Detail, T4.Shop_Address, T4.Shop_Address2, T4.Shop_Phone, T4.Shop_Email, T3.H_Post_ID, T1.Home_Qty, T1.Pu_date, T1.Pu_Within_date FROM  dbo.TB_Purchase_agreement AS T1 INNER JOIN dbo.TB_Customer AS T2 ON T1.Cus_ID = T2.CS_ID INNER JOIN dbo.TB_Home AS T3 ON T1.Home_ID = T3.H_ID LEFT OUTER JOIN dbo.tb_Shop AS T4 ON T1.Shop_ID = T4.Shop_ID  Where T1.Pu_ID='{Replace(Pu_ID, "'", "''")}'"

            Dim dtH As DataTable = cmd_excuteTeDataTable()
            Dim rp As New Print_Preview_Purchase_Agreement

            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If

            Dim ex As New MoneyExt

            rp.Txt_H_Price_TH.Value = "( " & ex.NumberToThaiWord(dtH.Rows(0)("Pu_H_Price")) & " )"
            rp.Txt_H_Deposit_TH.Value = "( " & ex.NumberToThaiWord(dtH.Rows(0)("Pu_H_Deposit")) & " )"
            rp.Txt_instalment_priceTH.Value = "( " & ex.NumberToThaiWord(dtH.Rows(0)("Pu_instalment_Price")) & " )"
            rp.Txt_Pu_Pay_Damager_TH.Value = "( " & ex.NumberToThaiWord(dtH.Rows(0)("Pu_Pay_Damager")) & " )"

            rp.DataSource = sqldata

            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()

        End With

        Return Pu_ID

    End Function
    ''' <summary>
    ''' Previews a reservation. Extras are LEFT JOINed, so a reservation with n extra items produces
    ''' n rows. With no extras it produces one row, with Extra_Free '' and Extra_Price 0 from
    ''' isnull. The Thai-words price is taken from the first row's Re_Price, which repeats on every
    ''' row.
    ''' </summary>
    Friend Function Fuc_Print_Re(Re_ID As String) As String
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Sql = $"SELECT T1.Shop_ID, T1.Re_ID, T1.Re_ID2, Format(T1.Re_date, 'dd MMMM yyyy', 'TH') AS Re_dateTH, T1.Cus_ID, T1.PJ_Name, T1.Home_ID, T1.Home_Location, T1.Home_name, T1.Home_Detail, T1.Re_Remark, T1.Re_Price, T2.CS_ID, T2.CS_Smart_ID, T2.CS_Name, T2.CS_Phone, T2.CS_Email, T2.CS_ad1, T2.CS_ad2, T2.CS_ad3, T2.CS_ad4, T2.CS_ad5, T2.CS_ad6, T2.CS_ad7, T2.CS_Post_ID, T3.PJ_ID, T3.H_ID, T3.H_Name, T3.H_Detail, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T3.H_Post_ID, T4.Shop_Name, T4.Shop_Detail, T4.Shop_Address, T4.Shop_Address2, T4.Shop_Phone, T4.Shop_Email, T1.Re_Day1, T1.Re_Day2, isnull(T5.Extra_Free,'')as Extra_Free, isnull(T5.Extra_Price,0)as Extra_Price FROM  dbo.TB_Reservation AS T1 INNER JOIN dbo.TB_Customer AS T2 ON T1.Cus_ID = T2.CS_ID INNER JOIN dbo.TB_Home AS T3 ON T1.Home_ID = T3.H_ID LEFT OUTER JOIN dbo.tb_Shop AS T4 ON T1.Shop_ID = T4.Shop_ID Left join TB_Reservation_Extra_Free T5 ON T1.Re_ID=T5.Re_ID Where T1.Re_ID='{Replace(Re_ID, "'", "''")}'"

            Dim dtH As DataTable = cmd_excuteTeDataTable()
            Dim rp As New Print_Preview_Reservation

            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If

            Dim ex As New MoneyExt

            rp.Txt_Price_THBath.Value = "( " & ex.NumberToThaiWord(dtH.Rows(0)("Re_Price")) & " )"



            rp.DataSource = sqldata

            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()

        End With

        Return Re_ID

    End Function
    ''' <summary>
    ''' Loads a purchase agreement into frm_Purchase_Agreement_ad for editing: header, home,
    ''' customer, amounts, dates, service and remark. It then locks the id box, switches the save
    ''' button to the red edit label, hides the create-invoice option and opens the form on its
    ''' first navigation page. Re_Price comes from the linked reservation through a LEFT JOIN.
    ''' </summary>
    Friend Function Fuc_Open_Edit_Pu(Pu_ID As String) As String
        With frm_Purchase_Agreement_ad
            Sql = $"SELECT Format(T1.Pu_date, 'dd MMMM yyyy', 'TH') AS Pu_dateTH, Format(T1.Pu_Within_date, 'dd MMMM yyyy', 'TH') AS Pu_Within_dateTH, T1.Shop_ID, T1.Pu_ID, T1.Pu_ID2, T1.Re_ID, T1.Cus_ID, T1.PJ_Name, T1.Home_ID, T1.Home_Location, T1.Home_name, T1.Home_Detail, T1.Home_Loca_size, T1.Pu_H_Price, T5.Re_Price, T1.Pu_H_Deposit, T1.Pu_H_Remaining_balance,T1.Pu_Num_of_payment,T1.Pu_instalment_Price, T1.Pu_Department_Lands, T1.Pu_Department_Date, T1.Pu_Pay_Damager, T1.Pu_Remark, T2.CS_Name, T2.CS_Phone, T2.CS_Email, T2.CS_ad1, T2.CS_ad2, T2.CS_ad3, T2.CS_ad4, T2.CS_ad5, T2.CS_ad6, T2.CS_ad7, T2.CS_Post_ID, T3.PJ_ID, T3.H_Name, T3.H_Detail, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T4.Shop_Name, T4.Shop_Detail, T4.Shop_Address, T4.Shop_Address2, T4.Shop_Phone, T4.Shop_Email, T3.H_Post_ID, T1.Home_Qty, T1.Pu_Pay_Service, T1.Pu_date, T1.Pu_Within_date FROM  dbo.TB_Purchase_agreement AS T1 INNER JOIN dbo.TB_Customer AS T2 ON T1.Cus_ID = T2.CS_ID INNER JOIN dbo.TB_Home AS T3 ON T1.Home_ID = T3.H_ID LEFT OUTER JOIN dbo.tb_Shop AS T4 ON T1.Shop_ID = T4.Shop_ID Left join TB_Reservation T5 ON T1.Re_ID=T5.Re_ID Where T1.Pu_ID='{Replace(Pu_ID, "'", "''")}'"

            Dim dtH As DataTable = cmd_excuteTeDataTable()

            'ข้อมูลข้างบน
            .DateTimePicker1.Value = CDate(dtH.Rows(0)("Pu_Date").ToString)
            .Txt_Bil_ID.Text = dtH.Rows(0)("Pu_ID").ToString
            ' The id is the record being edited, so the box is disabled to keep the form tied to
            ' the same Pu_ID.
            .Txt_Bil_ID.Enabled = False

            'ข้อมูลบ้าน
            .Txt_Home_Name.Text = dtH.Rows(0)("Home_name").ToString
            .Txt_Project_Name.Text = dtH.Rows(0)("PJ_Name").ToString
            .Txt_Home_Detail.Text = dtH.Rows(0)("H_Detail").ToString
            .Txt_Home_ID.Text = dtH.Rows(0)("Home_ID").ToString
            .Txt_Home_Location.Text = dtH.Rows(0)("Home_Location").ToString
            .Txt_Home_add.Text = dtH.Rows(0)("H_ad1").ToString & " " & dtH.Rows(0)("H_ad2").ToString & " " & dtH.Rows(0)("H_ad3").ToString & " " & dtH.Rows(0)("H_ad4").ToString & " " & dtH.Rows(0)("H_ad5").ToString & " " & dtH.Rows(0)("H_ad6").ToString & " " & dtH.Rows(0)("H_ad7").ToString & " " & dtH.Rows(0)("H_Post_ID").ToString

            'ข้อมูลลูกค้า
            .Txt_Cus_ID.Text = dtH.Rows(0)("Cus_ID").ToString
            .Txt_Cus_Name.Text = dtH.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = dtH.Rows(0)("CS_ad1").ToString & " " & dtH.Rows(0)("CS_ad2").ToString & " " & dtH.Rows(0)("CS_ad3").ToString & " " & dtH.Rows(0)("CS_ad4").ToString & " " & dtH.Rows(0)("CS_ad5").ToString & " " & dtH.Rows(0)("CS_ad6").ToString & " " & dtH.Rows(0)("CS_ad7").ToString & " " & dtH.Rows(0)("CS_Post_ID").ToString

            'คำนาณเงิน
            .Txt_Re_ID.Text = dtH.Rows(0)("Re_ID").ToString
            .Txt_Home_Loca_size.Text = dtH.Rows(0)("Home_Loca_size").ToString
            .Txt_Qty.Text = dtH.Rows(0)("Home_Qty").ToString
            ' Amounts are shown as #,##0.00 text; for example, 2500000 becomes 2,500,000.00. The
            ' instalment count below uses #,##0 with no decimals, so 36 shows as 36.
            .Txt_H_Price.Text = CDbl(dtH.Rows(0)("Pu_H_Price")).ToString("#,##0.00")
            .Txt_Reservation_Price.Text = CDbl(dtH.Rows(0)("Re_Price")).ToString("#,##0.00")
            .Txt_H_Deposit.Text = CDbl(dtH.Rows(0)("Pu_H_Deposit")).ToString("#,##0.00")
            .Txt_H_Remaining_balance.Text = CDbl(dtH.Rows(0)("Pu_H_Remaining_balance")).ToString("#,##0.00")
            'จำนวนงวดผ่อนที่ต้องชำระ
            .Txt_Number_Of_Payment.Text = CDbl(dtH.Rows(0)("Pu_Num_of_payment")).ToString("#,##0")
            .Txt_instalment_Price.Text = CDbl(dtH.Rows(0)("Pu_instalment_Price")).ToString("#,##0.00")


            'ระยะเวลาดำเนินการ
            .DateTime_Within_date.Value = CDate(dtH.Rows(0)("Pu_Within_date").ToString)
            ' Dates are passed through ToString and then CDate, so they are parsed with the
            ' program's current culture. Pu_Department_Lands is set as plain text on the combo
            ' box.
            .Combo_Txt_Department_Lands.Text = dtH.Rows(0)("Pu_Department_Lands").ToString
            .DateTime_Department_date.Value = CDate(dtH.Rows(0)("Pu_Department_Date").ToString)

            'เบี้ยปรับผิดนัด
            .Txt_Pay_Damager.Text = CDbl(dtH.Rows(0)("Pu_Pay_Damager")).ToString("#,##0.00")

            'ค่าบริการ
            Sql = "select Distinct TOP(50) Pu_Pay_Service from TB_Purchase_agreement Order by Pu_Pay_Service ASC"
            ' The combo is filled from up to 50 distinct service values already used in
            ' agreements, in ascending order. Only after that is the agreement's own value put in
            ' Text.
            cmd_excuteComboBoxAndListBox(.Combo_Pay_Service)
            .Combo_Pay_Service.Text = dtH.Rows(0)("Pu_Pay_Service").ToString


            'หมายเหตุ
            .txt_Remark.Text = dtH.Rows(0)("Pu_Remark").ToString

            ' The red แก้ไขข้อมูล label marks edit mode; Fuc_Cancle_Bil uses the blue บันทึกข้อมูล
            ' label instead.
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red

            ' The create-invoice option is cleared and hidden whenever an existing agreement is
            ' opened here.
            .CheckEdit_Create_invoice.Checked = False
            .CheckEdit_Create_invoice.Visible = False

            ' The form opens on NavigationPage1 whatever page it showed last.
            .NavigationFrame1.SelectedPage = .NavigationPage1
            .ShowDialog()
        End With
        Return Pu_ID
    End Function
    ''' <summary>
    ''' Loads a reservation into frm_Reservation_ad for editing, including its extra items in
    ''' DataGridView1 and the salesperson from tb_User_Account. The extras are LEFT JOINed, so the
    ''' query returns one row per extra item with the reservation columns repeated. When there are
    ''' no extras, it returns a single row with NULL extras.
    ''' </summary>
    Friend Function Fuc_Open_Edit_Re(Re_ID As String) As String
        With frm_Reservation_ad
            'ข้อมูลสัญญา
            Sql = $"SELECT  T1.Shop_ID, T1.Re_ID, T1.Re_ID2, T1.Re_date, T1.Cus_ID, T1.PJ_Name, T1.Home_ID, T1.Home_Location, T1.Home_name, T1.Home_Detail, T1.Re_Day1, T1.Re_Day2, T1.Re_Price, T1.Re_Remark, T1.User_EM, T2.CS_ID, T2.CS_Name, T2.CS_Phone, T2.CS_Email, T2.CS_ad1, T2.CS_ad2, T2.CS_ad3, T2.CS_ad4, T2.CS_ad5, T2.CS_ad6, T2.CS_ad7, T2.CS_Post_ID, T2.CS_Taxid, T2.CS_Search, T1.Shop_ID AS Expr3, T1.Re_ID AS Expr4, T1.Re_ID2 AS Expr5, T1.Re_date AS Expr6, T1.Cus_ID AS Expr7, T1.PJ_Name AS Expr8, T1.Home_ID AS Expr9, T1.Home_Location AS Expr10, T1.Home_name AS Expr11, T1.Home_Detail AS Expr12, T1.Re_Day1 AS Expr13, T1.Re_Day2 AS Expr14, T1.Re_Price AS Expr15, T1.Re_Remark AS Expr16, T1.User_EM AS Expr17, T3.PJ_ID, T3.H_ID, T3.H_Name, T3.H_Detail, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T3.H_Post_ID, T3.H_Status, T3.H_Price_Sale, T3.H_Foman, T4.Username, T4.FirstName, T4.LastName, T5.Extra_Free,T5.Extra_Price FROM  dbo.TB_Reservation AS T1 INNER JOIN dbo.TB_Customer AS T2 ON T1.Cus_ID = T2.CS_ID INNER JOIN dbo.TB_Home AS T3 ON T1.Home_ID = T3.H_ID LEFT OUTER JOIN dbo.tb_User_Account AS T4 ON T1.User_EM = T4.Username LEFT OUTER JOIN dbo.TB_Reservation_Extra_Free AS T5 ON T1.Re_ID = T5.Re_ID Where T1.Re_ID='{Replace(Re_ID, "'", "''")}'"

            Dim dtH As DataTable = cmd_excuteTeDataTable()

            .DateTimePicker1.Value = CDate(dtH.Rows(0)("Re_Date").ToString)
            .Txt_Bil_Re_ID.Text = dtH.Rows(0)("Re_ID").ToString
            .Txt_Bil_Re_ID.Enabled = False
            'ข้อมูลบ้าน
            .Txt_Home_Name.Text = dtH.Rows(0)("Home_name").ToString
            .Txt_Project_Name.Text = dtH.Rows(0)("PJ_Name").ToString
            .Txt_Home_Detail.Text = dtH.Rows(0)("H_Detail").ToString
            .Txt_Home_ID.Text = dtH.Rows(0)("H_ID").ToString
            .Txt_Home_Location.Text = dtH.Rows(0)("Home_Location").ToString
            .Txt_Home_add.Text = dtH.Rows(0)("H_ad1").ToString & " " & dtH.Rows(0)("H_ad2").ToString & " " & dtH.Rows(0)("H_ad3").ToString & " " & dtH.Rows(0)("H_ad4").ToString & " " & dtH.Rows(0)("H_ad5").ToString & " " & dtH.Rows(0)("H_ad6").ToString & " " & dtH.Rows(0)("H_ad7").ToString & " " & dtH.Rows(0)("H_Post_ID").ToString
            'ข้อมูลลูกค้า
            .Txt_Cus_ID.Text = dtH.Rows(0)("CS_ID").ToString
            .Txt_Cus_Name.Text = dtH.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = dtH.Rows(0)("CS_ad1").ToString & " " & dtH.Rows(0)("CS_ad2").ToString & " " & dtH.Rows(0)("CS_ad3").ToString & " " & dtH.Rows(0)("CS_ad4").ToString & " " & dtH.Rows(0)("CS_ad5").ToString & " " & dtH.Rows(0)("CS_ad6").ToString & " " & dtH.Rows(0)("CS_ad7").ToString & " " & dtH.Rows(0)("CS_Post_ID").ToString
            'เงื่อนไข
            .Txt_Number_day1.Text = dtH.Rows(0)("Re_Day1").ToString
            .Txt_Number_day2.Text = dtH.Rows(0)("Re_Day2").ToString
            .Txt_Price.Text = CDbl(dtH.Rows(0)("Re_Price")).ToString("#,##0.00")
            .txt_Remark.Text = dtH.Rows(0)("Re_Remark").ToString
            'เงื่อนไขพิเศษ

            With .DataGridView1
                ' Rows are cleared first so that the grid row index equals i in the loop, which
                ' Rows(i) relies on after each Rows.Add.
                .Rows.Clear()
                For i = 0 To dtH.Rows.Count - 1
                    ' A single joined row whose Extra_Free and Extra_Price are both NULL means the
                    ' reservation has no extras, so the grid stays empty. With two or more rows,
                    ' every row is added.
                    If dtH.Rows.Count = 1 AndAlso IsDBNull(dtH.Rows(i)("Extra_Free")) AndAlso IsDBNull(dtH.Rows(i)("Extra_Price")) Then Exit For
                    .Rows.Add()
                    .Rows(i).Height = 25
                    ' Column 2 holds the 1-based sequence and column 3 is set True. Column 4 holds
                    ' the extra text and column 5 the price as #,##0.00; for example, 1500 becomes
                    ' 1,500.00.
                    .Rows(i).Cells(2).Value = i + 1
                    .Rows(i).Cells(3).Value = True
                    .Rows(i).Cells(4).Value = dtH.Rows(i)("Extra_Free").ToString
                    .Rows(i).Cells(5).Value = CDbl(dtH.Rows(i)("Extra_Price")).ToString("#,##0.00")
                Next
            End With
            ' The form's total is recalculated only after every extra row is in the grid.
            .Datagridview_Sum_Price()


            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red

            'พนักงานขาย
            .Btn_Reset.Enabled = False
            ' Create-invoice is unchecked and hidden in edit mode, as for purchase agreements.
            .CheckEdit_Create_invoice.Checked = False
            .CheckEdit_Create_invoice.Visible = False
            ' The same salesperson list as a new reservation, as "FirstName LastName". Text is
            ' set below in the same form so it matches an item.
            Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Where Division like '%ขาย%' OR Division like '%การตลาด%' Order by FullName ASC"
            cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
            .Combo_EM_Name.Text = dtH.Rows(0)("FirstName").ToString & " " & dtH.Rows(0)("LastName").ToString
            ' Lbl_User_EM keeps the Username, which is the key TB_Reservation.User_EM joins on;
            ' the combo box shows only the display name.
            .Lbl_User_EM.Text = dtH.Rows(0)("Username").ToString
            .ShowDialog()
        End With
        Return Re_ID
    End Function

    ''' <summary>
    ''' Previews one TB_infrom record with its detail lines; the report runs the query itself, so
    ''' nothing is read into a DataTable. Because of the INNER JOIN on tb_User_Project with the
    ''' signed-in user's name, the report is empty unless that user is assigned to the record's
    ''' project.
    ''' </summary>
    Friend Function Fuc_Print_IF(IF_ID As String) As String
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' EM_NameLast and EM_NameLast_SV join FirstName and LastName with +, so a NULL in
            ' either part makes the whole name NULL. Rows are ordered by date, then id, then
            ' detail text.
            Sql = $"SELECT Format(T1.IF_Date,'dd MMMM yyyy','TH')as IF_DateTH, Format(T1.Repair_Date,'dd MMMM yyyy','TH')as Repair_DateTH, T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name, T6.*, T8.IF_Detail FROM TB_infrom T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID inner join tb_User_Project T7 ON T1.PJ_ID=T7.PJ_ID Left join TB_infrom_detail T8 ON T1.IF_ID=T8.IF_ID Where T1.IF_ID='{Replace(IF_ID, "'", "''")}' AND T7.Username='{Replace(Frm_main.Lbl_Username.Text, "'", "''")}' ORDER BY T1.IF_Date, T1.IF_ID, T8.IF_Detail ASC"


            ' With no DataTable read, an unknown id or a user outside the project just gives an
            ' empty report instead of an exception.
            Dim rp As New Print_Preview_infrom
            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If
            rp.DataSource = sqldata

            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()
        End With
        Return IF_ID
    End Function
    ''' <summary>
    ''' Previews a claim with its sub items and dealer. Like Fuc_Print_IF, it only returns rows for
    ''' projects the signed-in user belongs to through tb_User_Project. There is one row per
    ''' TB_Claim_Sub line, ordered by product name.
    ''' </summary>
    Friend Function Fuc_Print_CL(CL_ID As String) As String
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Sql = $"SELECT Format(T1.CL_Date,'dd MMMM yyyy','TH')as CL_DateTH, T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name,T6.H_Name, T6.H_ad1, T6.H_ad2, T6.H_ad3, T6.H_ad4, T6.H_ad5, T6.H_ad6, T6.H_ad7,T6.H_Post_ID, T8.*, T9.* FROM TB_Claim T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID inner join tb_User_Project T7 ON T1.PJ_ID=T7.PJ_ID Left join TB_Claim_Sub T8 ON T1.CL_ID=T8.CL_ID Left join TB_Dealer T9 ON T1.DL_ID=T9.DL_ID  Where T1.CL_ID='{Replace(CL_ID, "'", "''")}' AND T7.Username='{Replace(Frm_main.Lbl_Username.Text, "'", "''")}' ORDER BY T8.Prd_Name ASC"

            Dim rp As New Print_Preview_Claim
            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If
            rp.DataSource = sqldata

            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()
        End With
        Return CL_ID
    End Function
#Region "HR"
    ''' <summary>
    ''' Builds the employee sheet. The main record and category name go directly into report boxes,
    ''' and three child tables (TB_Emproyee_G1, G2 and G3) are flattened into multi-line text boxes.
    ''' The first tb_Shop row supplies the letterhead and logo. Only the first query is bound as the
    ''' report's data source. The category is INNER JOINed, so an employee without a category yields
    ''' no row and dt.Rows(0) throws.
    ''' </summary>
    Public Function Fuc_Print_job_apication_from_EM(EM_ID As String) As String
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Sql = $"SELECT em.* , 
                cat.category_name 
                from TB_Emproyee em 
                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                Where Em_ID='{Replace(EM_ID, "'", "''")}'"

            Dim dt As DataTable = cmd_excuteTeDataTable()

            Dim rp As New Preview_Emproyee
            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                ' SelectCommand keeps the string Sql holds at this moment. The later assignments
                ' to Sql for the child tables and the shop rebind the variable and leave this
                ' query unchanged.
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If
            rp.Txt_Em_name.Value = dt.Rows(0)("Em_Name").ToString
            rp.Txt_Em_add.Value = dt.Rows(0)("Em_ad1").ToString & " " & dt.Rows(0)("Em_ad2").ToString & " " & dt.Rows(0)("Em_ad3").ToString & " " & dt.Rows(0)("Em_ad4").ToString & " " & dt.Rows(0)("Em_ad5").ToString & " " & dt.Rows(0)("Em_ad6").ToString & " " & dt.Rows(0)("Em_ad7").ToString
            rp.Txt_Em_phone.Value = dt.Rows(0)("Em_Phone").ToString
            rp.Txt_Em_email.Value = dt.Rows(0)("Em_Email").ToString
            ' These dates are formatted on the client with the program's current culture, unlike
            ' the SQL-side 'TH' formats used by the other previews.
            rp.Txt_Em_dateofbirth.Value = Format(dt.Rows(0)("Em_Birth"), "dd MMMM yyyy").ToString
            rp.CheckBox1.Value = dt.Rows(0)("Em_1").ToString
            rp.CheckBox2.Value = dt.Rows(0)("Em_2").ToString
            rp.CheckBox3.Value = dt.Rows(0)("Em_3").ToString
            rp.CheckBox4.Value = dt.Rows(0)("Em_4").ToString
            rp.Txt_Em_child.Value = dt.Rows(0)("Em_5").ToString
            rp.Txt_Em_child_M.Value = dt.Rows(0)("Em_6").ToString
            rp.Txt_Em_child_F.Value = dt.Rows(0)("Em_7").ToString
            rp.Txt_Em_drive_id.Value = dt.Rows(0)("Em_8").ToString
            rp.Txt_Em_drive_end.Value = Format(dt.Rows(0)("Em_9"), "dd MMMM yyyy").ToString
            rp.Txt_Em_Division.Value = dt.Rows(0)("category_name").ToString
            ' An empty or NULL salary shows 0.00; OrElse stops before CDbl, so CDbl only sees a
            ' non-empty value. For example, 18000 shows as 18,000.00.
            rp.Txt_Em_salary.Value = If(IsDBNull(dt.Rows(0)("Em_11")) OrElse dt.Rows(0)("Em_11").ToString = "", "0.00", CDbl(dt.Rows(0)("Em_11")).ToString("#,##0.00"))
            rp.Txt_Em_job_start.Value = Format(dt.Rows(0)("Em_12"), "dd MMMM yyyy").ToString

            Sql = $"select * from TB_Emproyee_G1 Where Em_ID='{Replace(EM_ID, "'", "''")}'"
            Dim dt_g1 As DataTable = cmd_excuteTeDataTable()
            Dim T1_1 As String = ""
            Dim T1_2 As String = ""
            Dim T1_3 As String = ""
            Dim T1_4 As String = ""
            Dim T1_5 As String = ""
            Dim T1_6 As String = ""

            If dt_g1.Rows.Count > 0 Then
                For i = 0 To dt_g1.Rows.Count - 1
                    T1_1 = T1_1 & i + 1 & vbNewLine
                    T1_2 = T1_2 & dt_g1.Rows(i)("Em_1").ToString & vbNewLine
                    T1_3 = T1_3 & dt_g1.Rows(i)("Em_2").ToString & vbNewLine
                    T1_4 = T1_4 & dt_g1.Rows(i)("Em_3").ToString & vbNewLine
                    T1_5 = T1_5 & dt_g1.Rows(i)("Em_4").ToString & vbNewLine
                    T1_6 = T1_6 & dt_g1.Rows(i)("Em_5").ToString & vbNewLine
                Next

                rp.T1_1.Value = T1_1
                rp.T1_2.Value = T1_2
                rp.T1_3.Value = T1_3
                rp.T1_4.Value = T1_4
                rp.T1_5.Value = T1_5
                rp.T1_6.Value = T1_6
            End If
            Sql = $"select * from TB_Emproyee_G2 Where Em_ID='{Replace(EM_ID, "'", "''")}'"
            Dim dt_g2 As DataTable = cmd_excuteTeDataTable()
            Dim T2_1 As String = ""
            Dim T2_2 As String = ""
            Dim T2_3 As String = ""
            Dim T2_4 As String = ""
            Dim T2_5 As String = ""
            Dim T2_6 As String = ""

            If dt_g2.Rows.Count > 0 Then
                For i = 0 To dt_g2.Rows.Count - 1
                    T2_1 = T2_1 & i + 1 & vbNewLine
                    T2_2 = T2_2 & dt_g2.Rows(i)("Em_1").ToString & vbNewLine
                    T2_3 = T2_3 & dt_g2.Rows(i)("Em_2").ToString & vbNewLine
                    T2_4 = T2_4 & dt_g2.Rows(i)("Em_3").ToString & vbNewLine
                    ' Em_4 is the only numeric column in G2. NULL or empty prints 0.00, so the
                    ' line count still matches the other columns; for example, 12000 prints
                    ' 12,000.00.
                    T2_5 = T2_5 & If(IsDBNull(dt_g2.Rows(i)("Em_4")) OrElse dt_g2.Rows(i)("Em_4").ToString = "", "0.00", CDbl(dt_g2.Rows(i)("Em_4")).ToString("#,##0.00")) & vbNewLine
                    T2_6 = T2_6 & dt_g2.Rows(i)("Em_5").ToString & vbNewLine
                Next

                rp.T2_1.Value = T2_1
                rp.T2_2.Value = T2_2
                rp.T2_3.Value = T2_3
                rp.T2_4.Value = T2_4
                rp.T2_5.Value = T2_5
                rp.T2_6.Value = T2_6
            End If
            Sql = $"select * from TB_Emproyee_G3 Where Em_ID='{Replace(EM_ID, "'", "''")}'"
            Dim dt_g3 As DataTable = cmd_excuteTeDataTable()
            Dim T3_1 As String = ""
            Dim T3_2 As String = ""
            If dt_g3.Rows.Count > 0 Then
                For i = 0 To dt_g3.Rows.Count - 1
                    T3_1 = T3_1 & i + 1 & vbNewLine
                    T3_2 = T3_2 & dt_g3.Rows(i)("Em_1").ToString & vbNewLine
                Next
                rp.T3_1.Value = T3_1
                rp.T3_2.Value = T3_2
            End If

            ' The letterhead comes from the first tb_Shop row returned, with no filter or order.
            ' Set_Report_Shop, by contrast, selects the signed-in shop.
            Sql = "select * from tb_Shop"
            Dim dtH As DataTable = cmd_excuteTeDataTable()

            'ข้อมูลผู้ใช้งาน
            rp.txt_shop_name.Value = dtH.Rows(0)("Shop_Name").ToString
            rp.txt_shop_add.Value = dtH.Rows(0)("Shop_Address").ToString & " " & dtH.Rows(0)("Shop_Address2").ToString & " " & dtH.Rows(0)("Shop_Phone").ToString

            'รูปภาพ
            Try
                ' Any failure reading or decoding Pic (NULL, not a byte array, or not an image) is
                ' swallowed, and the logo stays empty.
                Dim imageBytes As Byte() = DirectCast(dtH.Rows(0)("Pic"), Byte())
                rp.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
            Catch ex As Exception

            End Try

            ' The employee photo uses the same pattern: with no photo row, Rows(0) throws inside
            ' the Try, and the picture is left empty.
            Sql = "select * from TB_Emproyee_pic Where Em_ID='" & Replace(EM_ID, "'", "''") & "'"
            Dim dtI As DataTable = cmd_excuteTeDataTable()
            Try

                Dim imageBytes1 As Byte() = DirectCast(dtI.Rows(0)("Em_pic"), Byte())
                rp.PictureBox2.Value = Image.FromStream(New IO.MemoryStream(imageBytes1))
            Catch ex As Exception

            End Try

            ' The data source is bound last but still holds the employee query captured when
            ' sqldata was built.
            rp.DataSource = sqldata

            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()
        End With
        Return EM_ID
    End Function


#End Region

#Region "HR"
    ''' <summary>
    ''' Prints one of four HR lists, chosen by the Thai heading in Head and optionally limited to
    ''' one Division, with the first tb_Shop row as letterhead. Head is also printed as the report
    ''' title and returned.
    ''' </summary>
    Friend Function Fuc_Print_information(Head As String, Division As String) As String
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim sql_division As String = ""
            ' The literal ทั้งหมด means no filter. Any other division becomes an equality WHERE
            ' with single quotes doubled, so A'B is sent as 'A''B'.
            If Division <> "ทั้งหมด" Then
                sql_division = "WHERE Division = '" & Replace(Division, "'", "''") & "'"
            End If


            ' Each heading maps to its own table. Rows are ordered by Division, then Row_Order, so
            ' without a division filter the divisions print one after another.
            If Head = "หัวข้อการสัมภาษณ์" Then
                Sql = $"SELECT * FROM TB_Emproyee_interview {sql_division} ORDER BY Division,Row_Order ASC"
            ElseIf Head = "ความรับผิดชอบต่อหน้าที่" Then
                Sql = $"SELECT * FROM TB_Emproyee_Responsi {sql_division} ORDER BY Division,Row_Order ASC"
            ElseIf Head = "กฎระเบียบของบริษัท" Then
                Sql = $"SELECT * FROM TB_Emproyee_Reguration {sql_division} ORDER BY Division,Row_Order ASC"
            ElseIf Head = "ผลตอบแทนของพนักงาน" Then
                Sql = $"SELECT * FROM TB_Emproyee_compensation {sql_division} ORDER BY Division,Row_Order ASC"
            End If

            Dim rp As New Preview_information
            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If


            rp.Txt_title.Value = Head

            ' Sql is reused for the shop read; the report's SelectCommand already holds the list
            ' query.
            Sql = "select * from tb_Shop"
            Dim dtH As DataTable = cmd_excuteTeDataTable()

            'ข้อมูลผู้ใช้งาน
            rp.txt_shop_name.Value = dtH.Rows(0)("Shop_Name").ToString
            rp.txt_shop_add.Value = dtH.Rows(0)("Shop_Address").ToString & " " & dtH.Rows(0)("Shop_Address2").ToString & " " & dtH.Rows(0)("Shop_Phone").ToString

            'รูปภาพ
            Try
                Dim imageBytes As Byte() = DirectCast(dtH.Rows(0)("Pic"), Byte())
                rp.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
            Catch ex As Exception

            End Try

            rp.DataSource = sqldata

            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return Head
    End Function
    'สลิป
    Friend Function Fuc_Print_salary_slip(bil_id As String, Em_id As String) As String
        ' Prints a salary slip: shop letterhead, the bill header with the employee, and the income
        ' and deduction lines. It also prints the year-to-date income, social security and tax,
        ' and the bill totals in figures and Thai words. Each section is read into its own
        ' DataTable and written onto report boxes. The year for the running totals comes from the
        ' bill date formatted with the Thai culture.
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim rp As New Preview_salary_slip
            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If

            ' The letterhead comes from the first tb_Shop row, as in the employee sheet.
            Sql = "select * from tb_Shop"
            Dim dtH As DataTable = cmd_excuteTeDataTable()
            'ข้อมูลผู้ใช้งาน
            rp.txt_shop_name.Value = dtH.Rows(0)("Shop_Name").ToString
            rp.txt_shop_add.Value = dtH.Rows(0)("Shop_Address").ToString & " " & dtH.Rows(0)("Shop_Address2").ToString & " " & dtH.Rows(0)("Shop_Phone").ToString

            'รูปภาพ
            Try
                Dim imageBytes As Byte() = DirectCast(dtH.Rows(0)("Pic"), Byte())
                rp.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
            Catch ex As Exception

            End Try

            'ใบสลิป
            Sql = $"select format(T1.sr_date,'yyyy','TH') sr_yearTH, * from TB_Emproyee_salary_bil T1 inner join TB_Emproyee T2 ON T1.Em_id=T2.Em_ID where T1.bil_id='{Replace(bil_id, "'", "''")}'"
            ' TB_Emproyee is INNER JOINed, so a bill whose employee row is missing returns
            ' nothing. sr_yearTH is reused verbatim in the running-total queries, so both sides of
            ' their year comparison are formatted the same way.
            Dim dt_sub As DataTable = cmd_excuteTeDataTable()

            Dim year As String = dt_sub.Rows(0)("sr_yearTH").ToString

            ' The pay cycle shows only the start day, then the end date as day, short month and
            ' year. For example, a cycle from the 1st to the 15th prints as 01-15 followed by the
            ' end date's month and year in the current culture.
            rp.txt_date_cycle.Value = Format(dt_sub.Rows(0)("sr_dateF_cycle"), "dd").ToString & "-" & Format(dt_sub.Rows(0)("sr_dateT_cycle"), "dd MMM yyyy").ToString
            rp.txt_date_pay.Value = Format(dt_sub.Rows(0)("sr_payment_date"), "dd MMM yyyy").ToString
            rp.txt_book_id.Value = dt_sub.Rows(0)("Em_BookNumber").ToString
            rp.Txt_Em_Name.Value = dt_sub.Rows(0)("Em_Name").ToString

            'รายการเงินได้
            Sql = $"select * from TB_Emproyee_salary_bil T1 inner join TB_Emproyee_salary_sub T2 ON T1.bil_id=T2.bil_id where T2.M_type='รายการเงินได้' AND T1.bil_id='{Replace(bil_id, "'", "''")}'"
            Dim dt_1 As DataTable = cmd_excuteTeDataTable()


            Dim T1_1 As String = ""
            Dim T1_2 As String = ""
            ' Each income line prints as sequence, space and M_detail in T1_1, with its M_income
            ' on the matching line of T1_2. For example, lines of 15000 and 500 give 15,000.00 and
            ' 500.00.
            If dt_1.Rows.Count > 0 Then
                For i = 0 To dt_1.Rows.Count - 1
                    T1_1 = T1_1 & i + 1 & " " & dt_1.Rows(i)("M_detail").ToString & vbNewLine
                    T1_2 = T1_2 & CDbl(dt_1.Rows(i)("M_income")).ToString("#,##0.00") & vbNewLine
                Next
                rp.T1_1.Value = T1_1
                rp.T1_2.Value = T1_2
            End If


            'รายการเงินหัก
            Sql = $"select * from TB_Emproyee_salary_bil T1 inner join TB_Emproyee_salary_sub T2 ON T1.bil_id=T2.bil_id where T2.M_type='รายการเงินหัก' AND T1.bil_id='{Replace(bil_id, "'", "''")}'"
            Dim dt_2 As DataTable = cmd_excuteTeDataTable()
            Dim T2_1 As String = ""
            Dim T2_2 As String = ""
            If dt_2.Rows.Count > 0 Then
                ' Deductions use the same two-column layout, with M_paid in place of M_income.
                For i = 0 To dt_2.Rows.Count - 1
                    T2_1 = T2_1 & i + 1 & " " & dt_2.Rows(i)("M_detail").ToString & vbNewLine
                    T2_2 = T2_2 & CDbl(dt_2.Rows(i)("M_paid")).ToString("#,##0.00") & vbNewLine
                Next
                rp.T2_1.Value = T2_1
                rp.T2_2.Value = T2_2
            End If

            'ยอดสะสม
            'เงินได้สะสม
            Sql = $"select Top(2) T1.Em_id,format(T1.sr_date,'yyyy','TH') sr_yearTH, SUM(M_income) M_income, SUM(M_balance) M_balance from TB_Emproyee_salary_bil T1 inner join TB_Emproyee_salary_sub T2 ON T1.bil_id=T2.bil_id where T1.Em_id='{Replace(Em_id, "'", "''")}' AND format(T1.sr_date,'yyyy','TH')='{year}' GROUP BY T1.Em_id,format(T1.sr_date,'yyyy','TH') ORDER BY format(T1.sr_date,'yyyy','TH') DESC"
            ' Filtering and grouping on both Em_id and the Thai-format year leaves at most one
            ' row: the sums over every slip this employee has in that year. With no row, the label
            ' still shows the slip's own year, with 0.00.
            Dim dt_sumY As DataTable = cmd_excuteTeDataTable()
            If dt_sumY.Rows.Count > 0 Then
                rp.Lbl_Sum.Value = "เงินสะสม ปี " & dt_sumY.Rows(0)("sr_yearTH").ToString
                rp.T3_1.Value = "เงินได้สะสม "
                rp.T3_2.Value = CDbl(dt_sumY.Rows(0)("M_income")).ToString("#,##0.00")
            Else
                rp.Lbl_Sum.Value = "เงินสะสม ปี " & year
                rp.T3_1.Value = "เงินได้สะสม "
                rp.T3_2.Value = "0.00"
            End If

            'ประกันสังคมสะสม
            Sql = $"select Top(2) T1.Em_id,T2.M_detail, SUM(M_paid) M_paid from TB_Emproyee_salary_bil T1 inner join TB_Emproyee_salary_sub T2 ON T1.bil_id=T2.bil_id where T1.Em_id='{Replace(Em_id, "'", "''")}' AND T2.M_detail Like '%ประกันสังคม%' AND format(T1.sr_date,'yyyy','TH')='{year}' GROUP BY T1.Em_id,T2.M_detail,format(T1.sr_date,'yyyy','TH') ORDER BY format(T1.sr_date,'yyyy','TH') DESC"
            ' This query also groups by M_detail, so each distinct detail text containing
            ' ประกันสังคม gives its own row, and only the first is shown. That row's detail text
            ' plus สะสม becomes the label.
            Dim dt_sumY_1 As DataTable = cmd_excuteTeDataTable()
            If dt_sumY_1.Rows.Count > 0 Then
                rp.T3_1_1.Value = dt_sumY_1.Rows(0)("M_detail").ToString & "สะสม"
                rp.T3_2_2.Value = CDbl(dt_sumY_1.Rows(0)("M_paid")).ToString("#,##0.00")
            Else
                rp.T3_1_1.Value = "ประกันสังคมสะสม"
                rp.T3_2_2.Value = "0.00"
            End If
            'ภาษีหัก ณ ที่จ่ายสะสม
            Sql = $"select Top(2) T1.Em_id,T2.M_detail, SUM(M_paid) M_paid from TB_Emproyee_salary_bil T1 inner join TB_Emproyee_salary_sub T2 ON T1.bil_id=T2.bil_id where T1.Em_id='{Replace(Em_id, "'", "''")}' AND T2.M_detail Like '%ภาษี%' AND format(T1.sr_date,'yyyy','TH')='{year}' GROUP BY T1.Em_id,T2.M_detail,format(T1.sr_date,'yyyy','TH') ORDER BY format(T1.sr_date,'yyyy','TH') DESC"
            ' Works the same way for details containing ภาษี, with the fixed fallback label
            ' ภาษีหัก ณ ที่จ่ายสะสม.
            Dim dt_sumY_2 As DataTable = cmd_excuteTeDataTable()
            If dt_sumY_2.Rows.Count > 0 Then
                rp.T3_1_2.Value = dt_sumY_2.Rows(0)("M_detail").ToString & "สะสม"
                rp.T3_2_3.Value = CDbl(dt_sumY_2.Rows(0)("M_paid")).ToString("#,##0.00")
            Else
                rp.T3_1_2.Value = "ภาษีหัก ณ ที่จ่ายสะสม"
                rp.T3_2_3.Value = "0.00"
            End If

            'รวม
            Sql = $"select T1.bil_id, SUM(M_income) M_income, SUM(M_paid) M_paid, SUM(M_balance) M_balance from TB_Emproyee_salary_bil T1 inner join TB_Emproyee_salary_sub T2 ON T1.bil_id=T2.bil_id where T1.bil_id='{Replace(bil_id, "'", "''")}' GROUP BY T1.bil_id"
            ' Totals are summed over this bill's sub lines only, and M_balance is printed both as
            ' figures and in Thai words. With no sub lines, the total boxes keep their designed
            ' values.
            Dim dt_T As DataTable = cmd_excuteTeDataTable()
            If dt_T.Rows.Count > 0 Then
            rp.txt_Total_income.Value = CDbl(dt_T.Rows(0)("M_income")).ToString("#,##0.00")
            rp.txt_Total_pay.Value = CDbl(dt_T.Rows(0)("M_paid")).ToString("#,##0.00")
            rp.txt_Total_Next.Value = CDbl(dt_T.Rows(0)("M_balance")).ToString("#,##0.00")

            Dim thaiMoney As New MoneyExt
            rp.Txt_total_Next_TH.Value = "( " & thaiMoney.NumberToThaiWord(dt_T.Rows(0)("M_balance")) & " )"
            End If



            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return bil_id
    End Function

    ''' <summary>
    ''' Returns one bank book's balance as text. The balance is total income (transfers, receipts,
    ''' loans) minus total expense (transfers, credit payments, miscellaneous cash, cash purchase
    ''' orders, salaries, loan repayments). Each source is summed per book in its own CTE and
    ''' counted as 0 when absent. For example, income 100,000 + 20,000 and expenses 30,000 + 5,000 +
    ''' 2,000 + 10,000 + 1,000 give 72,000.00. An unknown Book_id returns 0.00.
    ''' </summary>
    Public Function GetTotal_Money_Balanse(Book_id As String) As String
        ' Most sources join on Book_ID, but credit payments, miscellaneous cash and cash purchase
        ' orders match mybook_id against the bookid column. The result is FORMAT 'N2' text with
        ' separators, so a caller must remove commas before converting it to a number.
        Sql = $"
        WITH 
-- ======================
-- รายรับจากการโอนเข้าบัญชี
-- ======================
Book_Transaction_Income AS (
    SELECT 
        Trans_book_id,
        Trans_Type,
        SUM(Income) AS Trans_Income
    FROM TB_Book_Bank_Transaction 
    WHERE Trans_Type = 'การโอน'
    GROUP BY Trans_book_id, Trans_Type
),

-- ======================
-- รายรับจากการออกใบเสร็จรับเงิน
-- ======================
Taxinvoice_Receipt AS (
    SELECT 
        Bil_Book_ID, 
        SUM(Bil_Tax_PriceSNext_Vat) AS Total_Receipt 
    FROM tbl_receipt 
    GROUP BY Bil_Book_ID
),

-- ======================
-- รายรับจากสัญญาเงินกู้
-- ======================
Loan_Amount AS (
        SELECT 
            book_id,
            SUM(total_amount) AS Loan_Amount 
        FROM tbl_loan_contract 
        GROUP BY book_id
),

-- ======================
-- รายจ่ายจากการโอนออก
-- ======================
Book_Transaction_Expense AS (
    SELECT 
        Trans_book_id,
        Trans_Type,
        SUM(Expense) AS Trans_Expense
    FROM TB_Book_Bank_Transaction 
    WHERE Trans_Type = 'การโอน'
    GROUP BY Trans_book_id, Trans_Type
),

-- ======================
-- รายจ่ายจากใบสั่งซื้อวัสดุ (จ่ายเงินสด)
-- ======================
Expense_Book_Cash_order AS (
    SELECT 
        mybook_id, 
        SUM(total_amount) AS total_cashOrder 
    FROM tbl_PO_Header Where type_payment='เงินสด'
    GROUP BY mybook_id
),

-- ======================
-- รายจ่ายจากใบชำระวัสดุ (เครดิต)
-- ======================
Expense_Book_Credit AS (
    SELECT 
        mybook_id, 
        SUM(total_amount) AS total_amount_credit 
    FROM tbl_payment_header 
    GROUP BY mybook_id
),

-- ======================
-- รายจ่ายซื้อของเบ็ดเตล็ด (จ่ายเงินสด)
-- ======================
Expense_Book_Cash AS (
    SELECT 
        mybook_id, 
        SUM(total_amount) AS Total_ExCash 
    FROM tbl_cash_expense_header 
    GROUP BY mybook_id
),

-- ======================
-- รายจ่ายเงินเดือนพนักงาน
-- ======================
Expense_Salary AS (
    SELECT 
        T1.Book_ID, 
        SUM(T2.M_balance) AS Total_Salary 
    FROM TB_Emproyee_salary_bil AS T1 
    INNER JOIN TB_Emproyee_salary_sub AS T2 
        ON T1.bil_id = T2.bil_id 
    GROUP BY T1.Book_ID
),

-- ======================
-- รายจ่ายชำระคืนเงินกู้
-- ======================
Loan_Payment AS (
        SELECT 
            book_id,
            SUM(payment_amount) AS Payment_Amount 
        FROM tbl_loan_payment
        GROUP BY book_id
),

-- ======================
-- ตารางหนังสือบัญชีหลัก
-- ======================
Total_Book_CTE AS (
    SELECT 
        bookid,
        Book_ID, 
        Book_Name, 
        Book_Bank_Name, 
        Book_Type, 
        Book_Loca, 
        Book_Status, 
        Book_Remark 
    FROM TB_Book_Bank
)

-- ======================
-- ดึงผลลัพธ์รวม
-- ======================
SELECT 
    Book.*,

    -- 💰 รายรับ
    FORMAT(COALESCE(TransIncome.Trans_Income, 0), 'N2') AS Income_Trans,             -- รายรับจากโอน
    FORMAT(COALESCE(TReceipt.Total_Receipt, 0), 'N2') AS Income_Receipt,             -- รายรับจากใบเสร็จ
    FORMAT(COALESCE(Loan_Amount.Loan_Amount, 0), 'N2') AS Income_Loan_Amount,        -- รายรับจากเงินกู้

    -- ✅ รวมรายรับทั้งหมด
    FORMAT(
        COALESCE(TransIncome.Trans_Income, 0) +
        COALESCE(TReceipt.Total_Receipt, 0) +
        COALESCE(Loan_Amount.Loan_Amount, 0),
        'N2'
    ) AS Total_Income,

    -- 💸 รายจ่าย
    FORMAT(COALESCE(TransExpense.Trans_Expense, 0), 'N2') AS Expense_Trans,          -- รายจ่ายจากโอน
    FORMAT(COALESCE(ExCredit.total_amount_credit, 0), 'N2') AS Expense_Credit,       -- รายจ่ายเครดิต

    -- จ่ายเงินสด (เบ็ดเตล็ด + จากใบสั่งซื้อวัสดุ)
    FORMAT(
        COALESCE(ExCash.Total_ExCash, 0) + 
        COALESCE(CashOrder.total_cashOrder, 0),
        'N2'
    ) AS Expense_Cash,

    FORMAT(COALESCE(ExSalary.Total_Salary, 0), 'N2') AS Expense_Salary,              -- รายจ่ายเงินเดือน
    FORMAT(COALESCE(Loan_Payment.Payment_Amount, 0), 'N2') AS Expense_Payment_Amount,-- รายจ่ายชำระหนี้กู้

    -- ✅ รวมรายจ่ายทั้งหมด
    FORMAT(
        COALESCE(ExCredit.total_amount_credit, 0) +
        COALESCE(ExCash.Total_ExCash, 0) +
        COALESCE(CashOrder.total_cashOrder, 0) +
        COALESCE(ExSalary.Total_Salary, 0) +
        COALESCE(TransExpense.Trans_Expense, 0) +
        COALESCE(Loan_Payment.Payment_Amount, 0),
        'N2'
    ) AS Total_Paid,

    -- 🧮 คำนวณยอดคงเหลือ
    FORMAT(
        (
            COALESCE(TransIncome.Trans_Income, 0) +
            COALESCE(TReceipt.Total_Receipt, 0) +
            COALESCE(Loan_Amount.Loan_Amount, 0)
        ) -
        (
            COALESCE(ExCredit.total_amount_credit, 0) +
            COALESCE(ExCash.Total_ExCash, 0) +
            COALESCE(CashOrder.total_cashOrder, 0) +
            COALESCE(ExSalary.Total_Salary, 0) +
            COALESCE(TransExpense.Trans_Expense, 0) +
            COALESCE(Loan_Payment.Payment_Amount, 0)
        ),
        'N2'
    ) AS Total_Balance

FROM 
    Total_Book_CTE AS Book
LEFT JOIN Book_Transaction_Income AS TransIncome 
    ON Book.Book_ID = TransIncome.Trans_book_id
LEFT JOIN Taxinvoice_Receipt AS TReceipt 
    ON Book.Book_ID = TReceipt.Bil_Book_ID
LEFT JOIN Loan_Amount 
    ON Book.Book_ID = Loan_Amount.Book_ID
LEFT JOIN Book_Transaction_Expense AS TransExpense 
    ON Book.Book_ID = TransExpense.Trans_book_id
LEFT JOIN Expense_Book_Credit AS ExCredit 
    ON Book.bookid = ExCredit.mybook_id
LEFT JOIN Expense_Book_Cash AS ExCash 
    ON Book.bookid = ExCash.mybook_id
LEFT JOIN Expense_Book_Cash_order AS CashOrder 
    ON Book.bookid = CashOrder.mybook_id
LEFT JOIN Expense_Salary AS ExSalary 
    ON Book.Book_ID = ExSalary.Book_ID
LEFT JOIN Loan_Payment 
    ON Book.Book_ID = Loan_Payment.Book_ID
        WHERE Book.Book_ID='{Replace(Book_id, "'", "''")}'"

        Dim dt As DataTable = cmd_excuteTeDataTable()

        If dt.Rows.Count > 0 Then
            ' Only the first row is used; Total_Book_CTE yields one row for each TB_Book_Bank row
            ' with this Book_ID.
            Dim blance As String = dt.Rows(0)("Total_Balance").ToString
            Return blance
        Else
            Return "0.00"
        End If
    End Function

#End Region

#Region "UploadImage"
    ''' <summary>
    ''' Previews a home inspection with one row per uploaded image, ordered by upload time; with no
    ''' images, the LEFT JOIN still gives one row with NULL image columns. Home and project are
    ''' INNER JOINed, so an inspection whose home or project row is missing prints nothing. Any
    ''' exception while building or showing the report is caught and shown as a warning with its
    ''' message.
    ''' </summary>
    Friend Function Fuc_Print_inspection(inspection_id As String) As String
        With frm_Repot_Print_Preview
            Try
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                ' image_full_url is built in SQL by putting M_upload_image_videos.baseUrl,
                ' inserted as literal text, in front of each stored image_path. A NULL path makes
                ' the whole URL NULL.
                Sql = $"SELECT Ti.inspection_id, Ti.H_ID, Ti.owner_name, 
                Ti.location, Ti.inspector_name, Format(Ti.inspection_date,'dd MMM yyyy','TH')As inspection_dateTH, 
                Format(Ti.appointment_date,'dd MMM yyyy','TH')As appointment_dateTH, Ti.remarks, Ti.checklist_name, 
                Ti.checklist_description, Ti.checklist_status, Ti.created_at,
                Timg.image_id, '{M_upload_image_videos.baseUrl}' + Timg.image_path AS image_full_url, Timg.uploaded_at,
                Th.H_Name,Th.H_Detail,Tpj.PJ_Name
                FROM dbo.TB_Home_inspection AS Ti 
                LEFT OUTER JOIN dbo.TB_Home_inspection_images AS Timg ON Ti.inspection_id = Timg.inspection_id
                INNER JOIN TB_Home Th ON Ti.H_ID=Th.H_ID
                INNER JOIN TB_Project Tpj ON Th.PJ_ID=Tpj.PJ_ID WHERE Ti.inspection_id='{Replace(inspection_id, "'", "''")}' ORDER BY Timg.uploaded_at"

                Dim Rp As New Report_inspection_bil
                Dim sqldata As New SqlDataSource
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    sqldata.ConnectionString = Cn_Report
                    sqldata.SelectCommand = Sql
                Else
                    sqldata.ConnectionString = Cn_Report2
                    sqldata.SelectCommand = Sql
                End If

                ' The report runs the query itself, so no DataTable is read and an empty result
                ' does not raise an error.
                Rp.DataSource = sqldata
                .ReportViewer_PrintPreview.ReportSource = Rp
                .ReportViewer_PrintPreview.RefreshReport()

                .ShowDialog()
            Catch ex As Exception
                msg_confirm("การพิมพ์ยังไม่พร้อม !" & ex.Message, "แจ้งเตือน")
            End Try
        End With
        Return inspection_id
    End Function
    ''' <summary>
    ''' Builds the daily follow-up KPI report. Each day's percentage is Follo_Count /
    ''' target_value × 100, rounded to 2 places. Example: 3 follow-ups against a target of 5
    ''' gives 60.00, which falls in the ≤60 band "ปานกลาง"; anything above 80 is "มากที่สุด".
    ''' A target of 0 gives 0 percent and a NULL evaluation.
    ''' </summary>
    Friend Function Fuc_Print_Report_Kpi_follo_day(searchText As String, status As String, employeeName As String, dateStart As Date, dateEnd As Date) As String

        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


            ' name is the value that goes into the LIKE filter. The emptiness test below checks
            ' the raw searchText, so the filter is added whenever anything was typed.
            Dim name = M_gn.CleanTextinput(searchText)

            ' -- สำหรับงานกรองเงื่อนไข WHERE
            Dim whereClauses As New List(Of String)
            ' The date range is always added, so whereClause always starts with WHERE. Both ends
            ' of the range go through GetdateStart.
            whereClauses.Add("Follo_Date BETWEEN '" & GetdateStart(dateStart) & "' AND '" & GetdateStart(dateEnd) & "'")


            ' The same whereClause is inserted into both the count CTE and the detail CTE, so a
            ' day's Follo_Count and its Detail lines come from exactly the same rows. Status
            ' ทั้งหมด adds no condition.
            If status <> "ทั้งหมด" Then

                whereClauses.Add("Follo_Status = '" & status.Replace("'", "''") & "'")
            End If

            If Not String.IsNullOrEmpty(searchText) Then
                ' Matches the cleaned text anywhere in the nickname or the contact; it is combined
                ' with the other filters by AND.
                whereClauses.Add("(IR_Nic_Name LIKE '%" & name & "%' OR IR_Contact LIKE '%" & name & "%')")
            End If

            ' สำหรับงานกรองชื่อพนักงาน
            Dim whereEmployee As String = ""
            If employeeName <> "ทั้งหมด" Then
                ' The employee filter is applied only in CTE_Header. The count and detail CTEs
                ' still see every user, and the INNER JOINs in CTE_Main and CTE_Summary drop
                ' everyone else.
                whereEmployee = "WHERE (U.FirstName + ' ' + U.LastName) = '" & employeeName.Replace("'", "''") & "'"
            End If

            ' WHERE 
            Dim whereClause As String = If(whereClauses.Count > 0, "WHERE " & String.Join(" AND ", whereClauses), "")

            ' SQL 
            Sql = $"
            -- CTE 1: ดึงชื่อผู้ใช้งาน
            WITH CTE_Header AS (
                SELECT 
                    IR_user_id,
                    U.FirstName, 
                    U.LastName
                FROM TB_Home_Interested H
                LEFT JOIN tb_User_Account U ON H.IR_user_id = U.user_id
                {whereEmployee}
                GROUP BY IR_user_id, U.FirstName, U.LastName
            ),

            -- CTE 2: นับจำนวนครั้งที่มีการติดตามต่อวัน
            CTE_FolloCount AS (
                SELECT  
                    Follo_Date,
                    IR_user_id,
                    COUNT(Follo_Date) AS Follo_Count
                FROM TB_Home_Interested 
                INNER JOIN TB_Home_Interested_Detail ON Rows_ID = IR_ID
                {whereClause}

                GROUP BY Follo_Date, IR_user_id
            ),

            -- CTE 3: รวมรายละเอียดข้อความติดตามแบบรวมบรรทัด
            CTE_FolloInterlested AS (
                SELECT  
                    Follo_Date,
                    IR_user_id,
                    STRING_AGG(
                        CAST(
                            LTRIM(RTRIM(IR_Nic_Name + ' ' + IR_Contact + ' ' + Follo_Detail + ' ' + Follo_Status))
                            AS NVARCHAR(MAX)
                        ),
                        CHAR(13) + CHAR(10)
                    ) WITHIN GROUP (ORDER BY Follo_Date ASC) AS Detail
                FROM TB_Home_Interested 
                INNER JOIN TB_Home_Interested_Detail ON Rows_ID = IR_ID
                {whereClause}

                GROUP BY Follo_Date, IR_user_id
            ),

            -- CTE 4: เป้าหมายที่กำหนดไว้
            CTE_Target AS (
                SELECT 
                    target_id,
                    target_detail,
                    target_value 
                FROM TB_Grand_Default_target
                WHERE target_id = 'ติดตามผู้สนใจ'
            ),

            -- CTE 5: รวมผลลัพธ์รายวันต่อผู้ใช้
            CTE_Main AS (
                SELECT
                    FORMAT(C.Follo_Date, 'dd MMM yy', 'TH') AS Follo_DateTH,
                    C.Follo_Date AS Follo_Sort_Date,
                    H.IR_user_id,
                    H.FirstName, 
                    H.LastName,
                    C.Follo_Count,
                    T.target_value,
                    CASE 
                        WHEN T.target_value = 0 THEN 0
                        ELSE ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2)
                    END AS Percent_Achieved,
                    CASE 
                        WHEN T.target_value = 0 THEN NULL
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 20 THEN 'น้อยที่สุด'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 40 THEN 'น้อย'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 60 THEN 'ปานกลาง'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 80 THEN 'มาก'
                        WHEN ROUND((CAST(C.Follo_Count AS FLOAT) / T.target_value) * 100, 2) <= 500 THEN 'มากที่สุด'
                        ELSE 'มากที่สุด'
                    END AS Evaluation_Result,
                    D.Detail,
                    0 AS rows_order,
					0 AS Is_Total_Row
                FROM CTE_Header H
                INNER JOIN CTE_FolloCount C ON H.IR_user_id = C.IR_user_id
                INNER JOIN CTE_FolloInterlested D ON H.IR_user_id = D.IR_user_id AND C.Follo_Date = D.Follo_Date
                CROSS JOIN CTE_Target T
            ),

            -- CTE 6: นับจำนวนวันติดตามจริงต่อคน
            CTE_CountDays AS (
                SELECT 
                    IR_user_id,
                    COUNT(*) AS TotalDays
                FROM (
                    SELECT DISTINCT C.Follo_Date, H.IR_user_id
                    FROM CTE_Header H
                    LEFT JOIN CTE_FolloCount C ON H.IR_user_id = C.IR_user_id
                ) AS Sub
                GROUP BY IR_user_id
            ),

            -- CTE 7: สรุปผลรวมต่อผู้ใช้งาน
            CTE_Summary AS (
                SELECT
                    'รวมติดตาม' AS Follo_DateTH,
                    NULL AS Follo_Sort_Date,
                    H.IR_user_id,
                    '' AS FirstName,
                    'รวมติดตาม' AS LastName,
                    SUM(C.Follo_Count) AS Follo_Count,
                    MAX(T.target_value) AS target_value, 
                    D.TotalDays,
                    CASE 
                        WHEN MAX(T.target_value) = 0 OR D.TotalDays = 0 THEN 0
                        ELSE ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2)
                    END AS Percent_Achieved,
                    CASE 
                        WHEN MAX(T.target_value) = 0 OR D.TotalDays = 0 THEN NULL
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 20 THEN 'น้อยที่สุด'
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 40 THEN 'น้อย'
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 60 THEN 'ปานกลาง'
                        WHEN ROUND((CAST(SUM(C.Follo_Count) AS FLOAT) / (MAX(T.target_value) * D.TotalDays)) * 100, 2) <= 80 THEN 'มาก'
                        ELSE 'มากที่สุด'
                    END AS Evaluation_Result,
                    NULL AS Detail,
                    1 AS rows_order,
					0 AS Is_Total_Row
                FROM CTE_Header H
                INNER JOIN CTE_FolloCount C ON H.IR_user_id = C.IR_user_id
                INNER JOIN CTE_CountDays D ON H.IR_user_id = D.IR_user_id
                CROSS JOIN CTE_Target T

                GROUP BY H.IR_user_id, H.FirstName, H.LastName, T.target_value, D.TotalDays
            ),

            -- CTE 8: นับจำนวนวันที่มีการติดตามทั้งหมด (ใช้รวมสุทธิ)
            CTE_TotalWorkDays AS (
                SELECT COUNT(DISTINCT IR_user_id + '_' + CONVERT(VARCHAR, Follo_Date, 120)) AS WorkDays
                FROM CTE_FolloCount
            )

            -- รวมผลลัพธ์จากทั้ง 3 ระดับ: รายวัน / สรุปต่อคน / รวมสุทธิ
            SELECT 
                Follo_DateTH,
                IR_user_id,
                FirstName,
                LastName,
                Follo_Count,
                target_value,
                Percent_Achieved,
                Evaluation_Result,
                Detail,
                Follo_Sort_Date,
                rows_order,
				Is_Total_Row
            FROM CTE_Main

            UNION ALL

            SELECT 
                Follo_DateTH,
                IR_user_id,
                FirstName,
                LastName,
                Follo_Count,
                target_value,
                Percent_Achieved,
                Evaluation_Result,
                Detail,
                Follo_Sort_Date,
                rows_order,
				Is_Total_Row
            FROM CTE_Summary

            ORDER BY 
                Is_Total_Row,
                IR_user_id,
                rows_order,
                Follo_Sort_Date;"

            ' The per-user summary row divides the summed count by target × number of distinct
            ' follow-up days. Example: 12 follow-ups over 4 days with a target of 5 gives 12 /
            ' 20 = 60.00 percent. Daily rows carry
            ' rows_order 0 and the summary carries 1, so each user's days print before that
            ' user's total. The summary's LastName holds the label "รวมติดตาม" and its
            ' FirstName is empty, so the label shows in the name column.
            Dim Rp As New Report_Kpi_follo_day


            Dim sqldata As New SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldata.ConnectionString = Cn_Report
                sqldata.SelectCommand = Sql
            Else
                sqldata.ConnectionString = Cn_Report2
                sqldata.SelectCommand = Sql
            End If

            ' The letterhead again uses the first tb_Shop row; the report's query was already
            ' captured in SelectCommand.
            Sql = "select * from tb_Shop"
            Dim dtH As DataTable = cmd_excuteTeDataTable()

            'ข้อมูลผู้ใช้งาน
            Rp.txt_shop_name.Value = dtH.Rows(0)("Shop_Name").ToString
            Rp.txt_shop_add.Value = dtH.Rows(0)("Shop_Address").ToString & " " & dtH.Rows(0)("Shop_Address2").ToString & " " & dtH.Rows(0)("Shop_Phone").ToString

            'รูปภาพ
            Try
                Dim imageBytes As Byte() = DirectCast(dtH.Rows(0)("Pic"), Byte())
                Rp.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
            Catch ex As Exception

            End Try

            ' The period heading comes from the Date arguments through FormatDateTH, not from the
            ' rows, so it prints even when no follow-ups match.
            Rp.Txt_From_Day.Value = FormatDateTH(dateStart) & " ถึง " & FormatDateTH(dateEnd)

            Rp.DataSource = sqldata
            .ReportViewer_PrintPreview.ReportSource = Rp
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()

        End With
        ' Unlike the other previews, this returns the fixed text OK rather than an id.
        Return "OK"

    End Function


#End Region


#Region "Bill previews"
    Private Function Bil_Table(Sql_Text As String, ParamArray args() As Object) As DataTable
        connect()
        Dim c As New SqlClient.SqlCommand(Sql_Text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        For i = 0 To args.Length - 1 Step 2
            ' AddWithValue takes the type from the .NET value, so callers pass levels as strings,
            ' matching the quoted Level_ID='1' literals used in these queries.
            c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Dim Tb As New DataTable
        Using da As New SqlClient.SqlDataAdapter(c)
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    ''' <summary>
    ''' Shows rp over Sql_Text, run on the report connection with @ID (and @Level when given), in
    ''' frm_Repot_Print_Preview, after filling the letterhead of the signed-in shop.
    ''' </summary>
    Private Function Preview_Bill(rp As Report, Sql_Text As String, ID As String, Optional Level As String = Nothing) As String
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim sqldata As New SqlDataSource With {.ConnectionString = If(My.Settings.Swicht_ConnectionString_Control = "", Cn_Report, Cn_Report2), .SelectCommand = Sql_Text}
        ' A Nothing ID is sent as an empty string so the parameter always exists. @Level is added
        ' only when given, so queries that do not mention it need not declare it.
        sqldata.Parameters.Add("@ID", DbType.String, If(ID, ""))
        If Level IsNot Nothing Then sqldata.Parameters.Add("@Level", DbType.String, Level)
        ' The letterhead is written into the report's boxes before the data source is bound;
        ' Set_Report_Shop reads the shop on its own, independently of Sql_Text.
        Set_Report_Shop(rp)
        rp.DataSource = sqldata
        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return ID
    End Function

    ''' <summary>
    ''' Sets every text box of rp whose name starts with Name_Start (is Name_Start when Exact); a
    ''' report without one is left as it is. A Value of Nothing changes only the visibility.
    ''' </summary>
    Private Sub Set_Report_Text(rp As Report, Name_Start As String, Value As String, Optional Visible As Boolean = True, Optional Exact As Boolean = False)
        ' Find with True searches nested sections too, so boxes in headers, footers and the detail
        ' section all qualify.
        For Each Item As Telerik.Reporting.TextBox In rp.Items.Find(GetType(Telerik.Reporting.TextBox), True)
            ' Exact compares names case-sensitively. Otherwise the prefix test ignores case, so
            ' Txt_Shop_Name also matches txt_shop_name and Txt_Shop_Name2.
            If If(Exact, Item.Name <> Name_Start, Not Item.Name.StartsWith(Name_Start, StringComparison.OrdinalIgnoreCase)) Then Continue For
            If Value IsNot Nothing Then Item.Value = Value
            Item.Visible = Visible
        Next
    End Sub

    ''' <summary>
    ''' Letterhead of the signed-in shop in the items named Txt_Shop_Name*, Txt_Shop_Add*,
    ''' Txt_Shop_Phone*, Txt_Book_Name* and the logo in PictureBox1 and PictureBox2.
    ''' </summary>
    Private Sub Set_Report_Shop(rp As Report)
        ' The shop is the one whose id is shown in Frm_main.StatusLbl_Shop_ID. With no such shop,
        ' the report keeps its designed letterhead.
        Dim Tb As DataTable = Bil_Table("select * from tb_Shop where Shop_ID=@Shop_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        If Tb.Rows.Count = 0 Then Return
        Dim r As DataRow = Tb.Rows(0)
        Set_Report_Text(rp, "Txt_Shop_Name", r("Shop_Name").ToString)
        Set_Report_Text(rp, "Txt_Shop_Add", r("Shop_Address").ToString & " " & r("Shop_Address2").ToString)
        ' The phone line carries the tax id after a space, and the book line joins BK_Name and
        ' BK_Number the same way.
        Set_Report_Text(rp, "Txt_Shop_Phone", r("Shop_Phone").ToString & " " & r("Shop_Tax_ID").ToString)
        Set_Report_Text(rp, "Txt_Book_Name", r("BK_Name").ToString & " " & r("BK_Number").ToString)
        ' A NULL logo leaves both picture boxes untouched; all the shop text has already been set
        ' by this point.
        If IsDBNull(r("Pic")) Then Return
        For Each Item As Telerik.Reporting.PictureBox In rp.Items.Find(GetType(Telerik.Reporting.PictureBox), True)
            ' Each matching picture box gets its own image, decoded from a fresh stream over the
            ' same bytes.
            If Item.Name = "PictureBox1" OrElse Item.Name = "PictureBox2" Then Item.Value = Image.FromStream(New IO.MemoryStream(CType(r("Pic"), Byte())))
        Next
    End Sub

    ''' <summary>
    ''' Val reads the leading number and stops at the first character it cannot use, including a
    ''' comma. So 1250.5 converts fully, but 1,250.50 gives 1, which is why Print_Preview_IV_A4
    ''' strips commas first. A DBNull amount becomes an empty string, and Val returns 0.
    ''' </summary>
    Private Function Thai_Bath(Amount As Object) As String
        Return "( " & New MoneyExt().NumberToThaiWord(Val(Amount.ToString)) & " )"
    End Function

    Private Const Jumnum_Sql As String = "select format(S.Date_Start,'dd MMM yy','TH')as Day_Start, format(S.Date_END,'dd MMM yy','TH')as Day_END, format(S.Date_Service,'dd MMMM yyyy','TH')as Day_Service, J.Bil_ID, COALESCE(NULLIF(J.Bil_ID3, N''), J.Bil_ID2) AS Contract_Number, S.Level_ID, S.Status, S.EM_Money, S.Prd_Price, S.Prd_Price_Next, S.Total_Price, S.Dok_Bath, J.Cus_ID, J.Prd_ID, J.Prd_IMEI, J.Prd_Name, J.Prd_Bran, J.Prd_Type, J.Prd_Remark, J.EM_Name, C.Cus_Name_Last, C.Cus_Address, C.Cus_Address2, C.Cus_Phone, T.Shop_Name, T.Shop_Address, T.Shop_Address2 " &
        "from tb_Jumnum J inner join tb_Jumnum_Sub S ON J.Bil_ID=S.Bil_ID inner join tb_Customer C ON J.Cus_ID=C.Cus_ID left join tb_Shop T ON J.Shop_ID=T.Shop_ID where J.Bil_ID=@ID"

    ''' <summary>
    ''' One level of a pawn bill: a renewal (Titon False) shows the due date of the next level, a
    ''' redemption shows the redeemed note instead.
    ''' </summary>
    Private Sub Preview_Jumnum(rp As Report, Bil_ID As String, Level_ID As Integer, Titon As Boolean)
        ' Looks up the due date of level Level_ID + 1; for example, printing level 2 reads level
        ' 3's Date_END. When that level does not exist yet, the box is set empty.
        Dim Tb As DataTable = Bil_Table("select format(Date_END,'dd MMMM yyyy','TH') from tb_Jumnum_Sub where Bil_ID=@ID AND Level_ID=@Level", "@ID", Bil_ID, "@Level", CStr(Level_ID + 1))
        ' A renewal shows the next due date and its label, while a redemption hides both and shows
        ' Txt_Titon. Passing Nothing as the value for the labels changes only their visibility.
        Set_Report_Text(rp, "Txt_Next_END", If(Tb.Rows.Count > 0, Tb.Rows(0)(0).ToString, ""), Not Titon)
        Set_Report_Text(rp, "Lbl_Next_END", Nothing, Not Titon)
        Set_Report_Text(rp, "Txt_Titon", Nothing, Titon)
        ' Level_ID is sent as text for @Level, so the report shows only that one level.
        Preview_Bill(rp, Jumnum_Sql & " AND S.Level_ID=@Level", Bil_ID, CStr(Level_ID))
    End Sub

    ''' <summary>
    ''' The A4 renewal and redemption share the Report2_Mini layout and differ only in the
    ''' visibility Preview_Jumnum sets. The A5 and Lable80 redemptions use their own Titon layouts.
    ''' </summary>
    Friend Sub Print_Mini_A4(Bil_ID As String, Level_ID As Integer)
        Preview_Jumnum(New Report2_Mini, Bil_ID, Level_ID, False)
    End Sub

    Friend Sub Print_Titon_A4(Bil_ID As String, Level_ID As Integer)
        Preview_Jumnum(New Report2_Mini, Bil_ID, Level_ID, True)
    End Sub

    Friend Sub Print_Mini_A5(Bil_ID As String, Level_ID As Integer)
        Preview_Jumnum(New Report2_Mini_A5, Bil_ID, Level_ID, False)
    End Sub

    Friend Sub Print_Titon_A5(Bil_ID As String, Level_ID As Integer)
        Preview_Jumnum(New Report2_2_Titon, Bil_ID, Level_ID, True)
    End Sub

    Friend Sub Print_Mini_Lable80(Bil_ID As String, Level_ID As Integer)
        Preview_Jumnum(New Report2_Mini_Lable80, Bil_ID, Level_ID, False)
    End Sub

    Friend Sub Print_Titon_Lable80(Bil_ID As String, Level_ID As Integer)
        Preview_Jumnum(New Report2_2_Titon_Lable80, Bil_ID, Level_ID, True)
    End Sub

    ''' <summary>The pawn contract of a bill: its first level, the amount in Thai words and the interest of the period.</summary>
    Friend Function Fuc_Preview_Agreement_Full(Bil_ID As String) As String
        ' Only level 1 is used. Without it, the two amount boxes keep their designed values and
        ' the report query returns no rows.
        Dim rp As New Report_print_agreement_A4_full
        Dim Tb As DataTable = Bil_Table("select Prd_Price, Dok_Bath from tb_Jumnum_Sub where Bil_ID=@ID AND Level_ID='1'", "@ID", Bil_ID)
        If Tb.Rows.Count > 0 Then
            Set_Report_Text(rp, "Txt_Prd_Price_Lead_Thai", Thai_Bath(Tb.Rows(0)("Prd_Price")))
            ' Dok_Bath is shown as #,##0.00 after Val, so 350 prints as 350.00. Prd_Price goes
            ' into Thai words through Thai_Bath.
            Set_Report_Text(rp, "Txt_Total_Price_dok", Val(Tb.Rows(0)("Dok_Bath").ToString).ToString("#,##0.00"))
        End If
        Return Preview_Bill(rp, Jumnum_Sql & " AND S.Level_ID='1'", Bil_ID)
    End Function

    ''' <summary>The interest taken up front on a new pawn bill (pay type หักดอก).</summary>
    Friend Function Fuc_Preview_Bil_type_pay_bath(Bil_ID As String) As String
        ' Balanch is Prd_Price minus the up-front Bil_type_pay_bath; for example, 5,000 − 500 =
        ' 4,500. yy_MM uses the EN culture, giving a Gregorian year-month text such as 2024-03,
        ' while Mouth_Yeay and date_TH use the Thai culture.
        Return Preview_Bill(New Report8_Bil_type_pay, "select format(Date_Service, 'yyyy-MM', 'EN') AS yy_MM,format(Date_Service,'MMMM yyyy','TH')as Mouth_Yeay,format(Date_Service,'dd MMM yy','TH')as date_TH, TBJ.Bil_ID, TBC.Cus_Name_Last,Prd_Type,Prd_Bran,Prd_Name,Prd_Price,TBJ.Bil_type_pay_bath, (Prd_Price-TBJ.Bil_type_pay_bath)as Balanch " &
            "from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Bil_ID=@ID AND TBJS.Level_ID='1'", Bil_ID)
    End Function

    ''' <summary>The product photo stored with a pawn bill, full size.</summary>
    Friend Function Fuc_open_show_pic_prd(Bil_ID As String) As String
        ' The IS NOT NULL filter makes an unknown bill and a bill without a photo look the same:
        ' both show the warning.
        Dim Tb As DataTable = Bil_Table("select Prd_image from tb_Jumnum where Bil_ID=@ID AND Prd_image IS NOT NULL", "@ID", Bil_ID)
        If Tb.Rows.Count = 0 Then
            msg_confirm("ไม่พบรูปภาพสินค้า !", "แจ้งเตือน")
        Else
            frm_Show_Full_Pic.PictureBox1.Image = Image.FromStream(New IO.MemoryStream(CType(Tb.Rows(0)(0), Byte())))
            frm_Show_Full_Pic.ShowDialog()
        End If
        Return Bil_ID
    End Function

    ''' <summary>A goods-received (รับซื้อ) bill, in the layout My.Settings.Print_Titon picks ("" = A5).</summary>
    Friend Function Print_Preview_Bill_Receive(Bil_R_ID As String) As String
        ' CType widens the first layout to Report so that If has a common type for both branches.
        ' Any non-empty Print_Titon picks Print_Preview_Bil_Receive.
        Return Preview_Bill(If(My.Settings.Print_Titon = "", CType(New Print_Preview_Bil_ReceiveA5, Report), New Print_Preview_Bil_Receive),
            "select format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, A.*, B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2, B.Cus_Phone, C.Shop_Name, C.Shop_Address, C.Shop_Address2, C.Shop_Phone, C.Shop_Tax_ID, C.Pic " &
            "from tb_Receive A inner join tb_Customer B ON A.Cus_ID=B.Cus_ID inner join tb_Shop C ON A.Shop_ID=C.Shop_ID where A.Bil_R_ID=@ID", Bil_R_ID)
    End Function

    ''' <summary>The hire-purchase contract (สัญญาซื้อขาย) of a guarantee, with its instalment rows.</summary>
    Friend Function Guarantee_Ful(GF_ID As String) As String
        ' The customer is INNER JOINed. The three salespeople are LEFT JOINed with isnull, so a
        ' missing one prints as ( ).
        Dim rp As New Print_Preview_Guarantee_Ful
        Dim Tb As DataTable = Bil_Table("select Format(T.GF_Date,'dd MMMM yyyy','TH')as GF_DateTH, T.*, C.CS_Name, C.CS_Phone, C.CS_ad1, C.CS_ad2, C.CS_ad3, C.CS_ad4, C.CS_ad5, C.CS_ad6, C.CS_ad7, C.CS_Post_ID, isnull(E.EM_Name,'')as EM_Name, isnull(E2.EM_Name,'')as EM_Name2, isnull(E3.EM_Name,'')as EM_Name3, A.AD_ad1, A.AD_ad2, A.AD_ad3, A.AD_ad4, A.AD_ad5, A.AD_ad6, A.AD_ad7, A.AD_Post_ID " &
            "from TB_Guarantee_Ful T inner join TB_Customer C ON T.GF_CusID=C.CS_ID left join TB_Emproyee E ON T.GF_SaleID=E.EM_ID left join TB_Emproyee E2 ON T.GF_SaleID2=E2.EM_ID left join TB_Emproyee E3 ON T.GF_SaleID3=E3.EM_ID left join TB_AddPurchase A ON T.GF_AddID=A.AD_ID where T.GF_ID=@ID", "@ID", GF_ID)
        If Tb.Rows.Count > 0 Then
            Dim r As DataRow = Tb.Rows(0)
            ' String.Join over the Object array calls ToString on each part, so NULL address parts
            ' become empty strings between the spaces.
            Dim Add As String = String.Join(" ", {r("AD_ad1"), r("AD_ad2"), r("AD_ad3"), r("AD_ad4"), r("AD_ad5"), r("AD_ad6"), r("AD_ad7"), r("AD_Post_ID")})
            ' T5 and T8 combine the figure and the words; for example, 35000 becomes 35,000.00
            ' followed by the Thai words in parentheses. T7 joins the cycle count and its type
            ' with a space.
            Dim Texts As New Dictionary(Of String, String) From {{"T1", r("GF_ID").ToString}, {"T1_ID", r("GF_ID").ToString}, {"T2", Add}, {"T2_Add", Add}, {"T3", r("GF_DateTH").ToString}, {"T3_Date", r("GF_DateTH").ToString}, {"Txt_Cus_Name", r("CS_Name").ToString},
                {"Txt_EM_Name", r("EM_Name").ToString}, {"T4", r("GF_Product").ToString}, {"T5", Val(r("GF_PriceS_Net").ToString).ToString("#,##0.00") & " " & Thai_Bath(r("GF_PriceS_Net"))},
                {"T6", Val(r("GF_Money_Dow").ToString).ToString("#,##0.00")}, {"T7", r("GF_Cycle").ToString & " " & r("GF_Type_Cycle").ToString},
                {"T8", Val(r("GF_Price_Cycle").ToString).ToString("#,##0.00") & " " & Thai_Bath(r("GF_Price_Cycle"))}, {"T_Detail1", r("GF_Prd_Detail").ToString}, {"T_Detail2", ""},
                {"T19_Phone", r("CS_Phone").ToString}, {"T19", "( " & r("CS_Name").ToString & " )"}, {"T20", "( " & r("EM_Name").ToString & " )"},
                {"T21", "( " & r("EM_Name2").ToString & " )"}, {"T22", "( " & r("EM_Name3").ToString & " )"}}
            For Each Item In Texts
                ' Names are matched exactly because they overlap as prefixes: a prefix match on T1
                ' would also overwrite T19 and T1_ID.
                Set_Report_Text(rp, Item.Key, Item.Value, True, True)
            Next
            ' The customer address is set by prefix, so every box whose name starts with
            ' Txt_Cus_Add receives it.
            Set_Report_Text(rp, "Txt_Cus_Add", String.Join(" ", {r("CS_ad1"), r("CS_ad2"), r("CS_ad3"), r("CS_ad4"), r("CS_ad5"), r("CS_ad6"), r("CS_ad7"), r("CS_Post_ID")}))
        End If
        ' The report lists at most 100 instalment rows, ordered by cycle date. When no guarantee
        ' row was found, the boxes above keep their designed values.
        Return Preview_Bill(rp, "select TOP(100) * , Format(TGURS.GFS_CycleDate,'dd MMMM yyyy','TH')as GFS_CycleDateTH from TB_Guarantee_Ful TGUR inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID where TGUR.GF_ID=@ID ORDER BY TGURS.GFS_CycleDate", GF_ID)
    End Function

    ''' <summary>
    ''' The instalment schedule of a guarantee handed over with the goods. No delivery layout ships
    ''' with the program, so the schedule report Print_Preview_Gu_M is used.
    ''' </summary>
    Friend Function Guarantee_Delivery_Ful(GF_ID As String) As String
        ' The customer is INNER JOINed, so a guarantee whose customer row is missing prints
        ' nothing.
        Return Preview_Bill(New Print_Preview_Gu_M, "select Format(TGURS.GFS_CycleDate,'dd MMMM yyyy','TH')as GFS_CycleDateTH, * from TB_Guarantee_Ful TGUR inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID where TGUR.GF_ID=@ID ORDER BY TGURS.GFS_CycleDate", GF_ID)
    End Function

    ''' <summary>The receipt of one payment of guarantee instalments: the amount paid in words and what is still owed.</summary>
    Friend Function Print_Preview_ReciveMoney_Cycle(Pay_Bil_ID As String) As String
        Dim rp As New Print_Preview_Gu_RECEIPT_A5
        ' An aggregate without GROUP BY always returns one row, so Rows(0) exists even for an
        ' unknown payment bill; the sum is then 0 and the guarantee id empty. MAX(GFS_ID) picks
        ' the guarantee, taking the highest id when the paid instalments span several.
        Dim Tb As DataTable = Bil_Table("select isnull(SUM(GFS_PriceCycle),0), isnull(MAX(GFS_ID),'') from TB_Guarantee_Ful_Sub where GFS_Status=N'ชำระแล้ว' AND GFS_BilPay_ID=@ID", "@ID", Pay_Bil_ID)
        rp.T_Thai_Bath.Value = Thai_Bath(Tb.Rows(0)(0))
        ' Owed is the sum of that guarantee's instalments still marked ค้างชำระ; for example, four
        ' unpaid instalments of 1,500 print as 6,000.00.
        Dim Owed As DataTable = Bil_Table("select isnull(SUM(GFS_PriceCycle),0) from TB_Guarantee_Ful_Sub where GFS_Status=N'ค้างชำระ' AND GFS_ID=@GF_ID", "@GF_ID", Tb.Rows(0)(1).ToString)
        rp.Txt_T_GFS_PriceCycle.Value = Val(Owed.Rows(0)(0).ToString).ToString("#,##0.00")
        Return Preview_Bill(rp, "select Format(TPY.Pay_Date,'dd MMMM yyyy','TH')as Pay_DateTH, Format(TGURS.GFS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Guarantee_Ful_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.GFS_BilPay_ID inner join TB_Guarantee_Ful TGUR ON TGURS.GFS_ID=TGUR.GF_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TPY.Pay_Bil_ID=@ID ORDER BY TGURS.GFS_CycleDate ASC", Pay_Bil_ID)
    End Function

    ''' <summary>
    ''' The select list and the FROM clause are kept as separate constants so the invoice and
    ''' receipt variants can insert extra columns between them. Every table is INNER JOINed, so a
    ''' line whose product, shop or dealer row is missing is left out.
    ''' </summary>
    Private Const Cut_Stock_Sql As String = "SELECT Format(O.Bil_date, 'dd MMMM yyyy', 'TH') AS Bil_DateTH, O.Line_ID, O.Bil_ID, O.Bil_date, O.Bil_EM_Name, O.Bil_EM_Delivery, O.Bil_EM_Delivery_Phone, O.Bil_DL_ID, O.Bil_Qty, O.Bil_Price, O.Bil_Remark, O.Bil_Status, S.P_ID, S.P_Lotid, S.P_Qtyout, S.P_PriceS, S.P_T_PriceS, S.P_Storage, S.P_Location, P.P_Name, P.P_GrName, P.P_Unit, P.P_Bran, H.Shop_Name, H.Shop_Detail, H.Shop_Address, H.Shop_Address2, H.Shop_Phone, H.Shop_Email, H.Pic, H.Shop_Taxid, D.DL_Name, D.DL_Phone, D.DL_Email, D.DL_ad1, D.DL_ad2, D.DL_ad3, D.DL_ad4, D.DL_ad5, D.DL_ad6, D.DL_ad7, D.DL_Taxid, D.DL_Post_ID"
    Private Const Cut_Stock_From As String = " FROM TB_Out O INNER JOIN TB_In_Out_Sub S ON O.Bil_ID = S.Bil_ID INNER JOIN TB_Product P ON S.P_ID = P.P_ID INNER JOIN tb_Shop H ON O.Shop_ID = H.Shop_ID INNER JOIN TB_Dealer D ON O.Bil_DL_ID = D.DL_ID"

    ''' <summary>A stock issue (ส่งออก) bill with its lines.</summary>
    Friend Function Fuc_Print_Cutstock(Bil_ID As String) As String
        Dim rp As New Report_Print_Preview_Bil_Cut
        ' For a plain stock issue bill, the shared layout's date-range and third-price boxes are
        ' hidden by exact name.
        For Each Name In {"Lbl_From_Day", "Lbl_To_Day", "Txt_From_Day", "Txt_To_Day", "Lbl_T1", "Txt_T1", "Txt_Price3", "Txt_T_Price3"}
            Set_Report_Text(rp, Name, Nothing, False, True)
        Next
        Return Preview_Bill(rp, Cut_Stock_Sql & Cut_Stock_From & " WHERE O.Bil_ID=@ID", Bil_ID)
    End Function

    ''' <summary>The invoice (ใบแจ้งหนี้) raised on a stock issue bill.</summary>
    Friend Function Fuc_Print_invoice(Bil_ID As String) As String
        Dim rp As New Report_Print_Preview_Bil_RECEIPT
        Set_Report_Text(rp, "Txt_Title_Bill_TH", "ใบแจ้งหนี้")
        Set_Report_Text(rp, "Txt_Title_Bill_EN", "INVOICE")
        ' The invoice's own id and date are added as iv_id and iv_dateTH. Because of the INNER
        ' JOIN on TB_invoice, a bill without an invoice prints no rows.
        Return Preview_Bill(rp, Cut_Stock_Sql & ", I.iv_id, Format(I.IV_date, 'dd MMMM yyyy', 'TH') AS iv_dateTH" & Cut_Stock_From & " INNER JOIN TB_invoice I ON O.Bil_ID = I.Bil_ID WHERE O.Bil_ID=@ID", Bil_ID)
    End Function

    ''' <summary>The receipt (ใบเสร็จรับเงิน) of a stock issue bill; Show_EM shows the name of the employee who took the money.</summary>
    Friend Function Fuc_Print_Receipt(Bil_ID As String, Show_EM As Boolean) As String
        Dim rp As New Report_Print_Preview_Bil_RECEIPT
        Set_Report_Text(rp, "Txt_Title_Bill_TH", "ใบเสร็จรับเงิน")
        Set_Report_Text(rp, "Txt_Title_Bill_EN", "RECEIPT")
        ' Any text box whose value expression mentions Bil_EM_Name is shown or hidden by Show_EM,
        ' whatever its name.
        For Each Item As Telerik.Reporting.TextBox In rp.Items.Find(GetType(Telerik.Reporting.TextBox), True)
            If Item.Value.Contains("Bil_EM_Name") Then Item.Visible = Show_EM
        Next
        ' The receipt id and date are aliased to iv_id and iv_dateTH, so the same layout bindings
        ' serve both the invoice and the receipt.
        Return Preview_Bill(rp, Cut_Stock_Sql & ", R.Re_id AS iv_id, Format(R.Re_date, 'dd MMMM yyyy', 'TH') AS iv_dateTH" & Cut_Stock_From & " INNER JOIN TB_Receipt R ON O.Bil_ID = R.Bil_ID WHERE O.Bil_ID=@ID", Bil_ID)
    End Function

    ''' <summary>A sale bill (TB_Bil_Sale) on A4 with its serial numbers; Sum_Price is written in Thai words.</summary>
    Friend Function Print_Preview_IV_A4(Bil_ID As String, Sum_Price As String) As String
        Dim rp As New Report_Print_Preview_IV
        ' Commas are removed before Thai_Bath, because Val stops at the first comma.
        rp.Txt_Bath_Thai.Value = Thai_Bath(Replace(Sum_Price, ",", ""))
        ' Only lines with BilS_Qty_Out above zero are read, ordered by product, price and serial.
        ' The shop join text comes from DocumentShopJoin under the alias s.
        rp.DataSource = M_Print_Serial.ReadSerialPrintData("SELECT FORMAT(h.Bil_Date,'dd MMMM yyyy','TH') AS Bil_DateTH,h.*,l.*,p.*,d.*,s.* FROM TB_Bil_Sale h " &
            "JOIN TB_BilS_in_Out l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID JOIN TB_Dealer d ON d.DL_ID=h.Bil_DL_ID " &
            M_Shop_Cycle.DocumentShopJoin("SALE", "h.Bil_Shop_ID", "h.Bil_ID", "s") & " WHERE h.Bil_ID=@bill AND l.BilS_Qty_Out>0 ORDER BY l.BilS_Prd_ID,l.BilS_PriceS,l.BilS_SN", "BilS_Qty_Out", "BilS_PriceS", "@bill", Bil_ID)
        ' Show_Report is used here rather than Preview_Bill, so Set_Report_Shop does not run for
        ' this layout.
        Return Show_Report(rp, Bil_ID)
    End Function

    ''' <summary>
    ''' A claim sent between shops (TB_Bil_Claim_head). No claim layout ships with the program, so
    ''' the shop-to-shop transfer layout Print_Preview_TRF shows it.
    ''' </summary>
    Friend Function Fuc_Print_Preview_Claim_head(Bil_ID As String) As String
        Dim rp As New Print_Preview_TRF
        rp.titleTextBox.Value = "ใบเคลมสินค้า"
        ' If reading the claim data throws, the error is shown and the function returns without
        ' opening the preview.
        Try
            rp.DataSource = M_Print_Claim.ReadClaimPrintData(Bil_ID)
        Catch ex As Exception
            msg_error(ex.Message, "ผิดพลาด")
            Return Bil_ID
        End Try
        Return Show_Report(rp, Bil_ID)
    End Function

    ''' <summary>
    ''' Shows a report whose data source is already set; unlike Preview_Bill, it adds no parameters
    ''' and no letterhead.
    ''' </summary>
    Private Function Show_Report(rp As Report, ID As String) As String
        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = rp
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return ID
    End Function

    ''' <summary>
    ''' A goods-received note (GRN) with its items. No GRN layout ships with the program, so the
    ''' purchase-order layout Print_Preview_PO_bill shows it, with the PO's fields filled from the GRN.
    ''' </summary>
    Friend Function Fuc_Print_Preview_bill_GRN(grn_id As String) As String
        ' The GRN columns are aliased to the PO layout's field names. Each item total is quantity
        ' × (unit price + service cost) − discount; for example, 10 × (50 + 5) − 20 = 530.00.
        ' ISNULL turns missing parts into 0, and the LEFT JOINs keep a GRN with no items as one
        ' row.
        Return Preview_Bill(New Print_Preview_PO_bill, "SELECT FORMAT(g.grn_date, 'dd MMM yy', 'TH') AS po_dateTH, g.grn_number AS po_number, g.received_by AS po_emName, g.grn_remark AS po_remark, g.delivery_no AS quotaion_number, po.po_supplier_id, dl.DL_Name, dl.DL_Phone, dl.DL_ad1, dl.DL_ad2, dl.DL_ad3, dl.DL_ad4, dl.DL_ad5, dl.DL_ad6, dl.DL_ad7, dl.DL_Post_ID, i.item_code AS product_id, ei.item_name AS P_Name, ei.item_unit AS P_Unit, " &
            "ISNULL(i.qty_received, 0) AS quantity, ISNULL(i.unit_price, 0) AS unit_price, ISNULL(i.unit_service_cost, 0) AS unit_service_cost, ISNULL(i.discount_amount, 0) AS discount_amount_item, CAST(ISNULL(i.qty_received, 0) * (ISNULL(i.unit_price, 0) + ISNULL(i.unit_service_cost, 0)) - ISNULL(i.discount_amount, 0) AS DECIMAL(18, 2)) AS total_price_item " &
            "FROM tbl_GRN_Header g LEFT JOIN tbl_GRN_Item i ON g.grn_id = i.grn_id LEFT JOIN tbl_expense_category_item ei ON i.item_id = ei.item_id LEFT JOIN tbl_PO_Header po ON g.po_id = po.po_id LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID WHERE g.grn_id = @ID", grn_id)
    End Function

    ''' <summary>A cash purchase bill with its items and its VAT and withholding totals.</summary>
    Friend Function Fuc_Print_Preview_bill_cash(cash_id As String) As String
        ' Each item total is quantity × (unit price − unit discount); for example, 4 × (120 − 20)
        ' = 400.00, with NULL parts counted as 0.
        Return Preview_Bill(New Print_Preview_cash_bill, "SELECT FORMAT(c.cash_date, 'dd MMM yy', 'TH') AS cash_dateTH, c.*, dl.DL_Name, dl.DL_Phone, dl.DL_ad1, dl.DL_ad2, dl.DL_ad3, dl.DL_ad4, dl.DL_ad5, dl.DL_ad6, dl.DL_ad7, dl.DL_Post_ID, dl.DL_Taxid, ei.item_code, ei.item_name, ei.item_unit, " &
            "i.quantity, i.unit_price, i.unit_discount, i.remark AS item_remark, CAST(ISNULL(i.quantity, 0) * (ISNULL(i.unit_price, 0) - ISNULL(i.unit_discount, 0)) AS DECIMAL(18, 2)) AS total_price_item " &
            "FROM tbl_cash_Header c LEFT JOIN tbl_cash_item i ON c.cash_id = i.cash_id LEFT JOIN tbl_expense_category_item ei ON i.item_id = ei.item_id LEFT JOIN TB_Dealer dl ON c.supplier_id = dl.DL_ID WHERE c.cash_id = @ID", cash_id)
    End Function

    ''' <summary>
    ''' Shared by the order and received prints. Both look up coils by bill_receiv_order_number and
    ''' list them by coil number, with quantity_balance repeated as total_balance.
    ''' </summary>
    Private Const Material_Stock_Sql As String = "select format(s.bill_date,'dd MMM yy','TH') as bill_dateTH, s.*, m.material_code, m.material_name, m.material_size, m.material_spec, m.material_source, s.quantity_balance AS total_balance from tbl_material_stock s left join tbl_material_raw m ON s.material_id = m.material_id where s.bill_receiv_order_number = @ID order by s.coil_number"

    ''' <summary>The coils taken out of stock by a material order bill.</summary>
    Friend Function Fuc_Print_material_order(bill_number As String) As String
        Return Preview_Bill(New Report_mat_stock_story, Material_Stock_Sql, bill_number)
    End Function

    ''' <summary>The coils taken into stock by a material received bill.</summary>
    Friend Function Fuc_Print_material_received(bill_number As String) As String
        Return Preview_Bill(New Report_mat_stock_story, Material_Stock_Sql, bill_number)
    End Function

    ''' <summary>The processed material used by a product processing bill.</summary>
    Friend Function Fuc_Print_product_processing(bill_number As String) As String
        ' Processed coils are selected by bill_number rather than bill_receiv_order_number, and
        ' listed by coil number.
        Return Preview_Bill(New Report_proces_stock, "select format(s.processed_date,'dd MMM yy','TH') as processed_dateTH, s.*, p.processed_code, p.processed_name, p.processed_size, p.processed_spec, s.quantity_balance AS total_balance from tbl_material_stock_processed s left join tbl_material_raw_processed p ON s.processed_id = p.processed_id where s.bill_number = @ID order by s.coil_number", bill_number)
    End Function

    ''' <summary>A customer's processing order with its products.</summary>
    Friend Function Fuc_Print_order_form_customer(order_id As String) As String
        ' Every join is LEFT, so an order with no products still prints one row with empty product
        ' columns.
        Return Preview_Bill(New Report_order_detial, "select format(o.order_date,'dd MMM yy','TH') as order_dateTH, o.*, c.customer_name, d.order_prd_qty, d.order_prd_remark, p.product_name, p.product_size, p.product_unit from tbl_order_processing o left join tbl_customer c ON o.customer_id = c.customer_id left join tbl_order_processing_prd d ON o.order_id = d.order_id left join tbl_product p ON d.product_id = p.product_id where o.order_id = @ID", order_id)
    End Function

    ''' <summary>A product delivery bill with the products taken out of stock.</summary>
    Friend Function Fuc_Print_product_delivery(bill_number As String) As String
        ' total_weight_out is quantity_out × product_weight_unit_out; for example, 3 × 12.5 =
        ' 37.5. The LEFT JOINs keep a delivery with no stock lines.
        Return Preview_Bill(New Print_product_delivery, "select format(d.bill_date,'dd MMM yy','TH') as bill_dateTH, d.*, c.customer_name, c.customer_add, c.customer_phone, c.customer_taxid, p.product_code, p.product_name, p.product_size, p.product_unit, s.product_remark, s.quantity_out, s.product_weight_unit_out, s.quantity_out * s.product_weight_unit_out AS total_weight_out " &
            "from tbl_product_delivery d left join tbl_customer c ON d.customer_id = c.customer_id left join tbl_product_stock s ON d.bill_number = s.bill_number left join tbl_product p ON s.product_id = p.product_id where d.bill_number = @ID", bill_number)
    End Function
#End Region

End Module
