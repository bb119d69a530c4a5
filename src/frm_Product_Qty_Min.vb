' Lists stock-kept products with their balance and minimum quantity, filtered by brand, a name
' fragment and optionally by balance at or below minimum, and can send the same query to a Telerik
' report. Every filter change ends in Search_Data, which builds the shared Sql string, fills
' ListView1, highlights low rows and appends a total row. CheckButton1_Click rebuilds the same
' four query variants and hands them to the report viewer. Both paths read Sql after assigning it,
' so the assignment must come first.
Imports System.Data.SqlClient

Public Class frm_Product_Qty_Min

    Private Sub frm_Product_Qty_Min_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Txt_Prd_Bran
        Txt_Prd_Bran.Items.Clear()
        Sql = "select Distinct P_Bran from TB_Product Order by P_Bran ASC"
        ' Sql is set just before this call, which takes no query argument, so the query must be
        ' assigned first.
        cmd_excuteComboBoxAndListBox(Txt_Prd_Bran)
        ' The extra item is added after the distinct brands and acts as the no-brand-filter choice
        ' that Search_Data and CheckButton1_Click test for.
        Txt_Prd_Bran.Items.Add("ทั้งหมด")
        Txt_Prd_Bran.Text = "ทั้งหมด"

        ' Runs once the brand list and default selection exist, so the first query already has a
        ' brand value to compare.
        Search_Data()
    End Sub
    Private Sub Txt_Prd_Bran_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Prd_Bran.SelectedIndexChanged
        Search_Data()
    End Sub

    ''' <summary>
    ''' Each key release reruns the whole query, so typing a name refreshes the list on every
    ''' keystroke.
    ''' </summary>
    Private Sub txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyUp
        e.Handled = True
        Search_Data()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Restores the all-brands choice and an empty name fragment, which matches every P_Name
    ''' through the '%%' pattern.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click

        Txt_Prd_Bran.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Search_Data()

    End Sub

    Private Sub CheckBox2_Min_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2_Min.CheckedChanged
        Search_Data()
    End Sub


    ''' <summary>
    ''' Picks one of four query variants from two choices: whether CheckBox2_Min limits rows to
    ''' balance at or below P_Qty_Min, and whether a single brand is selected.
    ''' </summary>
    Friend Sub Search_Data()

        ' Doubling each single quote keeps the typed text inside the quoted SQL literals it is
        ' pasted into.
        Dim Search_Name As String = txt_Search.Text.Replace("'", "''")
        Dim Search_Bran As String = Txt_Prd_Bran.Text.Replace("'", "''")

        If CheckBox2_Min.Checked Then


            If Txt_Prd_Bran.Text = "ทั้งหมด" Then
                ' The left join keeps products with no row in View_Prd_Qty_Balance, and isnull
                ' turns their balance into 0, so such a product with P_Qty_Min 0 still passes the
                ' <= test.
                Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                    "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                    "Where P_Type='เก็บสต็อก' AND P_Name Like '%" & Search_Name & "%' AND isnull(V1.Qty_Balance,0)<=P_Qty_Min " &
                    "ORDER BY P_Bran,P_Name ASC"
            Else
                Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                    "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                    "Where P_Type='เก็บสต็อก' AND P_Bran='" & Search_Bran & "' AND P_Name Like '%" & Search_Name & "%' AND isnull(V1.Qty_Balance,0)<=P_Qty_Min " &
                    "ORDER BY P_Bran,P_Name ASC"
            End If

        Else

            If Txt_Prd_Bran.Text = "ทั้งหมด" Then
                Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                                   "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                                   "Where P_Type='เก็บสต็อก' AND P_Name Like '%" & Search_Name & "%' " &
                                   "ORDER BY P_Bran,P_Name ASC"
            Else
                Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                    "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                    "Where P_Type='เก็บสต็อก' AND P_Bran='" & Search_Bran & "' AND P_Name Like '%" & Search_Name & "%' " &
                    "ORDER BY P_Bran,P_Name ASC"
            End If

        End If


        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()

        ListView1.Items.Clear()

        Dim Sum_Qty_Balance As Double
        Dim Sum_row(9) As String
        Dim Item_row1 As ListViewItem

        For i As Integer = 0 To dt.Rows.Count - 1

            '*Click##Bran##GrName##ID##Name##Detail##Balance##Unit##Qty_Min
            Dim row(10) As String
            ' The running count gives a 1-based row number, because each row is added before the
            ' next is built.
            row(0) = (ListView1.Items.Count + 1)  '*
            row(1) = dt.Rows(i).Item("P_Bran").ToString '##Bran
            row(2) = dt.Rows(i).Item("P_GrName").ToString '##GrName
            row(3) = dt.Rows(i).Item("P_ID").ToString '##ID
            row(4) = dt.Rows(i).Item("P_Name").ToString '##Name
            row(5) = dt.Rows(i).Item("P_Detail").ToString '##Detail
            ' Formatting to two decimals with thousands separators turns 1234.5 into "1,234.50",
            ' and the loop below parses this text back with CDbl.
            row(6) = CDbl(dt.Rows(i).Item("Qty_Balance")).ToString("#,##0.00") '##Balance
            row(7) = dt.Rows(i).Item("P_Unit").ToString '##Unit
            row(8) = CDbl(dt.Rows(i).Item("P_Qty_Min")).ToString("#,##0.00") '##Qty_Min

            Dim ListItem1 As New ListViewItem(row)
            ListView1.Items.Add(ListItem1)

        Next

        '----------------------------
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ' Rows are colored in pairs, so with an odd count the last data row keeps its default
            ' color.
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

        For i As Integer = 0 To ListView1.Items.Count - 1

            ' Reads the formatted balance and minimum back from the cells instead of the
            ' DataTable, so rows shown with no low-stock filter are still compared.
            Dim Qty_B As Double = CDbl(ListView1.Items(i).SubItems(6).Text)
            Dim Qty_M As Double = CDbl(ListView1.Items(i).SubItems(8).Text)
            ' A balance of 3.00 against a minimum of 5.00, or equal values such as 5.00 and 5.00,
            ' highlight the balance cell.
            If Qty_B <= Qty_M Then
                ' Turning this off lets the single balance cell show its own yellow back color
                ' instead of the row's.
                ListView1.Items(i).UseItemStyleForSubItems = False
                ListView1.Items(i).SubItems(6).BackColor = Color.Yellow
            Else
                ListView1.Items(i).UseItemStyleForSubItems = True
            End If
        Next
        '----------------------------

        '---ยอดรวม-------------
        Sum_Qty_Balance = Sum_Column_Currency(ListView1, 6)
        ' The total row is built only after the coloring loops, so it is never parsed or
        ' highlighted, and its unset cells stay empty.
        Sum_row(5) = "ยอดรวม "
        Sum_row(6) = Sum_Qty_Balance.ToString("#,##0.00")
        Item_row1 = New ListViewItem(Sum_row)
        ListView1.Items.Add(Item_row1)
        '-------------------------------------

        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Builds the same query as Search_Data from the current controls and shows it in a report
    ''' instead of the list.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click

        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            Dim Search_Name As String = txt_Search.Text.Replace("'", "''")
            Dim Search_Bran As String = Txt_Prd_Bran.Text.Replace("'", "''")

            If CheckBox2_Min.Checked Then


                If Txt_Prd_Bran.Text = "ทั้งหมด" Then
                    Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                    "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                    "Where P_Type='เก็บสต็อก' AND P_Name Like '%" & Search_Name & "%' AND isnull(V1.Qty_Balance,0)<=P_Qty_Min " &
                    "ORDER BY P_Bran,P_Name ASC"
                Else
                    Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                    "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                    "Where P_Type='เก็บสต็อก' AND P_Bran='" & Search_Bran & "' AND P_Name Like '%" & Search_Name & "%' AND isnull(V1.Qty_Balance,0)<=P_Qty_Min " &
                    "ORDER BY P_Bran,P_Name ASC"
                End If

            Else

                If Txt_Prd_Bran.Text = "ทั้งหมด" Then
                    Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                                       "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                                       "Where P_Type='เก็บสต็อก' AND P_Name Like '%" & Search_Name & "%' " &
                                       "ORDER BY P_Bran,P_Name ASC"
                Else
                    Sql = "Select P_Bran,P_GrName,T1.P_ID,P_Name,P_Detail,isnull(V1.Qty_Balance,0)as Qty_Balance,P_Unit,P_Qty_Min From TB_Product T1 " &
                    "Left join View_Prd_Qty_Balance V1 ON T1.P_ID=V1.P_ID " &
                    "Where P_Type='เก็บสต็อก' AND P_Bran='" & Search_Bran & "' AND P_Name Like '%" & Search_Name & "%' " &
                    "ORDER BY P_Bran,P_Name ASC"
                End If

            End If

            ' The report gets its own SqlDataSource running the query text directly, not the rows
            ' already loaded into ListView1.
            Dim Report = New Report_Print_Preview_Stock_Min

            ' DataSource ของ Report
            Dim sqlDataSource = New Telerik.Reporting.SqlDataSource()

            ' An empty switch setting selects Cn_Report; any other value selects Cn_Report2, with
            ' the same Sql in both cases.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource.ConnectionString = Cn_Report
                sqlDataSource.SelectCommand = Sql
            Else
                sqlDataSource.ConnectionString = Cn_Report2
                sqlDataSource.SelectCommand = Sql
            End If

            Report.DataSource = sqlDataSource

            .ReportViewer_PrintPreview.ReportSource = Report
            'Call New Report
            .ReportViewer_PrintPreview.RefreshReport()
            ' The report is shown modally, so the form waits until the preview is closed.
            .ShowDialog()
        End With

    End Sub
End Class
