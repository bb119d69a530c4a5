''' <summary>
''' A profit report form that lists sales per bill, per month or per year, with each group's
''' quantity, cost, sale, profit and profit percent, and can send the same selection to a Telerik
''' report preview. Loading the form fills the dealer combo box and runs the first query. Search and
''' Print both call Get_Data_To_GridView1, which reads the three radio buttons, the two date pickers
''' and the dealer combo to build a grouped query for the grid and an ungrouped query for the total
''' boxes. Every query goes through the shared Sql variable, so it must be assigned just before each
''' helper call that runs it. Print then builds a third query with matching column names in every
''' mode and hands it to the report as its data source.
''' </summary>
Public Class frm_Report_Cos_Sale_Balanc_Bil
    ''' <summary>
    ''' Runs once when the form opens: it fills the dealer filter first, so that the combo already
    ''' holds the no-filter entry before the first query reads Txt_DL_Name.Text.
    ''' </summary>
    Private Sub frm_Report_Cos_Sale_Balanc_Bil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        Txt_DL_Name.Items.Clear()
        ' Only dealers that appear on at least one TB_Out row through Bil_DL_ID are listed, with
        ' each name once and sorted A to Z, so dealers with no sales never show up in the filter.
        Sql = "SELECT Distinct TBD.DL_Name FROM TB_Out TBO inner join TB_Dealer TBD ON TBO.Bil_DL_ID=TBD.DL_ID ORDER BY TBD.DL_Name ASC"
        cmd_excuteComboBoxAndListBox(Txt_DL_Name)
        ' The entry is added after the database names, so it sits last in the list. Every query
        ' below compares Txt_DL_Name.Text with this exact string to decide whether to leave out
        ' the DL_Name condition, so changing it here means changing it in all twelve of those
        ' checks.
        Txt_DL_Name.Items.Add("ทั้งหมด")
        Txt_DL_Name.Text = "ทั้งหมด"

        ' The grid and totals are filled at once, using the date pickers' default values and
        ' whichever radio button the designer leaves checked.
        Call Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Reruns the whole report with the current mode, dates and dealer, replacing the grid rows and
    ''' the total boxes.
    ''' </summary>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid columns, loads the grouped rows for the checked mode, then fills the five
    ''' total boxes from a second query with the same filter. If no radio button is checked, neither
    ''' the rows nor the totals are changed.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        ' Both values go only into the month and year queries, which compare them with
        ' Year(Bil_date). The day queries call GetdateStart on the pickers instead.
        Dim FromDay As String = GetdateStart_year(DateTimePicker1.Value)
        Dim Today As String = GetdateStart_year(DateTimePicker2.Value)
        ' The column setup runs on every call. Setting the same ColumnCount again keeps the nine
        ' columns, and the names, widths and alignments are simply written again.
        With DataGridView1
            ' Add the Column to the DataGridView.
            .ColumnCount = 9
            ' Set the name of the Column.
            .Columns(0).Name = "ลำดับ"
            .Columns(1).Name = "วัน-เดือน-ปี ขาย"
            .Columns(2).Name = "เลขที่บิลขาย"
            .Columns(3).Name = "ชื่อลูกค้า-ลูกหนี้"
            .Columns(4).Name = "จำนวน"
            .Columns(5).Name = "ยอดต้นทุน"
            .Columns(6).Name = "ยอดขาย"
            .Columns(7).Name = "ผลกำไร"
            .Columns(8).Name = "ผลกำไร %"
            '********เปิด ปรับขนาด คอลลั่ม*********
            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            ' With no user-added row at the end, the grid holds exactly the rows added below, so
            ' Rows(i) is always the row just added for dt_x.Rows(i).
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            'ตกแต่งกริด
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'header ตรงกลาง
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'ตรงกลาง
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'ชิดซ้าย
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'ตรงกลาง
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'ชื่อ ชิดซ้าย
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'ตรงกลาง
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            '****ความกว้าง column****
            .Columns(0).Width = 50
            .Columns(1).Width = 160
            .Columns(2).Width = 140
            .Columns(3).Width = 250
            .Columns(4).Width = 140
            .Columns(5).Width = 140
            .Columns(6).Width = 140
            .Columns(7).Width = 140
            .Columns(8).Width = 140
            '********ล็อค COLUMN********
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            .Columns(8).ReadOnly = True

            Cursor.Current = Cursors.WaitCursor
            ' Only one mode runs. Each mode builds its own SELECT, clears the grid and fills one
            ' grid row for each result row.
            If Radio_Date.Checked Then

                ' With the no-filter entry selected, the query has only the date condition. Any
                ' other text adds an exact DL_Name match.
                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    ' Day mode makes one row per bill: rows are grouped by Bil_date, Bil_ID and
                    ' DL_Name, and the Thai-formatted date is grouped too, so that it can be
                    ' selected next to the sums.
                    Sql = String.Format("SELECT FORMAT(Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH,Bil_date, Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' GROUP BY FORMAT(Bil_date,'dd MMMM yyyy','TH'),Bil_date,Bil_ID, DL_Name ORDER BY Bil_date, DL_Name ASC")
                Else
                    ' Each single quote in the dealer name is doubled so it stays inside the SQL
                    ' string literal. For example, O'Neil is sent as 'O''Neil'.
                    Sql = String.Format("SELECT FORMAT(Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH,Bil_date, Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "' GROUP BY FORMAT(Bil_date,'dd MMMM yyyy','TH'),Bil_date,Bil_ID, DL_Name ORDER BY Bil_date, DL_Name ASC")
                End If

                ' cmd_excuteTeDataTable takes no query argument, so the Sql assigned just above is
                ' the query whose results come back here.
                Dim dt_x As DataTable = cmd_excuteTeDataTable()

                'Delete Row View
                .Rows.Clear()
                ' Rows.Clear runs before this loop, so row i of the grid lines up with row i of
                ' dt_x, and column 0 numbers the rows from 1.
                For i = 0 To dt_x.Rows.Count - 1
                    .Rows.Add() 'add เท่าจำนวนที่ดึงมา
                    .Rows(i).Height = 25

                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt_x.Rows(i)("Bil_dateTH").ToString
                    .Rows(i).Cells(2).Value = dt_x.Rows(i)("Bil_ID").ToString
                    .Rows(i).Cells(3).Value = dt_x.Rows(i)("DL_Name").ToString
                    ' Numbers are stored as formatted text with two decimals and thousands
                    ' separators. For example, 1234.5 is shown as 1,234.50.
                    .Rows(i).Cells(4).Value = CDbl(dt_x.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = CDbl(dt_x.Rows(i)("P_T_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(6).Value = CDbl(dt_x.Rows(i)("P_T_PriceS")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = CDbl(dt_x.Rows(i)("Price_Balanc")).ToString("#,##0.00")


                    'คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(i)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(i)("P_T_PriceS"))
                    ' The row profit percent is profit over sale, e.g. Balanc 250 and Sale 1000
                    ' give 25.00 %. A zero sale shows 0.00 % instead of Infinity or NaN.
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)
                    .Rows(i).Cells(8).Value = (Per_Balanc.ToString("#,##0.00") & " %")

                    'สีเท็กซ์.
                    .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                    ' The profit cell holds formatted text, so it is parsed back with CDbl before
                    ' the sign test. For example, "-50.00" and "0.00" both turn red, and
                    ' "1,234.50" stays blue.
                    If CDbl(DataGridView1.Rows(i).Cells(7).Value) <= 0 Then
                        DataGridView1.Rows(i).Cells(7).Style.ForeColor = Color.Red
                    End If
                Next

            ElseIf Radio_Mouth.Checked Then

                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    ' Month mode groups by year, month and dealer, but the WHERE clause tests only
                    ' Year(Bil_date). Every month of each year in the range is therefore included,
                    ' not just the days between the two pickers.
                    Sql = String.Format("SELECT FORMAT(Bil_date,'MMMM yyyy','TH')as Bil_dateTH, Year(Bil_date),Month(Bil_date), DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' GROUP BY FORMAT(Bil_date,'MMMM yyyy','TH'), Year(Bil_date),Month(Bil_date), DL_Name ORDER BY Year(Bil_date),Month(Bil_date),DL_Name ASC")
                Else
                    Sql = String.Format("SELECT FORMAT(Bil_date,'MMMM yyyy','TH')as Bil_dateTH, Year(Bil_date),Month(Bil_date), DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "' GROUP BY FORMAT(Bil_date,'MMMM yyyy','TH'), Year(Bil_date),Month(Bil_date), DL_Name ORDER BY Year(Bil_date),Month(Bil_date),DL_Name ASC")
                End If

                Dim dt_x As DataTable = cmd_excuteTeDataTable()

                'Delete Row View
                .Rows.Clear()
                For i = 0 To dt_x.Rows.Count - 1
                    .Rows.Add() 'add เท่าจำนวนที่ดึงมา
                    .Rows(i).Height = 25

                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt_x.Rows(i)("Bil_dateTH").ToString
                    ' Month and year rows combine many bills, so there is no single bill number to
                    ' show.
                    .Rows(i).Cells(2).Value = "-"
                    .Rows(i).Cells(3).Value = dt_x.Rows(i)("DL_Name").ToString
                    .Rows(i).Cells(4).Value = CDbl(dt_x.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = CDbl(dt_x.Rows(i)("P_T_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(6).Value = CDbl(dt_x.Rows(i)("P_T_PriceS")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = CDbl(dt_x.Rows(i)("Price_Balanc")).ToString("#,##0.00")

                    'คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(i)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(i)("P_T_PriceS"))
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)

                    .Rows(i).Cells(8).Value = (Per_Balanc.ToString("#,##0.00") & " %")

                    'สีเท็กซ์.
                    .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                    If CDbl(DataGridView1.Rows(i).Cells(7).Value) <= 0 Then
                        DataGridView1.Rows(i).Cells(7).Style.ForeColor = Color.Red
                    End If

                Next


            ElseIf Radio_Year.Checked Then

                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    ' Year mode groups only by year and dealer, so each dealer gets one row per
                    ' year in the range.
                    Sql = String.Format("SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_dateTH, Year(Bil_date), DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' GROUP BY FORMAT(Bil_date,'yyyy','TH'), Year(Bil_date), DL_Name ORDER BY Year(Bil_date),DL_Name ASC")
                Else
                    Sql = String.Format("SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_dateTH, Year(Bil_date), DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "' GROUP BY FORMAT(Bil_date,'yyyy','TH'), Year(Bil_date), DL_Name ORDER BY Year(Bil_date),DL_Name ASC")
                End If

                Dim dt_x As DataTable = cmd_excuteTeDataTable()

                'Delete Row View
                .Rows.Clear()
                For i = 0 To dt_x.Rows.Count - 1
                    .Rows.Add() 'add เท่าจำนวนที่ดึงมา
                    .Rows(i).Height = 25

                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt_x.Rows(i)("Bil_dateTH").ToString
                    .Rows(i).Cells(2).Value = "-"
                    .Rows(i).Cells(3).Value = dt_x.Rows(i)("DL_Name").ToString
                    .Rows(i).Cells(4).Value = CDbl(dt_x.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = CDbl(dt_x.Rows(i)("P_T_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(6).Value = CDbl(dt_x.Rows(i)("P_T_PriceS")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = CDbl(dt_x.Rows(i)("Price_Balanc")).ToString("#,##0.00")

                    'คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(i)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(i)("P_T_PriceS"))
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)

                    .Rows(i).Cells(8).Value = (Per_Balanc.ToString("#,##0.00") & " %")

                    'สีเท็กซ์.
                    .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                    If CDbl(DataGridView1.Rows(i).Cells(7).Value) <= 0 Then
                        DataGridView1.Rows(i).Cells(7).Style.ForeColor = Color.Red
                    End If
                Next
            End If
        End With

        ' A SUM without GROUP BY always returns exactly one row, so Rows(0) exists even when
        ' nothing matches. In that case the sums are NULL, CDbl throws, and the Catch clears
        ' the totals boxes. Only the totals are inside this Try; the
        ' grid loops above are not.
        Try
            'ผลรวม ราคาทุน-ขาย ผลกำไร
            If Radio_Date.Checked Then
                ' The totals use the same WHERE clause as the grid query for this mode but have no
                ' GROUP BY, so each total box equals the sum of the matching grid column.
                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    Sql = String.Format("SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'")
                    Dim dt_x As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(dt_x.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(dt_x.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(dt_x.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(dt_x.Rows(0)("Price_Balanc")).ToString("#,##0.00")

                    'คำนวณ ผลกำไรรวม 
                    '**คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(0)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(0)("P_T_PriceS"))
                    ' The total percent comes from the summed profit and sales, not from averaging
                    ' the row percents. For example, rows of 100 on 1000 and 50 on 100 give 150 on
                    ' 1100, which is 13.64 %, not 30 %.
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)
                    Txt_T_Persen.Text = Per_Balanc.ToString("#,##0.00") & " %"
                Else
                    Sql = String.Format("SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "'")
                    Dim dt_x As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(dt_x.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(dt_x.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(dt_x.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(dt_x.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    'คำนวณ ผลกำไรรวม 
                    '**คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(0)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(0)("P_T_PriceS"))
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)
                    Txt_T_Persen.Text = Per_Balanc.ToString("#,##0.00") & " %"
                End If
            ElseIf Radio_Mouth.Checked Then
                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    ' Like the month grid query, this filters on the year only, so the totals
                    ' cover whole years.
                    Sql = String.Format("SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "'")
                    Dim dt_x As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(dt_x.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(dt_x.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(dt_x.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(dt_x.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    'คำนวณ ผลกำไรรวม 
                    '**คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(0)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(0)("P_T_PriceS"))
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)
                    Txt_T_Persen.Text = Per_Balanc.ToString("#,##0.00") & " %"
                Else
                    Sql = String.Format("SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "'")
                    Dim dt_x As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(dt_x.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(dt_x.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(dt_x.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(dt_x.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    'คำนวณ ผลกำไรรวม 
                    '**คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(0)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(0)("P_T_PriceS"))
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)
                    Txt_T_Persen.Text = Per_Balanc.ToString("#,##0.00") & " %"
                End If
            ElseIf Radio_Year.Checked Then
                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    Sql = String.Format("SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "'")
                    Dim dt_x As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(dt_x.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(dt_x.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(dt_x.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(dt_x.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    'คำนวณ ผลกำไรรวม 
                    '**คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(0)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(0)("P_T_PriceS"))
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)
                    Txt_T_Persen.Text = Per_Balanc.ToString("#,##0.00") & " %"
                Else
                    Sql = String.Format("SELECT SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "'")
                    Dim dt_x As DataTable = cmd_excuteTeDataTable()
                    Txt_T_Qty.Text = CDbl(dt_x.Rows(0)("P_Qtyout")).ToString("#,##0.00")
                    Txt_T_PriceCos.Text = CDbl(dt_x.Rows(0)("P_T_Price")).ToString("#,##0.00")
                    Txt_T_PriceSale.Text = CDbl(dt_x.Rows(0)("P_T_PriceS")).ToString("#,##0.00")
                    Txt_T_Balanc.Text = CDbl(dt_x.Rows(0)("Price_Balanc")).ToString("#,##0.00")
                    'คำนวณ ผลกำไรรวม 
                    '**คำนวณ %
                    Dim Balanc As Double = CDbl(dt_x.Rows(0)("Price_Balanc"))
                    Dim Sale As Double = CDbl(dt_x.Rows(0)("P_T_PriceS"))
                    Dim Per_Balanc As Double = If(Sale = 0, 0, (Balanc * 100) / Sale)
                    Txt_T_Persen.Text = Per_Balanc.ToString("#,##0.00") & " %"
                End If
            End If
        Catch ex As Exception
            ' Every total box is blanked together, so an empty result never leaves totals from the
            ' earlier search next to the new grid.
            Txt_T_Qty.Text = ""
            Txt_T_PriceCos.Text = ""
            Txt_T_PriceSale.Text = ""
            Txt_T_Balanc.Text = ""
            Txt_T_Persen.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the on-screen report first, then builds a separate query for the Telerik report
    ''' with the same mode and dealer filter, and shows it in the preview form as a modal dialog.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        ' This keeps the grid and totals in step with what is printed. It also leaves Sql holding
        ' the totals query, which is replaced just below.
        Call Get_Data_To_GridView1()

        ' These are computed the same way as in Get_Data_To_GridView1, for the month and year
        ' report queries.
        Dim FromDay As String = GetdateStart_year(DateTimePicker1.Value)
        Dim Today As String = GetdateStart_year(DateTimePicker2.Value)

        With frm_Repot_Print_Preview
            If Radio_Date.Checked Then
                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    ' These are the same rows as the day grid query. Only Bil_date is grouped
                    ' here, and the formatted date depends on that column alone.
                    Sql = String.Format("SELECT FORMAT(Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH,Bil_date, Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' GROUP BY Bil_date,Bil_ID, DL_Name ORDER BY Bil_date, DL_Name ASC")
                Else
                    Sql = String.Format("SELECT FORMAT(Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH,Bil_date, Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Bil_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "' GROUP BY Bil_date,Bil_ID, DL_Name ORDER BY Bil_date, DL_Name ASC")
                End If
            ElseIf Radio_Mouth.Checked Then
                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    ' The month rows are given the same column names as the day rows. Bil_date
                    ' becomes yyyyMM text, and both Bil_DateTH and Bil_ID carry the month name, so
                    ' one report layout can bind the same names in all three modes.
                    Sql = String.Format("SELECT FORMAT(Bil_date,'yyyyMM','TH')as Bil_date,FORMAT(Bil_date,'MMMM yyyy','TH')as Bil_DateTH,FORMAT(Bil_date,'MMMM yyyy','TH')as Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' GROUP BY FORMAT(Bil_date,'yyyyMM','TH'),FORMAT(Bil_date,'MMMM yyyy','TH'),DL_Name ORDER BY Bil_date ASC")
                Else
                    Sql = String.Format("SELECT FORMAT(Bil_date,'yyyyMM','TH')as Bil_date,FORMAT(Bil_date,'MMMM yyyy','TH')as Bil_DateTH,FORMAT(Bil_date,'MMMM yyyy','TH')as Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "' GROUP BY FORMAT(Bil_date,'yyyyMM','TH'),FORMAT(Bil_date,'MMMM yyyy','TH'),DL_Name ORDER BY Bil_date ASC")
                End If

            ElseIf Radio_Year.Checked Then
                If Txt_DL_Name.Text = "ทั้งหมด" Then
                    ' Year mode fills Bil_date, Bil_DateTH and Bil_ID with the formatted year, so
                    ' it matches the column names used by the other two modes.
                    Sql = String.Format("SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_date,FORMAT(Bil_date,'yyyy','TH')as Bil_DateTH,FORMAT(Bil_date,'yyyy','TH')as Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' GROUP BY FORMAT(Bil_date,'yyyy','TH'),FORMAT(Bil_date,'yyyy','TH'),DL_Name ORDER BY Bil_date ASC")
                Else
                    Sql = String.Format("SELECT FORMAT(Bil_date,'yyyy','TH')as Bil_date,FORMAT(Bil_date,'yyyy','TH')as Bil_DateTH,FORMAT(Bil_date,'yyyy','TH')as Bil_ID, DL_Name, SUM(P_Qtyout)as P_Qtyout,SUM(P_T_Price)as P_T_Price,SUM(P_T_PriceS)as P_T_PriceS,SUM(Price_Balanc)as Price_Balanc from View_1_Cos_Sale_Blach Where Year(Bil_date) Between '" & FromDay & "' AND '" & Today & "' AND DL_Name= '" & Txt_DL_Name.Text.Replace("'", "''") & "' GROUP BY FORMAT(Bil_date,'yyyy','TH'),FORMAT(Bil_date,'yyyy','TH'),DL_Name ORDER BY Bil_date ASC")
                End If
            End If

            ' A new report instance is made on every print, so title and header values from an
            ' earlier print never carry over.
            Dim report As New Report_Print_Preview_Cos_Sale_Balanc_Bil 'ตัวแปรเรียกตัว Report
            Dim sql_Report As New Telerik.Reporting.SqlDataSource

            'เพื่อใส่ Connestion String สำหรับเรียกใช้
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sql_Report.ConnectionString = Cn_Report
                sql_Report.SelectCommand = Sql
            Else
                sql_Report.ConnectionString = Cn_Report2
                sql_Report.SelectCommand = Sql
            End If

            'เพื่อส่ง ข้อความ String ไปให้ Telerik แสดง
            report.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMMM yyyy").ToString
            report.Txt_To_Day.Value = Format(DateTimePicker2.Value, "dd MMMM yyyy").ToString

            'เพื่อกำหนดหัวข้อรายงาน รายวัน รายเดือน หรือ รายปี
            If Radio_Date.Checked Then
                report.Txt_Title.Value = "รายงานผลกำไร-ขาดทุน(รายวัน)"
                report.Lbl_Group_Name.Value = "ประจำ "
                report.Lbl_Heat_Bil_ID.Value = "เลขที่เอกสาร"
            ElseIf Radio_Mouth.Checked Then
                report.Txt_Title.Value = "รายงานผลกำไร-ขาดทุน(รายเดือน)"
                report.Lbl_Group_Name.Value = "ประจำ "
                report.Lbl_Heat_Bil_ID.Value = "เดือน-ปี"
            ElseIf Radio_Year.Checked Then
                report.Txt_Title.Value = "รายงานผลกำไร-ขาดทุน(รายปี)"
                report.Lbl_Group_Name.Value = "ประจำปี "
                report.Lbl_Heat_Bil_ID.Value = "ปี"
            End If

            'เพื่อส่ง ตัว report  ตัวที่ set ค่าให้ sql_Report แล้ว มีตัวแปล Sql สำหรับ select ข้อมูล Data แล้ว ให้ telerik แสดงผล
            report.DataSource = sql_Report
            'เพื่อ set ให้ แสดง report ให้ตัว telerik เรียกใช้
            .ReportViewer_PrintPreview.ReportSource = report
            'เพื่อ Refresh เพื่อ set ให้ telerik แสดง
            .ReportViewer_PrintPreview.RefreshReport()
            'แสดงหน้า ฺ Form .ReportViewer 
            .ShowDialog()
        End With
    End Sub

End Class
