' Builds Telerik stock and lot reports for the shop shown in the main form's status bar. They are
' filtered by the product group and product name chosen in two combo boxes. Load fills both combos
' from the database and adds a catch-all entry, which every report method treats as "no filter".
' Each report handler picks one of four SQL texts by checking whether each combo holds that entry,
' and stores it in the shared M_cn.Sql. It then copies that text into a new Telerik SqlDataSource,
' whose connection string depends on a settings switch, and binds the report into
' ReportViewer_Sale. Opening the context menu re-checks a user flag that enables or disables
' Btn_Stock_Check1.
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Public Class frm_Report_Stock_Product
    ''' <summary>
    ''' Runs once when the form loads. Each fill call reads the query from M_cn.Sql, so the Sql
    ''' assignment must come before each call to cmd_excuteComboBoxAndListBox.
    ''' </summary>
    Private Sub frm_Report_Stock_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Combo_GroupPrd
        M_cn.Sql = "select distinct Grp_prd_Name from tb_Gruop_Product Order by Grp_prd_Name ASC"
        M_cn.cmd_excuteComboBoxAndListBox(ComBo_Group_Prd)
        ' The catch-all entry is added after the database rows, so it sits at the end of the list.
        ' Choosing it makes every report query drop the group condition.
        ComBo_Group_Prd.Items.Add("ทั้งหมด")

        'Combo_Prd_Name
        M_cn.Sql = "select distinct Prd_Name from tb_Product where Prd_Srv='0'Order by Prd_Name ASC"
        M_cn.cmd_excuteComboBoxAndListBox(Combo_Prd_Name)
        Combo_Prd_Name.Items.Add("ทั้งหมด")

    End Sub

    ''' <summary>
    ''' Makes a value usable inside a single-quoted SQL literal by doubling each quote, so O'Neil
    ''' becomes O''Neil. Nothing becomes an empty string, so the concatenations that call this never
    ''' receive a null.
    ''' </summary>
    Private Function Sql_Text(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Delegates to Preview_Report_Stock. ContextMenuStrip1_Opening enables or disables this button
    ''' each time the menu opens.
    ''' </summary>
    Private Sub Btn_Stock_Check1_Click(sender As Object, e As EventArgs) Handles Btn_Stock_Check1.Click

        Preview_Report_Stock()

    End Sub
    ''' <summary>
    ''' Product stock list ordered by group, then name, then detail, using the Report_Produck_Stock
    ''' layout.
    ''' </summary>
    Private Sub Preview_Report_Stock()

        ' Set before the query and render so the busy cursor shows while the viewer refreshes.
        ' WinForms restores the normal cursor once the message loop resumes.
        Cursor.Current = Cursors.WaitCursor

        ' The four branches test each combo against the catch-all entry, so exactly one of them
        ' sets M_cn.Sql for any pair of texts. An empty combo text is not the catch-all entry, so
        ' it becomes an exact filter on ''. CheckButton1_Click replaces blanks before the menu
        ' opens.
        If ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            ' Every branch pins the query to the Shop_ID in the main form's status label and to
            ' Prd_Srv='0'. The branches differ only in the optional group and name conditions.
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Srv='0' ORDER By Prd_Grp_Name,Prd_Name,Prd_Detail ASC ")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND Prd_Srv='0' ORDER By Prd_Grp_Name,Prd_Name,Prd_Detail ASC ")
        ElseIf ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND Prd_Srv='0' ORDER By Prd_Grp_Name,Prd_Name,Prd_Detail ASC ")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND Prd_Srv='0' ORDER By Prd_Grp_Name,Prd_Name,Prd_Detail ASC ")
        End If

        Dim report1 As New Report_Produck_Stock
        ' Create a new report and provide a SQL data source
        Dim sqlDataSource1 As New SqlDataSource
        ' An empty setting selects Cn_Report and any other value selects Cn_Report2. The same SQL
        ' text is used either way.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else

            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If
        ' The data source only holds the connection and SELECT text. Telerik runs the query when
        ' the viewer processes the report during RefreshReport.
        report1.DataSource = sqlDataSource1


        ReportViewer_Sale.ReportSource = report1
        ReportViewer_Sale.RefreshReport()
    End Sub
    ''' <summary>
    ''' Marking every key press as handled stops the group combo from taking typed text, so its
    ''' value always comes from the list. The name combo has no such handler and can hold free text.
    ''' </summary>
    Private Sub ComBo_Group_Prd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComBo_Group_Prd.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Detail lot report with one row per tb_Lot_Recive_Sale row, joined to its product for name,
    ''' detail, unit and group. The inner join drops lot rows whose Lot_Prd_id has no product. Group
    ''' and name use exact equality here.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click

        Cursor.Current = Cursors.WaitCursor

        If ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            ' Ordering by Lot_Prd_id first keeps all lot movements of one product together, with
            ' name as the tie-breaker.
            M_cn.Sql = String.Format("SELECT s.FT_Date, s.Bill_ID, s.Lot_Prd_id, s.Lot_id, s.Lot_RCV_QTY, s.Lot_Sale_QTY, s.Lot_Status, s.Shop_ID, p.Prd_Name, p.Prd_Detail, p.Prd_Unit,P.Prd_Grp_Name FROM tb_Lot_Recive_Sale S INNER JOIN tb_Product P ON s.Lot_Prd_id = p.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Srv='0' Order by Lot_Prd_id,Prd_Name ASC")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT s.FT_Date, s.Bill_ID, s.Lot_Prd_id, s.Lot_id, s.Lot_RCV_QTY, s.Lot_Sale_QTY, s.Lot_Status, s.Shop_ID, p.Prd_Name, p.Prd_Detail, p.Prd_Unit,P.Prd_Grp_Name FROM tb_Lot_Recive_Sale S INNER JOIN tb_Product P ON s.Lot_Prd_id = p.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND P.Prd_Srv='0' Order by Lot_Prd_id,Prd_Name ASC")
        ElseIf ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT s.FT_Date, s.Bill_ID, s.Lot_Prd_id, s.Lot_id, s.Lot_RCV_QTY, s.Lot_Sale_QTY, s.Lot_Status, s.Shop_ID, p.Prd_Name, p.Prd_Detail, p.Prd_Unit,P.Prd_Grp_Name FROM tb_Lot_Recive_Sale S INNER JOIN tb_Product P ON s.Lot_Prd_id = p.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND P.Prd_Srv='0' Order by Lot_Prd_id,Prd_Name ASC")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT s.FT_Date, s.Bill_ID, s.Lot_Prd_id, s.Lot_id, s.Lot_RCV_QTY, s.Lot_Sale_QTY, s.Lot_Status, s.Shop_ID, p.Prd_Name, p.Prd_Detail, p.Prd_Unit,P.Prd_Grp_Name FROM tb_Lot_Recive_Sale S INNER JOIN tb_Product P ON s.Lot_Prd_id = p.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND P.Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND P.Prd_Srv='0' Order by Lot_Prd_id,Prd_Name ASC")
        End If

        ' This is the same report class that Btn_Lot_Number_Click uses, but here it gets ungrouped
        ' movement rows instead of per-lot sums.
        Dim report1 As New Report_Product_Lot
        ' Create a new report and provide a SQL data source
        Dim sqlDataSource1 As New SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else

            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If
        report1.DataSource = sqlDataSource1

        ReportViewer_Sale.ReportSource = report1
        ReportViewer_Sale.RefreshReport()

    End Sub

    ''' <summary>
    ''' Per-lot totals. Rows are grouped by lot id, product id and the product columns, and receive
    ''' and sale quantities are summed. For example, lot L1 of product P1 with rows received 10 /
    ''' sold 0 and received 0 / sold 3 collapses into one row with 10 and 3.
    ''' </summary>
    Private Sub Btn_Lot_Number_Click(sender As Object, e As EventArgs) Handles Btn_Lot_Number.Click

        Cursor.Current = Cursors.WaitCursor

        If ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            ' In this handler the group filter is exact, but the name filter in the next two
            ' branches uses LIKE '%...%'.
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Srv='0' group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit Order by Lot_id,Prd_Name,Lot_Prd_id ASC")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND P.Prd_Srv='0' group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit Order by Lot_id,Prd_Name,Lot_Prd_id ASC")
        ElseIf ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            ' Substring match: a typed name of Oil also matches Engine Oil. Sql_Text only doubles
            ' quotes, so % and _ in the typed text still act as LIKE wildcards.
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Name like '%" & Sql_Text(Combo_Prd_Name.Text) & "%' AND P.Prd_Srv='0' group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit Order by Lot_id,Prd_Name,Lot_Prd_id ASC")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID Where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND P.Prd_Name like '%" & Sql_Text(Combo_Prd_Name.Text) & "%' AND P.Prd_Srv='0' group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit Order by Lot_id,Prd_Name,Lot_Prd_id ASC")
        End If

        Dim report1 As New Report_Product_Lot
        ' Create a new report and provide a SQL data source
        Dim sqlDataSource1 As New SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else

            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If
        report1.DataSource = sqlDataSource1

        ReportViewer_Sale.ReportSource = report1
        ReportViewer_Sale.RefreshReport()

    End Sub

    ''' <summary>
    ''' Blank combos are first set to the catch-all entry, so a report chosen from the menu treats
    ''' them as "no filter" rather than as a filter on ''. The menu then opens just under the
    ''' button, at x 0 and y equal to the button height.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click

        If ComBo_Group_Prd.Text = "" Then : ComBo_Group_Prd.Text = "ทั้งหมด" : End If
        If Combo_Prd_Name.Text = "" Then : Combo_Prd_Name.Text = "ทั้งหมด" : End If

        ContextMenuStrip1.Show(CheckButton1, 0, CheckButton1.Height)


    End Sub

    ''' <summary>
    ''' Lot totals limited to products with Prd_Lot='1' and Prd_Qty&gt;0. Both group and name use
    ''' LIKE '%...%'. The report header is filled from tb_Shop before binding, and a missing shop
    ''' row stops the preview.
    ''' </summary>
    Private Sub Btn_Lot_Number2_Click(sender As Object, e As EventArgs) Handles Btn_Lot_Number2.Click

        Cursor.Current = Cursors.WaitCursor

        If ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            ' Prd_Sale is selected without an aggregate, so it must also stay in the GROUP BY
            ' list. Removing it from only one of the two lists makes the SELECT invalid in
            ' standard SQL.
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Srv='0' AND P.Prd_Lot='1' AND p.Prd_Qty>0 group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale Order by P.Prd_Grp_Name,Prd_Name,Lot_Prd_id ASC")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            ' The group also matches as a substring here, so a group text of Oil selects rows
            ' whose group is Engine Oil.
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Grp_Name like '%" & Sql_Text(ComBo_Group_Prd.Text) & "%' AND P.Prd_Srv='0' AND P.Prd_Lot='1' AND p.Prd_Qty>0 group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale Order by P.Prd_Grp_Name,Prd_Name,Lot_Prd_id ASC")
        ElseIf ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Name like '%" & Sql_Text(Combo_Prd_Name.Text) & "%' AND P.Prd_Srv='0' AND P.Prd_Lot='1' AND p.Prd_Qty>0 group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale Order by P.Prd_Grp_Name,Prd_Name,Lot_Prd_id ASC")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID where P.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND P.Prd_Grp_Name like '%" & Sql_Text(ComBo_Group_Prd.Text) & "%' AND P.Prd_Name like '%" & Sql_Text(Combo_Prd_Name.Text) & "%' AND P.Prd_Srv='0' AND P.Prd_Lot='1' AND p.Prd_Qty>0 group by Lot_id,Lot_Prd_id, p.Prd_Name, p.Prd_Detail,P.Prd_Grp_Name,P.Prd_Unit,P.Prd_Sale Order by P.Prd_Grp_Name,Prd_Name,Lot_Prd_id ASC")
        End If

        Dim report1 As New Report_Product_Lot_3
        ' Create a new report and provide a SQL data source
        Dim sqlDataSource1 As New SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else

            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If

        ' This runs after SelectCommand has been copied, because the shop lookup overwrites the
        ' shared M_cn.Sql.
        Try
            M_cn.Sql = "select * from tb_Shop Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            Dim obj As DataTable = M_cn.cmd_excuteTeDataTable()
            ' Rows(0) throws when the shop id has no row. The Catch then shows the error and
            ' leaves before the report is bound, so the viewer keeps the report it showed before.
            report1.Txt_Shop_Name.Value = obj.Rows(0)("shop_Name").ToString
            report1.Txt_Shop_Add.Value = obj.Rows(0)("shop_Address").ToString
            report1.Txt_Shop_Add2.Value = obj.Rows(0)("shop_Address2").ToString
            ' Phone and e-mail share one text box, separated by two spaces.
            report1.Txt_Shop_phone.Value = obj.Rows(0)("shop_Phone") & "  " & obj.Rows(0)("shop_Email")
        Catch ex As Exception
            M_cn.msg_error("ยังไม่พบข้อมูล Shop ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        report1.DataSource = sqlDataSource1

        ReportViewer_Sale.ReportSource = report1
        ReportViewer_Sale.RefreshReport()

    End Sub

    ''' <summary>
    ''' Stock check report using the same filters as Preview_Report_Stock, but ordered only by
    ''' product name.
    ''' </summary>
    Private Sub Btn_Stock_Check2_Click(sender As Object, e As EventArgs) Handles Btn_Stock_Check2.Click

        Cursor.Current = Cursors.WaitCursor

        If ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Srv='0' ORDER By Prd_Name ASC ")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND Prd_Srv='0' ORDER By Prd_Name ASC ")
        ElseIf ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND Prd_Srv='0' ORDER By Prd_Name ASC ")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND Prd_Srv='0' ORDER By Prd_Name ASC ")
        End If

        Dim report1 As New Report_Produck_Stock_Check
        ' Create a new report and provide a SQL data source
        Dim sqlDataSource1 As New SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else

            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If

        ' The group combo text goes into report1.prd_Grp_ID before binding. That text is a group
        ' name, or the catch-all entry when no group is chosen.
        report1.prd_Grp_ID.Value = ComBo_Group_Prd.Text
        report1.DataSource = sqlDataSource1

        ReportViewer_Sale.ReportSource = report1
        ReportViewer_Sale.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same query and report as Btn_Stock_Check2_Click, except rows are ordered by Prd_Qty
    ''' ascending, so the lowest stock comes first.
    ''' </summary>
    Private Sub Btn_Stock_Check3_Click(sender As Object, e As EventArgs) Handles Btn_Stock_Check3.Click

        Cursor.Current = Cursors.WaitCursor

        If ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Srv='0' ORDER By Prd_Qty ASC ")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text = "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND Prd_Srv='0' ORDER By Prd_Qty ASC ")
        ElseIf ComBo_Group_Prd.Text = "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND Prd_Srv='0' ORDER By Prd_Qty ASC ")
        ElseIf ComBo_Group_Prd.Text <> "ทั้งหมด" And Combo_Prd_Name.Text <> "ทั้งหมด" Then
            M_cn.Sql = String.Format("SELECT Prd_Date, Prd_ID,Part_NO,Prd_Bran,Part_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Remark, Shop_ID FROM tb_Product Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Prd_Grp_Name='" & Sql_Text(ComBo_Group_Prd.Text) & "' AND Prd_Name='" & Sql_Text(Combo_Prd_Name.Text) & "' AND Prd_Srv='0' ORDER By Prd_Qty ASC ")
        End If

        Dim report1 As New Report_Produck_Stock_Check
        ' Create a new report and provide a SQL data source
        Dim sqlDataSource1 As New SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
            sqlDataSource1.SelectCommand = M_cn.Sql
        Else

            sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
            sqlDataSource1.SelectCommand = M_cn.Sql
        End If

        report1.prd_Grp_ID.Value = ComBo_Group_Prd.Text
        report1.DataSource = sqlDataSource1

        ReportViewer_Sale.ReportSource = report1
        ReportViewer_Sale.RefreshReport()

    End Sub
    ''' <summary>
    ''' Runs each time the menu is about to open, so a change to the user's Chk_5 value takes effect
    ''' the next time the menu is shown. The lookup is by the username in the main form's status
    ''' label.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        M_cn.Sql = "select Chk_5 from tb_User_Account where Username='" & Sql_Text(Frm_main.StatusLabel_Username.Text) & "'"
        ' The scalar is stored as a Double. Only a value of exactly 1 enables Btn_Stock_Check1,
        ' and any other value disables it.
        Dim cCheck As Double = M_cn.cmd_excuteScalar
        If cCheck = 1 Then
            Btn_Stock_Check1.Enabled = True
        Else
            Btn_Stock_Check1.Enabled = False
        End If
    End Sub

End Class
