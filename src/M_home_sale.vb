''' <summary>
''' Builds T-SQL text for sales dashboards, one query summarising each project and one summarising
''' each house of a project, limited to what a login user is linked to in tb_User_Project. Both
''' share one shape: a pjAccess CTE picks the visible rows, separate CTEs pre-aggregate each income
''' and expense source per key, and LEFT JOINs bring them back with ISNULL turning missing sums into
''' 0. The final SELECT derives income, expenses, profit and profit percent from those sums. The
''' functions only return strings; the caller executes them.
''' </summary>
Module M_home_sale
    ''' <summary>
    ''' Returns one row per project the user can access whose name contains search_projectName; the
    ''' default empty term yields LIKE '%%', which keeps every project with a non-null name.
    ''' </summary>
    Function GetProjectSummarySQL(userName_login As String, Optional search_projectName As String = "") As String
        Dim sql As New Text.StringBuilder

        ' Each CTE groups by PJ_ID before joining, so joining several one-to-many tables does not
        ' multiply sums. Land cost is MAX(PJ_Money2) per project. Installment receipts are matched
        ' by Pu_ID + '-' + Num_of_Pay, and closed sales count only houses whose status is
        ' 'ปิดการขาย'. Income is bookings + contract + installments + closed sales, and expenses
        ' are credit + cash + claims, while Total_Construction_costs leaves claims out.
        ' Profit_Percent is profit * 100.0 / income, forced to 0 when income is 0: income 1000 and
        ' expenses 800 give profit 200 and 20.0.
        sql.AppendLine("
		WITH 
			pjAccess AS (
			SELECT 
				FORMAT(pj.PJ_Date_Start,'dd MMM yyyy','TH')AS PJ_Date_StartTH,
				FORMAT(pj.PJ_Date_End,'dd MMM yyyy','TH')AS PJ_Date_EndTH,
				pj.PJ_ID,
				PJ_Name,
				upj.Username 
			FROM TB_Project pj
			INNER JOIN tb_User_Project upj ON pj.PJ_ID=upj.PJ_ID
			WHERE upj.Username = '" & CleanTextinput(userName_login) & "'
		),
		--ค่าที่ดิน
		  Land_cost AS (
			SELECT pj_ID, Max(PJ_Money2)AS Land_cost 
			FROM TB_Project GROUP BY pj_ID
            ),
		--งบต้นทุน
            Total_cost AS (
                SELECT  
                    h.PJ_ID,
                    SUM(HS_P_Qty * HS_P_Price) AS Total_cost
                FROM tbl_home_budget hs
				INNER JOIN TB_Home h ON hs.H_ID=h.H_ID
                GROUP BY h.PJ_ID
            ),
			--รายจ่าย-ยอดจ่ายเครดิต
			Payment_credit AS (
			    SELECT  
                    pj_id,
                    SUM(paid_amount) AS Paid_credit_amount
                FROM tbl_payment_item
                GROUP BY pj_id
			),
			--รายจ่าย-ยอดจ่ายเงินสด
			Payment_cash AS (
			    SELECT  
                    pj_id,
                    SUM(total_amount) AS Paid_cash_amount
                FROM tbl_cash_expense_header
                GROUP BY pj_id
			),
			--รายจ่าย-จากการเคลม
			Claim_Expenses AS (
				select 
					cl.PJ_ID,
					 SUM(cash.total_amount) AS Claim_Expenses
				from TB_Claim cl
				INNER JOIN tbl_cash_expense_header cash ON cl.CL_ID=cash.ref_number
				GROUP BY cl.PJ_ID
			),
			--รายรับ-การจองบ้าน
			bookings_home AS (
				select 
					h.PJ_ID,
					 SUM(tiv.Bil_Tax_PriceSNext_Vat) AS Total_bookings
				from TB_Reservation rs
				INNER JOIN TB_Home h ON rs.Home_ID=h.H_ID
				INNER JOIN tbl_receipt tiv ON rs.Re_ID=tiv.Bil_Tax_SaleID
				GROUP BY h.PJ_ID
			),
			--รายรับ-การทำสัญญาชื้อขาย
			Contract_Income AS (
				select 
					h.PJ_ID,
					 SUM(tiv.Bil_Tax_PriceSNext_Vat) AS Total_Contract
				from TB_Purchase_agreement pu
				INNER JOIN TB_Home h ON pu.Home_ID=h.H_ID
				INNER JOIN tbl_receipt tiv ON pu.pu_ID=tiv.Bil_Tax_SaleID
				GROUP BY h.PJ_ID
			),
			--รายรับ-ยอดรวมผ่อนชำระ
			Installment_Payment AS (
				SELECT 
				h.PJ_ID, 
				SUM(ISNULL(iv.Bil_Tax_PriceSNext_Vat, 0)) AS Total_Installment_Payment
			FROM TB_Purchase_agreement pu 
			INNER JOIN TB_Home h ON pu.Home_ID = h.H_ID 
			LEFT OUTER JOIN TB_Purchase_numofpay pun ON pu.Pu_ID = pun.Pu_ID 
			LEFT OUTER JOIN tbl_receipt iv ON pun.Pu_ID + '-' + pun.Num_of_Pay = iv.Bil_Tax_SaleID
			GROUP BY h.PJ_ID
			),
			--รายรับ-ยอดขายบ้าน
			Home_Sales_Closing AS (
				SELECT   
				 s.S_PJ_ID, 
				 SUM(s.S_Price_Sale) AS Sales_Closing
				FROM TB_Home_Sale s
				LEFT OUTER JOIN TB_Home h ON s.S_H_ID = h.H_ID
				WHERE (h.H_Status = 'ปิดการขาย')
				GROUP BY s.S_PJ_ID
			)

                SELECT 
					PJ_Date_StartTH,
					PJ_Date_EndTH,
					pja.PJ_ID,
					PJ_Name,
					Username,
					--ต้นทุนที่ดิน
					ISNULL(lc.Land_cost,0) AS Land_cost,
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
				LEFT JOIN Land_cost lc ON pja.PJ_ID=lc.PJ_ID
                LEFT JOIN Total_cost tc ON pja.PJ_ID = tc.PJ_ID
				LEFT JOIN Payment_credit cr ON pja.PJ_ID = cr.PJ_ID
				LEFT JOIN Payment_cash cs ON pja.PJ_ID = cs.PJ_ID
				LEFT JOIN Home_Sales_Closing hsc ON pja.PJ_ID = hsc.S_PJ_ID
				LEFT JOIN Installment_Payment ilp ON pja.PJ_ID = ilp.PJ_ID
				LEFT JOIN Claim_Expenses cl ON pja.PJ_ID = cl.PJ_ID
				LEFT JOIN bookings_home bh ON pja.PJ_ID = bh.PJ_ID
				LEFT JOIN Contract_Income cnt ON pja.PJ_ID = cnt.PJ_ID
				WHERE PJ_Name Like '%" & CleanTextinput(search_projectName) & "%' 
				Order by PJ_Name ASC")

        ' AppendLine adds a trailing newline, which the returned SQL text tolerates.
        Return sql.ToString()
    End Function
    ''' <summary>
    ''' Returns one row per house in the given project, limited to projects the user can access.
    ''' Because pjAccess joins TB_Home directly, houses with no budget, payments or receipts still
    ''' appear with zeros. ProjectID has its quotes doubled, while the user name and both filters go
    ''' through CleanTextinput. The home price shown comes from pja.H_Price_Sale; the copy carried
    ''' in Total_cost is not selected.
    ''' </summary>
    Function GetHomeSummarySQL(userName_login As String, ProjectID As String, Optional search_HomeName As String = "", Optional search_HomeStatus As String = "") As String
        ' Unlike the project query, this text is built in pieces, because the WHERE clause depends
        ' on which optional filters are given.
        Dim sql As New Text.StringBuilder

        ' The same sums as the project query, grouped by house id instead. Claims are keyed by
        ' TB_Claim.Home_ID and closed sales by S_H_ID. bookings_home keeps MAX(CS_ID) per house,
        ' so with several reservations only the customer with the highest id supplies CS_Name and
        ' CS_Phone through the bcus join. The literal stops after the last LEFT JOIN with no
        ' WHERE, so the lines appended next complete the statement; the WHERE must be appended
        ' before any AND line, and AppendLine's newlines keep the clauses apart.
        sql.AppendLine("
		WITH 
			pjAccess AS (
			SELECT 
				upj.Username,pj.PJ_ID,PJ_Name,
				h.H_ID,h.H_Name,h.H_Detail,h.H_Status,
				h.H_Pic,h.H_Price_Sale
			FROM TB_Project pj
			INNER JOIN tb_User_Project upj ON pj.PJ_ID=upj.PJ_ID
			INNER JOIN TB_Home h ON pj.PJ_ID=h.PJ_ID
			WHERE upj.Username = '" & CleanTextinput(userName_login) & "'  --กรองที่ต้นทาง
		),
		--งบต้นทุน
            Total_cost AS (
                SELECT  
                    h.H_ID,
					Max(h.H_Price_Sale)AS H_Price_Sale,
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
					--ราคาตัวบ้าน
                    ISNULL(pja.H_Price_Sale,0) AS Home_price_sale,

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

        '--------------- ส่วน Filter WHERE ต่าง ๆ -------------------------------------
        sql.AppendLine("WHERE pja.PJ_ID = '" & Replace(ProjectID, "'", "''") & "'")

        ' A blank or whitespace-only name adds no filter; otherwise the surrounding % makes it a
        ' contains match on the house name.
        If Not String.IsNullOrWhiteSpace(search_HomeName) Then
            sql.AppendLine("AND pja.H_Name Like '%" & CleanTextinput(search_HomeName) & "%'")
        End If

        ' The status filter is an exact match, e.g. 'ปิดการขาย' keeps only houses marked as sold.
        If Not String.IsNullOrWhiteSpace(search_HomeStatus) Then
            sql.AppendLine("AND pja.H_Status = '" & CleanTextinput(search_HomeStatus) & "'")
        End If

        ' ORDER BY has to come after every filter line, so it is appended last.
        sql.AppendLine("ORDER BY pja.H_Name")
        Return sql.ToString()
    End Function

End Module
