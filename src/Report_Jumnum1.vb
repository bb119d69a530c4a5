''' <summary>
''' Builds and displays a set of Telerik reports over tb_Jumnum, tb_Jumnum_Sub, tb_Customer and
''' related tables in ReportViewer_Jumnum. Each button handler calls a Print_ method, or does the
''' work inline, that writes one SELECT into the shared Sql variable and hands it to a new
''' SqlDataSource. The connection string for that source depends on
''' My.Settings.Swicht_ConnectionString_Control. The method then fills header fields and the shop
''' logo from tb_Shop and binds the source to a new report instance. Every query is limited to the
''' shop ID shown in Frm_main.StatusLbl_Shop_ID, and all but the two whole-history month reports
''' also use the DateTimePicker1 to DateTimePicker2 range. Load must run first: it fills the
''' last-name list, appends the "ทั้งหมด" entry that most reports treat as "no name filter", and
''' sets the default range.
''' </summary>
Public Class Report_Jumnum1
    ''' <summary>
    ''' The pickers are first set to Today and then overwritten with GetFirstDayOfMonth and
    ''' GetLastDayOfMonth of today, so the form opens with the month around today as its range.
    ''' </summary>
    Private Sub Report_Jumnum1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = Today()
        DateTimePicker2.Value = Today()
        ' The list is cleared before it is refilled so that a repeated load does not append every
        ' name a second time.
        Txt_Cusname_Search.Items.Clear()
        ' DISTINCT returns each last name once even when several customers share it, sorted
        ' ascending. Sql is assigned right before the fill call, which receives only the combo
        ' box, so keep these two lines together.
        Sql = "select Distinct Cus_Name_Last from tb_Customer Order by Cus_Name_Last ASC"
        cmd_excuteComboBoxAndListBox(Txt_Cusname_Search)
        ' This entry is added after the fill, so it sits at the end of the list. The report
        ' methods compare the box text with this exact string to decide whether to drop the
        ' last-name condition.
        Txt_Cusname_Search.Items.Add("ทั้งหมด")

        DateTimePicker1.Value = GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = GetLastDayOfMonth(Today())
    End Sub

    ''' <summary>
    ''' Opens the customer picker modally after writing this form's name into its Lbl_Open;
    ''' ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub Btn_Open_Cus_Click(sender As Object, e As EventArgs) Handles Btn_Open_Cus.Click
        With frm_Select_Cus
            .Lbl_Open.Text = "Report_Jumnum1"
            ' frm_Select_Cus is the form's default instance, so earlier search text can still be
            ' there. Focusing txt_Search and selecting all of its text lets the first keystroke
            ' replace it.
            .ActiveControl = .txt_Search
            .txt_Search.SelectAll()
            .ShowDialog()
        End With
    End Sub
#Region "ลูกค้าทั้งหมด"
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' The offset (0, Btn_Search.Height) puts the menu's top-left corner at the button's
        ' bottom-left. For example, a 30-pixel-tall button opens the menu 30 pixels below the
        ' button's top edge.
        ContextMenuStrip1.Show(Btn_Search, 0, Btn_Search.Height)
    End Sub
    Private Sub Btn_Report_Dok_Day_Click(sender As Object, e As EventArgs) Handles Btn_Report_Dok_Day.Click
        Print_Report_Dok()
    End Sub
    ''' <summary>
    ''' Detail listing of service rows in the date range, leaving out rows whose TBJS.Status is
    ''' 'ขายฝาก', bound to Report3_Dok. The other Print_ methods follow the same sequence: build
    ''' SQL, choose connection, set header, load shop, bind.
    ''' </summary>
    Private Sub Print_Report_Dok()
        ' The wait cursor covers building the query and the tb_Shop lookup; it is set back to
        ' Default at the end of the method.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' This is an exact string comparison. Any other text, including an empty box, takes the
        ' Else branch and filters on that text as a last name, so an empty box matches only rows
        ' whose Cus_Name_Last is ''.
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then
            ' BETWEEN includes both ends, so rows on either bound returned by GetdateStart are
            ' kept. Contract_Number is Bil_ID3 unless it is NULL or empty: NULLIF turns '' into
            ' NULL and COALESCE falls back to Bil_ID2, so Bil_ID3 '' with Bil_ID2 'B7' gives 'B7'.
            ' String.Format receives no arguments here, so the built text passes through
            ' unchanged, but a literal brace added to it would throw FormatException.
            Sql = String.Format("select format(Date_Start,'dd MMM yy','TH')as Day_Start, format(Date_END,'dd MMM yy','TH')as Day_END,TBJ.Bil_ID, format(Date_Bil,'dd MMMM yyyy','TH')as Date_Bil,format(Date_Service,'dd MMMM yyyy','TH')as Day_Service, TBJS.Level_ID, TBJS.Status,TBJS.EM_Money , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , Prd_ID , Prd_IMEI , Prd_Name  , Prd_Wieth , Prd_Stock ,Remark, EM_Name , EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Over_Day, Bath_Day,Over_day_Bath,Dok_Bath,TBJS.Orther_bath from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJS.Date_Service Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status <>'ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order By TBJS.Date_Service, TBC.Cus_Name_Last ASC")
        Else
            ' Same query as above plus an exact match on Cus_Name_Last. Replace doubles each
            ' single quote so the name stays inside the SQL literal; for example, ab'c becomes
            ' 'ab''c'.
            Sql = String.Format("select format(Date_Start,'dd MMM yy','TH')as Day_Start, format(Date_END,'dd MMM yy','TH')as Day_END,TBJ.Bil_ID, format(Date_Bil,'dd MMMM yyyy','TH')as Date_Bil,format(Date_Service,'dd MMMM yyyy','TH')as Day_Service, TBJS.Level_ID, TBJS.Status,TBJS.EM_Money , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , Prd_ID , Prd_IMEI , Prd_Name  , Prd_Wieth , Prd_Stock ,Remark, EM_Name , EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Over_Day, Bath_Day,Over_day_Bath,Dok_Bath,TBJS.Orther_bath from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJS.Date_Service Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status <>'ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TBC.Cus_Name_Last ='" & Txt_Cusname_Search.Text.Replace("'", "''") & "' Order By TBJS.Date_Service, TBC.Cus_Name_Last ASC")
        End If

        ' A new report and data source are created on every click, so nothing set on the previous
        ' run's instance carries over.
        Dim rpt As New Report3_Dok
        Dim src As New Telerik.Reporting.SqlDataSource
        ' An empty setting selects Cn_Report and any other value selects Cn_Report2; SelectCommand
        ' is the same in both branches.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If
        ' The header dates are built from the pickers' Text, while the WHERE clause used their
        ' Value; both values pass through GetdateStart.
        rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Text)
        rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Text)

        Dim Dtt_Shop As DataTable
        ' Rows(0) needs at least one tb_Shop row with this Shop_ID. With none, it throws
        ' IndexOutOfRangeException before the report is bound, and the viewer keeps its previous
        ' report.
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        ' Address and address2, and phone and tax ID, are each joined with one space into a single
        ' header line.
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID

        Try
            ' CType to Byte() throws when Pic is DBNull, and Image.FromStream throws when the
            ' bytes are not a readable image. The empty Catch absorbs both, so PictureBox1 simply
            ' gets no value from this code.
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            ' The MemoryStream is not disposed because an Image created by FromStream needs its
            ' stream to stay open for the image's lifetime.
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        ' The data source goes onto the report, the report onto the viewer, and RefreshReport
        ' renders it. The SqlDataSource runs its SelectCommand while the report is processed, not
        ' when the command is assigned.
        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub Btn_Report_Dok_Mouth_Click(sender As Object, e As EventArgs) Handles Btn_Report_Dok_Mouth.Click
        Print_Report_Total_Money()
    End Sub
    ''' <summary>
    ''' Produces summed lines rather than detail rows: sub-rows are grouped by Date_Service, last
    ''' name, product, price and Bath_Day, and the money columns are summed. Because Date_Service
    ''' itself is a group key, Mouth_Yeay only labels each line with its month. Two same-day rows
    ''' for one customer and product with Dok_Bath 100 and 50 become one line of 150, while the same
    ''' pair on different days stays as two lines.
    ''' </summary>
    Private Sub Print_Report_Total_Money()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then
            ' The date, status and shop filters match Print_Report_Dok; only the SELECT list, the
            ' GROUP BY and the report class differ.
            Sql = String.Format("select format(Date_Service,'MMMM yyyy','TH')as Mouth_Yeay, TBC.Cus_Name_Last,Prd_Name,Prd_Price, Bath_Day, SUM(Prd_Price_Next)as Prd_Price_Next, SUM(Total_Price)as Total_Price,SUM(Over_day_Bath)as Over_day_Bath,SUM(Dok_Bath)as Dok_Bath,SUM(Orther_bath)as Orther_bath from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where Date_Service Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status <>'ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' GROUP BY Date_Service,format(Date_Service,'MMMM yyyy','TH'), TBC.Cus_Name_Last,Prd_Name,Prd_Price,Bath_Day Order By Date_Service, Cus_Name_Last ASC")
        Else
            ' Adds the last-name match, with quotes doubled as in Print_Report_Dok.
            Sql = String.Format("select format(Date_Service,'MMMM yyyy','TH')as Mouth_Yeay, TBC.Cus_Name_Last,Prd_Name,Prd_Price, Bath_Day, SUM(Prd_Price_Next)as Prd_Price_Next, SUM(Total_Price)as Total_Price,SUM(Over_day_Bath)as Over_day_Bath,SUM(Dok_Bath)as Dok_Bath,SUM(Orther_bath)as Orther_bath from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where Date_Service Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status <>'ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TBC.Cus_Name_Last ='" & Txt_Cusname_Search.Text.Replace("'", "''") & "' GROUP BY Date_Service,format(Date_Service,'MMMM yyyy','TH'), TBC.Cus_Name_Last,Prd_Name,Prd_Price,Bath_Day Order By Date_Service, Cus_Name_Last ASC")
        End If
        ' Report6_Dok_Mouth receives the same header dates and shop fields as the detail report.
        Dim rpt As New Report6_Dok_Mouth
        Dim src As New Telerik.Reporting.SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If
        rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Text)
        rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Text)

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub Btn_Report_Ount_Off_Click(sender As Object, e As EventArgs) Handles Btn_Report_Ount_Off.Click
        Print_Report_Ount_Off()
    End Sub
    ''' <summary>
    ''' Keeps only rows whose TBJS.Status is 'ไถ่ถอน', whereas Print_Report_Dok excludes one status.
    ''' It selects Prd_Remark instead of Remark, drops the fee columns that Print_Report_Dok adds,
    ''' and binds to Report4_Ount_Off.
    ''' </summary>
    Private Sub Print_Report_Ount_Off()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then
            ' Apart from the status test and the column list, the date, shop and sort clauses are
            ' the same as in Print_Report_Dok.
            Sql = String.Format("select format(Date_Start,'dd MMM yy','TH')as Day_Start, format(Date_END,'dd MMM yy','TH')as Day_END,TBJ.Bil_ID, format(Date_Bil,'dd MMMM yyyy','TH')as Date_Bil,format(Date_Service,'dd MMMM yyyy','TH')as Day_Service, TBJS.Level_ID, TBJS.Status,TBJS.EM_Money , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , Prd_ID , Prd_IMEI , Prd_Name  , Prd_Wieth , Prd_Stock , Prd_Remark, EM_Name , EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Over_Day, Bath_Day from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJS.Date_Service Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status ='ไถ่ถอน' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order By TBJS.Date_Service, TBC.Cus_Name_Last ASC")
        Else
            ' Same as above with the doubled-quote last-name match added.
            Sql = String.Format("select format(Date_Start,'dd MMM yy','TH')as Day_Start, format(Date_END,'dd MMM yy','TH')as Day_END,TBJ.Bil_ID, format(Date_Bil,'dd MMMM yyyy','TH')as Date_Bil,format(Date_Service,'dd MMMM yyyy','TH')as Day_Service, TBJS.Level_ID, TBJS.Status,TBJS.EM_Money , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , Prd_ID , Prd_IMEI , Prd_Name  , Prd_Wieth , Prd_Stock , Prd_Remark, EM_Name , EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Over_Day, Bath_Day from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJS.Date_Service Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status ='ไถ่ถอน' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TBC.Cus_Name_Last ='" & Txt_Cusname_Search.Text.Replace("'", "''") & "' Order By TBJS.Date_Service, TBC.Cus_Name_Last ASC")
        End If
        ' The setup from here to the end of the method repeats Print_Report_Dok's steps for
        ' Report4_Ount_Off.
        Dim rpt As New Report4_Ount_Off
        Dim src As New Telerik.Reporting.SqlDataSource


        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If
        rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Text)
        rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Text)

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

