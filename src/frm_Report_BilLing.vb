' Builds and shows a billing report for the date range picked in DateTimePicker1 and
' DateTimePicker2, filtered by bill status according to which checkbox is ticked. Clicking
' CheckButton1 builds a detail query for the report's SqlDataSource and runs a separate SUM query
' whose result goes into the report's total text box. The two CheckEdit handlers keep at most one
' status filter ticked, and the click handler reads that state to pick its branch.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Public Class frm_Report_BilLing
    ''' <summary>
    ''' Runs exactly one of three branches: CheckEdit1 filters on BILLING, CheckEdit2 on RECEIPET,
    ''' and neither ticked applies only the date range. Each branch creates a fresh Report_BilLing
    ''' and hands it to the viewer.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Cursor.Current = Cursors.WaitCursor
        If CheckEdit1.Checked = True Then
            ' The INNER JOINs leave out bills that have no matching customer or detail row, and
            ' each detail line becomes its own row. LIKE '%BILLING%' matches any status that
            ' contains that text.
            Dim SqlQuery_BilLing As String = "SELECT * FROM tb_BilLing INNER JOIN tb_Customer ON tb_BilLing.Bil_Cus_ID = tb_Customer.Cus_ID INNER JOIN tb_BilLing_Detail ON tb_BilLing.Bil_ID = tb_BilLing_Detail.Bil_ID Where tb_BilLing.Bil_FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' and Bil_Status like '%" & "BILLING" & "%'"
            Dim rpt_BilLing As Report_BilLing = New Report_BilLing

            Dim sqlDataSource1 As SqlDataSource = New SqlDataSource()
            ' An empty setting selects Cn_Report, and any other value selects Cn_Report2. Both
            ' paths set the same SelectCommand.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = SqlQuery_BilLing
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = SqlQuery_BilLing
            End If
            ' The total is read from tb_BilLing alone, so a bill with several detail rows is
            ' counted once rather than once per joined row.
            Dim dt_find As DataTable = executeSql("select SUM (Bil_Total_Monney)as Total_Price_Billing from tb_BilLing Where Bil_FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' and Bil_Status like '%" & "BILLING" & "%'")

            Try
                rpt_BilLing.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
                rpt_BilLing.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)
                ' If no bills match, SUM returns NULL and this conversion throws. The Catch then
                ' leaves the total text box unset, while the two dates assigned above keep their
                ' values.
                Dim mc As Double = dt_find(0)("Total_Price_Billing")
                ' The format adds thousands separators and fixes two decimals, so 1234567.5 shows
                ' as "1,234,567.50".
                rpt_BilLing.txt_Total_Price_Billing.Value = mc.ToString("#,##0.00")

            Catch ex As Exception

            End Try

            ' The SqlDataSource only holds the query, and the report runs it when the viewer
            ' renders after RefreshReport.
            rpt_BilLing.DataSource = sqlDataSource1

            ReportViewer_Billing.ReportSource = rpt_BilLing
            ReportViewer_Billing.RefreshReport()

        ElseIf CheckEdit2.Checked = True Then

            ' Same as the BILLING branch, except that the status pattern is RECEIPET in both this
            ' query and the total query.
            Dim SqlQuery_BilLing As String = "SELECT * FROM tb_BilLing INNER JOIN tb_Customer ON tb_BilLing.Bil_Cus_ID = tb_Customer.Cus_ID INNER JOIN tb_BilLing_Detail ON tb_BilLing.Bil_ID = tb_BilLing_Detail.Bil_ID Where tb_BilLing.Bil_FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' and Bil_Status like '%" & "RECEIPET" & "%'"
            Dim rpt_BilLing As Report_BilLing = New Report_BilLing

            Dim sqlDataSource1 As SqlDataSource = New SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = SqlQuery_BilLing
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = SqlQuery_BilLing
            End If
            Dim dt As DataTable = executeSql("select SUM (Bil_Total_Monney)as Total_Price_Billing from tb_BilLing Where Bil_FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' and Bil_Status like '%" & "RECEIPET" & "%'")

            Try
                rpt_BilLing.txt_Date1.Value = M_gn.GetdateStart(DateTimePicker1.Value)
                rpt_BilLing.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)
                Dim mc As Double = dt(0)("Total_Price_Billing")
                rpt_BilLing.txt_Total_Price_Billing.Value = mc.ToString("#,##0.00")

            Catch ex As Exception

            End Try

            rpt_BilLing.DataSource = sqlDataSource1

            ReportViewer_Billing.ReportSource = rpt_BilLing
            ReportViewer_Billing.RefreshReport()


        Else

            ' With neither checkbox ticked, every bill in the date range is included whatever its
            ' status, and the total query below uses the same range.
            Dim SqlQuery_BilLing As String = "SELECT * FROM tb_BilLing INNER JOIN tb_Customer ON tb_BilLing.Bil_Cus_ID = tb_Customer.Cus_ID INNER JOIN tb_BilLing_Detail ON tb_BilLing.Bil_ID = tb_BilLing_Detail.Bil_ID Where tb_BilLing.Bil_FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"
            Dim rpt_BilLing As Report_BilLing = New Report_BilLing

            Dim sqlDataSource1 As SqlDataSource = New SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = SqlQuery_BilLing
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = SqlQuery_BilLing
            End If
            Dim dt As DataTable = executeSql("select SUM (Bil_Total_Monney)as Total_Price_Billing from tb_BilLing Where Bil_FT_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' and '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'")

            Try
                rpt_BilLing.txt_Date1.Value = (M_gn.GetdateStart(DateTimePicker1.Value))
                rpt_BilLing.txt_Date2.Value = M_gn.GetdateStart(DateTimePicker2.Value)

                Dim Mc As Double = dt(0)("Total_Price_Billing")
                rpt_BilLing.txt_Total_Price_Billing.Value = Mc.ToString("#,##0.00")

            Catch ex As Exception

            End Try
            rpt_BilLing.DataSource = sqlDataSource1

            ReportViewer_Billing.ReportSource = rpt_BilLing
            ReportViewer_Billing.RefreshReport()

        End If
        ' The wait cursor set at the start is cleared only after the chosen branch has assigned
        ' and refreshed the report.
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Ticking one checkbox clears the other, but clearing one never ticks the other, so both can
    ''' end up unticked, which leads to the unfiltered branch. Clearing CheckEdit2 raises its own
    ''' handler, which does nothing when Checked is False, so the two handlers cannot call each
    ''' other in a loop.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            CheckEdit2.Checked = False
        End If
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        If CheckEdit2.Checked = True Then
            CheckEdit1.Checked = False
        End If
    End Sub
End Class
