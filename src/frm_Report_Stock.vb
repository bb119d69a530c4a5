' Builds Telerik stock reports for the warehouse. A drop-down button opens a menu, and the menu
' enables its items each time it opens from the current user's permission flags. Each menu handler
' copies this form's date range into the shared selection dialog, fills the dialog's single filter
' list from the database and opens it modally. The matching Friend Report_ method then reads the
' dialog's date pickers and list text back, picks a filtered or unfiltered query, binds it to a
' report through a SqlDataSource and shows it in ReportViewer1. The shared Sql variable carries
' each query text into the helper calls.
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.ReportViewer.Common.ReportSource
Public Class frm_Report_Stock

    Private Sub frm_Report_Stock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Both ends of the range start at today, so a report opened without changing the pickers
        ' covers just the current day.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

    End Sub


    Private Sub Btn_Show_Report_Click(sender As Object, e As EventArgs) Handles Btn_Show_Report.Click
        ' Opens the report menu under the button, aligned to its lower-left corner; the Opening
        ' handler below sets which items are enabled before it appears.
        ContextMenuStrip1.Show(Btn_Show_Report, 0, Btn_Show_Report.Height)
    End Sub

    Private Sub Btn_Report_1_Click(sender As Object, e As EventArgs) Handles Btn_Report_1.Click
        ' frm_Report_Select_show is the dialog's default instance, so one form and its control
        ' values are reused by every menu item. Each handler therefore sets the visibility of the
        ' date box and of the one filter list (Txt_DL_Name), which it fills with that report's choices.
        With frm_Report_Select_show
            .DateTimePicker1.Value = DateTimePicker1.Value 'เริ่มวันที่
            .DateTimePicker2.Value = DateTimePicker2.Value 'ถึงวันที่
            .Lbl_Title.Text = "รายงานการรับเข้าจำนวนสินค้า"
            .GroupBox1_Day.Visible = True
            .GroupBox2_DL_Name.Visible = True
            .Txt_DL_Name.Items.Clear()
            ' The fill helper takes only the target list, so Sql must hold the list query just
            ' before it is called; the last query assigned is the one that runs.
            Sql = "select Distinct DL_Name from TB_Dealer Order by DL_Name ASC"
            cmd_excuteComboBoxAndListBox(.Txt_DL_Name)
            ' The "all" item is added after the database names, so it always sits at the end of
            ' the list; the Report_ methods compare against this exact text to drop the dealer
            ' filter.
            .Txt_DL_Name.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Receiving report: lists goods-in lines with status รับเข้า whose bill date falls between the
    ''' two dialog dates. It reads only the dialog's current values, so it assumes the dialog was
    ''' filled and closed by Btn_Report_1_Click first.
    ''' </summary>
    Friend Sub Report_1()
        Cursor.Current = Cursors.WaitCursor
        With frm_Report_Select_show
            ' Any text other than the "all" item is used as an exact dealer name, including text
            ' typed into the list or an empty selection.
            If .Txt_DL_Name.Text = "ทั้งหมด" Then
                ' Joins each in/out line to its product, its goods-in bill, the bill's dealer and
                ' its storage location, so a line missing any of these rows is left out. The two
                ' dates are placed into the text as literals while the dealer name goes in as a
                ' parameter.
                Sql = String.Format("SELECT Format(TBI.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyin,TBIO.P_Price,TBIO.P_T_Price,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_in TBi ON TBIO.Bil_ID=TBi.Bil_ID inner join TB_Dealer TBD ON TBi.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBIO.P_Status='รับเข้า' AND TBI.Bil_date Between '" & GetdateStart(.DateTimePicker1.Value) & "' AND '" & GetdateStart(.DateTimePicker2.Value) & "' ORDER BY TBI.Bil_date,TBIO.P_Lotid,TBP.P_Name ASC")
            Else
                Sql = String.Format("SELECT Format(TBI.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyin,TBIO.P_Price,TBIO.P_T_Price,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_in TBi ON TBIO.Bil_ID=TBi.Bil_ID inner join TB_Dealer TBD ON TBi.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBD.DL_Name=@DL_Name AND TBIO.P_Status='รับเข้า' AND TBI.Bil_date Between '" & GetdateStart(.DateTimePicker1.Value) & "' AND '" & GetdateStart(.DateTimePicker2.Value) & "' ORDER BY TBI.Bil_date,TBIO.P_Lotid,TBP.P_Name ASC")
            End If

            Dim Report_RCV_Lis As New Report_Print_Preview_RCV_Lis
            Dim sqlRD As New Telerik.Reporting.SqlDataSource
            ' The parameter is added in both cases; the "all" query has no @DL_Name in it and
            ' simply does not use it.
            sqlRD.Parameters.Add("@DL_Name", DbType.String, .Txt_DL_Name.Text)
            ' An empty switch setting selects Cn_Report and any other value selects Cn_Report2;
            ' the select command is the same in both branches.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlRD.ConnectionString = Cn_Report
                sqlRD.SelectCommand = Sql
            Else
                sqlRD.ConnectionString = Cn_Report2
                sqlRD.SelectCommand = Sql
            End If
            Report_RCV_Lis.Lbl_From_Day.Visible = True
            Report_RCV_Lis.Lbl_To_Day.Visible = True
            Report_RCV_Lis.Txt_From_Day.Visible = True
            Report_RCV_Lis.Txt_To_Day.Visible = True
            ' Formats the header dates with the application's current culture, while the SQL
            ' columns Bil_dateTH and P_dateEndTH are formatted in Thai on the server.
            Report_RCV_Lis.Txt_From_Day.Value = Format(.DateTimePicker1.Value, "dd MMMM yyyy").ToString
            Report_RCV_Lis.Txt_To_Day.Value = Format(.DateTimePicker2.Value, "dd MMMM yyyy").ToString
            Report_RCV_Lis.DataSource = sqlRD
            ' Setting a new report instance as the source and then refreshing is what runs the
            ' query, so each press builds fresh data rather than reusing the previous report.
            ReportViewer1.ReportSource = Report_RCV_Lis
            ReportViewer1.RefreshReport()
        End With
    End Sub

    ''' <summary>
    ''' Opens the dialog for the stock-issue report, with the same date range and dealer list as the
    ''' receiving report but a different title, which Report_2 uses.
    ''' </summary>
    Private Sub Btn_Report_Cus_Customer_Click(sender As Object, e As EventArgs) Handles Btn_Report_Cus_Customer.Click
        With frm_Report_Select_show
            .DateTimePicker1.Value = DateTimePicker1.Value 'เริ่มวันที่
            .DateTimePicker2.Value = DateTimePicker2.Value 'ถึงวันที่
            .Lbl_Title.Text = "รายงานการตัดเบิกสินค้า"
            .GroupBox1_Day.Visible = True
            .GroupBox2_DL_Name.Visible = True
            .Txt_DL_Name.Items.Clear()
            Sql = "select Distinct DL_Name from TB_Dealer Order by DL_Name ASC"
            cmd_excuteComboBoxAndListBox(.Txt_DL_Name)
            .Txt_DL_Name.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Issue report: the same layout as Report_1 but drawn from goods-out bills (tb_Out), showing
    ''' quantity out and sale prices.
    ''' </summary>
    Friend Sub Report_2()
        Cursor.Current = Cursors.WaitCursor
        With frm_Report_Select_show
            If .Txt_DL_Name.Text = "ทั้งหมด" Then
                ' Keeps every line whose status is not NEW, unlike Report_1, which keeps only the
                ' รับเข้า status; the dealer comes from the goods-out bill.
                Sql = String.Format("SELECT Format(TBO.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyout,TBIO.P_PriceS,TBIO.P_T_PriceS,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_Out TBO ON TBIO.Bil_ID=TBO.Bil_ID inner join TB_Dealer TBD ON TBO.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBIO.P_Status<>'NEW' AND TBO.Bil_date Between '" & GetdateStart(.DateTimePicker1.Value) & "' AND '" & GetdateStart(.DateTimePicker2.Value) & "' ORDER BY TBO.Bil_date,TBIO.P_Lotid,TBP.P_Name ASC")
            Else
                Sql = String.Format("SELECT Format(TBO.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyout,TBIO.P_PriceS,TBIO.P_T_PriceS,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_Out TBO ON TBIO.Bil_ID=TBO.Bil_ID inner join TB_Dealer TBD ON TBO.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBD.DL_Name=@DL_Name AND TBIO.P_Status<>'NEW' AND TBO.Bil_date Between '" & GetdateStart(.DateTimePicker1.Value) & "' AND '" & GetdateStart(.DateTimePicker2.Value) & "' ORDER BY TBO.Bil_date,TBIO.P_Lotid,TBP.P_Name ASC")
            End If

            Dim Report_Cut_Lis As New Report_Print_Preview_Cut_Lis
            Dim sqlRD As New Telerik.Reporting.SqlDataSource
            sqlRD.Parameters.Add("@DL_Name", DbType.String, .Txt_DL_Name.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlRD.ConnectionString = Cn_Report
                sqlRD.SelectCommand = Sql
            Else
                sqlRD.ConnectionString = Cn_Report2
                sqlRD.SelectCommand = Sql
            End If
            Report_Cut_Lis.Lbl_From_Day.Visible = True
            Report_Cut_Lis.Lbl_To_Day.Visible = True
            Report_Cut_Lis.Txt_From_Day.Visible = True
            Report_Cut_Lis.Txt_To_Day.Visible = True
            Report_Cut_Lis.Txt_From_Day.Value = Format(.DateTimePicker1.Value, "dd MMMM yyyy").ToString
            Report_Cut_Lis.Txt_To_Day.Value = Format(.DateTimePicker2.Value, "dd MMMM yyyy").ToString
            Report_Cut_Lis.DataSource = sqlRD
            ReportViewer1.ReportSource = Report_Cut_Lis
            ReportViewer1.RefreshReport()
        End With
    End Sub

    ''' <summary>
    ''' The stock reports have no date filter, so the date box is hidden; the dates are still
    ''' copied, so the dialog keeps the range the user chose here.
    ''' </summary>
    Private Sub Btn_Report_Stoct1_1_Click(sender As Object, e As EventArgs) Handles Btn_Report_Stoct1_1.Click
        'แสดงเฉพาะ 3.1 รายการสินค้าทั้งหมด
        With frm_Report_Select_show
            .DateTimePicker1.Value = DateTimePicker1.Value 'เริ่มวันที่
            .DateTimePicker2.Value = DateTimePicker2.Value 'ถึงวันที่
            .Lbl_Title.Text = "รายงานสต็อกสินค้าคงเหลือ"
            .GroupBox1_Day.Visible = False
            .GroupBox2_DL_Name.Visible = True
            Cursor.Current = Cursors.WaitCursor
            .Txt_DL_Name.Items.Clear()
            ' For stock reports the shared filter list holds product group names instead of
            ' dealers; Report_3_1 and Report_3_2 pass its text as @GrName.
            Sql = "select Distinct P_GrName from TB_Product Order by P_GrName ASC"
            cmd_excuteComboBoxAndListBox(.Txt_DL_Name)
            .Txt_DL_Name.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Same dialog setup as Btn_Report_Stoct1_1_Click; only the title differs, and the report that
    ''' runs afterwards is Report_3_2.
    ''' </summary>
    Private Sub Btn_Report_Stoct1_2_Click(sender As Object, e As EventArgs) Handles Btn_Report_Stoct1_2.Click
        'แสดงเฉพาะ 3.2 รายการสินค้าที่มีจำนวน
        With frm_Report_Select_show
            .DateTimePicker1.Value = DateTimePicker1.Value 'เริ่มวันที่
            .DateTimePicker2.Value = DateTimePicker2.Value 'ถึงวันที่
            .Lbl_Title.Text = "รายงานสต็อกสินค้าคงเหลือ(ที่มีจำนวน)"
            .GroupBox1_Day.Visible = False
            .GroupBox2_DL_Name.Visible = True
            Cursor.Current = Cursors.WaitCursor
            .Txt_DL_Name.Items.Clear()
            Sql = "select Distinct P_GrName from TB_Product Order by P_GrName ASC"
            cmd_excuteComboBoxAndListBox(.Txt_DL_Name)
            .Txt_DL_Name.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Stock list for every product. Products with no row in View_Prd_Qty_Balance still appear
    ''' through the left join, with balance 0 and total 0.
    ''' </summary>
    Friend Sub Report_3_1()
        Cursor.Current = Cursors.WaitCursor
        With frm_Report_Select_show
            If .Txt_DL_Name.Text = "ทั้งหมด" Then
                ' Total_Price is the balance times the product price, with a missing balance
                ' treated as 0; for example, a balance of 12 at a price of 25 gives 300.
                Sql = String.Format("select T1.P_ID, P_Name,P_Detail, P_GrName,P_Unit,P_Bran,P_ON_OFF, isnull(V1.Qty_Balance,0)as Qty_Balance, P_Qty_Min,P_Price, (isnull(V1.Qty_Balance,0)*P_price)as Total_Price from TB_Product T1 Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID ORDER BY P_Bran,P_GrName,P_Name ASC")
            Else
                Sql = String.Format("select T1.P_ID, P_Name,P_Detail, P_GrName,P_Unit,P_Bran,P_ON_OFF, isnull(V1.Qty_Balance,0)as Qty_Balance, P_Qty_Min,P_Price, (isnull(V1.Qty_Balance,0)*P_price)as Total_Price from TB_Product T1 Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID Where P_GrName=@GrName ORDER BY P_Bran,P_GrName,P_Name ASC")
            End If

            Dim Report_Prd_Stock As New Report_Print_Preview_Stock
            Dim sqlRD As New Telerik.Reporting.SqlDataSource
            sqlRD.Parameters.Add("@GrName", DbType.String, .Txt_DL_Name.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlRD.ConnectionString = Cn_Report
                sqlRD.SelectCommand = Sql
            Else
                sqlRD.ConnectionString = Cn_Report2
                sqlRD.SelectCommand = Sql
            End If
            Report_Prd_Stock.DataSource = sqlRD
            ReportViewer1.ReportSource = Report_Prd_Stock
            ReportViewer1.RefreshReport()
        End With
    End Sub
    'แสดงเฉพาะ 3.2 รายการสินค้าที่มีจำนวน
    Friend Sub Report_3_2()
        ' Same as Report_3_1, except that only products whose balance is above zero are kept.
        Cursor.Current = Cursors.WaitCursor
        With frm_Report_Select_show
            If .Txt_DL_Name.Text = "ทั้งหมด" Then
                ' The >0 test runs on the isnull-wrapped balance, so products missing from the
                ' view count as 0 and are dropped here, as are zero and negative balances.
                Sql = String.Format("select T1.P_ID, P_Name,P_Detail, P_GrName,P_Unit,P_Bran,P_ON_OFF, isnull(V1.Qty_Balance,0)as Qty_Balance, P_Qty_Min,P_Price, (isnull(V1.Qty_Balance,0)*P_price)as Total_Price from TB_Product T1 Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID Where isnull(V1.Qty_Balance,0)>0 ORDER BY P_Bran,P_GrName,P_Name ASC")
            Else
                Sql = String.Format("select T1.P_ID, P_Name,P_Detail, P_GrName,P_Unit,P_Bran,P_ON_OFF, isnull(V1.Qty_Balance,0)as Qty_Balance, P_Qty_Min,P_Price, (isnull(V1.Qty_Balance,0)*P_price)as Total_Price from TB_Product T1 Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID Where isnull(V1.Qty_Balance,0)>0 AND P_GrName=@GrName ORDER BY P_Bran,P_GrName,P_Name ASC")
            End If

            Dim Report_Prd_Stock As New Report_Print_Preview_Stock
            Dim sqlRD As New Telerik.Reporting.SqlDataSource
            sqlRD.Parameters.Add("@GrName", DbType.String, .Txt_DL_Name.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlRD.ConnectionString = Cn_Report
                sqlRD.SelectCommand = Sql
            Else
                sqlRD.ConnectionString = Cn_Report2
                sqlRD.SelectCommand = Sql
            End If
            Report_Prd_Stock.DataSource = sqlRD
            ReportViewer1.ReportSource = Report_Prd_Stock
            ReportViewer1.RefreshReport()
        End With
    End Sub

    Private Sub Btn_Report_Stock_Lot_Click_1(sender As Object, e As EventArgs) Handles Btn_Report_Stock_Lot.Click
        With frm_Report_Select_show
            .DateTimePicker1.Value = DateTimePicker1.Value 'เริ่มวันที่
            .DateTimePicker2.Value = DateTimePicker2.Value 'ถึงวันที่
            .Lbl_Title.Text = "รายงานสินค้าคงเหลือ(ประจำเลขล็อต)"
            .GroupBox1_Day.Visible = False
            .GroupBox2_DL_Name.Visible = True
            .Txt_DL_Name.Items.Clear()
            ' Lot numbers are listed newest-first by sorting in descending order; the chosen lot
            ' becomes @Lotid in Report_4.
            Sql = "select Distinct P_Lotid from TB_In_Out_Sub Order by P_Lotid DESC"
            cmd_excuteComboBoxAndListBox(.Txt_DL_Name)
            .Txt_DL_Name.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Lot balance report: one row per product, lot and storage combination, with total quantity
    ''' in, total quantity out and their difference.
    ''' </summary>
    Friend Sub Report_4()
        Cursor.Current = Cursors.WaitCursor
        With frm_Report_Select_show
            If .Txt_DL_Name.Text = "ทั้งหมด" Then
                ' Lines with status NEW or '0' are left out before summing. For example, lines for
                ' one product in one lot and storage of 10 in and 0 out, then 0 in and 4 out, give
                ' P_Qtyin 10, P_QtyOut 4 and Qty_Balanch 6.
                Sql = String.Format("select TBIO.P_ID,TBP.P_Name,TBP.P_Unit, TBIO.P_Lotid,TBIO.P_Storage, SUM(TBIO.P_Qtyin)as P_Qtyin, SUM(TBIO.P_Qtyout)as P_QtyOut , (SUM(TBIO.P_Qtyin)-SUM(TBIO.P_Qtyout))as Qty_Balanch from TB_In_Out_Sub TBIO inner join  TB_Product TBP ON TBIO.P_ID=TBP.P_ID Where TBIO.P_Status<>'NEW' AND TBIO.P_Status<>'0' GROUP BY TBIO.P_ID,TBIO.P_Lotid,TBIO.P_Storage,TBP.P_Name,TBP.P_Unit ORDER BY TBIO.P_Lotid,TBIO.P_Storage,TBP.P_Name ASC")
            Else
                ' Same grouping as the unfiltered query, narrowed to a single lot by an exact
                ' match on P_Lotid.
                Sql = String.Format("select TBIO.P_ID,TBP.P_Name,TBP.P_Unit, TBIO.P_Lotid,TBIO.P_Storage, SUM(TBIO.P_Qtyin)as P_Qtyin, SUM(TBIO.P_Qtyout)as P_QtyOut , (SUM(TBIO.P_Qtyin)-SUM(TBIO.P_Qtyout))as Qty_Balanch from TB_In_Out_Sub TBIO inner join  TB_Product TBP ON TBIO.P_ID=TBP.P_ID Where TBIO.P_Status<>'NEW' AND TBIO.P_Status<>'0' AND TBIO.P_Lotid=@Lotid GROUP BY TBIO.P_ID,TBIO.P_Lotid,TBIO.P_Storage,TBP.P_Name,TBP.P_Unit ORDER BY TBIO.P_Lotid,TBIO.P_Storage,TBP.P_Name ASC")
            End If

            Dim Report_Prd_Stock_Lot As New Report_Print_Preview_Stock_Lot
            Dim sqlRD As New Telerik.Reporting.SqlDataSource
            sqlRD.Parameters.Add("@Lotid", DbType.String, .Txt_DL_Name.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlRD.ConnectionString = Cn_Report
                sqlRD.SelectCommand = Sql
            Else
                sqlRD.ConnectionString = Cn_Report2
                sqlRD.SelectCommand = Sql
            End If
            Report_Prd_Stock_Lot.DataSource = sqlRD
            ReportViewer1.ReportSource = Report_Prd_Stock_Lot
            ReportViewer1.RefreshReport()
        End With
    End Sub
    ''' <summary>
    ''' Permissions are read again every time the menu opens, so a change to the account row takes
    ''' effect at the next opening without reopening this form.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Looks up the logged-in user by the name on the main form, doubling any single quote so
        ' the name stays one string literal; the N prefix keeps Thai names intact.
        Sql = "select * from tb_User_Account where Username=N'" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim Dt As DataTable = cmd_excuteTeDataTable()
        ' Reads only the first returned row, so it expects an account row to exist for that name.
        ' A flag enables its items only when its text is exactly "1"; any other value, including
        ' an empty one, disables them.
        If Dt.Rows(0).Item("CHK_3").ToString = "1" Then
            Btn_Report_1.Enabled = True
        Else
            Btn_Report_1.Enabled = False
        End If
        If Dt.Rows(0).Item("CHK_4").ToString = "1" Then
            Btn_Report_Cus_Stock.Enabled = True
        Else
            Btn_Report_Cus_Stock.Enabled = False
        End If
        ' CHK_2 controls both the stock menu and the lot report item together.
        If Dt.Rows(0).Item("CHK_2").ToString = "1" Then
            Btn_Report_Stoct.Enabled = True
            Btn_Report_Stock_Lot.Enabled = True
        Else
            Btn_Report_Stoct.Enabled = False
            Btn_Report_Stock_Lot.Enabled = False
        End If
    End Sub

    Private Sub Btn_Open_Report_Storage_Click_1(sender As Object, e As EventArgs) Handles Btn_Open_Report_Storage.Click
        ' Copies the dates before entering the With block; the result is the same as in the other
        ' handlers.
        frm_Report_Select_show.DateTimePicker1.Value = DateTimePicker1.Value 'เริ่มวันที่
        frm_Report_Select_show.DateTimePicker2.Value = DateTimePicker2.Value 'ถึงวันที่
        With frm_Report_Select_show
            .Lbl_Title.Text = "รายงานสินค้าคงเหลือ(ประจำช่องเก็บ)"
            .GroupBox1_Day.Visible = False
            .GroupBox2_DL_Name.Visible = True
            .Txt_DL_Name.Items.Clear()
            ' The list holds the distinct PST3 values from the location table; Report_5 filters on
            ' that same column through @Zone.
            Sql = "select Distinct PST3 from TB_Location_Store Order by PST3 ASC"
            cmd_excuteComboBoxAndListBox(.Txt_DL_Name)
            .Txt_DL_Name.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Storage balance report: totals quantity in and out per product and storage location, with
    ''' the location's six PST parts shown, ordered by location and then by those parts.
    ''' </summary>
    Friend Sub Report_5()
        Cursor.Current = Cursors.WaitCursor
        With frm_Report_Select_show
            If .Txt_DL_Name.Text = "ทั้งหมด" Then
                ' The inner join to TB_Location_Store drops lines whose P_Location has no matching
                ' P_LT_ID. PST3 appears twice in GROUP BY, which does not change the grouping.
                Sql = String.Format("select TBIO.P_ID,TBP.P_Name,TBIO.P_Location,TBP.P_Unit, TBIO.P_Storage, TBLS.PST1,TBLS.PST2,TBLS.PST3,TBLS.PST4,TBLS.PST5,TBLS.PST6, SUM(TBIO.P_Qtyin)as P_Qtyin, SUM(TBIO.P_Qtyout)as P_QtyOut , (SUM(TBIO.P_Qtyin)-SUM(TBIO.P_Qtyout))as Qty_Balanch from TB_In_Out_Sub TBIO inner join  TB_Product TBP ON TBIO.P_ID=TBP.P_ID inner join TB_Location_Store TBLS ON TBIO.P_Location=TBLS.P_LT_ID Where TBIO.P_Status<>'NEW' AND TBIO.P_Status<>'0' GROUP BY TBIO.P_ID,TBIO.P_Storage,TBLS.PST1,TBLS.PST2,TBLS.PST3,TBLS.PST4,TBLS.PST5,TBLS.PST6,TBP.P_Name,TBIO.P_Location,TBP.P_Unit,TBLS.PST3 ORDER BY TBIO.P_Location,TBLS.PST1,TBLS.PST2,TBLS.PST3,TBLS.PST4,TBLS.PST5,TBLS.PST6,TBP.P_Name ASC")
            Else
                ' Filters on PST3 before grouping, so each balance sums only the lines in the
                ' chosen zone.
                Sql = String.Format("select TBIO.P_ID,TBP.P_Name,TBIO.P_Location,TBP.P_Unit, TBIO.P_Storage, TBLS.PST1,TBLS.PST2,TBLS.PST3,TBLS.PST4,TBLS.PST5,TBLS.PST6, SUM(TBIO.P_Qtyin)as P_Qtyin, SUM(TBIO.P_Qtyout)as P_QtyOut , (SUM(TBIO.P_Qtyin)-SUM(TBIO.P_Qtyout))as Qty_Balanch from TB_In_Out_Sub TBIO inner join  TB_Product TBP ON TBIO.P_ID=TBP.P_ID inner join TB_Location_Store TBLS ON TBIO.P_Location=TBLS.P_LT_ID Where TBLS.PST3=@Zone AND TBIO.P_Status<>'NEW' AND TBIO.P_Status<>'0' GROUP BY TBIO.P_ID,TBIO.P_Storage,TBLS.PST1,TBLS.PST2,TBLS.PST3,TBLS.PST4,TBLS.PST5,TBLS.PST6,TBP.P_Name,TBIO.P_Location,TBP.P_Unit,TBLS.PST3 ORDER BY TBIO.P_Location,TBLS.PST1,TBLS.PST2,TBLS.PST3,TBLS.PST4,TBLS.PST5,TBLS.PST6,TBP.P_Name ASC")
            End If

            Dim Report_Prd_Stock_Storage As New Report_Print_Preview_Stock_Storage
            Dim sqlRD As New Telerik.Reporting.SqlDataSource
            sqlRD.Parameters.Add("@Zone", DbType.String, .Txt_DL_Name.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlRD.ConnectionString = Cn_Report
                sqlRD.SelectCommand = Sql
            Else
                sqlRD.ConnectionString = Cn_Report2
                sqlRD.SelectCommand = Sql
            End If
            Report_Prd_Stock_Storage.DataSource = sqlRD
            ReportViewer1.ReportSource = Report_Prd_Stock_Storage
            ReportViewer1.RefreshReport()
        End With
    End Sub
    ''' <summary>
    ''' Opens the dialog for the bill-list issue report, with a date range and a dealer list like
    ''' the other issue report; Report_Bil uses these values.
    ''' </summary>
    Private Sub Btn_Report_Cus_Bil_Click(sender As Object, e As EventArgs) Handles Btn_Report_Cus_Bil.Click
        With frm_Report_Select_show
            .DateTimePicker1.Value = DateTimePicker1.Value 'เริ่มวันที่
            .DateTimePicker2.Value = DateTimePicker2.Value 'ถึงวันที่
            .Lbl_Title.Text = "รายงานการตัดเบิกแสดงรายการบิล"
            .GroupBox1_Day.Visible = True
            .GroupBox2_DL_Name.Visible = True
            .Txt_DL_Name.Items.Clear()
            Sql = "select Distinct DL_Name from TB_Dealer Order by DL_Name ASC"
            cmd_excuteComboBoxAndListBox(.Txt_DL_Name)
            .Txt_DL_Name.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Bill-list version of the issue report: the same rows as Report_2, with the dealer's seven
    ''' address fields added and ordered by bill date and product name only, without lot.
    ''' </summary>
    Friend Sub Report_Bil()
        Cursor.Current = Cursors.WaitCursor
        With frm_Report_Select_show
            If .Txt_DL_Name.Text = "ทั้งหมด" Then
                Sql = String.Format("SELECT Format(TBO.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyout,TBIO.P_PriceS,TBIO.P_T_PriceS,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_ad1,TBD.DL_ad2,TBD.DL_ad3,TBD.DL_ad4,TBD.DL_ad5,TBD.DL_ad6,TBD.DL_ad7,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_Out TBO ON TBIO.Bil_ID=TBO.Bil_ID inner join TB_Dealer TBD ON TBO.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBIO.P_Status<>'NEW' AND TBO.Bil_date Between '" & GetdateStart(.DateTimePicker1.Value) & "' AND '" & GetdateStart(.DateTimePicker2.Value) & "' ORDER BY TBO.Bil_date,TBP.P_Name ASC")
            Else
                Sql = String.Format("SELECT Format(TBO.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyout,TBIO.P_PriceS,TBIO.P_T_PriceS,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_ad1,TBD.DL_ad2,TBD.DL_ad3,TBD.DL_ad4,TBD.DL_ad5,TBD.DL_ad6,TBD.DL_ad7,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_Out TBO ON TBIO.Bil_ID=TBO.Bil_ID inner join TB_Dealer TBD ON TBO.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBD.DL_Name=@DL_Name AND TBIO.P_Status<>'NEW' AND TBO.Bil_date Between '" & GetdateStart(.DateTimePicker1.Value) & "' AND '" & GetdateStart(.DateTimePicker2.Value) & "' ORDER BY TBO.Bil_date,TBP.P_Name ASC")
            End If

            Dim Report_Print_List As New Report_Print_Preview_Bil_List
            Dim sqlRD As New Telerik.Reporting.SqlDataSource
            sqlRD.Parameters.Add("@DL_Name", DbType.String, .Txt_DL_Name.Text)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlRD.ConnectionString = Cn_Report
                sqlRD.SelectCommand = Sql
            Else
                sqlRD.ConnectionString = Cn_Report2
                sqlRD.SelectCommand = Sql
            End If
            ' Unlike Report_1 and Report_2, this does not set the date labels' visibility, so they
            ' show or hide according to the report's own layout.
            Report_Print_List.Txt_From_Day.Value = Format(.DateTimePicker1.Value, "dd MMMM yyyy").ToString
            Report_Print_List.Txt_To_Day.Value = Format(.DateTimePicker2.Value, "dd MMMM yyyy").ToString
            Report_Print_List.DataSource = sqlRD
            ReportViewer1.ReportSource = Report_Print_List
            ReportViewer1.RefreshReport()
        End With
    End Sub
End Class