#Region "ทั้งหมด"
    Private Sub Btn_Report_Money1_Click(sender As Object, e As EventArgs) Handles Btn_Report_Money1.Click
        Print_Report_Money()
    End Sub
    ''' <summary>
    ''' Lists 'ขายฝาก' rows by contract date (Date_Bil) rather than service date, into Report5_Money
    ''' with a title and column caption set for this use.
    ''' </summary>
    Private Sub Print_Report_Money()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' In the query below, the Date_Bil column is Date_Bil rewritten as year-first 'yyyy MM dd'
        ' text. That text sorts the same as the date, so ORDER BY Date_Bil is chronological
        ' whether it resolves to the alias or to the column. Day_Service also carries Date_Bil
        ' here.
        Dim startDate As String = GetdateStart(DateTimePicker1.Value)
        Dim endDate As String = GetdateStart(DateTimePicker2.Value)

        ' สร้างเงื่อนไข WHERE
        Dim mainCondition As String = "Date_Bil Between '" & startDate & "' AND '" & endDate & "' AND TBJS.Status = 'ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        ' Stays empty unless a real name is chosen. The query places it after mainCondition with a
        ' space between them ({0} {1}), so any text put here must start with AND.
        Dim optionalCondition As String = ""

        ' เพิ่มเงื่อนไขเพิ่มเติมหากระบุชื่อลูกค้า
        If Not String.IsNullOrEmpty(Txt_Cusname_Search.Text) AndAlso Txt_Cusname_Search.Text <> "ทั้งหมด" Then
            ' Unlike the Dok and Ount_Off methods, this check also treats an empty box like the
            ' "ทั้งหมด" entry and adds no name condition.
            optionalCondition = "AND TBC.Cus_Name_Last = '" & Txt_Cusname_Search.Text.Replace("'", "''") & "'"
        End If

        ' สร้าง SQL Query
        Sql = String.Format("select 
            FORMAT(Date_Bil, 'yyyy MM dd', 'EN') AS Date_Bil,
            format(Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH,
            format(Date_Start,'dd MMM yy','TH')as Day_Start, 
            format(Date_END,'dd MMM yy','TH')as Day_END,TBJ.Bil_ID,
            format(TBJ.Date_Bil,'dd MMMM yyyy','TH')as Day_Service, 
            TBJS.Level_ID, TBJS.Status,TBJS.EM_Money , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, 
            TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , 
            Prd_ID , Prd_IMEI , Prd_Name  , Prd_Wieth , Prd_Stock , Prd_Remark, EM_Name , 
            EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Over_Day, Bath_Day 
            from tb_Jumnum TBJ 
            inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID 
            inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID
        WHERE 
            {0} {1}
        ORDER BY 
            Date_Bil, TBC.Cus_Name_Last ASC;", mainCondition, optionalCondition)

        ' สร้าง Report และ DataSource
        Dim rpt As New Report5_Money
        ' From here the flow matches Print_Report_Dok: choose the connection, set the header, read
        ' the shop row and logo, then bind.
        Dim src As New Telerik.Reporting.SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If


        rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Text)
        rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Text)
        ' Report5_Money is also used by Print_Report_Lood_Day, which writes a different title and
        ' caption. Each caller sets these fields on its own new instance.
        rpt.Txt_Title_Bill.Value = "รายงานการจ่ายเงินต้น"
        rpt.Lbl_service_Bil.Value = "ทำสัญญา"

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub


    Private Sub Btn_Report_Money2_Click(sender As Object, e As EventArgs) Handles Btn_Report_Money2.Click
        Print_Report_Money_Mouth()
    End Sub

    ''' <summary>
    ''' Whole-history variant: mainCondition has no date test, so every 'ขายฝาก' row for the shop is
    ''' returned whatever the pickers show, and no header dates are written.
    ''' </summary>
    Private Sub Print_Report_Money_Mouth()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' สร้างเงื่อนไข WHERE
        Dim mainCondition As String = "TBJS.Status = 'ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        ' Uses the same optional last-name condition as Print_Report_Money, including skipping it
        ' when the box is empty.
        Dim optionalCondition As String = ""

        ' เพิ่มเงื่อนไขเพิ่มเติมหากระบุชื่อลูกค้า
        If Not String.IsNullOrEmpty(Txt_Cusname_Search.Text) AndAlso Txt_Cusname_Search.Text <> "ทั้งหมด" Then
            optionalCondition = "AND TBC.Cus_Name_Last = '" & Txt_Cusname_Search.Text.Replace("'", "''") & "'"
        End If

        ' สร้าง SQL Query
        Sql = String.Format("SELECT 
            FORMAT(Date_Bil, 'yyyy MM', 'EN') AS Month_Year_Service,
	        FORMAT(Date_Bil, 'MMMM yyyy', 'TH') AS Month_Year_ServiceTH,
            FORMAT(TBJ.Date_Bil, 'MMMM yyyy', 'TH') AS Date_BilTH,
            FORMAT(Date_Start, 'dd MMM yy', 'TH') AS Day_Start,
            FORMAT(Date_END, 'dd MMM yy', 'TH') AS Day_END,
            TBJ.Bil_ID,
            FORMAT(Date_Service, 'dd MMMM yyyy', 'TH') AS Day_Service,	 
            TBJS.Level_ID,
            TBJS.Status,
            TBJS.EM_Money,
            TBJ.Bil_ID2, COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number,
            TBJ.Cus_ID,
            TBC.Cus_Name_Last,
            TBC.Cus_Address,
            TBC.Cus_Address2,
            TBC.Cus_Phone,
            TBJ.Prd_ID,
            TBJ.Prd_IMEI,
            TBJ.Prd_Name,
            TBJ.Prd_Wieth,
            TBJ.Prd_Stock,
            TBJ.Prd_Remark,
            TBJ.EM_Name,
            TBJ.EM_Name2,
            Prd_Price,
            Persen_Price,
            Prd_Price_Next,
            Total_Price,
            Over_Day,
            Bath_Day
        FROM 
            tb_Jumnum TBJ
            INNER JOIN tb_Jumnum_Sub TBJS ON TBJ.Bil_ID = TBJS.Bil_ID
            INNER JOIN tb_Customer TBC ON TBJ.Cus_ID = TBC.Cus_ID
        WHERE 
            {0} {1}
        ORDER BY 
            Date_Service, 
            TBJ.Prd_Name ASC;", mainCondition, optionalCondition)

        ' สร้าง Report และ DataSource
        Dim rpt As New Report6_Money
        ' In the query above, Month_Year_Service is year-first 'yyyy MM' text of Date_Bil, so it
        ' sorts chronologically as text. The rows themselves are ordered by Date_Service and then
        ' product name.
        Dim src As New Telerik.Reporting.SqlDataSource


        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If
        ' Report6_Money is shared with Print_Report_Lood_Mouth; each caller writes its own title
        ' and Lbl_sevice_Bil caption.
        rpt.Txt_Title_Bill.Value = "รายงานการจ่ายเงินต้นทั้งหมด"
        rpt.Lbl_sevice_Bil.Value = "ทำสัญญา"

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Btn_Lood1_Click(sender As Object, e As EventArgs) Handles Btn_Lood1.Click
        Print_Report_Lood_Day()
    End Sub

    ''' <summary>
    ''' Same shape as Print_Report_Money, but selects 'หลุดสัญญา' rows whose Date_Service is in
    ''' range, and reuses Report5_Money with its own title and caption and an empty alert line.
    ''' </summary>
    Private Sub Print_Report_Lood_Day()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim startDate As String = GetdateStart(DateTimePicker1.Value)
        Dim endDate As String = GetdateStart(DateTimePicker2.Value)

        ' สร้างเงื่อนไข WHERE
        Dim mainCondition As String = "Date_Service Between '" & startDate & "' AND '" & endDate & "' AND TBJS.Status = 'หลุดสัญญา' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        ' In this query the aliases hold the other date than their names suggest. Date_BilTH is
        ' the Thai-formatted Date_Service, Day_Service is the Thai-formatted Date_Bil, and the
        ' Date_Service column is year-first text that sorts chronologically.
        Dim optionalCondition As String = ""

        ' เพิ่มเงื่อนไขเพิ่มเติมหากระบุชื่อลูกค้า
        If Not String.IsNullOrEmpty(Txt_Cusname_Search.Text) AndAlso Txt_Cusname_Search.Text <> "ทั้งหมด" Then
            ' Same empty-or-"ทั้งหมด" rule as the other optionalCondition builders.
            optionalCondition = "AND TBC.Cus_Name_Last = '" & Txt_Cusname_Search.Text.Replace("'", "''") & "'"
        End If

        ' สร้าง SQL Query
        Sql = String.Format("select 
            FORMAT(Date_Service, 'yyyy MM dd', 'EN') AS Date_Service,
            format(Date_Service,'dd MMMM yyyy','TH')as Date_BilTH,
            format(Date_Start,'dd MMM yy','TH')as Day_Start, 
            format(Date_END,'dd MMM yy','TH')as Day_END,TBJ.Bil_ID,
            format(TBJ.Date_Bil,'dd MMMM yyyy','TH')as Day_Service, 
            TBJS.Level_ID, TBJS.Status,TBJS.EM_Money , Bil_ID2 , COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number, 
            TBJ.Cus_ID,TBC.Cus_Name_Last,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Phone , 
            Prd_ID , Prd_IMEI , Prd_Name  , Prd_Wieth , Prd_Stock , Prd_Remark, EM_Name , 
            EM_Name2, Prd_Price, Persen_Price, Prd_Price_Next,Total_Price, Over_Day, Bath_Day 
            from tb_Jumnum TBJ 
            inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID 
            inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID
        WHERE 
            {0} {1}
        ORDER BY 
            Date_Service, TBC.Cus_Name_Last ASC;", mainCondition, optionalCondition)

        ' สร้าง Report และ DataSource
        Dim rpt As New Report5_Money
        Dim src As New Telerik.Reporting.SqlDataSource


        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If
        rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Text)
        rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Text)
        rpt.Txt_Title_Bill.Value = "รายงานบิลหลุดสัญญา"
        rpt.Lbl_service_Bil.Value = "เข้ารับบริการ"
        ' Written explicitly as an empty string so that this use of Report5_Money shows no alert
        ' line.
        rpt.txt_alert_text.Value = ""

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Btn_Lood2_Click(sender As Object, e As EventArgs) Handles Btn_Lood2.Click
        Print_Report_Lood_Mouth()
    End Sub

    ''' <summary>
    ''' Whole-history 'หลุดสัญญา' listing for the shop with no date test, into Report6_Money. Unlike
    ''' Print_Report_Money_Mouth, Month_Year_Service here is built from Date_Service, matching the
    ''' ORDER BY.
    ''' </summary>
    Private Sub Print_Report_Lood_Mouth()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' สร้างเงื่อนไข WHERE
        Dim mainCondition As String = "TBJS.Status = 'หลุดสัญญา' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim optionalCondition As String = ""

        ' เพิ่มเงื่อนไขเพิ่มเติมหากระบุชื่อลูกค้า
        If Not String.IsNullOrEmpty(Txt_Cusname_Search.Text) AndAlso Txt_Cusname_Search.Text <> "ทั้งหมด" Then
            optionalCondition = "AND TBC.Cus_Name_Last = '" & Txt_Cusname_Search.Text.Replace("'", "''") & "'"
        End If

        ' สร้าง SQL Query
        Sql = String.Format("SELECT 
            FORMAT(Date_Service, 'yyyy MM', 'EN') AS Month_Year_Service,
	        FORMAT(Date_Service, 'MMMM yyyy', 'TH') AS Month_Year_ServiceTH,
            FORMAT(TBJ.Date_Bil, 'MMMM yyyy', 'TH') AS Date_BilTH,
            FORMAT(Date_Start, 'dd MMM yy', 'TH') AS Day_Start,
            FORMAT(Date_END, 'dd MMM yy', 'TH') AS Day_END,
            TBJ.Bil_ID,
            FORMAT(Date_Service, 'dd MMMM yyyy', 'TH') AS Day_Service,	 
            TBJS.Level_ID,
            TBJS.Status,
            TBJS.EM_Money,
            TBJ.Bil_ID2, COALESCE(NULLIF(TBJ.Bil_ID3, N''), TBJ.Bil_ID2) AS Contract_Number,
            TBJ.Cus_ID,
            TBC.Cus_Name_Last,
            TBC.Cus_Address,
            TBC.Cus_Address2,
            TBC.Cus_Phone,
            TBJ.Prd_ID,
            TBJ.Prd_IMEI,
            TBJ.Prd_Name,
            TBJ.Prd_Wieth,
            TBJ.Prd_Stock,
            TBJ.Prd_Remark,
            TBJ.EM_Name,
            TBJ.EM_Name2,
            Prd_Price,
            Persen_Price,
            Prd_Price_Next,
            Total_Price,
            Over_Day,
            Bath_Day
        FROM 
            tb_Jumnum TBJ
            INNER JOIN tb_Jumnum_Sub TBJS ON TBJ.Bil_ID = TBJS.Bil_ID
            INNER JOIN tb_Customer TBC ON TBJ.Cus_ID = TBC.Cus_ID
        WHERE 
            {0} {1}
        ORDER BY 
            Date_Service, 
            TBJ.Prd_Name ASC;", mainCondition, optionalCondition)

        ' สร้าง Report และ DataSource
        Dim rpt As New Report6_Money
        Dim src As New Telerik.Reporting.SqlDataSource


        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If
        rpt.Txt_Title_Bill.Value = "รายงานบิลหลุดสัญญาทั้งหมด"
        rpt.Lbl_sevice_Bil.Value = "เข้ารับบริการ"
        ' This note goes into the alert field that Print_Report_Money_Mouth leaves untouched on
        ' its own Report6_Money instance.
        rpt.txt_alert_text.Value = "** ยอดรวมเงินต้นจะเพิ่มขึ้นตามจำนวนบิลหลุดสัญญา **"

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
#End Region

#End Region 'ปุ่ม ลูกค้าทั้งหมด
    Private Sub Btn_Report_Reduction_Click(sender As Object, e As EventArgs) Handles Btn_Report_Reduction.Click
        Print_Report_Reduction()
    End Sub
    ''' <summary>
    ''' Lists tb_Reduction entries whose Re_Date falls in the range, joined to their bill, shop and
    ''' customer. The shop name, address, tax ID and Pic are returned as query columns, so this
    ''' method has no separate tb_Shop lookup or logo step.
    ''' </summary>
    Private Sub Print_Report_Reduction()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then
            ' Rows sort by last name, then Re_Date, then Bil_ID_Re, so each customer's reductions
            ' stay together in date order.
            Sql = String.Format("SELECT format(T2.Re_Date, 'dd MMMM yyyy', 'TH') AS Re_DateTH, T2.Bil_ID_Re, T2.Re_Date, T2.Re_Datetime, T2.Re_Level_id, T2.Re_Price_befor, T2.Re_Price_after,T2.Re_Price_after_ad, T2.Re_Remark, T2.Re_EM_Name, T3.Shop_Name, T3.Shop_Address, T3.Shop_Address2, T3.Shop_Phone, T3.Shop_Tax_ID, T4.Cus_Name_Last, T4.Cus_Address, T4.Cus_Address2, T4.Cus_Phone, T1.Bil_ID, T1.Shop_ID, T1.Prd_IMEI, T1.Prd_Name, T2.Re_Balanch, T3.Pic FROM  dbo.tb_Jumnum AS T1 INNER JOIN dbo.tb_Reduction AS T2 ON T1.Bil_ID = T2.Bil_ID INNER JOIN dbo.tb_Shop AS T3 ON T1.Shop_ID = T3.Shop_ID INNER JOIN dbo.tb_Customer AS T4 ON T1.Cus_ID = T4.Cus_ID Where T2.Re_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T1.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order By T4.Cus_Name_Last,T2.Re_Date,T2.Bil_ID_Re ASC")
        Else
            ' Same query with the doubled-quote last-name match on T4.Cus_Name_Last.
            Sql = String.Format("SELECT format(T2.Re_Date, 'dd MMMM yyyy', 'TH') AS Re_DateTH, T2.Bil_ID_Re, T2.Re_Date, T2.Re_Datetime, T2.Re_Level_id, T2.Re_Price_befor, T2.Re_Price_after,T2.Re_Price_after_ad, T2.Re_Remark, T2.Re_EM_Name, T3.Shop_Name, T3.Shop_Address, T3.Shop_Address2, T3.Shop_Phone, T3.Shop_Tax_ID, T4.Cus_Name_Last, T4.Cus_Address, T4.Cus_Address2, T4.Cus_Phone, T1.Bil_ID, T1.Shop_ID, T1.Prd_IMEI, T1.Prd_Name, T2.Re_Balanch, T3.Pic FROM  dbo.tb_Jumnum AS T1 INNER JOIN dbo.tb_Reduction AS T2 ON T1.Bil_ID = T2.Bil_ID INNER JOIN dbo.tb_Shop AS T3 ON T1.Shop_ID = T3.Shop_ID INNER JOIN dbo.tb_Customer AS T4 ON T1.Cus_ID = T4.Cus_ID Where T2.Re_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T1.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND T4.Cus_Name_Last ='" & Txt_Cusname_Search.Text.Replace("'", "''") & "' Order By T4.Cus_Name_Last,T2.Re_Date,T2.Bil_ID_Re ASC")
        End If
        Dim rpt As New Report7_Reduction_day
        Dim src As New Telerik.Reporting.SqlDataSource


        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If
        ' Only the range header is set on Report7_Reduction_day; everything else comes from the
        ' query.
        rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Text)
        rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Text)
        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
