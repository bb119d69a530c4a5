' Opens print previews and edit forms for bill documents kept in SQL Server. Seven functions each
' build one report query for a given id and hand it to a Telerik SqlDataSource on that document's
' report class. Each then fills the shop header from the first tb_Shop row and shows the shared
' frm_Repot_Print_Preview modally. Two more functions load a cash income or expense bill into its
' entry form for editing, and Fuc_getMy_bookid turns a bank-book display text back into its
' bookid. All of them share the Sql variable: it is set just before each cmd_ helper call, and
' those helpers take no query argument.
Imports ElvoVio._0._0.M_cd

''' <summary>
''' Builds the printable documents. Each one runs a report query, fills the company header from
''' tb_Shop and opens frm_Repot_Print_Preview as a modal dialog.
''' </summary>
Module M_bill_document

    ''' <summary>
    ''' Previews one MR document and returns mr_id unchanged once the dialog closes, because
    ''' ShowDialog blocks until then. The query uses inner joins for project, home and items, so the
    ''' report gets rows only when the header has at least one tbl_MR_item row and its project and
    ''' home both exist. Product is a left join, so an item whose product_id has no TB_Product row
    ''' still prints, with blank product fields.
    ''' </summary>
    Function Fuc_Print_Preview_bill_MR(mr_id As String)
        ' With binds to the form's default instance, so every preview in this module reuses the
        ' same form object and replaces its ReportSource on each call.
        With frm_Repot_Print_Preview
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Per item row, total_price is quantity × unit_price, total_service_cost is quantity ×
            ' unit_service_cost, and total_priceNext is their sum, each cast to DECIMAL(18,2). For
            ' example, quantity 3, unit_price 100 and unit_service_cost 20 give 300, 60 and 360.
            ' Header and project fields repeat on every item row. The three dates reach the report
            ' as text made by FORMAT with the 'TH' culture, not as date values.
            Sql = $"
            SELECT 
                FORMAT(m.mr_date,'dd MMM yy','TH') as mr_dateTH,  
                FORMAT(m.request_date,'dd MMM yy','TH') as request_dateTH,
				FORMAT(m.approved_date,'dd MMM yy','TH') as approved_dateTH,  
                pj.PJ_Name,
				pj.PJ_Add,
				pj.PJ_FM_Name,
				pj.PJ_FM_Phone,
				th.H_Name,
                m.mr_id,
				m.pj_id,
                m.h_id,  
				m.mr_remark,
				m.request_by,
				m.approved_by,
                m.mr_number,
				m.mr_status,
                d.quantity, 
                d.unit_price,
				d.unit_service_cost, 
				CAST(d.quantity * d.unit_price AS DECIMAL(18,2)) AS total_price,
				CAST(d.quantity * d.unit_service_cost AS DECIMAL(18,2)) AS total_service_cost,
				CAST((d.quantity * d.unit_price) + (d.quantity * d.unit_service_cost) AS DECIMAL(18,2)) AS total_priceNext,
                d.product_id,
                p.P_GrName,
                p.P_Name, 
                p.P_Unit  
            FROM tbl_MR_Header m  
                INNER JOIN tb_Project pj ON m.pj_id = pj.PJ_ID  
                INNER JOIN tb_Home th ON m.h_id = th.H_ID  
                INNER JOIN tbl_MR_item d ON m.mr_id = d.mr_id  
                LEFT JOIN TB_Product p ON d.product_id = p.P_ID Where m.mr_id='{Replace(mr_id, "'", "''")}'"
            Dim report As New Print_Preview_MR_bill
            ' At this point the SqlDataSource only carries a connection string and query text.
            ' Telerik runs the query when the report is processed after RefreshReport, not here.
            Dim sqlData As New Telerik.Reporting.SqlDataSource()
            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report, and any other
            ' value selects Cn_Report2. Only the report query follows this switch; the tb_Shop
            ' lookup below goes through cmd_excuteTeDataTable, which is given neither string.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlData.ConnectionString = M_cnreport.Cn_Report
                sqlData.SelectCommand = Sql
            Else
                sqlData.ConnectionString = M_cnreport.Cn_Report2
                sqlData.SelectCommand = Sql
            End If

            ' Reassigning Sql does not change the report query. SelectCommand already holds the
            ' earlier string, and .NET strings are immutable.
            Sql = $"select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' Only the first tb_Shop row is read, and at least one row is expected; with an empty
            ' table, Rows(0) throws before the dialog opens. ToString on a DBNull column gives an
            ' empty string, so a missing field leaves its text box blank.
            report.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            report.txt_shop_detail.Value = dt.Rows(0).Item("Shop_Detail").ToString
            report.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString
            report.txt_shop_add2.Value = dt.Rows(0).Item("Shop_Address2").ToString
            ' Phone and email share one text box, joined by a single space, so when both are empty
            ' the box holds just that space.
            report.txt_shop_phone_email.Value = dt.Rows(0).Item("Shop_Phone").ToString & " " & dt.Rows(0).Item("Shop_Email").ToString
            report.txt_shop_taxid.Value = dt.Rows(0).Item("Shop_Taxid").ToString
            ' The logo is optional. A DBNull Pic fails the cast to Byte(), and bytes that are not
            ' an image fail in FromStream. Either exception is swallowed, and PictureBox1 keeps
            ' whatever value the report already had.
            Try
                Dim myarry As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                Dim myimage As Image = Image.FromStream(New IO.MemoryStream(myarry))
                report.PictureBox1.Value = myimage
            Catch ex As Exception
            End Try

            'แถวที่เกี่ยวกับราคาซ่อน
            If HasPermission("chk_40") = False Then
                ' When HasPermission returns False for chk_40, the three panels named for prices
                ' are hidden. The query still returns the price columns; only their display
                ' changes.
                report.Panel_price_header.Visible = False
                report.Panel_price.Visible = False
                report.Panel_price_total.Visible = False
            End If

            ' The data source is attached after the header text boxes are set. RefreshReport then
            ' renders the report in the viewer.
            report.DataSource = sqlData
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return mr_id
    End Function

    ''' <summary>
    ''' Previews a PR document built from tbl_PO_Header and its items, and returns po_id after the
    ''' dialog closes. Every join here is a LEFT JOIN, so a header with no items still yields one
    ''' row whose ISNULL'd quantity, prices and discounts are 0.
    ''' </summary>
    Function Fuc_Print_Preview_bill_PR(po_id As String)
        With frm_Repot_Print_Preview
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' ItemDetail gives one row per item, with total_price_item = quantity × unit_price +
            ' quantity × unit_service_cost − item discount; for example, 2 × 500 + 2 × 50 − 100 =
            ' 1000. SummaryBill groups by po_id and sums total_price_item. It takes MAX of the
            ' header columns, which carry the same value on every row of one PO, and subtracts the
            ' header discount to get amount_after_discount. vat_percent falls back to 7 when it is
            ' NULL.
            Sql = $"
            WITH ItemDetail AS (
                SELECT
                    -- วันที่ในรูปแบบไทย
                    FORMAT(po.po_date, 'dd MMM yy', 'TH') AS po_dateTH,
                    FORMAT(po.delivery_date, 'dd MMM yy', 'TH') AS delivery_dateTH,
                    FORMAT(po.approved_date, 'dd MMM yy', 'TH') AS approved_dateTH,
                    -- รายละเอียดโครงการ
                    pj.PJ_ID,
                    pj.PJ_Name,
                    pj.PJ_Add,
                    pj.PJ_FM_Name,
                    pj.PJ_FM_Phone,
                    -- รายละเอียดบ้าน
                    h.H_ID,
                    h.H_Name,
                    -- ข้อมูล PO
                    po.po_id,
                    po.po_number,
                    po.po_emName,
                    po.po_supplier_id,
                    po.po_remark,
                    po.po_status,
                    po.approved_by,
                    po.quotaion_number,
                    po.type_payment,
                    -- ข้อมูลผู้ขาย
                    dl.DL_Name,
                    dl.DL_Phone,
                    dl.DL_ad1, dl.DL_ad2, dl.DL_ad3,
                    dl.DL_ad4, dl.DL_ad5, dl.DL_ad6, dl.DL_ad7,
                    dl.DL_Post_ID,
                    -- รายละเอียดสินค้า
                    i.product_id,
                    p.P_Bran,
                    p.P_Name,
                    p.P_Unit,
                    -- ราคาต่อหน่วยและจำนวน
                    ISNULL(i.quantity, 0) AS quantity,
                    ISNULL(i.unit_price, 0) AS unit_price,
                    ISNULL(i.unit_service_cost, 0) AS unit_service_cost,
                    ISNULL(i.discount_amount, 0) AS discount_amount_item,
                    -- คำนวณราคารวมสินค้าแต่ละประเภท
                    CAST(ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0) AS DECIMAL(18, 2)) AS total_price,
                    CAST(ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0) AS DECIMAL(18, 2)) AS total_service_cost,
                    -- รวมราคาสินค้า+บริการ หักส่วนลดรายการ
                    CAST(
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) +
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0)) -
                        ISNULL(i.discount_amount, 0)
                    AS DECIMAL(18, 2)) AS total_price_item,
                    -- ส่วนลดท้ายบิลและข้อมูล VAT
                    po.discount_amount AS discount_amount_header,
                    po.vat_type,
                    ISNULL(po.vat_percent, 7) AS vat_percent

                FROM tbl_PO_Header po
                LEFT JOIN tbl_PO_item i ON po.po_id = i.po_id
                LEFT JOIN TB_Product p ON i.product_id = p.P_ID
                LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
                LEFT JOIN TB_Project pj ON po.pj_id = pj.PJ_ID
                LEFT JOIN TB_Home h ON po.h_id = h.H_ID
                WHERE po.po_id = '{Replace(po_id, "'", "''")}'
            ),
            -- สรุปราคาทั้งหมดก่อนภาษีและส่วนลดท้ายบิล
            SummaryBill AS (
                SELECT
                    po_id,
                    -- ราคารวมก่อนหักส่วนลดท้ายบิล (รวมรายการสินค้า+บริการ - ส่วนลดรายการ)
                    SUM(total_price_item) AS total_before_discount,
                    -- ส่วนลดท้ายบิล
                    MAX(discount_amount_header) AS discount_amount_header,
                    -- ประเภทภาษีและเปอร์เซ็นต์
                    MAX(vat_type) AS vat_type,
                    MAX(vat_percent) AS vat_percent,
                    -- ราคาหลังหักส่วนลดท้ายบิล (ยังไม่รวม VAT)
                    SUM(total_price_item) - MAX(discount_amount_header) AS amount_after_discount
                FROM ItemDetail
                GROUP BY po_id
            ),

            -- สรุป VAT และยอดรวมสุทธิ
            VatSummary AS (
                SELECT *,
                    -- คำนวณภาษีมูลค่าเพิ่ม 7%
                    CASE 
                        WHEN vat_type = 0 THEN  -- ยังไม่รวม VAT
                            ROUND(amount_after_discount * vat_percent / 100.0, 2)
                        ELSE  -- รวม VAT แล้ว → แยก VAT ออก
                            ROUND(amount_after_discount - (amount_after_discount / (1 + vat_percent / 100.0)), 2)
                    END AS vat_amount,
                    -- ราคารวมสุทธิ (รวม VAT)
                    CASE 
                        WHEN vat_type = 0 THEN
                            ROUND(amount_after_discount * (1 + vat_percent / 100.0), 2)
                        ELSE
                            amount_after_discount
                    END AS grand_total
                FROM SummaryBill
            )
            -- แสดงรายการพร้อมรวมยอดท้ายบิล
            SELECT 
                id.*,
                -- รวมราคาก่อนส่วนลดท้ายบิล
                vs.total_before_discount,
                -- ส่วนลดท้ายบิล
                vs.discount_amount_header,
                -- ราคาหลังหักส่วนลด แต่ก่อน VAT
                vs.amount_after_discount AS amount_before_vat,
                -- VAT 7%
                vs.vat_amount,
                -- ราคารวมสุทธิหลัง VAT
                vs.grand_total
            FROM ItemDetail id
            CROSS APPLY VatSummary vs
            WHERE id.po_id = '{Replace(po_id, "'", "''")}';"

            Dim report As New Print_preview_PR_bill
            Dim sqlData As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlData.ConnectionString = M_cnreport.Cn_Report
                sqlData.SelectCommand = Sql
            Else
                sqlData.ConnectionString = M_cnreport.Cn_Report2
                sqlData.SelectCommand = Sql
            End If

            Sql = $"select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            report.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            report.txt_shop_detail.Value = dt.Rows(0).Item("Shop_Detail").ToString
            report.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString
            report.txt_shop_add2.Value = dt.Rows(0).Item("Shop_Address2").ToString
            report.txt_shop_phone_email.Value = dt.Rows(0).Item("Shop_Phone").ToString & " " & dt.Rows(0).Item("Shop_Email").ToString
            report.txt_shop_taxid.Value = dt.Rows(0).Item("Shop_Taxid").ToString
            Try
                Dim myarry As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                Dim myimage As Image = Image.FromStream(New IO.MemoryStream(myarry))
                report.PictureBox1.Value = myimage
            Catch ex As Exception
            End Try
            report.DataSource = sqlData
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return po_id
    End Function

    ''' <summary>
    ''' Runs the same query text as the PR function but binds it to Print_Preview_PO_bill, and
    ''' returns po_id after the dialog closes. ItemDetail and VatSummary are joined by CROSS APPLY.
    ''' VatSummary has one row for the single po_id, so each item row gains the same summary totals,
    ''' and the report sees them repeated on every row.
    ''' </summary>
    Function Fuc_Print_Preview_bill_PO(po_id As String)
        With frm_Repot_Print_Preview
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' vat_type 0 means amount_after_discount excludes VAT: VAT is added on top and rounded
            ' to 2 places, so 1000 at 7 gives vat_amount 70.00 and grand_total 1070.00. Any other
            ' vat_type treats the amount as already including VAT and splits it out: 1070 at 7
            ' gives 1070 − 1070 / 1.07 = 70.00, and grand_total stays 1070. The 100.0 literal
            ' keeps the percentage division in decimals.
            Sql = $"
            WITH ItemDetail AS (
                SELECT
                    -- วันที่ในรูปแบบไทย
                    FORMAT(po.po_date, 'dd MMM yy', 'TH') AS po_dateTH,
                    FORMAT(po.delivery_date, 'dd MMM yy', 'TH') AS delivery_dateTH,
                    FORMAT(po.approved_date, 'dd MMM yy', 'TH') AS approved_dateTH,
                    -- รายละเอียดโครงการ
                    pj.PJ_ID,
                    pj.PJ_Name,
                    pj.PJ_Add,
                    pj.PJ_FM_Name,
                    pj.PJ_FM_Phone,
                    -- รายละเอียดบ้าน
                    h.H_ID,
                    h.H_Name,
                    -- ข้อมูล PO
                    po.po_id,
                    po.po_number,
                    po.po_emName,
                    po.po_supplier_id,
                    po.po_remark,
                    po.po_status,
                    po.approved_by,
                    po.quotaion_number,
                    po.type_payment,
                    -- ข้อมูลผู้ขาย
                    dl.DL_Name,
                    dl.DL_Phone,
                    dl.DL_ad1, dl.DL_ad2, dl.DL_ad3,
                    dl.DL_ad4, dl.DL_ad5, dl.DL_ad6, dl.DL_ad7,
                    dl.DL_Post_ID,
                    -- รายละเอียดสินค้า
                    i.product_id,
                    p.P_Bran,
                    p.P_Name,
                    p.P_Unit,
                    -- ราคาต่อหน่วยและจำนวน
                    ISNULL(i.quantity, 0) AS quantity,
                    ISNULL(i.unit_price, 0) AS unit_price,
                    ISNULL(i.unit_service_cost, 0) AS unit_service_cost,
                    ISNULL(i.discount_amount, 0) AS discount_amount_item,
                    -- คำนวณราคารวมสินค้าแต่ละประเภท
                    CAST(ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0) AS DECIMAL(18, 2)) AS total_price,
                    CAST(ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0) AS DECIMAL(18, 2)) AS total_service_cost,
                    -- รวมราคาสินค้า+บริการ หักส่วนลดรายการ
                    CAST(
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) +
                        (ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0)) -
                        ISNULL(i.discount_amount, 0)
                    AS DECIMAL(18, 2)) AS total_price_item,
                    -- ส่วนลดท้ายบิลและข้อมูล VAT
                    po.discount_amount AS discount_amount_header,
                    po.vat_type,
                    ISNULL(po.vat_percent, 7) AS vat_percent

                FROM tbl_PO_Header po
                LEFT JOIN tbl_PO_item i ON po.po_id = i.po_id
                LEFT JOIN TB_Product p ON i.product_id = p.P_ID
                LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
                LEFT JOIN TB_Project pj ON po.pj_id = pj.PJ_ID
                LEFT JOIN TB_Home h ON po.h_id = h.H_ID
                WHERE po.po_id = '{Replace(po_id, "'", "''")}'
            ),
            -- สรุปราคาทั้งหมดก่อนภาษีและส่วนลดท้ายบิล
            SummaryBill AS (
                SELECT
                    po_id,
                    -- ราคารวมก่อนหักส่วนลดท้ายบิล (รวมรายการสินค้า+บริการ - ส่วนลดรายการ)
                    SUM(total_price_item) AS total_before_discount,
                    -- ส่วนลดท้ายบิล
                    MAX(discount_amount_header) AS discount_amount_header,
                    -- ประเภทภาษีและเปอร์เซ็นต์
                    MAX(vat_type) AS vat_type,
                    MAX(vat_percent) AS vat_percent,
                    -- ราคาหลังหักส่วนลดท้ายบิล (ยังไม่รวม VAT)
                    SUM(total_price_item) - MAX(discount_amount_header) AS amount_after_discount
                FROM ItemDetail
                GROUP BY po_id
            ),

            -- สรุป VAT และยอดรวมสุทธิ
            VatSummary AS (
                SELECT *,
                    -- คำนวณภาษีมูลค่าเพิ่ม 7%
                    CASE 
                        WHEN vat_type = 0 THEN  -- ยังไม่รวม VAT
                            ROUND(amount_after_discount * vat_percent / 100.0, 2)
                        ELSE  -- รวม VAT แล้ว → แยก VAT ออก
                            ROUND(amount_after_discount - (amount_after_discount / (1 + vat_percent / 100.0)), 2)
                    END AS vat_amount,
                    -- ราคารวมสุทธิ (รวม VAT)
                    CASE 
                        WHEN vat_type = 0 THEN
                            ROUND(amount_after_discount * (1 + vat_percent / 100.0), 2)
                        ELSE
                            amount_after_discount
                    END AS grand_total
                FROM SummaryBill
            )
            -- แสดงรายการพร้อมรวมยอดท้ายบิล
            SELECT 
                id.*,
                -- รวมราคาก่อนส่วนลดท้ายบิล
                vs.total_before_discount,
                -- ส่วนลดท้ายบิล
                vs.discount_amount_header,
                -- ราคาหลังหักส่วนลด แต่ก่อน VAT
                vs.amount_after_discount AS amount_before_vat,
                -- VAT 7%
                vs.vat_amount,
                -- ราคารวมสุทธิหลัง VAT
                vs.grand_total
            FROM ItemDetail id
            CROSS APPLY VatSummary vs
            WHERE id.po_id = '{Replace(po_id, "'", "''")}';"

            Dim report As New Print_Preview_PO_bill
            Dim sqlData As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlData.ConnectionString = M_cnreport.Cn_Report
                sqlData.SelectCommand = Sql
            Else
                sqlData.ConnectionString = M_cnreport.Cn_Report2
                sqlData.SelectCommand = Sql
            End If

            Sql = $"select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            report.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            report.txt_shop_detail.Value = dt.Rows(0).Item("Shop_Detail").ToString
            report.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString
            report.txt_shop_add2.Value = dt.Rows(0).Item("Shop_Address2").ToString
            report.txt_shop_phone_email.Value = dt.Rows(0).Item("Shop_Phone").ToString & " " & dt.Rows(0).Item("Shop_Email").ToString
            report.txt_shop_taxid.Value = dt.Rows(0).Item("Shop_Taxid").ToString
            Try
                Dim myarry As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                Dim myimage As Image = Image.FromStream(New IO.MemoryStream(myarry))
                report.PictureBox1.Value = myimage
            Catch ex As Exception
            End Try
            report.DataSource = sqlData
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return po_id
    End Function

    ''' <summary>
    ''' Previews an AP invoice and returns invoice_id after the dialog closes. The summary figures
    ''' are not recomputed from item prices. BillItemTotal sums the stored total_price_grand column
    ''' of tbl_invoice_item_ap, while vat_amount and grand_total come straight from the header's
    ''' vat_amount and total_amount columns.
    ''' </summary>
    Function Fuc_Print_Preview_bill_invoice_AP(invoice_id As String)

        With frm_Repot_Print_Preview
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Per item, before_discount is quantity × unit_price + quantity × unit_service_cost,
            ' and total_price_item subtracts discount_item from it. amount_before_vat is
            ' total_price_after_item minus the header discount_amount, with NULL read as 0; items
            ' totalling 5000 with a discount of 200 give 4800. BillItemTotal is grouped over the
            ' whole item table and then left-joined, so an invoice with no items gets NULL there
            ' and 0 after ISNULL.
            Sql = $"
              WITH 
                 BillItemTotal AS ( 
	                SELECT 
		                invoice_id,
		                SUM(total_price_grand) AS total_price_after_item
	                    FROM tbl_invoice_item_ap
	                    GROUP BY invoice_id
                    )
	                SELECT 
		                 FORMAT(iv.invoice_date, 'dd MMM yy', 'TH') AS invoice_dateTH,
		                 pj.PJ_Name,
						 pj.PJ_Add,
						pj.PJ_FM_Name,
						pj.PJ_FM_Phone,
		                 h.H_Name,
                        iv.invoice_id,
		                iv.po_id,
                        po.po_number,
		                iv.invoice_number,
		                 iv.invoice_date,
		                 iv.created_by,
		                 iv.supplier_id,
		                 iv.remark,
		                 iv.created_at,
					     iv.invoice_no,
						FORMAT(iv.due_date, 'dd MMM yy', 'TH') AS due_dateTH,
						iv.amount_due,
		                dl.DL_Name,
		                 dl.DL_Phone,
					    dl.DL_ad1,
							dl.DL_ad2,
							dl.DL_ad3,
							dl.DL_ad4,
							dl.DL_ad5,
							dl.DL_ad6,
							dl.DL_ad7,
							dl.DL_Post_ID,
							i.product_id,
							p.P_Name,
							p.P_Unit,
		                    ISNULL(i.quantity, 0) AS quantity,
		                    CAST(ISNULL(i.unit_price, 0) AS DECIMAL(18,2)) AS unit_price,
		                    CAST(ISNULL(i.unit_service_cost, 0) AS DECIMAL(18,2)) AS unit_service_cost,
							CAST((ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0)) AS DECIMAL(18,2)) AS total_price,
							CAST((ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0)) AS DECIMAL(18,2)) AS total_service_cost,
		                    CAST((ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0) + ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0)) AS DECIMAL(18,2)) AS before_discount,
		                    CAST(ISNULL(i.discount_amount, 0) AS DECIMAL(18,2)) AS discount_item,
		                    CAST(
			                    ((ISNULL(i.quantity, 0) * ISNULL(i.unit_price, 0) + ISNULL(i.quantity, 0) * ISNULL(i.unit_service_cost, 0) - 
			                    ISNULL(i.discount_amount, 0)))
		                    AS DECIMAL(18,2)) AS total_price_item,
							--ส่วนท้ายบิล
							itotal.total_price_after_item,
							iv.discount_amount,
					     CAST((ISNULL(itotal.total_price_after_item, 0) - ISNULL(iv.discount_amount, 0)) AS DECIMAL(18,2)) AS amount_before_vat,
		                 iv.vat_type,
		                 iv.vat_percent,
		                 iv.vat_amount,
		                 iv.total_amount AS grand_total,
						 pm.payment_number,
                         pm.payment_status,
						 CASE 
							WHEN pm.payment_number IS NOT NULL AND pm.payment_status = N'ชำระแล้ว' THEN N'ชำระแล้ว'
							ELSE N'ยังไม่ชำระ'
						END AS payment_status_text
	                FROM tbl_invoice_Header_ap iv
	                LEFT JOIN TB_Dealer dl ON iv.supplier_id = dl.DL_ID
	                LEFT JOIN tbl_invoice_item_ap i ON iv.invoice_id = i.invoice_id
				    LEFT JOIN TB_Product p ON i.product_id=p.P_ID
	                LEFT JOIN TB_Project pj ON iv.pj_id = pj.PJ_ID
	                LEFT JOIN TB_Home h ON iv.h_id = h.H_ID
				    LEFT JOIN tbl_PO_Header po ON iv.po_id=po.po_id
				    LEFT JOIN BillItemTotal itotal ON iv.invoice_id=itotal.invoice_id
					OUTER APPLY (
						SELECT TOP 1 ph.payment_number, ph.payment_status
						FROM tbl_payment_item pmi
						INNER JOIN tbl_payment_header ph ON pmi.payment_id = ph.payment_id
						WHERE pmi.invoice_id = iv.invoice_id
						ORDER BY CASE WHEN ph.payment_status = N'ชำระแล้ว' THEN 0 ELSE 1 END, ph.payment_id DESC
					) pm
            WHERE iv.invoice_id = '{Replace(invoice_id, "'", "''")}';"

            ' One payment is taken per invoice, a paid one first, so each item row shows once
            ' however many payment lines are linked to the invoice. payment_status_text shows the
            ' paid text only when a payment exists and its status holds exactly that text.
            ' Otherwise it shows the unpaid text.
            Dim report As New Print_Preview_invoice_AP_bill
            Dim sqlData As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlData.ConnectionString = M_cnreport.Cn_Report
                sqlData.SelectCommand = Sql
            Else
                sqlData.ConnectionString = M_cnreport.Cn_Report2
                sqlData.SelectCommand = Sql
            End If


            Sql = $"select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            report.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            report.txt_shop_detail.Value = dt.Rows(0).Item("Shop_Detail").ToString
            report.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString
            report.txt_shop_add2.Value = dt.Rows(0).Item("Shop_Address2").ToString
            report.txt_shop_phone_email.Value = dt.Rows(0).Item("Shop_Phone").ToString & " " & dt.Rows(0).Item("Shop_Email").ToString
            report.txt_shop_taxid.Value = dt.Rows(0).Item("Shop_Taxid").ToString
            Try
                Dim myarry As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                Dim myimage As Image = Image.FromStream(New IO.MemoryStream(myarry))
                report.PictureBox1.Value = myimage
            Catch ex As Exception
            End Try
            report.DataSource = sqlData
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return invoice_id
    End Function

    ''' <summary>
    ''' Previews one payment voucher and returns payment_id after the dialog closes. The query
    ''' yields one row per tbl_payment_item line, with header, supplier and invoice fields repeated
    ''' on each. A payment with no lines still gives one row, with the item and invoice columns
    ''' NULL. Dates here use 'dd MMM yyyy' with the 'th-TH' culture, a four-digit year, where most
    ''' other documents print two.
    ''' </summary>
    Function Fuc_Print_Preview_bill_payment(payment_id As String)
        With frm_Repot_Print_Preview
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Sql = $"
              SELECT 
						pm.payment_id,
						pm.payment_number,
						FORMAT(pm.payment_date, 'dd MMM yyyy', 'th-TH') AS payment_dateTH,
						dl.DL_Name,
						dl.DL_Phone,
						dl.DL_ad1,dl.DL_ad2,
						dl.DL_ad3,dl.DL_ad4,
						dl.DL_ad5,dl.DL_ad6,
						dl.DL_ad7,dl.DL_Post_ID,
						pm.payment_method,
						pm.bank_name,
						pm.book_name,
						pm.book_number,
						pm.payment_ref,
						pm.remark,
						pm.created_by,
						pm.payment_status,
						pm.total_amount,
                        i.paid_amount,
						(i.remark)AS detail_remark,
						iv.invoice_number,
						iv.invoice_no,
						FORMAT(iv.invoice_date, 'dd MMM yyyy', 'th-TH') AS invoice_dateTH,
						FORMAT(iv.due_date, 'dd MMM yyyy', 'th-TH') AS due_dateTH
	                    FROM tbl_payment_header pm
	                    LEFT JOIN TB_Dealer dl ON pm.supplier_id = dl.DL_ID
						LEFT JOIN tbl_payment_item i ON pm.payment_id=i.payment_id
						LEFT JOIN tbl_invoice_Header_ap iv ON i.invoice_id=iv.invoice_id
            WHERE pm.payment_id = '{Replace(payment_id, "'", "''")}';"

            Dim report As New Print_Preview_payment_bill
            Dim sqlData As New Telerik.Reporting.SqlDataSource()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlData.ConnectionString = M_cnreport.Cn_Report
                sqlData.SelectCommand = Sql
            Else
                sqlData.ConnectionString = M_cnreport.Cn_Report2
                sqlData.SelectCommand = Sql
            End If

            Sql = $"select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            report.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            report.txt_shop_detail.Value = dt.Rows(0).Item("Shop_Detail").ToString
            report.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString
            report.txt_shop_add2.Value = dt.Rows(0).Item("Shop_Address2").ToString
            report.txt_shop_phone_email.Value = dt.Rows(0).Item("Shop_Phone").ToString & " " & dt.Rows(0).Item("Shop_Email").ToString
            report.txt_shop_taxid.Value = dt.Rows(0).Item("Shop_Taxid").ToString
            Try
                Dim myarry As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                Dim myimage As Image = Image.FromStream(New IO.MemoryStream(myarry))
                report.PictureBox1.Value = myimage
            Catch ex As Exception
            End Try
            report.DataSource = sqlData
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return payment_id
    End Function

    ''' <summary>
    ''' Previews a cash income bill, one row per tbl_cash_income_detail line with the header fields
    ''' repeated, and returns income_id after the dialog closes.
    ''' </summary>
    Function Fuc_Print_Preview_cash_income(income_id As String)
        With frm_Repot_Print_Preview
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Most columns are unqualified, so each must exist in only one of the two joined
            ' tables, or SQL Server rejects the query as ambiguous. A header with no detail lines
            ' still returns one row, with description and any detail-only columns NULL.
            Sql = $"
            SELECT 
	            ch.income_id, 
	            income_number, 
	            FORMAT(income_date, 'dd MMM yy', 'th-TH') AS income_dateTH,
	            cd.description,
	            amount, 
	            remark, 
	            created_by, 
	            created_at, 
	            updated_at
            FROM tbl_cash_income_header ch
            LEFT JOIN tbl_cash_income_detail cd ON ch.income_id=cd.income_id
            WHERE ch.income_id = '{Replace(income_id, "'", "''")}';"

            Dim report As New Print_Preview_cash_income_bill
            Dim sqlData As New Telerik.Reporting.SqlDataSource()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlData.ConnectionString = M_cnreport.Cn_Report
                sqlData.SelectCommand = Sql
            Else
                sqlData.ConnectionString = M_cnreport.Cn_Report2
                sqlData.SelectCommand = Sql
            End If

            Sql = $"select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            report.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            report.txt_shop_detail.Value = dt.Rows(0).Item("Shop_Detail").ToString
            report.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString
            report.txt_shop_add2.Value = dt.Rows(0).Item("Shop_Address2").ToString
            report.txt_shop_phone_email.Value = dt.Rows(0).Item("Shop_Phone").ToString & " " & dt.Rows(0).Item("Shop_Email").ToString
            report.txt_shop_taxid.Value = dt.Rows(0).Item("Shop_Taxid").ToString
            Try
                Dim myarry As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                Dim myimage As Image = Image.FromStream(New IO.MemoryStream(myarry))
                report.PictureBox1.Value = myimage
            Catch ex As Exception
            End Try
            report.DataSource = sqlData
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return income_id
    End Function

    ''' <summary>
    ''' Previews a cash expense bill with supplier, project and home details, and returns expense_id
    ''' after the dialog closes.
    ''' </summary>
    Function Fuc_Print_Preview_cash_expense(expense_id As String)
        With frm_Repot_Print_Preview
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Every join is a LEFT JOIN, so the header still prints when its supplier, project,
            ' home or details are missing; their columns come back NULL. total_price is quantity ×
            ' unit_price without ISNULL, so 4 × 25.50 gives 102.00, but a NULL in either factor
            ' gives a NULL total.
            Sql = $"
             SELECT 
	            h.expense_id,
	            expense_number, 
	            FORMAT(expense_date,'dd MMM yy','TH')AS expense_dateTH, 
	            supplier_id,
				dl.DL_Name,
				dl.DL_Phone,
				dl.DL_ad1,dl.DL_ad2,
				dl.DL_ad3,dl.DL_ad4,
				dl.DL_ad5,dl.DL_ad6,
				dl.DL_ad7,dl.DL_Post_ID,
	            h.pj_id, h.h_id, 
	            pj.PJ_Name,pj.PJ_Add,
				th.H_Name,th.H_Detail,
				pj.PJ_FM_Name,pj.PJ_FM_Phone,
	            remark, 
	            created_by, 
	            created_at, 
	            updated_at,
	            d.description,
	            d.unit,
	            d.quantity,
	            d.unit_price,
				(d.quantity * d.unit_price)AS total_price
            FROM  tbl_cash_expense_header h
            LEFT JOIN tbl_cash_expense_detail d ON h.expense_id=d.expense_id
            LEFT JOIN TB_Project pj ON h.pj_id=pj.PJ_ID
            LEFT JOIN TB_Home th ON h.h_id=th.H_ID
			LEFT JOIN TB_Dealer dl ON h.supplier_id = dl.DL_ID
            WHERE h.expense_id = '{Replace(expense_id, "'", "''")}';"

            Dim report As New Print_Preview_cash_expense_bill
            Dim sqlData As New Telerik.Reporting.SqlDataSource()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlData.ConnectionString = M_cnreport.Cn_Report
                sqlData.SelectCommand = Sql
            Else
                sqlData.ConnectionString = M_cnreport.Cn_Report2
                sqlData.SelectCommand = Sql
            End If

            Sql = $"select * from tb_Shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            report.txt_shop_name.Value = dt.Rows(0).Item("Shop_Name").ToString
            report.txt_shop_detail.Value = dt.Rows(0).Item("Shop_Detail").ToString
            report.txt_shop_add.Value = dt.Rows(0).Item("Shop_Address").ToString
            report.txt_shop_add2.Value = dt.Rows(0).Item("Shop_Address2").ToString
            report.txt_shop_phone_email.Value = dt.Rows(0).Item("Shop_Phone").ToString & " " & dt.Rows(0).Item("Shop_Email").ToString
            report.txt_shop_taxid.Value = dt.Rows(0).Item("Shop_Taxid").ToString
            Try
                Dim myarry As Byte() = CType(dt.Rows(0).Item("Pic"), Byte())
                Dim myimage As Image = Image.FromStream(New IO.MemoryStream(myarry))
                report.PictureBox1.Value = myimage
            Catch ex As Exception
            End Try
            report.DataSource = sqlData
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
        Return expense_id
    End Function

    ''' <summary>
    ''' Loads an existing cash income bill into frm_cash_income_create for editing, and returns
    ''' income_id after the form closes. An id that is Nothing or empty shows a warning without
    ''' querying; a whitespace-only id passes this check and is still queried.
    ''' </summary>
    Function Fuc_openEdit_income_bill(income_id As String)
        If Not String.IsNullOrEmpty(income_id) Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            With frm_cash_income_create
                ' Unlike the preview query, income_date is returned as a raw date so it can be fed
                ' to the date picker.
                Sql = $"
                SELECT 
	                ch.income_id, 
	                income_number, 
	                income_date,
	                cd.description,
	                amount, 
	                remark, 
	                created_by, 
	                created_at, 
	                updated_at
                FROM tbl_cash_income_header ch
                LEFT JOIN tbl_cash_income_detail cd ON ch.income_id=cd.income_id
                Where ch.income_id='{Replace(income_id, "'", "''")}'"

                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' Header values are read from row 0, since the join repeats them on every row; the
                ' grid loop below then uses all rows.
                If dt.Rows.Count > 0 Then
                    .header_id = dt.Rows(0).Item("income_id").ToString

                    .Txt_bill_Number.Text = dt.Rows(0).Item("income_number").ToString
                    ' DateTimePicker.Value is a Date, so the text from ToString is converted back
                    ' implicitly, and that conversion follows the current culture.
                    .DateTimePicker1.Value = dt.Rows(0).Item("income_date").ToString
                    .Txt_Remark.Text = dt.Rows(0).Item("remark").ToString

                    ' The user combo is filled from tb_User_Account, and then Login_Fullname is
                    ' appended as an extra item. Text is set twice, first to the login name and
                    ' then to the stored created_by, so the stored creator is what shows.
                    ' Login_Fullname remains only as a choice in the list.
                    Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
                    cmd_excuteComboBoxAndListBox(.Combo_create_by)
                    .Combo_create_by.Items.Add(Login_Fullname)
                    .Combo_create_by.Text = Login_Fullname
                    .Combo_create_by.Text = dt.Rows(0).Item("created_by").ToString
                    With .DataGridView1
                        ' Clearing first keeps rows from an earlier opening of the same form
                        ' object out of the grid. Each row gets a running number from 1 in column
                        ' 2, the description in column 3, and the amount passed through
                        ' SafeToDoubleString with #,##0.00 in column 4. Columns 0 and 1 are left
                        ' unset. A bill with no detail lines still yields one grid row, with an
                        ' empty description.
                        .Rows.Clear()
                        For i = 0 To dt.Rows.Count - 1
                            .Rows.Add()
                            .Rows(i).Height = 30
                            .Rows(i).Cells(2).Value = i + 1
                            .Rows(i).Cells(3).Value = dt.Rows(i).Item("description").ToString
                            .Rows(i).Cells(4).Value = SafeToDoubleString(dt.Rows(i).Item("amount"), "#,##0.00")
                        Next
                    End With
                    ' Disabling Txt_bill_Number keeps the bill number fixed while editing. The
                    ' save button is then relabelled and turned red, and CalculateTotal is called
                    ' only once every loaded row is in the grid.
                    .Txt_bill_Number.Enabled = False
                    .CalculateTotal()
                    .btn_Save.Text = "แก้ไขข้อมูล"
                    .btn_Save.ForeColor = Color.Red
                    .ShowDialog()
                Else
                    ' This warning covers an id that finds no row; the outer Else gives a
                    ' different warning when no id is passed at all.
                    msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
                End If ' ปิด If dt.Rows.Count > 0 Then
            End With
        Else
            msg_confirm("ไม่พบข้อมูลใบสั่งซื้อนี้ !", "แจ้งเตือน")
        End If
        Return income_id
    End Function

    ''' <summary>
    ''' Loads an existing cash expense bill into frm_cash_expense_create for editing and returns
    ''' expense_id after the form closes. It follows the same steps as the income loader, plus
    ''' supplier, project, home and bank-book fields.
    ''' </summary>
    Function Fuc_openEdit_expense_bill(expense_id As String)
        If Not String.IsNullOrEmpty(expense_id) Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            With frm_cash_expense_create
                ' Mybook_name is built as Book_Name + ' ' + Book_Loca. This is the same text the
                ' bank-book combo items use and the key Fuc_getMy_bookid matches on, so the stored
                ' book can be found again by its combo text.
                Sql = $"
                SELECT 
                 h.expense_id,
                 expense_number, 
                 expense_date, 
                 supplier_id, 
                 h.pj_id, h.h_id, 
                 pj.PJ_Name,th.H_Name,th.H_Detail,
                 remark, 
                 created_by, 
                 created_at, 
                 updated_at,
                 d.description,
                 d.unit,
                 d.quantity,
                 d.unit_price,
                (bk.Book_Name+' '+bk.Book_Loca)as Mybook_name
                FROM  tbl_cash_expense_header h
                LEFT JOIN tbl_cash_expense_detail d ON h.expense_id=d.expense_id
                LEFT JOIN TB_Project pj ON h.pj_id=pj.PJ_ID
                LEFT JOIN TB_Home th ON h.h_id=th.H_ID
                LEFT JOIN TB_Book_Bank bk ON h.mybook_id=bk.bookid
                Where h.expense_id='{Replace(expense_id, "'", "''")}'"

                Dim dt As DataTable = cmd_excuteTeDataTable()

                If dt.Rows.Count > 0 Then
                    .header_id = dt.Rows(0).Item("expense_id").ToString

                    .Txt_bill_Number.Text = dt.Rows(0).Item("expense_number").ToString
                    .DateTimePicker1.Value = dt.Rows(0).Item("expense_date").ToString
                    .txt_suplier_id.Text = dt.Rows(0).Item("supplier_id").ToString
                    .txt_pj_id.Text = dt.Rows(0).Item("pj_id").ToString
                    ' h_id goes into a form field rather than a text box; only the combined
                    ' project and home text is shown to the user.
                    .h_id = dt.Rows(0).Item("h_id").ToString
                    ' Project, home name and home detail are shown as one string; for example,
                    ' project A, home B and detail C give A (B C). A bill with no project or home
                    ' shows just the spaces and parentheses.
                    .Txt_PjName_hName.Text = dt.Rows(0).Item("PJ_Name").ToString & " (" &
                                        dt.Rows(0).Item("H_Name").ToString & " " & dt.Rows(0).Item("H_Detail").ToString & ")"
                    .Txt_Remark.Text = dt.Rows(0).Item("remark").ToString

                    Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
                    cmd_excuteComboBoxAndListBox(.Combo_create_by)
                    .Combo_create_by.Items.Add(Login_Fullname)
                    .Combo_create_by.Text = Login_Fullname
                    .Combo_create_by.Text = dt.Rows(0).Item("created_by").ToString

                    ' Show_supplierAdd runs only after txt_suplier_id already holds the stored
                    ' supplier id.
                    .Show_supplierAdd()

                    ' Only books whose Book_Status equals the text in this query and whose
                    ' Activate5 is '1' are listed. Distinct drops repeated combined names, so two
                    ' books with the same name and location appear once.
                    Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                        from TB_Book_Bank 
                        Where Book_Status='เปิดใช้' AND Activate5='1' 
                        Order by Book_Name ASC"
                    cmd_excuteComboBoxAndListBox(.Combo_MybookName)
                    .Combo_MybookName.Text = dt.Rows(0).Item("Mybook_name").ToString

                    With .DataGridView1
                        .Rows.Clear()
                        ' Grid columns here are: 2, a running number from 1; 3, description; 4,
                        ' unit; 5, quantity as raw text; 6, unit price through SafeToDoubleString
                        ' with #,##0.00.
                        For i = 0 To dt.Rows.Count - 1
                            .Rows.Add()
                            .Rows(i).Height = 30
                            .Rows(i).Cells(2).Value = i + 1
                            .Rows(i).Cells(3).Value = dt.Rows(i).Item("description").ToString
                            .Rows(i).Cells(4).Value = dt.Rows(i).Item("unit").ToString
                            .Rows(i).Cells(5).Value = dt.Rows(i).Item("quantity").ToString
                            .Rows(i).Cells(6).Value = SafeToDoubleString(dt.Rows(i).Item("unit_price"), "#,##0.00")
                        Next
                    End With
                    .Txt_bill_Number.Enabled = False
                    .CalculateTotal()
                    .btn_Save.Text = "แก้ไขข้อมูล"
                    .btn_Save.ForeColor = Color.Red

                    .ShowDialog()
                Else
                    msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
                End If ' ปิด If dt.Rows.Count > 0 Then
            End With
        Else
            ' Reached only when expense_id is Nothing or empty, before any query runs.
            msg_confirm("ไม่พบข้อมูลใบสั่งซื้อนี้ !", "แจ้งเตือน")
        End If
        Return expense_id
    End Function

    ''' <summary>
    ''' Turns a bank-book display text back into its bookid by matching Book_Name + ' ' + Book_Loca
    ''' exactly, the same concatenation used to fill Combo_MybookName. It returns an empty string
    ''' when bookName is Nothing, empty or whitespace, or when nothing matches. If several books
    ''' share the same combined text, the first returned row is used, and with no ORDER BY which row
    ''' that is is not fixed.
    ''' </summary>
    Function Fuc_getMy_bookid(ByVal bookName As String) As String

        Dim myBookid As String = ""

        If Not String.IsNullOrWhiteSpace(bookName) Then
            ' Single quotes in bookName are doubled so the text stays inside the SQL literal; for
            ' example, ab'c is sent as ab''c.
            Sql = "SELECT bookid FROM TB_Book_Bank WHERE (Book_Name + ' ' + Book_Loca) = '" & Replace(bookName, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            If dt.Rows.Count > 0 Then
                myBookid = dt.Rows(0).Item("bookid").ToString()
            End If
        End If

        Return myBookid
    End Function

End Module
