' Lets the user pick catalogue products and add them to the home budget whose ID is held in
' Lbl_H_ID. Loading the form fills the category filter, lays out the grid and calls
' Get_datagridview, which the category combo and the search box also call to rebuild the grid.
' Each grid row is marked by whether the product already has a budget row for that home.
' Btn_Save_Click reads the ticked rows (column 9), inserts new budget rows or adds quantity to
' existing ones, then refreshes frm_Home_budget and closes. Lbl_H_ID must be set before loading,
' because both the query and the saves depend on it.
Imports System.Data.SqlClient

Public Class frm_Home_cost_select_prd
    Private Sub frm_Home_cost_select_prd_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon

        ' Fills the category filter with up to 200 distinct group names, then adds the
        ' all-categories entry and selects it, so the first load is not filtered by category.
        M_cd.Sql = "SELECT DISTINCT TOP(200) P_GrName FROM TB_Product ORDER BY P_GrName"
        M_cd.cmd_excuteComboBoxAndListBox(ComboCategory_prd)
        ComboCategory_prd.Items.Add("ทั้งหมด")
        ComboCategory_prd.Text = "ทั้งหมด"

        'จัดหน้าตารางแสดงผลก่อนใช้งาน
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Grid columns are read by position throughout the form: 0 row number, 1–4 product
            ' text, 5 quantity, 6–7 prices, 8 presence marker, 9 tick box. Reordering the designer
            ' columns breaks both Get_datagridview and Btn_Save_Click.
            .Columns(0).Width = 50
            .Columns(9).Width = 90
        End With

        Get_datagridview()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        Cursor.Current = Cursors.WaitCursor

        With frm_Product_ad
            ' Prepares frm_Product_ad for entering a new product: active status, zero cost, an
            ' editable ID, a generated ID and reset combos. It is then shown modally.
            .Txt_Prd_ON_OFF.Text = "เปิดใช้งาน"
            .Txt_Prd_Price_Cos.Text = "0.00"
            .Txt_Prd_Price_Cos.Enabled = True
            .Txt_Prd_ID.Enabled = True 'ให้แก้ไขได้
            .genarate_ID_Auto()
            .Reset_Combobox()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub ComboCategory_prd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCategory_prd.SelectedIndexChanged
        Get_datagridview()
    End Sub

    Private Sub SearchControl2_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl2.KeyUp
        ' Rather than querying on every key, hands the reload to M_gn.StartDelayedAction under the
        ' key "SearchControl2" with a 1500 ms delay.
        M_gn.StartDelayedAction("SearchControl2", 1500, Sub()
                                                            Get_datagridview()
                                                        End Sub)
    End Sub

    Private Sub SearchControl2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl2.ButtonClick
        ' The search button reloads at once, with no delay.
        Get_datagridview()
    End Sub

    Friend Sub Get_datagridview()
        Cursor.Current = Cursors.WaitCursor
        ' Single quotes are doubled so the text stays inside the SQL literal, e.g. O'Neil becomes
        ' O''Neil. An empty box gives LIKE '%%', which lists every product with a non-null name or
        ' ID, up to 1000.
        Dim searchText As String = M_gn.CleanTextinput(SearchControl2.Text).Replace("'", "''")
        Dim searchCondition As String = $"p.P_Name LIKE '%{searchText}%' OR p.P_ID LIKE '%{searchText}%'"

        ' เพิ่มเงื่อนไขการกรองหมวดหมู่
        Dim categoryCondition As String = ""
        If Not String.IsNullOrEmpty(ComboCategory_prd.Text) AndAlso ComboCategory_prd.Text <> "ทั้งหมด" Then
            ' The category condition is added only for a real category. The query wraps the search
            ' OR in parentheses, so this AND applies to both halves; without them, "a OR b AND c"
            ' would filter only the ID match by category.
            categoryCondition = $"AND p.P_GrName = '{ComboCategory_prd.Text.Replace("'", "''")}'"
        End If

        ' ปรับปรุง SQL Query ให้เลือกเฉพาะ HS_P_ID โดยไม่รวมค่าใดๆ
        M_cd.Sql = $"
        WITH Prd_have AS (
            SELECT  
                H_ID,
                HS_P_ID
            FROM tbl_home_budget 
            WHERE H_ID = '{Lbl_H_ID.Text.Replace("'", "''")}' 
            GROUP BY H_ID, HS_P_ID
        )
        SELECT TOP(1000) 
            p.P_GrName,
            p.P_ID,
            p.P_Name,
            p.P_Unit,
	        p.P_Price,
	        p.P_PriceS,
            ph.HS_P_ID
        FROM TB_Product p 
        LEFT JOIN Prd_have ph ON p.P_ID = ph.HS_P_ID
        WHERE ({searchCondition}) {categoryCondition}
        ORDER BY P_GrName, P_Name"

        ' The CTE groups the budget rows of this home by product, so each product joins at most
        ' once and is not duplicated. HS_P_ID is NULL for products not yet in the budget.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        With DataGridView1
            ' Rows are cleared and rebuilt by index, so row i of the grid always matches row i of
            ' dt.
            .Rows.Clear()
            .SuspendLayout()

            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    ' Row numbers are 1-based, e.g. the third result shows 3.
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt.Rows(i)("P_GrName").ToString
                    .Rows(i).Cells(2).Value = dt.Rows(i)("P_ID").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("P_Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("P_Unit").ToString
                    ' Quantity starts at 1, and its green background marks it as the cell the user
                    ' is expected to edit.
                    .Rows(i).Cells(5).Value = "1"
                    .Rows(i).Cells(5).Style.BackColor = Color.LightGreen
                    ' CDbl throws on a DBNull price. Prices are formatted with grouping and two
                    ' decimals, e.g. 1234.5 becomes 1,234.50, and Btn_Save_Click converts this
                    ' text back to Double.
                    .Rows(i).Cells(6).Value = CDbl(dt.Rows(i)("P_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = CDbl(dt.Rows(i)("P_PriceS")).ToString("#,##0.00")

                    ' แก้ไขการตรวจสอบสถานะการมีอยู่ให้ถูกต้อง
                    If Not String.IsNullOrEmpty(dt.Rows(i)("HS_P_ID").ToString) Then
                        .Rows(i).Cells(8).Value = "มีแล้ว"
                    Else
                        .Rows(i).Cells(8).Value = "ยังไม่มี"
                        .Rows(i).Cells(8).Style.ForeColor = Color.Gray
                    End If
                Next
                Cursor.Current = Cursors.Default
            End If
            .ResumeLayout()
        End With
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        Dim count As Integer = 0
        Dim countSaved As Integer = 0

        With DataGridView1
            ' ตรวจสอบรายการที่ถูกเลือก
            For i = 0 To .Rows.Count - 1
                ' First pass only counts and validates. Cells never ticked hold Nothing, which
                ' compares as False, so they are skipped.
                If .Rows(i).Cells(9).Value = True Then
                    count += 1
                    ' ตรวจสอบความถูกต้องของข้อมูลเบื้องต้น
                    If Not IsNumeric(.Rows(i).Cells(5).Value) OrElse
                       Not IsNumeric(.Rows(i).Cells(6).Value) OrElse
                       Not IsNumeric(.Rows(i).Cells(7).Value) Then
                        ' One non-numeric quantity or price aborts the whole save before anything
                        ' is written.
                        M_cd.msg_confirm("กรุณาระบุจำนวนเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Next

            If count = 0 Then
                M_cd.msg_confirm("ยังไม่มีการเช็คเลือก !", "แจ้งเตือน")
                Exit Sub
            End If

            ' The confirmation shows how many rows will be written, e.g. ( 3 ).
            If M_cd.confirm("คุณต้องการบันทึกรายการ ( " & count & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            ' เริ่มการบันทึกข้อมูล
            M_cd.connect()

            For i = 0 To .Rows.Count - 1
                ' Second pass writes each ticked row, reusing the shared M_cd.Sql and M_cd.cmd for
                ' each statement.
                If .Rows(i).Cells(9).Value = True Then
                    ' รับค่าจาก DataGridView
                    Dim P_ID As String = .Rows(i).Cells(2).Value
                    Dim P_Name As String = .Rows(i).Cells(3).Value
                    Dim P_Unit As String = .Rows(i).Cells(4).Value
                    Dim P_Qty As Double = .Rows(i).Cells(5).Value
                    Dim P_Price As Double = .Rows(i).Cells(6).Value
                    Dim P_PriceS As Double = .Rows(i).Cells(7).Value
                    Dim P_Total_cos As Double = P_Qty * P_Price
                    Dim P_HVG As String = .Rows(i).Cells(8).Value

                    ' Not-yet-present rows are inserted. Other rows run the UPDATE, which adds the
                    ' new quantity to the stored one and overwrites both prices: stored 3 plus
                    ' entered 2 gives 5.
                    If P_HVG = "ยังไม่มี" Then
                        '==========บันทึกใหม่============================
                        M_cd.Sql = "insert into tbl_home_budget (H_ID,HS_P_ID,HS_P_Qty,HS_P_Price,HS_P_PriceS) values(@H_ID,@HS_P_ID,@HS_P_Qty,@HS_P_Price,@HS_P_PriceS)"
                        ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn; any
                        ' other value selects M_cd.Cn2. The update branch uses the same rule.
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("@H_ID", Lbl_H_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_ID", P_ID)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_Qty", P_Qty)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_Price", P_Price)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_PriceS", P_PriceS)

                        ' Only statements that affect at least one row are counted, so an UPDATE
                        ' that matches nothing adds nothing to countSaved.
                        If M_cd.cmd.ExecuteNonQuery() > 0 Then
                            countSaved += 1
                        End If
                    Else
                        '============Update เพิ่มจำนวน ของเก่า==================
                        M_cd.Sql = "UPDATE tbl_home_budget SET 
                            HS_P_Qty = HS_P_Qty + @HS_P_Qty, 
                            HS_P_Price=@HS_P_Price,
                            HS_P_PriceS=@HS_P_PriceS 
                        WHERE 
                            H_ID = @H_ID 
                        AND HS_P_ID = @HS_P_ID"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("@H_ID", Lbl_H_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_ID", P_ID)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_Qty", P_Qty)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_Price", P_Price)
                        M_cd.cmd.Parameters.AddWithValue("@HS_P_PriceS", P_PriceS)
                        If M_cd.cmd.ExecuteNonQuery() > 0 Then
                            countSaved += 1
                        End If
                    End If
                End If
            Next

            ' ถ้าบันทึกสำเร็จ
            If countSaved > 0 Then
                ' อัพเดต DataGridView ใน frm_Home_budget
                frm_Home_budget.Get_datagridview()

                ' แสดงข้อความ
                M_cd.msg_ok("บันทึกรายการสำเร็จ", "สำเร็จ")
                ' Reached only when countSaved is above zero. The budget grid is refreshed before
                ' this form closes; if nothing was saved, the form stays open with no message.
                Me.Close() ' ปิด frm_Home_cost_select_prd
            End If
        End With
    End Sub

End Class