#Region "BilType_Pay"
    Private Sub Btn_Report_Bil_type_pay_Click(sender As Object, e As EventArgs) Handles Btn_Report_Bil_type_pay.Click
        Print_Report_Bil_type_pay()
    End Sub
    ''' <summary>
    ''' Per-bill amounts for 'ขายฝาก' rows whose contract date is in the range. Balanch is Prd_Price
    ''' minus Bil_type_pay_bath, so 5000 − 500 gives 4500.
    ''' </summary>
    Private Sub Print_Report_Bil_type_pay()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then
            ' The join to tb_Jumnum_Sub can return several sub-rows per bill. With no aggregates
            ' in the SELECT, the GROUP BY acts like DISTINCT and merges sub-rows that share a
            ' Date_Service and the same bill and product values. Rows are filtered on TBJ.Date_Bil
            ' but sorted and labelled by Date_Service.
            Sql = String.Format("select format(Date_Service, 'yyyy-MM', 'EN') AS yy_MM,format(Date_Service,'MMMM yyyy','TH')as Mouth_Yeay,format(Date_Service,'dd MMM yy','TH')as date_TH, TBJ.Bil_ID, TBC.Cus_Name_Last,Prd_Type,Prd_Bran,Prd_Name,Prd_Price,TBJ.Bil_type_pay_bath, (Prd_Price-TBJ.Bil_type_pay_bath)as Balanch  
from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Date_Bil Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status ='ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' GROUP BY Date_Service, TBJ.Bil_ID, TBC.Cus_Name_Last,Prd_Type,Prd_Bran,Prd_Name,Prd_Price,TBJ.Bil_type_pay_bath 
Order By Date_Service, TBJ.Bil_ID ASC")
        Else
            Sql = String.Format("select format(Date_Service, 'yyyy-MM', 'EN') AS yy_MM,format(Date_Service,'MMMM yyyy','TH')as Mouth_Yeay,format(Date_Service,'dd MMM yy','TH')as date_TH, TBJ.Bil_ID, TBC.Cus_Name_Last,Prd_Type,Prd_Bran,Prd_Name,Prd_Price,TBJ.Bil_type_pay_bath, (Prd_Price-TBJ.Bil_type_pay_bath)as Balanch  
from tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID Where TBJ.Date_Bil Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TBJS.Status ='ขายฝาก' AND TBJ.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND TBC.Cus_Name_Last ='" & Txt_Cusname_Search.Text.Replace("'", "''") & "' GROUP BY Date_Service, TBJ.Bil_ID, TBC.Cus_Name_Last,Prd_Type,Prd_Bran,Prd_Name,Prd_Price,TBJ.Bil_type_pay_bath Order By Date_Service, TBJ.Bil_ID ASC")
        End If
        ' No header dates are written for this report; only the shop fields and logo are.
        Dim rpt As New Report8_Bil_type_pay
        Dim src As New Telerik.Reporting.SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID

        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception

        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
#End Region 'ปุ่ม รับเงิน หักดอกเบี้ยล่วงหน้า
#Region "รายงานประวัติสินค้าของเก่า"
    ''' <summary>
    ''' Product history for bills whose Date_Bil is in the range. It shows each bill and its
    ''' customer and, when present, the linked tb_Receive row (via Bil_J_ID), the tb_Sale row
    ''' reached through it, and that sale's customer.
    ''' </summary>
    Private Sub Btn_prd_story_Click(sender As Object, e As EventArgs) Handles Btn_prd_story.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If Txt_Cusname_Search.Text = "ทั้งหมด" Then
            ' The cte keeps one row per distinct (Bil_ID, Prd_Price) pair, so a bill whose
            ' sub-rows share one price appears once, but a bill with two different prices appears
            ' twice. The left joins keep bills with no receive or sale, and ISNULL replaces their
            ' missing values with ''.
            Sql = String.Format("with cte as (select Bil_ID,Prd_Price from tb_Jumnum_Sub group by Bil_ID,Prd_Price)
        select format(j.Date_Bil,'ddMMMyy','TH')as Date_J_TH, J.Bil_ID, j.Prd_ID , j.Prd_IMEI , j.Prd_Name , j.Prd_Bran , j.Prd_Type , j.Prd_Wieth , j.Prd_Stock , j.Prd_Remark, cte.Prd_Price, c.Cus_ID,c.Cus_Name_Last,c.Cus_Address,c.Cus_Address2,c.Cus_Phone,c.Cus_Email, 
        isnull(R.Bil_R_ID,'')as Bil_R_ID,  isnull(S.Bil_S_ID,'')as Bil_S_ID, isnull(S.Prd_Price_sale,'')as Prd_Price_sale, isnull(SC.Cus_ID,'')as S_Cus_ID ,isnull(SC.Cus_Name_Last,'')as S_Cus_Name_Last,isnull(SC.Cus_Address,'')as S_Cus_Address,isnull(SC.Cus_Address2,'')as S_Cus_Address2,isnull(SC.Cus_Phone,'')as S_Cus_Phone, isnull(format(S.Date_Bil,'ddMMMyy','TH'),'')as Date_S_TH
        from cte inner join tb_Jumnum j ON cte.Bil_ID=j.Bil_ID inner join tb_Customer c ON j.Cus_ID=c.Cus_ID left join tb_Receive R ON J.Bil_ID=R.Bil_J_ID left join tb_Sale S ON R.Bil_R_ID=S.Bil_R_ID Left join tb_Customer SC ON S.Cus_ID=SC.Cus_ID Where j.Date_Bil Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND J.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "'
        Order By J.Bil_ID ASC")
        Else
            ' Same query with the doubled-quote match on the original customer's last name.
            Sql = String.Format("with cte as (select Bil_ID,Prd_Price from tb_Jumnum_Sub group by Bil_ID,Prd_Price)
        select format(j.Date_Bil,'ddMMMyy','TH')as Date_J_TH, J.Bil_ID, j.Prd_ID , j.Prd_IMEI , j.Prd_Name , j.Prd_Bran , j.Prd_Type , j.Prd_Wieth , j.Prd_Stock , j.Prd_Remark, cte.Prd_Price, c.Cus_ID,c.Cus_Name_Last,c.Cus_Address,c.Cus_Address2,c.Cus_Phone,c.Cus_Email, 
        isnull(R.Bil_R_ID,'')as Bil_R_ID,  isnull(S.Bil_S_ID,'')as Bil_S_ID, isnull(S.Prd_Price_sale,'')as Prd_Price_sale, isnull(SC.Cus_ID,'')as S_Cus_ID ,isnull(SC.Cus_Name_Last,'')as S_Cus_Name_Last,isnull(SC.Cus_Address,'')as S_Cus_Address,isnull(SC.Cus_Address2,'')as S_Cus_Address2,isnull(SC.Cus_Phone,'')as S_Cus_Phone, isnull(format(S.Date_Bil,'ddMMMyy','TH'),'')as Date_S_TH
        from cte inner join tb_Jumnum j ON cte.Bil_ID=j.Bil_ID inner join tb_Customer c ON j.Cus_ID=c.Cus_ID left join tb_Receive R ON J.Bil_ID=R.Bil_J_ID left join tb_Sale S ON R.Bil_R_ID=S.Bil_R_ID Left join tb_Customer SC ON S.Cus_ID=SC.Cus_ID Where j.Date_Bil Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND J.Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND c.Cus_Name_Last ='" & Txt_Cusname_Search.Text.Replace("'", "''") & "' Order By J.Bil_ID ASC")
        End If
        Dim rpt As New Report9_prd_story
        Dim src As New Telerik.Reporting.SqlDataSource


        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If

        Dim Dtt_Shop As DataTable
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
#End Region 'ปุ่มรายงานประวัติสินค้าของเก่า
#Region "สรุปยอดเงินรับจำนำ"
    ''' <summary>
    ''' Per-day money summary for the shop over the range. It takes no customer filter and binds to
    ''' Report10_Summary_day.
    ''' </summary>
    Private Sub Report_Summary_day_Click(sender As Object, e As EventArgs) Handles Report_Summary_day.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' กำหนดค่าตัวแปรของวันที่เริ่มต้นและสิ้นสุด
        Dim startDate As String = GetdateStart(DateTimePicker1.Value)
        ' startDate, endDate and shopID fill the '{0}', '{1}' and '{2}' placeholders, which sit
        ' inside quotes in the template. Because this String.Format has arguments, any literal
        ' brace added to the SQL must be written doubled.
        Dim endDate As String = GetdateStart(DateTimePicker2.Value)
        Dim shopID As String = Frm_main.StatusLbl_Shop_ID.Text

        ' DateUnion lists each (Shop_ID, date) pair with activity: Date_Start of Level_ID 1 rows
        ' plus Date_Service of rows in the listed statuses. UNION removes duplicates, so the
        ' 'ไถ่ถอน'-only branch adds nothing beyond the second branch, and each pair appears once.
        ' Every summary CTE is grouped on the same pair, so each LEFT JOIN matches at most one row
        ' and no sum is multiplied.
        Sql = String.Format("WITH DateUnion AS (  

			SELECT Shop_ID, Date_Start AS Date_Service FROM tb_Jumnum_Sub WHERE Level_ID = 1
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน')
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status = 'ไถ่ถอน'
            UNION
            SELECT Shop_ID, Date_Service FROM tb_Jumnum_Sub WHERE Status = 'หลุดสัญญา'
        ),
        PrincipalSummary AS ( 
            SELECT 
                Shop_ID,
                Date_Start AS Date_Service, -- ใช้ข้อมูล Date_Start แล้วเปลี่ยนชื่อคอลัมน์เป็น Date_Service
                SUM(Prd_Price) AS PrincipalSummary
            FROM tb_Jumnum_Sub WHERE Level_ID = 1 GROUP BY Shop_ID, Date_Start
        ),
        DefaultSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Prd_Price) AS DefaultSummary
            FROM tb_Jumnum_Sub WHERE Status = 'หลุดสัญญา' GROUP BY Shop_ID, Date_Service
        ),
		--หักดอกเบี้ยล่วงหน้า
		AdvanceInterestSummary AS ( 
            SELECT 
                TBJS.Shop_ID,
                TBJ.Date_Bil AS Date_Service, 
                SUM(TBJ.Bil_type_pay_bath) AS AdvanceInterestSummary
            FROM tb_Jumnum TBJ inner join tb_Jumnum_Sub TBJS ON TBJ.Bil_ID=TBJS.Bil_ID 
			WHERE TBJ.Bil_type_pay='หักดอก' AND TBJS.Level_ID = 1 
			GROUP BY TBJS.Shop_ID, TBJ.Date_Bil
        ),
        InterestSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Dok_Bath) AS InterestSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        OverduefinesSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Over_day_Bath) AS OverduefinesSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        OtherExpensesSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Orther_bath) AS OtherExpensesSummary
            FROM tb_Jumnum_Sub WHERE Status IN ('ต่อดอก', 'ไถ่ถอน') GROUP BY Shop_ID, Date_Service
        ),
        RedemptionSummary AS (
            SELECT 
                Shop_ID,
                Date_Service, 
                SUM(Prd_Price) AS RedemptionSummary
            FROM tb_Jumnum_Sub WHERE Status = 'ไถ่ถอน' GROUP BY Shop_ID, Date_Service
        )

        SELECT 
            COALESCE(P.Shop_ID, I.Shop_ID, R.Shop_ID, Df.Shop_ID, Ov.Shop_ID, Ot.Shop_ID, '') AS Shop_ID,  
			FORMAT(D.Date_Service, 'yyyy MM', 'EN') AS Year_MonthEN,
			FORMAT(D.Date_Service, 'MMMM yyyy', 'TH') AS MonthTH,
            FORMAT(D.Date_Service, 'dd MMM yy', 'TH') AS Date_ServiceTH,
            COALESCE(P.PrincipalSummary, 0) AS PrincipalSummary, 
	        COALESCE(Df.DefaultSummary, 0) AS DefaultSummary,
            COALESCE(AI.AdvanceInterestSummary, 0) AS AdvanceInterestSummary,
			COALESCE(I.InterestSummary, 0) AS InterestSummary,
	        COALESCE(Ov.OverduefinesSummary, 0) AS OverduefinesSummary,
	        COALESCE(Ot.OtherExpensesSummary, 0) AS OtherExpensesSummary, 
            COALESCE(R.RedemptionSummary, 0) AS RedemptionSummary,
	            -- ผลรวมรับเงิน 5 คอลัมน์
            COALESCE(AI.AdvanceInterestSummary, 0) 
			+ COALESCE(I.InterestSummary, 0) 
            + COALESCE(Ov.OverduefinesSummary, 0) 
            + COALESCE(Ot.OtherExpensesSummary, 0) 
            + COALESCE(R.RedemptionSummary, 0) AS TotalReceiptsSummary
   
        FROM 
            DateUnion D
        LEFT JOIN 
            PrincipalSummary P ON D.Date_Service = P.Date_Service AND D.Shop_ID = P.Shop_ID
        LEFT JOIN 
            DefaultSummary Df ON D.Date_Service = Df.Date_Service AND D.Shop_ID = Df.Shop_ID
        LEFT JOIN 
            AdvanceInterestSummary AI ON D.Date_Service = AI.Date_Service AND D.Shop_ID = AI.Shop_ID
		LEFT JOIN 
            InterestSummary I ON D.Date_Service = I.Date_Service AND D.Shop_ID = I.Shop_ID
        LEFT JOIN 
            OverduefinesSummary Ov ON D.Date_Service = Ov.Date_Service AND D.Shop_ID = Ov.Shop_ID
        LEFT JOIN 
            OtherExpensesSummary Ot ON D.Date_Service = Ot.Date_Service AND D.Shop_ID = Ot.Shop_ID
        LEFT JOIN 
            RedemptionSummary R ON D.Date_Service = R.Date_Service AND D.Shop_ID = R.Shop_ID
        WHERE 
            D.Date_Service BETWEEN '{0}' AND '{1}' AND D.Shop_ID = '{2}' ",
            startDate, endDate, shopID)

        ' In the query above, only dates present in DateUnion produce rows, and the range and shop
        ' tests are applied to D after the joins. AdvanceInterestSummary is keyed on TBJ.Date_Bil,
        ' so its amount appears only on a date DateUnion also holds for that shop.
        ' TotalReceiptsSummary leaves out principal and default amounts: AI 200 + I 300 + Ov 50 +
        ' Ot 0 + R 5000 = 5550. The query has no ORDER BY.
        Dim rpt As New Report10_Summary_day
        Dim src As New Telerik.Reporting.SqlDataSource


        If My.Settings.Swicht_ConnectionString_Control = "" Then
            src.ConnectionString = Cn_Report
            src.SelectCommand = Sql
        Else
            src.ConnectionString = Cn_Report2
            src.SelectCommand = Sql
        End If

        Dim Dtt_Shop As DataTable
        ' Reuses the shopID captured above, so the header shop is the same one the query filtered
        ' on.
        Dtt_Shop = executeSql("select * from tb_Shop where Shop_ID='" & shopID & "'")
        rpt.Txt_Shop_Name.Value = Dtt_Shop.Rows(0)!Shop_Name
        rpt.Txt_Shop_Add.Value = Dtt_Shop.Rows(0)!Shop_Address & " " & Dtt_Shop(0)!Shop_Address2
        rpt.Txt_Shop_Phone.Value = Dtt_Shop.Rows(0)!Shop_Phone & " " & Dtt_Shop(0)!Shop_Tax_ID
        Try
            Dim imageContent As Byte() = CType(Dtt_Shop.Rows(0)("Pic"), Byte())
            rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageContent))
        Catch ex As Exception
        End Try
        ' The header dates are set after the logo here; the order of these assignments has no
        ' effect because the report renders only on RefreshReport.
        rpt.txt_Date1.Value = GetdateStart(DateTimePicker1.Text)
        rpt.txt_Date2.Value = GetdateStart(DateTimePicker2.Text)

        rpt.DataSource = src
        ReportViewer_Jumnum.ReportSource = rpt
        ReportViewer_Jumnum.RefreshReport()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
#End Region 'ปุ่มสรุปยอดเงินรับจำนำ

End Class
