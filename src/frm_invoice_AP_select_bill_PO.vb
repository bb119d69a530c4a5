''' <summary>
''' Lists credit-payment purchase orders within a date range, filtered by project, home, approval
''' status and a dealer search text, and lets the user pick one to start an accounts-payable
''' invoice. Load fills each filter combo with its values plus the sentinel "ทั้งหมด" (all), sets
''' the current month as the range and runs Search_Data_To_DataGridView1, which every filter handler
''' reruns. Search stores each PO's id in its row's Tag as a Tuple(Of String) and swaps the column
''' 11 cell for a read-only text cell on rows that are pending approval or already invoiced. A click
''' on a remaining button cell in the "เลือก" column reads the Tag into po_id, copies that PO's
''' header and items into frm_invoice_AP_create_bill, runs that form's recalculations and closes
''' this one.
''' </summary>
Public Class frm_invoice_AP_select_bill_PO
    ''' <summary>
    ''' Id of the PO behind the last clicked button cell; it is set only in CellClick from the row
    ''' Tag and quoted into both lookup queries there.
    ''' </summary>
    Dim po_id As String
    Private Sub frm_invoice_AP_select_bill_PO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        ' "ทั้งหมด" is the sentinel that makes Search skip the po_status condition; the other two
        ' entries are compared literally against po_status.
        combo_Status.Items.Clear()
        combo_Status.Items.Add("รออนุมัติ")
        combo_Status.Items.Add("อนุมัติ")
        combo_Status.Items.Add("ทั้งหมด")
        combo_Status.Text = "ทั้งหมด"

        'ชื่อโครงการ
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' "ทั้งหมด" is added after the query fills the list, so it sits last, and setting Text to
        ' it leaves the project filter off on first search.
        M_cd.cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        'ดึงผู้จำหน่าย
        M_cd.Sql = "select DL_Name from TB_Dealer Order by DL_Name ASC"
        ' Search uses this text as a LIKE substring over dealer name, phone and PO number, so
        ' typed text filters as well as picked names.
        M_cd.cmd_excuteComboBoxAndListBox(combo_dealer_Name)
        combo_dealer_Name.Items.Add("ทั้งหมด")
        combo_dealer_Name.Text = "ทั้งหมด"

        ' Both pickers later pass through M_gn.GetdateStart in Search to build the BETWEEN bounds.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'ขึ้นบรรทัดใหม่อัตโนมัติ
            ' Search writes cells by fixed indexes 0 to 11, so the designer column order must keep
            ' these indexes in step.
            .Columns.Item(0).Width = 50
            .Columns.Item(5).Width = 300
            .Columns.Item(6).Width = 60
        End With

        ' Must run before the first search so combo_H_Home holds "ทั้งหมด" and the home condition
        ' is skipped.
        get_combo_homeName()

        Call Search_Data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Visibility of the project and home columns is applied inside Search, so toggling reruns the
    ''' whole query.
    ''' </summary>
    Private Sub CheckEdit_ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_ex_colum.CheckedChanged
        Call Search_Data_To_DataGridView1()
    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' The Focused check limits reloads to user selections; changes made in code, as in Load or
        ' get_combo_homeName, do not fire a query.
        If combo_PJ_Name.Focused Then
            ' The home list is rebuilt and reset to "ทั้งหมด" before searching, so a home from the
            ' previous project never stays in the filter.
            get_combo_homeName()
            Call Search_Data_To_DataGridView1()
        End If
    End Sub
    Private Sub Txt_H_Home_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.Focused Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub Txt_Status1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Focused Then
            Call Search_Data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_dealer_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_dealer_Name.SelectedIndexChanged
        If combo_dealer_Name.Focused Then
            Search_Data_To_DataGridView1()
        End If
    End Sub
    ''' <summary>
    ''' With a specific project, lists that project's homes by joining on the project name; with
    ''' "ทั้งหมด" the home combo holds only the sentinel.
    ''' </summary>
    Private Sub get_combo_homeName()
        If combo_PJ_Name.Text <> "ทั้งหมด" Then
            M_cd.Sql = "SELECT TH.H_Name FROM TB_Home TH inner join tb_Project TPJ ON TH.PJ_ID=TPJ.PJ_ID Where TPJ.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'"
            M_cd.cmd_excuteComboBoxAndListBox(combo_H_Home)
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        Else
            combo_H_Home.Items.Clear()
            combo_H_Home.Items.Add("ทั้งหมด")
            combo_H_Home.Text = "ทั้งหมด"
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data_To_DataGridView1()
    End Sub

    Friend Sub Search_Data_To_DataGridView1()

        Try
            Dim dt As DataTable
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                ' Columns 2 and 3 hold the project and home names; they are filled every time,
                ' only shown when the box is checked.
                If CheckEdit_ex_colum.Checked = True Then
                    .Columns.Item(2).Visible = True
                    .Columns.Item(3).Visible = True
                Else
                    .Columns.Item(2).Visible = False
                    .Columns.Item(3).Visible = False
                End If

                ' Base filter kept on every search: PO date inside the picker range and payment
                ' type "เครดิต" (credit) only.
                Dim condition As String = "po_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND type_payment='เครดิต'"

                'เงื่อนไขโครงการ
                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    ' Doubling quotes keeps a name such as O'Neil a literal: it becomes 'O''Neil'
                    ' in the SQL.
                    condition += " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                End If

                'เงื่อนไขบ้าน
                If combo_H_Home.Text <> "ทั้งหมด" Then
                    condition += " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
                End If

                'เงื่อนไขสถานะ
                If combo_Status.Text <> "ทั้งหมด" Then
                    condition += " AND po_status = '" & combo_Status.Text.Replace("'", "''") & "'"
                End If

                'เงื่อนไขผู้จำหน่าย
                If combo_dealer_Name.Text <> "" AndAlso combo_dealer_Name.Text <> "ทั้งหมด" Then
                    Dim searchText As String = combo_dealer_Name.Text.Replace("'", "''")
                    condition += " AND (DL_Name LIKE '%" & searchText & "%' OR DL_Phone LIKE '%" & searchText & "%' OR po_number LIKE '%" & searchText & "%')"
                End If


                ' The CTE sums items per PO so the joins give one row per PO. For price 1000,
                ' service 200, item discounts 50 and header discount 100, total_before_discount is
                ' 1200, total_discount 150 and amount_after_discount 1050; grand_total is the
                ' stored po.total_amount, not recomputed here. Rows are ordered by po_number.
                M_cd.Sql = $"
                WITH 
                    BillItemTotal AS ( 
	                    SELECT 
		                    po_id,
		                    SUM(quantity) AS total_Qty,
		                    SUM(quantity * unit_price) AS total_price,
		                    SUM(quantity * unit_service_cost) AS total_priceS,
							SUM(discount_amount) AS discount_item
	                    FROM tbl_PO_item
	                    GROUP BY po_id
                    )

	                    SELECT 
		                    FORMAT(po.po_date, 'dd MMM yy', 'TH') AS po_dateTH,
		                    pj.PJ_Name,
		                    h.H_Name,
		                    po.po_id,
		                    po.po_number,
		                    po.po_date,
		                    po.po_emName,
		                    po.po_supplier_id,
		                    po.po_remark,
		                    po.po_status,
		                    po.approved_by,
		                    po.approved_date,
		                    po.po_created_at,
		                    dl.DL_Name,
		                    dl.DL_Phone,
		                    ISNULL(i.total_Qty, 0) AS total_Qty,
		                    CAST(ISNULL(i.total_price, 0) AS DECIMAL(18,2)) AS total_price,
		                    CAST(ISNULL(i.total_priceS, 0) AS DECIMAL(18,2)) AS total_priceS,
							-- รวมราคาก่อนส่วนลด
							CAST(
							(ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0))
							AS DECIMAL(18,2)) AS total_before_discount,
							--ส่วนลด
							CAST(ISNULL(i.discount_item, 0) AS DECIMAL(18,2)) AS discount_item,
							CAST(ISNULL(po.discount_amount, 0) AS DECIMAL(18,2)) AS discount_header,
							-- รวมส่วนลดรายการและท้ายบิล
							CAST(
							ISNULL(i.discount_item, 0) + ISNULL(po.discount_amount, 0) 
							AS DECIMAL(18,2)) AS total_discount,
							-- ราคาหลังหักส่วนลด แต่ก่อน VAT
		                    CAST(
							(ISNULL(i.total_price, 0) + ISNULL(i.total_priceS, 0) - 
							(ISNULL(i.discount_item, 0) + ISNULL(po.discount_amount, 0)))
							AS DECIMAL(18,2)) AS amount_after_discount,
							-- VAT
							po.vat_type,
							po.vat_percent,
							po.vat_amount,
							-- ราคารวมสุทธิหลัง VAT
							(po.total_amount) AS grand_total,
							iv.invoice_number
	                    FROM tbl_PO_Header po
	                    LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
	                    LEFT JOIN BillItemTotal i ON po.po_id = i.po_id
	                    LEFT JOIN TB_Project pj ON po.pj_id = pj.PJ_ID
	                    LEFT JOIN TB_Home h ON po.h_id = h.H_ID
						LEFT JOIN tbl_invoice_Header_ap iv ON po.po_id=iv.po_id
                        WHERE {condition}
                        ORDER BY po_number
                "

                ' Grid rows are cleared and refilled by index, so grid row i always matches
                ' DataTable row i.
                dt = M_cd.cmd_excuteTeDataTable
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Dim btn_Results As New DataGridViewTextBoxCell
                        .Rows.Add()
                        .Rows(i).Height = 35
                        ' CellClick casts this Tag back with DirectCast to Tuple(Of String), so
                        ' the Tag type must stay the same.
                        .Rows(i).Tag = Tuple.Create(Of String)(
                            dt.Rows(i)("po_id").ToString()
                        )

                        ' Column 0 is a 1-based running number, not a database id.
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = dt.Rows(i)("po_dateTH").ToString()
                        .Rows(i).Cells(2).Value = dt.Rows(i)("PJ_Name").ToString()
                        .Rows(i).Cells(3).Value = dt.Rows(i)("H_Name").ToString()
                        .Rows(i).Cells(4).Value = dt.Rows(i)("po_number").ToString()
                        .Rows(i).Cells(5).Value = dt.Rows(i)("DL_Name").ToString()
                        ' CDbl is applied without a null check; ISNULL in the query turns a PO
                        ' with no items into quantity 0.
                        .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("total_Qty")).ToString("#,##0")
                        .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(dt.Rows(i)("amount_after_discount"), "#,##0.00")
                        .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(dt.Rows(i)("vat_amount"), "#,##0.00")
                        .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(i)("grand_total"), "#,##0.00")
                        .Rows(i).Cells(10).Value = dt.Rows(i)("invoice_number").ToString()

                        .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(10).Style.ForeColor = Color.Blue

                        ' A PO still "รออนุมัติ" (pending approval), or one whose joined
                        ' invoice_number is non-empty, is greyed out and made unselectable.
                        If dt.Rows(i)("po_status").ToString() = "รออนุมัติ" _
                        OrElse Not String.IsNullOrEmpty(Convert.ToString(dt.Rows(i)("invoice_number"))) Then

                            For col As Integer = 0 To .Columns.Count - 1
                                .Rows(i).Cells(col).Style.ForeColor = Color.Gray
                            Next
                            ' Column 11 gets a plain text cell; CellClick only acts on
                            ' DataGridViewButtonCell, so this is what blocks selection. The
                            ' RemoveAt drops a trailing cell when the row ends up with more cells
                            ' than the grid has columns.
                            Dim cellIndex As Integer = 11
                            Dim buttonCellTextBoxCell As New DataGridViewTextBoxCell()
                            .Rows(i).Cells(cellIndex) = buttonCellTextBoxCell : If .Rows(i).Cells.Count > .Rows(i).DataGridView.ColumnCount Then .Rows(i).Cells.RemoveAt(cellIndex + 1)

                            ' ใส่ข้อความและปรับรูปแบบ
                            .Rows(i).Cells(cellIndex).Value = "ไม่สามารถเลือกได้"
                            .Rows(i).Cells(cellIndex).Style.ForeColor = Color.Gray
                            .Rows(i).Cells(cellIndex).Style.Font = New Font(.DefaultCellStyle.Font, FontStyle.Italic) ' << ตัวเอียง

                            ' ทำให้กดไม่ได้
                            .Rows(i).Cells(cellIndex).ReadOnly = True

                        End If
                    Next

                End If

            End With

        Catch ex As Exception
            ' Any failure while querying or filling shows the message with ex.Message; rows added
            ' before the failure stay in the grid.
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' Runs after the Try block, so the wait cursor is reset on success and on failure.
        Cursor.Current = Cursors.Default
        Exit Sub
    End Sub

    ''' <summary>
    ''' Only this handler sends a PO to the invoice form; everything depends on the clicked cell
    ''' type, the row Tag and the column header text.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        With DataGridView1
            ' Clicks on column headers or the row header give index -1 and are ignored.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

            Dim row = .Rows(e.RowIndex)
            Dim colHeader = .Columns(e.ColumnIndex).HeaderText

            ' Rows whose column 11 was swapped for a text cell stop here, so pending or invoiced
            ' POs cannot be picked.
            If TypeOf .Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewButtonCell Then
                If row.Tag IsNot Nothing Then
                    Dim keyData = DirectCast(row.Tag, Tuple(Of String))

                    ' po_id is updated before the header check, so a button cell in any column
                    ' changes it.
                    po_id = keyData.Item1

                    ' Matching is on the header text "เลือก", so renaming that header disables
                    ' selection.
                    If colHeader = "เลือก" Then

                        If Not String.IsNullOrEmpty(po_id) Then
                            Cursor.Current = Cursors.WaitCursor
                            ' Writes go to the default instance of frm_invoice_AP_create_bill, the
                            ' same instance used wherever that form is referenced by its class
                            ' name.
                            With frm_invoice_AP_create_bill

                                'ดึงข้อมูลส่วนหัว
                                M_cd.Sql = $"
                                    SELECT  
                                        po.po_id,
                                        po.po_number,
                                        po.po_date,
                                        po.po_emName,
                                        po.pj_id,
                                        po.h_id,
                                        approved_by,
                                        approved_date,
                                        po.po_supplier_id,
                                        po.po_remark,
                                        po.po_status,
                                        po.po_created_at,
                                        po.discount_amount,
                                        dl.DL_Name,
                                        dl.DL_Phone
                                    FROM tbl_PO_Header po
                                    LEFT JOIN TB_Dealer dl ON po.po_supplier_id = dl.DL_ID
                                    Where po.po_id='{po_id.Replace("'", "''")}'"
                                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                                If dt.Rows.Count > 0 Then
                                    ' Header ids are assigned before ShowName_project_home and
                                    ' calculate_date_due are called on the target form.
                                    .pj_id = dt.Rows(0)("pj_id").ToString()
                                    .h_id = dt.Rows(0)("h_id").ToString()
                                    .supplier_id = dt.Rows(0)("po_supplier_id").ToString()
                                    .ref_po_id = dt.Rows(0)("po_id").ToString()
                                    .txt_ref_po_number.Text = dt.Rows(0)("po_number").ToString()
                                    ' A null discount_amount becomes an empty string through
                                    ' ToString.
                                    .txt_discountAmount.Text = dt.Rows(0)("discount_amount").ToString()
                                    .ShowName_project_home()
                                    .calculate_date_due()


                                    'ดึงข้อมูลรายการ
                                    M_cd.Sql = $"
                                         SELECT 
										     po_item_id,
                                             po.po_number,
                                             material_id, 
                                             po.po_id, 
                                             product_id,
                                             quantity, 
                                             unit_price,
                                             unit_service_cost,
										     i.discount_amount,
										     p.P_Name,
                                             p.P_Unit
                                         FROM tbl_PO_Header po
                                            INNER JOIN tbl_PO_item i ON po.po_id=i.po_id
                                         LEFT JOIN TB_Product p ON i.product_id = p.P_ID
                                         Where po.po_id='{po_id.Replace("'", "''")}'"

                                    ' The item query inner-joins tbl_PO_item, so a PO without
                                    ' items returns no rows and the invoice grid stays empty; the
                                    ' product left join leaves the name and unit blank when no
                                    ' product matches.
                                    Dim dt_item As DataTable = M_cd.cmd_excuteTeDataTable
                                    With .DataGridView1_insert_invoice
                                        .Rows.Clear()
                                        If dt_item.Rows.Count > 0 Then
                                            For i As Integer = 0 To dt_item.Rows.Count - 1

                                                .Rows.Add()
                                                .Rows(i).Height = 28

                                                ' Column 0 keeps po_item_id so each invoice line
                                                ' stays linked to its source PO item; column 1 is a
                                                ' 1-based line number.
                                                .Rows(i).Cells(0).Value = dt_item.Rows(i)("po_item_id").ToString()

                                                .Rows(i).Cells(1).Value = i + 1
                                                .Rows(i).Cells(2).Value = dt_item.Rows(i)("product_id").ToString()
                                                .Rows(i).Cells(3).Value = dt_item.Rows(i)("P_Name").ToString()
                                                .Rows(i).Cells(4).Value = dt_item.Rows(i)("P_Unit").ToString()
                                                .Rows(i).Cells(5).Value = CDbl(dt_item.Rows(i)("quantity")).ToString("#,##0")
                                                .Rows(i).Cells(6).Value = M_gn.SafeToDoubleString(dt_item.Rows(i)("unit_price"), "#,##0.00")
                                                .Rows(i).Cells(7).Value = M_gn.SafeToDoubleString(dt_item.Rows(i)("unit_service_cost"), "#,##0.00")
                                                .Rows(i).Cells(8).Value = M_gn.SafeToDoubleString(dt_item.Rows(i)("discount_amount"), "#,##0.00")
                                            Next

                                        End If
                                    End With
                                    ' Totals are recalculated only after every item row is
                                    ' written; this form closes only on this found path.
                                    .CalculateTotal()
                                    Me.Close()
                                Else
                                    ' When the PO header is not found the message is shown and
                                    ' this form stays open for another choice.
                                    M_cd.msg_confirm("ไม่พบข้อมูลนี้ !", "แจ้งเตือน")
                                End If

                            End With
                        End If

                    End If
                End If

            End If

        End With

    End Sub

End Class
