' Lists the products budgeted for one home (the H_ID in Lbl_H_ID) and lets the user pick
' quantities to request. Get_datagridview rebuilds the grid from one query that compares budgeted
' and already-requested quantities. Load, a category change, the search box and its button all
' reload the grid through Get_datagridview. The user ticks column 11 and types a quantity in
' column 10. Save checks each ticked quantity against the balance in column 9, copies the rows
' into frm_MR_Create_bill's grid, recalculates that form's totals and closes this form.
Imports DevExpress.Pdf
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports ThaiNationalIDCard
Public Class frm_MR_Select_prd

    Private Sub frm_Product_Select_PR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' ComboBox Cate Product
        Sql = "SELECT DISTINCT TOP(200) P_GrName FROM TB_Product ORDER BY P_GrName"
        ' Sql is set just before this call, which takes no arguments, so the statement order
        ' matters; the combo gets up to 200 distinct group names, then the extra "ทั้งหมด" entry,
        ' which Get_datagridview treats as no category filter.
        Call cmd_excuteComboBoxAndListBox(ComboCategory_prd)
        ComboCategory_prd.Items.Add("ทั้งหมด")
        ComboCategory_prd.Text = "ทั้งหมด"

        ' datagridview Design
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True


            ' These indexes assume the designer columns: 0 sequence, 1 group, 2 product ID, 3
            ' name, 4 unit, 5 and 6 prices, 7 budgeted, 8 requested, 9 balance, 10 quantity to
            ' request, 11 checkbox.
            .Columns(0).Width = 50
            .Columns(1).Visible = False
            .Columns(2).Width = 70
            .Columns(3).Width = 300
            .Columns(11).Width = 80

            ' Columns 0–4 are always read-only, and the two price columns are hidden for users
            ' without the "chk_40" permission, so 7 onward stay editable.
            For i As Integer = 0 To .Columns.Count - 1
                If i <= 4 Then .Columns(i).ReadOnly = True

                If Not M_permiss.HasPermission("chk_40") Then
                    If i >= 5 AndAlso i <= 6 Then
                        .Columns(i).Visible = False
                    End If
                End If

            Next
        End With
        Call Get_datagridview()

    End Sub

    ''' <summary>
    ''' Prepares the shared frm_Product_ad instance for a new product (status text, zero cost price,
    ''' editable ID, generated ID, reset combos, save caption) before showing it modally.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_adPrd.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Product_ad
            .Txt_Prd_ON_OFF.Text = "เปิดใช้งาน"
            .Txt_Prd_Price_Cos.Text = "0.00"
            .Txt_Prd_Price_Cos.Enabled = True
            .Txt_Prd_ID.Enabled = True

            Call .genarate_ID_Auto()
            Call .Reset_Combobox()
            With .btn_Save
                .Text = "บันทึกข้อมูล"
                .ForeColor = Color.Blue
            End With

            .ShowDialog()
        End With
    End Sub

    Private Sub ComboCategory_prd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCategory_prd.SelectedIndexChanged
        ' datasource
        Get_datagridview()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' The reload does not run on each key-up directly; it is passed to StartDelayedAction
        ' under a fixed key with a 1500 ms delay.
        StartDelayedAction("frm_Product_Select_PR_SearchControl1", 1500, Sub()
                                                                             Call Get_datagridview()
                                                                         End Sub)
    End Sub

    Private Sub SearchControl2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Get_datagridview()

    End Sub

    Friend Sub Get_datagridview()

        Cursor.Current = Cursors.WaitCursor

        ' Single quotes are doubled because the text is pasted into a SQL string literal, as are
        ' the home ID and category below.
        Dim strSerch As String = CleanTextinput(SearchControl1.Text).Replace("'", "''")

        '  datasource
        Dim whereCondition As String = "H_ID='" & Lbl_H_ID.Text.Replace("'", "''") &
            "'AND (P_Name LIKE '%" & strSerch & "%' OR HS_P_ID LIKE '%" & strSerch & "%')"


        ' ฟิเตอร์ ComboBox หมวดหมู่วัสดุ
        Dim categoryPRD As String = ""
        ' An empty category or the "ทั้งหมด" entry leaves categoryPRD empty, so the WHERE clause
        ' filters only by home and search text.
        If Not String.IsNullOrEmpty(ComboCategory_prd.Text) AndAlso ComboCategory_prd.Text <> "ทั้งหมด" Then
            categoryPRD = "AND P_GrName = '" & ComboCategory_prd.Text.Replace("'", "''") & "'"
        End If
        '------------------------------------------------------------------------------------------------------------
        Sql = String.Format("
        WITH Cost_home_id AS (
            SELECT  
                hs.H_ID,
                p.P_GrName,
                hs.HS_P_ID,
                p.P_Name,
                p.P_Detail,
                p.P_Unit,
                p.P_Price,
                p.P_PriceS,
                SUM(hs.HS_P_Qty) AS Total_Qty       
            FROM tbl_home_budget hs 
            INNER JOIN TB_Product p ON hs.HS_P_ID = p.P_ID
            WHERE {0} {1}
            GROUP BY hs.H_ID, p.P_GrName, hs.HS_P_ID, p.P_Name, p.P_Detail, p.P_Unit, p.P_Price, p.P_PriceS
        ),

        Cost_with_request AS (
            SELECT 
                c.H_ID,
                c.P_GrName,
                c.HS_P_ID,
                c.P_Name,
                c.P_Detail,
                c.P_Unit,
                c.Total_Qty,
                c.P_Price,
                c.P_PriceS,
                COALESCE(tr.total_quantity, 0) AS Total_Qty_Reques
            FROM Cost_home_id c
            LEFT JOIN (
                SELECT  
                    h.h_id,
                    d.product_id,
                    SUM(d.quantity) AS total_quantity
                FROM tbl_MR_Header h
                LEFT JOIN tbl_MR_item d ON h.mr_id = d.mr_id
                GROUP BY h.h_id, d.product_id
            ) tr 
            ON c.H_ID = tr.h_id AND c.HS_P_ID = tr.product_id
        )

        SELECT 
            H_ID,
            P_GrName,
            HS_P_ID,
            P_Name,
            P_Detail,
            P_Unit,
            Total_Qty,
            P_Price,
            P_PriceS,
            Total_Qty_Reques,
            (Total_Qty - Total_Qty_Reques) AS Qty_Balance
        FROM Cost_with_request;", whereCondition, categoryPRD)

        ' The query sums HS_P_Qty per home and product, left-joins the summed MR item quantities
        ' for the same home and product (COALESCE makes it 0 when none exist), and returns
        ' Qty_Balance as budgeted minus requested; for example, a budget of 10 with 4 already
        ' requested gives 6.
        Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)

        With DataGridView1
            ' Rows are cleared first so a reload never appends to the previous result; an empty
            ' result leaves the grid empty.
            .Rows.Clear()
            .SuspendLayout()

            ' จัดข้อมูล
            If dt.Rows.Count > 0 Then
                For index As Integer = 0 To dt.Rows.Count - 1

                    .Rows.Add()
                    .Rows(index).Height = 25
                    .Rows(index).Cells(0).Value = index + 1
                    .Rows(index).Cells(1).Value = dt.Rows(index)("P_GrName").ToString
                    .Rows(index).Cells(2).Value = dt.Rows(index)("HS_P_ID").ToString
                    .Rows(index).Cells(3).Value = dt.Rows(index)("P_Name").ToString
                    .Rows(index).Cells(4).Value = dt.Rows(index)("P_Unit").ToString
                    .Rows(index).Cells(5).Value = CDbl(dt.Rows(index)("P_Price")).ToString("#,##0.00")
                    .Rows(index).Cells(6).Value = CDbl(dt.Rows(index)("P_PriceS")).ToString("#,##0.00")

                    ' Quantities are stored as formatted text, so later code reading columns 7–10
                    ' converts the strings back to numbers.
                    .Rows(index).Cells(7).Value = CInt(dt.Rows(index)("Total_Qty")).ToString("#,##0")
                    .Rows(index).Cells(8).Value = CInt(dt.Rows(index)("Total_Qty_Reques")).ToString("#,##0")
                    .Rows(index).Cells(9).Value = CInt(dt.Rows(index)("Qty_Balance")).ToString("#,##0")

                    ' Each row starts with a requested quantity of 1, shown grey until its
                    ' checkbox is ticked.
                    .Rows(index).Cells(10).Value = "1"

                    .Rows(index).Cells(9).Style.BackColor = Color.LightGray
                    .Rows(index).Cells(10).Style.ForeColor = Color.Gray
                    ' Only a balance of exactly zero turns red; the balance cell itself is always
                    ' grey-backed.
                    If dt.Rows(index)("Qty_Balance") = 0 Then
                        .Rows(index).Cells(9).Style.ForeColor = Color.Red
                    End If
                Next
                Cursor.Current = Cursors.Default
            End If

            .ResumeLayout()
        End With
    End Sub

    Private Sub DataGridView1_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        ' เช็คบ็อกซ์สามารถรับค่าทันที
        With DataGridView1
            ' Committing checkbox edits at once makes CellValueChanged fire as soon as the box is
            ' clicked instead of when the cell loses focus.
            If TypeOf .CurrentCell Is DataGridViewCheckBoxCell Then
                .CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End With
    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' ตรวจสอบว่าเป็นคอลัมน์ที่เป็น CheckBox
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 11 Then
            ' Ticking column 11 highlights the quantity cell in column 10, and unticking restores
            ' the grey look set by Get_datagridview.
            Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
            Dim isChecked As Boolean = Convert.ToBoolean(row.Cells(11).Value)

            ' กำหนดสีของเซลล์ใน Column10 ตามสถานะของ CheckBox
            If isChecked Then
                row.Cells(10).Style.BackColor = Color.YellowGreen
                row.Cells(10).Style.ForeColor = Color.Blue
            Else
                row.Cells(10).Style.BackColor = Color.White
                row.Cells(10).Style.ForeColor = Color.Gray
            End If
        End If

        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 10 Then
            ' A non-numeric quantity is reset to 1; that assignment raises CellValueChanged again,
            ' but 1 passes IsNumeric so the handler stops there.
            Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)

            Dim isChecked As Object = row.Cells(10).Value

            If Not IsNumeric(isChecked) Then
                row.Cells(10).Value = 1
                MessageBox.Show("กรุณากรอกเฉพาะตัวเลขเท่านั้น", "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        Dim count_chk As Integer = 0

        With DataGridView1
            ' This first pass only validates; because it returns on the first shortfall, nothing
            ' is copied to the bill unless every ticked row fits. Example: a balance of 6 and a
            ' request of 7 shows the warning and exits.
            For index As Integer = 0 To .Rows.Count - 1
                Dim isChecked As Boolean = Convert.ToBoolean(.Rows(index).Cells(11).Value)

                If isChecked Then

                    Dim M_mr_name = CStr(.Rows(index).Cells(3).Value) 'name_stock
                    Dim M_mr_stock = CInt(.Rows(index).Cells(9).Value) 'qty_balance
                    Dim M_mr_qty = CInt(.Rows(index).Cells(10).Value) ' จน.เบิก

                    If M_mr_qty > M_mr_stock Then
                        msg_confirm("วัสดุ (" & M_mr_name & ") ไม่เพียงพอต่อการเบิก !", "แจ้งเตือน")
                        Return
                    End If
                    count_chk += 1
                End If
            Next

            ' The confirmation dialog appears only after every ticked row has passed the check,
            ' and it shows the count of ticked rows.
            If count_chk = 0 Then
                msg_confirm("ยังไม่มีการเช็คเลือก !", "แจ้งเตือน")
            Else
                Dim result_select As Object = confirm("คุณต้องการยืนยันรายการ ( " & count_chk & " ) ใช่หรือไม่ ?", "ยืนยัน")
                If result_select = MsgBoxResult.No Then Exit Sub

                ' frm_MR_Create_bill's grid uses its own layout: column 1 sequence, 2 ID, 3 name,
                ' 4 requested quantity, 5 unit, 6 price, 7 cost.
                With frm_MR_Create_bill
                    For i As Integer = 0 To DataGridView1.Rows.Count - 1

                        Dim isChecked As Boolean = Convert.ToBoolean(DataGridView1.Rows(i).Cells(11).Value)
                        If isChecked Then

                            Dim M_prd_id = DataGridView1.Rows(i).Cells(2).Value?.ToString
                            Dim M_prd_name = DataGridView1.Rows(i).Cells(3).Value?.ToString
                            Dim M_prd_unit = CDbl(DataGridView1.Rows(i).Cells(10).Value) ' จน ที่ขอเบิก
                            Dim M_prd_num = DataGridView1.Rows(i).Cells(4).Value?.ToString
                            Dim M_prd_price_u = CDbl(DataGridView1.Rows(i).Cells(5).Value) ' ราคา/หน่วย
                            Dim M_prd_cost_u = CDbl(DataGridView1.Rows(i).Cells(6).Value) ' ค่าแรง/หน่วย


                            ' delete ถ้ารหัสวัสดุซ้ำจะลบรายการเดิม
                            Dim rowIndex As Integer
                            Try
                                ' The loop walks backward so RemoveAt does not shift rows it has
                                ' yet to visit; every existing row with the same product ID is
                                ' replaced by the new entry.
                                For rowIndex = .DataGridView1.Rows.Count - 1 To 0 Step -1
                                    If .DataGridView1.Rows(rowIndex).Cells(2).Value?.ToString = M_prd_id Then
                                        msg_confirm("รายการ ( " & M_prd_name & " ) มีอยู่แล้ว ระบบจะอัพเดทรายการนี้ใหม่ !", "แจ้งเตือน")
                                        .DataGridView1.Rows.RemoveAt(rowIndex)
                                    End If
                                Next

                                ' After removals, column 0 of the remaining bill rows is
                                ' renumbered from 1.
                                For index As Integer = 0 To .DataGridView1.Rows.Count - 1
                                    .DataGridView1.Rows(index).Cells(0).Value = index + 1
                                Next
                            Catch ex As Exception
                            End Try

                            ' เพิ่ม row ใหม่ข้อมูลลง datagridview
                            If .DataGridView1.Rows.Count > 0 Then
                                ' A trailing row with no product ID is removed first so the new
                                ' item is added after the last real item.
                                Dim indexToDelete As Integer = .DataGridView1.Rows.Count - 1 ' ลบแถวสุดท้าย
                                If .DataGridView1.Rows(indexToDelete).Cells(2).Value Is Nothing OrElse
                                              String.IsNullOrWhiteSpace(.DataGridView1.Rows(indexToDelete).Cells(2).Value.ToString()) Then
                                    .DataGridView1.Rows.RemoveAt(indexToDelete)
                                End If
                            End If

                            .DataGridView1.Rows.Add()
                            ' The new row's sequence is its index plus one, so with three existing
                            ' rows it becomes 4.
                            Dim rvRowIndex As Integer = .DataGridView1.Rows.Count - 1
                            .DataGridView1.Rows(rvRowIndex).Height = 28
                            .DataGridView1.Rows(rvRowIndex).Cells(1).Value = rvRowIndex + 1   'ลำดับ
                            .DataGridView1.Rows(rvRowIndex).Cells(2).Value = M_prd_id.ToString 'รหัสวัสดุ
                            .DataGridView1.Rows(rvRowIndex).Cells(3).Value = M_prd_name.ToString 'ชื่อวัสดุ
                            .DataGridView1.Rows(rvRowIndex).Cells(4).Value = M_prd_unit.ToString("#,##0.##") 'จน.เบิก 
                            .DataGridView1.Rows(rvRowIndex).Cells(5).Value = M_prd_num.ToString   'หน่วยนับ
                            .DataGridView1.Rows(rvRowIndex).Cells(6).Value = M_prd_price_u.ToString("#,##0.00") '/หน่วย
                            .DataGridView1.Rows(rvRowIndex).Cells(7).Value = M_prd_cost_u.ToString("#,##0.00") 'ค่าแรง/หน่วย
                        End If
                    Next

                    ' Totals are recalculated once, after all ticked rows are copied, and then
                    ' this form closes.
                    Call .Calcultor_Total()
                End With
                Me.Close()
            End If
        End With
    End Sub

End Class
