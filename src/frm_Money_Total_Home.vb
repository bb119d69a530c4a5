''' <summary>
''' Lists, per house, construction budget, spending, income, profit and profit percentage for the
''' projects linked to the logged-in user, filtered by project and house status. Load fills both
''' filter combos and styles the grid. Activation, the buttons and combo picks then run
''' Search_Data_To_Gridview, which turns the filters into SQL through
''' GetHomeSummarySQL_datagridview, fills one grid row per house and appends a grey totals row. The
''' fields pj_id and status_home carry the current filter between the combo handlers and the search.
''' CellPainting then draws column 4 as a bar of spending against the budget in column 5.
''' </summary>
Public Class frm_Money_Total_Home
    Private Enum Columns
        _Columns = 4
    End Enum
    Private pj_id As String
    Private status_home As String
    ''' <summary>
    ''' Reset to False at the end of Search_Data_To_Gridview, so it is True only while a search
    ''' started from Activated is still running. An activation during that search is skipped, and
    ''' the next activation after it finishes reloads the grid.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Money_Total_Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' The fourth status entry is the same text Search_Data_To_Gridview treats as "no status
        ' filter". The third entry matches the H_Status value that Home_Sales_Closing counts as a
        ' closed sale.
        Me.combo_Status.Items.Add("ก่อสร้าง")
        Me.combo_Status.Items.Add("สร้างเสร็จ")
        Me.combo_Status.Items.Add("ปิดการขาย")
        Me.combo_Status.Items.Add("ทั้งหมด")
        Me.combo_Status.Text = "ทั้งหมด"
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        ' The no-filter entry is added after the project names, so it always sits at the end of
        ' the list. Search_Data_To_Gridview clears pj_id when it is selected.
        Me.combo_PJ_Name.Items.Add("ทั้งหมด")
        Me.combo_PJ_Name.Text = "ทั้งหมด"

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            ' Column 2 receives H_ID from the search, which keeps each row's house key without
            ' showing it.
            .Columns(2).Visible = False
        End With


    End Sub

    Private Sub frm_Money_Total_Home_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Guards against starting a second search from this handler while one is already under
        ' way.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data_To_Gridview()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_To_Gridview()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        combo_PJ_Name.Text = "ทั้งหมด"
        combo_Status.Text = "ทั้งหมด"
        Search_Data_To_Gridview()
    End Sub
    Private Sub Txt_PJ_Name_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles combo_PJ_Name.KeyPress, combo_Status.KeyPress
        ' Swallows every keystroke on both combos, so their Text can only be one of the listed
        ' items. The name and status comparisons in Search_Data_To_Gridview rely on that.
        e.Handled = True
    End Sub
    Private Sub combo_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' Only reacts to a user's pick. Load and Reset set Text in code and run (or leave to
        ' Activated) their own search, so the Focused check avoids an extra query.
        If Me.combo_PJ_Name.Focused Then
            ' Single quotes are doubled before the name goes into the SQL literal, so a name
            ' containing an apostrophe still matches.
            M_cd.Sql = "select PJ_ID from TB_Project where PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            pj_id = M_cd.cmd_excuteScalar()
            Search_Data_To_Gridview()
        End If
    End Sub
    Private Sub combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If Me.combo_Status.Focused Then
            status_home = combo_Status.Text
            Search_Data_To_Gridview()
        End If

    End Sub
    ''' <summary>
    ''' Builds the per-house summary query as text. ProjectID and search_HomeStatus narrow it when
    ''' non-blank. search_HomeName does a contains-match, and this form always passes it empty.
    ''' </summary>
    Public Function GetHomeSummarySQL_datagridview(userName_login As String,
                                  ProjectID As String,
                                  Optional search_HomeName As String = "",
                                  Optional search_HomeStatus As String = "") As String

        Dim sql As New System.Text.StringBuilder

        ' pjAccess yields one row per house in each project joined to the user in tb_User_Project.
        ' Every other CTE pre-aggregates one figure per house and is LEFT JOINed, so a house with
        ' no payments, receipts or claims still appears, with ISNULL turning its missing sums into
        ' 0. Construction costs are credit plus cash payments only. Net expenses also add claim
        ' spending. Installment receipts are matched by building Pu_ID + '-' + Num_of_Pay as the
        ' receipt sale ID. bookings_home keeps MAX(CS_ID) as the single customer shown.
        ' Profit_Percent is profit over net income, and 0 when income is 0. For example, income
        ' 1,000,000 and expenses 750,000 give Profit 250,000 and 25.0.
        sql.AppendLine("
		WITH 
			pjAccess AS (
			SELECT pj.PJ_ID,PJ_Name,upj.Username,h.H_ID,h.H_Name,h.H_Detail,h.H_Status,h.H_Pic 
			FROM TB_Project pj
			INNER JOIN tb_User_Project upj ON pj.PJ_ID=upj.PJ_ID
			INNER JOIN TB_Home h ON pj.PJ_ID=h.PJ_ID
			WHERE upj.Username = '" & M_gn.CleanTextinput(userName_login) & "'  -- ✅ กรองที่ต้นทาง
		),
		--งบต้นทุน
            Total_cost AS (
                SELECT  
                    h.H_ID,
                    SUM(HS_P_Qty * HS_P_Price) AS Total_cost
                FROM tbl_home_budget hs
				INNER JOIN TB_Home h ON hs.H_ID=h.H_ID
                GROUP BY h.H_ID
            ),
			--รายจ่าย-ยอดจ่ายเครดิต
			Payment_credit AS (
			    SELECT  
                    h_id,
                    SUM(paid_amount) AS Paid_credit_amount
                FROM tbl_payment_item
                GROUP BY h_id
			),
			--รายจ่าย-ยอดจ่ายเงินสด
			Payment_cash AS (
			    SELECT  
                    h_id,
                    SUM(total_amount) AS Paid_cash_amount
                FROM tbl_cash_expense_header
                GROUP BY h_id
			),
			--รายจ่าย-จากการเคลม
			Claim_Expenses AS (
				select 
					cl.Home_ID,
					 SUM(cash.total_amount) AS Claim_Expenses
				from TB_Claim cl
				INNER JOIN tbl_cash_expense_header cash ON cl.CL_ID=cash.ref_number
				GROUP BY cl.Home_ID
			),
			--รายรับ-การจองบ้าน
			bookings_home AS (
				select 
					h.H_ID,
					MAX(cus.CS_ID) AS CS_ID,
					 SUM(tiv.Bil_Tax_PriceSNext_Vat) AS Total_bookings
				from TB_Reservation rs
				LEFT JOIN TB_Customer cus ON rs.Cus_ID=cus.CS_ID
				INNER JOIN TB_Home h ON rs.Home_ID=h.H_ID
				INNER JOIN tbl_receipt tiv ON rs.Re_ID=tiv.Bil_Tax_SaleID
				GROUP BY h.H_ID
			),
			--รายรับ-การทำสัญญาชื้อขาย
			Contract_Income AS (
				select 
					h.H_ID,
					 SUM(tiv.Bil_Tax_PriceSNext_Vat) AS Total_Contract
				from TB_Purchase_agreement pu
				INNER JOIN TB_Home h ON pu.Home_ID=h.H_ID
				INNER JOIN tbl_receipt tiv ON pu.pu_ID=tiv.Bil_Tax_SaleID
				GROUP BY h.H_ID
			),
			--รายรับ-ยอดรวมผ่อนชำระ
			Installment_Payment AS (
				SELECT 
				h.H_ID, 
				SUM(ISNULL(iv.Bil_Tax_PriceSNext_Vat, 0)) AS Total_Installment_Payment
			FROM TB_Purchase_agreement pu 
			INNER JOIN TB_Home h ON pu.Home_ID = h.H_ID 
			LEFT OUTER JOIN TB_Purchase_numofpay pun ON pu.Pu_ID = pun.Pu_ID 
			LEFT OUTER JOIN tbl_receipt iv ON pun.Pu_ID + '-' + pun.Num_of_Pay = iv.Bil_Tax_SaleID
			GROUP BY h.H_ID
			),
			--รายรับ-ยอดขายบ้าน
			Home_Sales_Closing AS (
				SELECT   
				 s.S_H_ID, 
				 SUM(s.S_Price_Sale) AS Sales_Closing
				FROM TB_Home_Sale s
				LEFT OUTER JOIN TB_Home h ON s.S_H_ID = h.H_ID
				WHERE (h.H_Status = 'ปิดการขาย')
				GROUP BY s.S_H_ID
			)

                SELECT 
					pja.PJ_ID,
					PJ_Name,
					pja.H_ID,
					pja.H_Name,
					pja.H_Detail,
					pja.H_Pic,
					pja.H_Status,
					bcus.CS_Name,
					bcus.CS_Phone,
					Username,
					--งบประมาณก่อสร้าง
                    ISNULL(tc.Total_cost,0) AS Construction_budget,

					--รายจ่าย-ค่าใช้จ่ายในงานก่อสร้าง
					ISNULL(cr.Paid_credit_amount,0) + ISNULL(cs.Paid_cash_amount,0) AS Total_Construction_costs,
					--รายจ่าย-เครดิต
					ISNULL(cr.Paid_credit_amount,0)AS Paid_credit_amount,
					--รายจ่าย-เงินสด
					ISNULL(cs.Paid_cash_amount,0)AS Paid_cash_amount,
					--รายจ่าย-งานเคลม
					ISNULL(cl.Claim_Expenses,0)AS Claim_Expenses,
					--รายรับ-ยอดจองบ้าน
					ISNULL(bh.Total_bookings,0)AS Total_bookings,
					--รายรับ-การทำสัญญาชื้อขาย
					ISNULL(cnt.Total_Contract,0)AS Total_Contract,
					--รายรับ-ยอดรวมผ่อนชำระ
					ISNULL(ilp.Total_Installment_Payment,0)AS Total_Installment_Payment,
					--รายรับ-ปิดการขายบ้าน
					ISNULL(hsc.Sales_Closing,0)AS Sales_Closing,
					--รวมรายรับสุทธิ
					(ISNULL(bh.Total_bookings,0)+
					ISNULL(cnt.Total_Contract,0)+
					ISNULL(ilp.Total_Installment_Payment,0)+
					ISNULL(hsc.Sales_Closing,0)
					)AS Total_net_income,
					--รวมรายจ่ายสุทธิ
					(ISNULL(cr.Paid_credit_amount,0) + 
					ISNULL(cs.Paid_cash_amount,0)+
					ISNULL(cl.Claim_Expenses,0)
					)AS Total_net_expenses,

					-- ผลกำไร (รายรับ - รายจ่าย)
					(
						(ISNULL(bh.Total_bookings,0) +
						ISNULL(cnt.Total_Contract,0) +
						ISNULL(ilp.Total_Installment_Payment,0) +
						ISNULL(hsc.Sales_Closing,0))
						-
						(ISNULL(cr.Paid_credit_amount,0) + 
						ISNULL(cs.Paid_cash_amount,0) +
						ISNULL(cl.Claim_Expenses,0))
					) AS Profit,

					-- เปอร์เซ็นต์ผลกำไร
					CASE 
						WHEN 
							(ISNULL(bh.Total_bookings,0) +
							ISNULL(cnt.Total_Contract,0) +
							ISNULL(ilp.Total_Installment_Payment,0) +
							ISNULL(hsc.Sales_Closing,0)) = 0 
						THEN 0
						ELSE 
							(
								(
									(ISNULL(bh.Total_bookings,0) +
									ISNULL(cnt.Total_Contract,0) +
									ISNULL(ilp.Total_Installment_Payment,0) +
									ISNULL(hsc.Sales_Closing,0))
									-
									(ISNULL(cr.Paid_credit_amount,0) + 
									ISNULL(cs.Paid_cash_amount,0) +
									ISNULL(cl.Claim_Expenses,0))
								) 
								* 100.0 
								/ 
								(ISNULL(bh.Total_bookings,0) +
								ISNULL(cnt.Total_Contract,0) +
								ISNULL(ilp.Total_Installment_Payment,0) +
								ISNULL(hsc.Sales_Closing,0))
							)
					END AS Profit_Percent

                FROM pjAccess pja 
                LEFT JOIN Total_cost tc ON pja.H_ID = tc.H_ID
				LEFT JOIN Payment_credit cr ON pja.H_ID = cr.h_id
				LEFT JOIN Payment_cash cs ON pja.H_ID = cs.h_id
				LEFT JOIN Home_Sales_Closing hsc ON pja.H_ID = hsc.S_H_ID
				LEFT JOIN Installment_Payment ilp ON pja.H_ID = ilp.H_ID
				LEFT JOIN Claim_Expenses cl ON pja.H_ID = cl.Home_ID
				LEFT JOIN bookings_home bh ON pja.H_ID = bh.H_ID
				LEFT JOIN TB_Customer bcus ON bh.CS_ID = bcus.CS_ID
	
			LEFT JOIN Contract_Income cnt ON pja.H_ID = cnt.H_ID
        ")

        ' The always-true condition lets each optional filter below be appended with a leading
        ' AND, whether or not earlier filters were added.
        sql.AppendLine("WHERE 1=1")

        ' An empty or blank ProjectID adds no condition, which is how the "all projects" choice
        ' lists every house the user can reach.
        If Not String.IsNullOrWhiteSpace(ProjectID) Then
            sql.AppendLine("AND pja.PJ_ID = '" & ProjectID.Replace("'", "''") & "'")
        End If
        If Not String.IsNullOrWhiteSpace(search_HomeName) Then
            sql.AppendLine("AND pja.H_Name Like '%" & M_gn.CleanTextinput(search_HomeName) & "%'")
        End If
        If Not String.IsNullOrWhiteSpace(search_HomeStatus) Then
            sql.AppendLine("AND pja.H_Status = '" & M_gn.CleanTextinput(search_HomeStatus) & "'")
        End If

        ' Sorting by house name fixes the row order, and Search_Data_To_Gridview numbers rows in
        ' that order.
        sql.AppendLine("ORDER BY pja.H_Name")

        Return sql.ToString()

    End Function
    Friend Sub Search_Data_To_Gridview()
        Cursor.Current = Cursors.WaitCursor
        ' Turns the no-filter combo text into empty strings, which GetHomeSummarySQL_datagridview
        ' reads as "no condition". Otherwise pj_id and status_home keep the values set by the last
        ' combo pick.
        If combo_PJ_Name.Text = "ทั้งหมด" Then pj_id = ""
        If combo_Status.Text = "ทั้งหมด" Then status_home = ""
        M_cd.Sql = GetHomeSummarySQL_datagridview(M_permiss.Login_username, pj_id, "", status_home)
        Dim tb As DataTable = M_cd.cmd_excutedatatable()
        Dim dblTotal4 As Double
        Dim dblTotal5 As Double
        Dim dblTotal6 As Double
        Dim dblTotal7 As Double
        Dim dblTotal8 As Double
        Dim dblTotal9 As Double
        Dim dblTotal10 As Double
        Dim dblTotal11 As Double
        Dim dblTotal12 As Double
        Dim dblTotal13 As Double
        Dim dblTotalPercent As Double
        Dim sFormat As String
        With DataGridView1
            ' Clearing first drops the previous result and its totals row, so the grid's row
            ' indexes line up with tb.Rows again.
            .Rows.Clear()
            For i As Integer = 0 To tb.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 30
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = tb.Rows(i)("PJ_Name").ToString
                .Rows(i).Cells(2).Value = tb.Rows(i)("H_ID").ToString
                .Rows(i).Cells(3).Value = tb.Rows(i)("H_Name").ToString
                ' Column 4 holds credit-plus-cash construction costs and column 5 the budget.
                ' DataGridView1_CellPainting reads these two cells back to draw the progress bar.
                .Rows(i).Cells(4).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Total_Construction_costs"), "#,##0.00")
                .Rows(i).Cells(5).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Construction_budget"), "#,##0.00")
                .Rows(i).Cells(6).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Claim_Expenses"), "#,##0.00")
                .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Total_net_expenses"), "#,##0.00")
                .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Total_bookings"), "#,##0.00")
                .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Total_Contract"), "#,##0.00")
                .Rows(i).Cells(10).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Total_Installment_Payment"), "#,##0.00")
                .Rows(i).Cells(11).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Sales_Closing"), "#,##0.00")
                .Rows(i).Cells(12).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Total_net_income"), "#,##0.00")
                .Rows(i).Cells(13).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Profit"), "#,##0.00")
                ' The percentage gets a " %" suffix as text. CDbl would fail on this cell, which
                ' is why the summing below stops at column 13.
                .Rows(i).Cells(14).Value = M_gn.SafeToDoubleString(tb.Rows(i)("Profit_Percent"), "#,##0.00") & " %"
                .Rows(i).Cells(15).Value = tb.Rows(i)("H_Status").ToString

                ' Across the loop, columns 4–6 end dark red, 7 red, 8–11 green, 12 blue and 13
                ' green. Cells 12 and 13 are rewritten on every pass, so their colours win over
                ' the range checks.
                For a As Integer = 0 To .Columns.Count - 1
                    If a >= 4 AndAlso a <= 6 Then
                        .Rows(i).Cells(a).Style.ForeColor = Color.DarkRed
                    End If
                    If a = 7 Then
                        .Rows(i).Cells(a).Style.ForeColor = Color.Red
                    End If
                    If a >= 8 AndAlso a <= 12 Then
                        .Rows(i).Cells(a).Style.ForeColor = Color.Green
                    End If
                    .Rows(i).Cells(12).Style.ForeColor = Color.Blue
                    .Rows(i).Cells(13).Style.ForeColor = Color.Green
                Next
            Next
        End With

        ' Totals are taken before the footer row is added, so they cover only the house rows.
        dblTotal4 = M_listview.Sum_Column_DataGridView(DataGridView1, 4)
        dblTotal5 = M_listview.Sum_Column_DataGridView(DataGridView1, 5)
        dblTotal6 = M_listview.Sum_Column_DataGridView(DataGridView1, 6)
        dblTotal7 = M_listview.Sum_Column_DataGridView(DataGridView1, 7)
        dblTotal8 = M_listview.Sum_Column_DataGridView(DataGridView1, 8)
        dblTotal9 = M_listview.Sum_Column_DataGridView(DataGridView1, 9)
        dblTotal10 = M_listview.Sum_Column_DataGridView(DataGridView1, 10)
        dblTotal11 = M_listview.Sum_Column_DataGridView(DataGridView1, 11)
        dblTotal12 = M_listview.Sum_Column_DataGridView(DataGridView1, 12)
        dblTotal13 = M_listview.Sum_Column_DataGridView(DataGridView1, 13)
        ' Builds the overall percentage from the column totals rather than averaging the row
        ' percentages. For example, profit 100 on income 1,000 plus a house with 0 on 0 gives 10%,
        ' not 5%. With zero total income the Double stays at its default 0.
        If dblTotal12 <> 0 Then dblTotalPercent = dblTotal13 * 100 / dblTotal12

        sFormat = "###,###,##0.00"
        With DataGridView1
            Dim R1 As Integer
            ' Rows.Count before Add is the index the new footer row will take.
            R1 = .Rows.Count
            .Rows.Add()
            .Rows(R1).Height = 25
            .Rows(R1).Cells(3).Value = "ยอดรวม"
            .Rows(R1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Rows(R1).Cells(4).Value = Format(dblTotal4, sFormat)
            .Rows(R1).Cells(5).Value = Format(dblTotal5, sFormat)
            .Rows(R1).Cells(6).Value = Format(dblTotal6, sFormat)
            .Rows(R1).Cells(7).Value = Format(dblTotal7, sFormat)
            .Rows(R1).Cells(8).Value = Format(dblTotal8, sFormat)
            .Rows(R1).Cells(9).Value = Format(dblTotal9, sFormat)
            .Rows(R1).Cells(10).Value = Format(dblTotal10, sFormat)
            .Rows(R1).Cells(11).Value = Format(dblTotal11, sFormat)
            .Rows(R1).Cells(12).Value = Format(dblTotal12, sFormat)
            .Rows(R1).Cells(13).Value = Format(dblTotal13, sFormat)
            ' Columns 0–2 and 15 are left empty on the totals row. The loop below still greys
            ' every cell.
            .Rows(R1).Cells(14).Value = Format(dblTotalPercent, sFormat) & " %"
            For a As Integer = 0 To .Columns.Count - 1
                .Rows(R1).Cells(a).Style.BackColor = Color.LightGray
                If a >= 4 AndAlso a <= 6 Then
                    .Rows(R1).Cells(a).Style.ForeColor = Color.DarkRed
                End If
                If a = 7 Then
                    .Rows(R1).Cells(a).Style.ForeColor = Color.Red
                End If
                If a >= 8 AndAlso a <= 12 Then
                    .Rows(R1).Cells(a).Style.ForeColor = Color.Green
                End If
                .Rows(R1).Cells(12).Style.ForeColor = Color.Blue
                .Rows(R1).Cells(13).Style.ForeColor = Color.Green
            Next
        End With
        LoadErrorShown = False
    End Sub
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            ' Header cells (row or column index -1) keep the grid's default painting.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return

            'Color Columns 4  เท่ากับ 100%        
            If e.ColumnIndex = 4 Then
                ' Marking the event handled stops the grid from drawing the cell itself, so only
                ' the bar drawn below shows.
                e.Handled = True
                ' Spending as a percentage of budget. For example, 85,000 spent against 100,000
                ' gives 85, which reaches the 80 threshold and switches the bar to red.
                Dim Total_Values As Double = (CDbl(DataGridView1.Rows(e.RowIndex).Cells(4).Value) * 100) / CDbl(DataGridView1.Rows(e.RowIndex).Cells(5).Value)
                ' Budget divided by itself, so this is 100 whenever the budget is non-zero.
                Dim valorRestante As Double = (CDbl(DataGridView1.Rows(e.RowIndex).Cells(5).Value) * 100) / CDbl(DataGridView1.Rows(e.RowIndex).Cells(5).Value)
                'Color por porcentajes
                Dim Color As Color = Color.OrangeRed
                If Total_Values >= 80 Then
                    Color = Color.Red
                End If
                ' Also runs for the grey totals row, comparing total spending with total budget.
                Bar.PintaDegradado(Color, e, CInt(Total_Values), CInt(valorRestante), Color.Orange)
            End If


        Catch ex As Exception
            ' Any failure reading or converting the two cells, such as an empty cell or a zero
            ' budget that cannot be turned into an Integer, falls back to a bar with value 0 out
            ' of 100.
            Dim Color As Color = Color.OrangeRed
            Bar.PintaDegradado(Color, e, 0, 100, Color.Orange)
        End Try

    End Sub

End Class
