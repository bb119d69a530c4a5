''' <summary>
''' Builds a profit-and-loss report over sales lines, grouped by day, month or year according to
''' three radio buttons and filtered by a date range, an optional product group and a product-name
''' search. Changing the group list, pressing Enter in the search box and clicking the search button
''' each call Get_Data_To_GridView1. That method assigns a query to the shared Sql variable, runs it
''' through cmd_excuteTeDataTable and copies the rows into an eleven-column grid. It then runs a
''' second, ungrouped query with the same filter to fill the totals boxes. The query helpers take no
''' query argument, so Sql must be set just before each call. Btn_Print_Click builds a matching
''' query again and hands its text to a Telerik report, which fetches its own data instead of
''' reading the grid.
''' </summary>
Public Class frm_Report_Cos_Sale_Balanc
    ''' <summary>
    ''' Fills the group list from the distinct P_GrName values, then appends one extra item and
    ''' selects it. While that item is selected, every query in this class leaves out the P_GrName
    ''' condition, so the report covers all groups.
    ''' </summary>
    Private Sub frm_Report_Cos_Sale_Balanc_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon

        ' Clear runs first so the list holds only the names from this query plus the extra item;
        ' cmd_excuteComboBoxAndListBox is given only the control, so Sql is assigned before it.
        Txt_Prd_Group.Items.Clear()
        Sql = "select Distinct P_GrName from TB_Product Order by P_GrName ASC"
        cmd_excuteComboBoxAndListBox(Txt_Prd_Group)
        ' Added after the database names so it sits at the end of the list; its text must match
        ' exactly the literal tested in Get_Data_To_GridView1 and Btn_Print_Click, or that text
        ' would be used as a group name in the P_GrName filter.
        Txt_Prd_Group.Items.Add("ทั้งหมด")
        Txt_Prd_Group.Text = "ทั้งหมด"

    End Sub

    Private Sub Radio_Date_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Date.CheckedChanged
    End Sub

    Private Sub Radio_Mouth_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Mouth.CheckedChanged
    End Sub

    Private Sub Radio_Year_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Year.CheckedChanged
    End Sub

    ''' <summary>
    ''' Picking a group reruns the whole report at once with the current dates, mode and search
    ''' text.
    ''' </summary>
    Private Sub Txt_Prd_Group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Prd_Group.SelectedIndexChanged
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter runs the same search as the button; setting Handled stops the key from being
        ' processed further by the text box.
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click_1(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid and then the totals from the current control values. Both parts choose
    ''' their query by the same radio-button and group tests, so the totals are summed over the same
    ''' sales lines the grid rows came from. If no radio button is checked, neither query runs and
    ''' the grid keeps its previous rows.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        ' StartDate and EndDate are used only by the month and year modes, where they are compared
        ' with Year(Bil_date); the day mode passes the picker values through GetdateStart instead.
        Dim StartDate As String = GetdateStart_year(DateTimePicker1.Value)
        Dim EndDate As String = GetdateStart_year(DateTimePicker2.Value)

        With DataGridView1
            ' The layout is reapplied on every search; setting ColumnCount to the value it already
            ' has keeps the existing columns, so only names, styles and widths are set again. The
            ' fill loops below write to exactly these eleven indexes.
            .ColumnCount = 11

            .Columns(0).Name = "ลำดับ"
            .Columns(1).Name = "วัน-เดือน-ปี ขาย"
            .Columns(2).Name = "กลุ่มสินค้า"
            .Columns(3).Name = "รหัสบาร์โค้ด"
            .Columns(4).Name = "ชื่อสินค้า"
            .Columns(5).Name = "จำนวนขาย"
            .Columns(6).Name = "หน่วยนับ"

            .Columns(7).Name = "ยอดต้นทุน"
            .Columns(8).Name = "ยอดขาย"
            .Columns(9).Name = "ผลกำไร"
            .Columns(10).Name = "ผลกำไร %"

            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


            .Columns(0).Width = 50
            .Columns(1).Width = 160
            .Columns(2).Width = 140
            .Columns(3).Width = 140
            .Columns(4).Width = 140
            .Columns(5).Width = 140
            .Columns(6).Width = 140
            .Columns(7).Width = 140
            .Columns(8).Width = 140
            .Columns(9).Width = 140
            .Columns(10).Width = 140


            ' Every column is read-only, and with adding and deleting rows turned off the grid
            ' holds only the rows the loops below add.
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            .Columns(8).ReadOnly = True
            .Columns(9).ReadOnly = True
            .Columns(10).ReadOnly = True

        End With
        ' Shows the wait cursor while the queries below run.
        Cursor.Current = Cursors.WaitCursor

        ' The three modes differ only in the date column and the grouping: day mode groups by
        ' Bil_date itself, month mode by year and month, year mode by year. Within each group, the
        ' sales lines of one product are summed into a single row.
        If Radio_Date.Checked = True Then

            ' Day mode filters on the full Bil_date between the two picker values, so here the day
            ' and month chosen in the pickers narrow the result, unlike in the other two modes.
            If Txt_Prd_Group.Text = "ทั้งหมด" Then
                ' The query is built by concatenation only, so a { or } in the search text or
                ' group name is kept as typed. Rows are numbered as i + 1 in display order, as in
                ' the month and year modes.
                Sql = "SELECT ROW_NUMBER()OVER (ORDER BY Bil_date) AS row_number, FORMAT(Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY Bil_date,P_GrName,P_ID, P_Name,P_Unit ORDER BY Bil_date,P_Name ASC"
            Else
                ' Same query plus a P_GrName equality; the group name goes through EscapeSql so a
                ' quote in it cannot end the literal early.
                Sql = "SELECT ROW_NUMBER()OVER (ORDER BY Bil_date) AS row_number, FORMAT(Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY Bil_date,P_GrName,P_ID, P_Name,P_Unit ORDER BY Bil_date,P_Name ASC"
            End If

            ' cmd_excuteTeDataTable takes no query argument, so Sql must already hold the query
            ' chosen just above.
            Dim DT_Result As DataTable = cmd_excuteTeDataTable()

            ' The grid is emptied before filling, so the row added in iteration i has index i and
            ' Rows(i) below addresses it.
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To DT_Result.Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Height = 25
                DataGridView1.Rows(i).Cells(0).Value = (i + 1).ToString()
                DataGridView1.Rows(i).Cells(1).Value = DT_Result.Rows(i)("Bil_dateTH").ToString()
                DataGridView1.Rows(i).Cells(2).Value = DT_Result.Rows(i)("P_GrName").ToString()
                DataGridView1.Rows(i).Cells(3).Value = DT_Result.Rows(i)("P_ID").ToString()
                DataGridView1.Rows(i).Cells(4).Value = DT_Result.Rows(i)("P_Name").ToString()
                ' Numbers are stored as formatted text with thousands separators and two decimals,
                ' so 1234.5 shows as 1,234.50.
                DataGridView1.Rows(i).Cells(5).Value = CDbl(DT_Result.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(6).Value = DT_Result.Rows(i)("P_Unit").ToString()
                DataGridView1.Rows(i).Cells(7).Value = CDbl(DT_Result.Rows(i)("P_T_Price")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(8).Value = CDbl(DT_Result.Rows(i)("P_T_PriceS")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(9).Value = CDbl(DT_Result.Rows(i)("Price_Balanc")).ToString("#,##0.00")
                ' Profit is a percent of sales, not of cost. Profit 25 on sales 200 gives 12.5,
                ' shown as "12.50 %". Sales of 0 show 0.00 % instead of Infinity or NaN.
                Dim PerCos As Double = If(CDbl(DT_Result.Rows(i)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(i)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(i)("P_T_PriceS")))))
                DataGridView1.Rows(i).Cells(10).Value = PerCos.ToString("#,##0.00") & " %"

                ' Both profit cells start blue; the test below runs afterwards and turns only the
                ' profit cell red, so the percent cell stays blue even for a loss.
                DataGridView1.Rows(i).Cells(9).Style.ForeColor = Color.Blue
                DataGridView1.Rows(i).Cells(10).Style.ForeColor = Color.Blue
                ' Reads back the formatted text just written to cell 9 and converts it to Double,
                ' so "-25.00" gives -25 and the cell turns red; a profit of exactly 0.00 turns red
                ' as well.
                Dim GetBalanc As Double = DataGridView1.Rows(i).Cells(9).Value

                If GetBalanc <= 0 Then
                    DataGridView1.Rows(i).Cells(9).Style.ForeColor = Color.Red
                End If

            Next

        ElseIf Radio_Mouth.Checked = True Then

            ' Only the year of Bil_date is tested here, so the months listed are not limited by
            ' the day or month chosen in the pickers.
            If Txt_Prd_Group.Text = "ทั้งหมด" Then
                ' Grouping by Year and Month as well as by the formatted text lets ORDER BY sort
                ' months by number; ordering by the formatted month name alone would sort them as
                ' text. The unnamed Year and Month columns are not read by the loop.
                Sql = "SELECT FORMAT(Bil_date,'MMM yyyy','TH')as Bil_MonthTH, Year(Bil_date),Month(Bil_date), P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'MMM yyyy','TH'),Year(Bil_date),Month(Bil_date), P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date),Month(Bil_date),P_Name ASC"
            Else
                Sql = "SELECT FORMAT(Bil_date,'MMM yyyy','TH')as Bil_MonthTH, Year(Bil_date),Month(Bil_date), P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'MMM yyyy','TH'),Year(Bil_date),Month(Bil_date), P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date),Month(Bil_date),P_Name ASC"
            End If

            Dim DT_Result As DataTable = cmd_excuteTeDataTable()

            DataGridView1.Rows.Clear()

            For i As Integer = 0 To DT_Result.Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Height = 25

                Dim IndexRow = i + 1
                DataGridView1.Rows(i).Cells(0).Value = IndexRow

                ' Bil_MonthTH is the alias given in both month queries above; renaming it there
                ' means renaming it here.
                DataGridView1.Rows(i).Cells(1).Value = DT_Result.Rows(i)("Bil_MonthTH").ToString()
                DataGridView1.Rows(i).Cells(2).Value = DT_Result.Rows(i)("P_GrName").ToString()
                DataGridView1.Rows(i).Cells(3).Value = DT_Result.Rows(i)("P_ID").ToString()
                DataGridView1.Rows(i).Cells(4).Value = DT_Result.Rows(i)("P_Name").ToString()
                DataGridView1.Rows(i).Cells(5).Value = CDbl(DT_Result.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(6).Value = DT_Result.Rows(i)("P_Unit").ToString()
                DataGridView1.Rows(i).Cells(7).Value = CDbl(DT_Result.Rows(i)("P_T_Price")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(8).Value = CDbl(DT_Result.Rows(i)("P_T_PriceS")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(9).Value = CDbl(DT_Result.Rows(i)("Price_Balanc")).ToString("#,##0.00")

                Dim PerCos As Double = If(CDbl(DT_Result.Rows(i)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(i)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(i)("P_T_PriceS")))))
                DataGridView1.Rows(i).Cells(10).Value = PerCos.ToString("#,##0.00") & " %"

                DataGridView1.Rows(i).Cells(9).Style.ForeColor = Color.Blue
                DataGridView1.Rows(i).Cells(10).Style.ForeColor = Color.Blue
                Dim GetBalanc As Double = DataGridView1.Rows(i).Cells(9).Value

                If GetBalanc <= 0 Then
                    DataGridView1.Rows(i).Cells(9).Style.ForeColor = Color.Red
                End If

            Next

        ElseIf Radio_Year.Checked = True Then

            ' Year mode also tests only the year of Bil_date and gives each product one row per
            ' year.
            If Txt_Prd_Group.Text = "ทั้งหมด" Then
                Sql = "SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_YeayTH, Year(Bil_date), P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'yyyy','TH'),Year(Bil_date), P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date),P_Name ASC"
            Else
                Sql = "SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_YeayTH, Year(Bil_date), P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'yyyy','TH'),Year(Bil_date), P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date),P_Name ASC"
            End If

            Dim DT_Result As DataTable = cmd_excuteTeDataTable()
            '--------------------------------------------------------------------------------------------------------------
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To DT_Result.Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Height = 25

                Dim IndexRow = i + 1
                DataGridView1.Rows(i).Cells(0).Value = IndexRow

                ' Bil_YeayTH must match the alias in the year queries above, spelled as it is
                ' there.
                DataGridView1.Rows(i).Cells(1).Value = DT_Result.Rows(i)("Bil_YeayTH").ToString()
                DataGridView1.Rows(i).Cells(2).Value = DT_Result.Rows(i)("P_GrName").ToString()
                DataGridView1.Rows(i).Cells(3).Value = DT_Result.Rows(i)("P_ID").ToString()
                DataGridView1.Rows(i).Cells(4).Value = DT_Result.Rows(i)("P_Name").ToString()
                DataGridView1.Rows(i).Cells(5).Value = CDbl(DT_Result.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(6).Value = DT_Result.Rows(i)("P_Unit").ToString()
                DataGridView1.Rows(i).Cells(7).Value = CDbl(DT_Result.Rows(i)("P_T_Price")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(8).Value = CDbl(DT_Result.Rows(i)("P_T_PriceS")).ToString("#,##0.00")
                DataGridView1.Rows(i).Cells(9).Value = CDbl(DT_Result.Rows(i)("Price_Balanc")).ToString("#,##0.00")

                Dim PerCos As Double = If(CDbl(DT_Result.Rows(i)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(i)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(i)("P_T_PriceS")))))
                DataGridView1.Rows(i).Cells(10).Value = PerCos.ToString("#,##0.00") & " %"

                DataGridView1.Rows(i).Cells(9).Style.ForeColor = Color.Blue
                DataGridView1.Rows(i).Cells(10).Style.ForeColor = Color.Blue
                Dim GetBalanc As Double = DataGridView1.Rows(i).Cells(9).Value

                If GetBalanc <= 0 Then
                    DataGridView1.Rows(i).Cells(9).Style.ForeColor = Color.Red
                End If

            Next
        End If
        '--------------------------------------------------------------------------------------------------------------

        Try
            ' The totals come from a second query with the same WHERE clause as the grid query for
            ' the mode but no GROUP BY, so they add up the same sales lines that make up the grid
            ' rows.
            If Radio_Date.Checked = True Then
                If Txt_Prd_Group.Text = "ทั้งหมด" Then
                    ' An aggregate query with no GROUP BY always returns exactly one row, so
                    ' Rows(0) exists even when nothing matches. The sums are then DBNull and CDbl
                    ' throws, and the Catch clears the totals boxes.
                    Sql = "SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%'"
                    Dim DT_Result As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(DT_Result.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(DT_Result.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(DT_Result.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(DT_Result.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    ' The total percent is total profit over total sales, not an average of the
                    ' row percents: rows with profit 25 on sales 200 and profit 75 on sales 100
                    ' give 100 / 300 = 33.33 %, while averaging 12.50 % and 75.00 % would give
                    ' 43.75 %.
                    Dim TotalPersen As Double = If(CDbl(DT_Result.Rows(0)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(0)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(0)("P_T_PriceS")))))
                    Txt_T_Persen.Text = TotalPersen.ToString("#,##0.00") & " %"
                Else
                    Sql = "SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%'"

                    Dim DT_Result As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(DT_Result.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(DT_Result.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(DT_Result.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(DT_Result.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    Dim TotalPersen As Double = If(CDbl(DT_Result.Rows(0)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(0)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(0)("P_T_PriceS")))))
                    Txt_T_Persen.Text = TotalPersen.ToString("#,##0.00") & " %"
                End If

            ElseIf Radio_Mouth.Checked = True Then
                ' The month and year totals queries are identical, using the same year-only
                ' filter, so both modes give the same totals for the same pickers; only the grid
                ' grouping differs.
                If Txt_Prd_Group.Text = "ทั้งหมด" Then
                    Sql = "SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%'"
                    Dim DT_Result As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(DT_Result.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(DT_Result.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(DT_Result.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(DT_Result.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    Dim TotalPersen As Double = If(CDbl(DT_Result.Rows(0)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(0)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(0)("P_T_PriceS")))))
                    Txt_T_Persen.Text = TotalPersen.ToString("#,##0.00") & " %"
                Else
                    Sql = "SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%'"

                    Dim DT_Result As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(DT_Result.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(DT_Result.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(DT_Result.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(DT_Result.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    Dim TotalPersen As Double = If(CDbl(DT_Result.Rows(0)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(0)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(0)("P_T_PriceS")))))
                    Txt_T_Persen.Text = TotalPersen.ToString("#,##0.00") & " %"
                End If

            ElseIf Radio_Year.Checked = True Then
                If Txt_Prd_Group.Text = "ทั้งหมด" Then
                    Sql = "SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%'"
                    Dim DT_Result As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(DT_Result.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(DT_Result.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(DT_Result.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(DT_Result.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    Dim TotalPersen As Double = If(CDbl(DT_Result.Rows(0)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(0)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(0)("P_T_PriceS")))))
                    Txt_T_Persen.Text = TotalPersen.ToString("#,##0.00") & " %"
                Else
                    Sql = "SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%'"
                    Dim DT_Result As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(DT_Result.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(DT_Result.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(DT_Result.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(DT_Result.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    Dim TotalPersen As Double = If(CDbl(DT_Result.Rows(0)("P_T_PriceS")) = 0, 0, ((CDbl(DT_Result.Rows(0)("Price_Balanc")) * 100) / (CDbl(DT_Result.Rows(0)("P_T_PriceS")))))
                    Txt_T_Persen.Text = TotalPersen.ToString("#,##0.00") & " %"
                End If
            End If

        Catch ex As Exception
            ' Clearing all five boxes means neither a partly filled set nor totals from an earlier
            ' search is left beside the new grid rows.
            Txt_T_Qty.Clear()
            Txt_T_PriceCos.Clear()
            Txt_T_PriceSale.Clear()
            Txt_T_Balanc.Clear()
            Txt_T_Persen.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Builds the report query again instead of reading the grid, sets it as the select command of
    ''' a Telerik SqlDataSource and shows the report in the preview form. The data source runs that
    ''' query itself when the report is rendered.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' As in Get_Data_To_GridView1, these two values are used only by the month and year
        ' queries.
        Dim StartDate As String = GetdateStart_year(DateTimePicker1.Value)
        Dim EndDate As String = GetdateStart_year(DateTimePicker2.Value)

        With frm_Repot_Print_Preview

            If Radio_Date.Checked = True Then
                If Txt_Prd_Group.Text = "ทั้งหมด" Then
                    ' Every print query names its date column Bil_dateTH in all three modes, so
                    ' the report binds one field whatever the grouping. This day-mode query uses
                    ' the short month format and orders by date only, unlike the grid query.
                    Sql = "SELECT FORMAT(Bil_date,'dd MMM yyyy','TH')as Bil_dateTH, P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY Bil_date,P_GrName,P_ID, P_Name,P_Unit ORDER BY Bil_date ASC"
                Else
                    Sql = "SELECT FORMAT(Bil_date,'dd MMM yyyy','TH')as Bil_dateTH, P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY Bil_date,P_GrName,P_ID, P_Name,P_Unit ORDER BY Bil_date ASC"
                End If

            ElseIf Radio_Mouth.Checked = True Then

                If Txt_Prd_Group.Text = "ทั้งหมด" Then
                    ' The extra Year and Month columns serve GROUP BY and ORDER BY, so the months
                    ' come out in calendar order rather than sorted by their text.
                    Sql = "SELECT FORMAT(Bil_date,'MMM yyyy','TH')as Bil_dateTH,Year(Bil_date),Month(Bil_date), P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'MMM yyyy','TH'),Year(Bil_date),Month(Bil_date),P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date),Month(Bil_date) ASC"

                Else
                    Sql = "SELECT FORMAT(Bil_date,'MMM yyyy','TH')as Bil_dateTH,Year(Bil_date),Month(Bil_date), P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'MMM yyyy','TH'),Year(Bil_date),Month(Bil_date),P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date),Month(Bil_date) ASC"
                End If


            ElseIf Radio_Year.Checked = True Then
                If Txt_Prd_Group.Text = "ทั้งหมด" Then
                    Sql = "SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_dateTH, P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'yyyy','TH'),Year(Bil_date),P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date) ASC"

                Else
                    Sql = "SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_dateTH, P_GrName,P_ID, P_Name,P_Unit, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & StartDate & "' AND '" & EndDate & "' AND P_GrName= '" & EscapeSql(Txt_Prd_Group.Text) & "' AND P_Name Like '%" & EscapeSql(txt_Search.Text) & "%' GROUP BY FORMAT(Bil_date,'yyyy','TH'),Year(Bil_date),P_GrName,P_ID, P_Name,P_Unit ORDER BY Year(Bil_date) ASC"
                End If

            End If

            ' A new report and data source are created for each print, so nothing from an earlier
            ' preview is carried over.
            Dim Rpt As New Report_Print_Preview_Cos_Sale_Balanc
            Dim Sqlsrc As New Telerik.Reporting.SqlDataSource

            ' An empty setting selects Cn_Report and any other value selects Cn_Report2; the
            ' select command is the same in both branches.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                Sqlsrc.ConnectionString = Cn_Report
                Sqlsrc.SelectCommand = Sql
            Else
                Sqlsrc.ConnectionString = Cn_Report2
                Sqlsrc.SelectCommand = Sql
            End If

            ' The header shows the full picker dates in all three modes, even though the month and
            ' year queries use only their years.
            Rpt.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMMM yyyy").ToString
            Rpt.Txt_To_Day.Value = Format(DateTimePicker2.Value, "dd MMMM yyyy").ToString
            ' The title follows the same radio-button test that chose the query above, so title
            ' and grouping match.
            If Radio_Date.Checked = True Then
                Rpt.Txt_Title.Value = "รายงานผลกำไร-ขาดทุน(รายวัน)"
            ElseIf Radio_Mouth.Checked = True Then
                Rpt.Txt_Title.Value = "รายงานผลกำไร-ขาดทุน(รายเดือน)"
            ElseIf Radio_Year.Checked = True Then
                Rpt.Txt_Title.Value = "รายงานผลกำไร-ขาดทุน(รายปี)"
            End If

            Rpt.DataSource = Sqlsrc

            ' The viewer gets this report instance and is refreshed before the form opens;
            ' ShowDialog then keeps this form waiting until the preview is closed.
            .ReportViewer_PrintPreview.ReportSource = Rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value stays inside a '...' literal in the concatenated SQL:
    ''' Jo's becomes Jo''s, which the server reads back as Jo's. The % and _ characters are left
    ''' unchanged, so in the P_Name LIKE conditions they still act as wildcards.
    ''' </summary>
    Private Function EscapeSql(ByVal value As String) As String
        ' Nothing is returned unchanged. In the & concatenations above, Nothing adds no text, so
        ' the pattern becomes '%%', which matches any non-null name, the same as an empty search.
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function
End Class
