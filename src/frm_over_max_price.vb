''' <summary>
''' Lists purchase-order lines whose unit price is compared with each product's standard price and
''' price ceiling, filtered by date range, search text and product group. Load fills the group list,
''' sets the date range and styles the grid. Activation, a user's group choice, Enter in the search
''' box and the search button all call Get_Data_To_GridView1. That method builds a WHERE condition,
''' passes it to GetSqlQuery, runs the SQL through M_cd and rebuilds the grid, colouring each row by
''' the status the SQL returns. LoadErrorShown is shared between activation and the loader so that a
''' failed load is not retried on every activation.
''' </summary>
Public Class frm_over_max_price
    ''' <summary>
    ''' Starts False so the first activation of the form triggers a load.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_over_max_price_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the combo with up to 500 distinct group names in alphabetical order; the catch-all
        ' item is added after the fill, so it appears last.
        M_cd.Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)
        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"

        ' Defaults the search range to the current month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today())

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With
    End Sub

    Private Sub frm_Comparison_prd_price_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Skipped while a load runs or after one failed, so closing an error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        ' Reacts only when the user has focus on the combo, so setting Text in code, as Load does,
        ' does not start a query.
        If Combo_category.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled stops the key reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' The condition is pasted into the WHERE clause unchanged, so callers must already have
    ''' doubled any quotes in it. The CASE tests the ceiling first: unit 120, standard 100, ceiling
    ''' 110 gives the ceiling flag and a price_diff of 20; unit 105 gives the standard-price flag
    ''' and a diff of 5; unit 100 gives the normal flag and a diff of 0. The result is capped at 200
    ''' rows, sorted by product name and then newest PO date.
    ''' </summary>
    Private Function GetSqlQuery(condition As String) As String
        GetSqlQuery = $"
            WITH LatestPurchase AS (
                SELECT 
                    i.product_id,
                    i.unit_price,
                    h.po_number,
                    h.po_date,
                    h.po_supplier_id,
                    d.DL_Name
                FROM tbl_PO_item i
                INNER JOIN tbl_PO_Header h ON i.po_id = h.po_id
                INNER JOIN TB_Dealer d ON h.po_supplier_id = d.DL_ID
            )

            SELECT TOP(200)
                pr.P_GrName,
                pr.P_ID,
                pr.P_Name,
                pr.P_Unit,
                pr.P_Price,
                pr.P_Price_max,
                p.po_number,
                FORMAT(p.po_date, 'dd MMM yy','TH') AS po_dateTH,
                p.unit_price,
                p.DL_Name,
                (p.unit_price - pr.P_Price) AS price_diff,
                CASE 
                    WHEN p.unit_price > pr.P_Price_max THEN 'เกินเพดาน'
                    WHEN p.unit_price > pr.P_Price THEN 'เกินราคากลาง'
                    ELSE 'ปกติ'
                END AS status_flag
            FROM LatestPurchase p
            INNER JOIN TB_Product pr ON p.product_id = pr.P_ID
            WHERE {condition}
            ORDER BY pr.P_Name, p.po_date DESC;
        "
    End Function

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            ' Doubling single quotes lets the cleaned text sit inside the SQL string literals
            ' below.
            Dim txtsearch As String = M_gn.CleanTextinput(txt_Search.Text).Replace("'", "''")
            Dim condition As String = "p.po_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND 
            (pr.P_Name LIKE '%" & txtsearch & "%' OR 
            pr.P_ID LIKE '%" & txtsearch & "%' 
            OR pr.P_GrName LIKE '%" & txtsearch & "%')"

            ' Choosing the catch-all item drops the group filter; any other text must match
            ' P_GrName exactly.
            If Combo_category.Text <> "ทั้งหมด" Then
                condition += " AND pr.P_GrName = '" & Combo_category.Text.Replace("'", "''") & "'"
            End If

            M_cd.Sql = GetSqlQuery(condition)
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            ' The grid is cleared first, so an empty result leaves it empty.
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' Each row's Tag holds a one-item tuple with the product ID.
                    .Rows(i).Tag = Tuple.Create(dt.Rows(i)("P_ID").ToString)

                    ' Column 0 is a running number starting at 1.
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = dt.Rows(i)("P_GrName").ToString
                    .Rows(i).Cells(2).Value = dt.Rows(i)("P_ID").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("P_Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("P_Unit").ToString
                    .Rows(i).Cells(5).Value = M_gn.SafeToDoubleString(dt.Rows(i)("P_Price"), "#,##0.00")
                    .Rows(i).Cells(6).Value = M_gn.SafeToDoubleString(dt.Rows(i)("P_Price_max"), "#,##0.00")
                    .Rows(i).Cells(7).Value = dt.Rows(i)("po_number").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("po_dateTH").ToString
                    .Rows(i).Cells(9).Value = M_gn.SafeToDoubleString(dt.Rows(i)("unit_price"), "#,##0.00")
                    .Rows(i).Cells(10).Value = dt.Rows(i)("DL_Name").ToString
                    .Rows(i).Cells(11).Value = M_gn.SafeToDoubleString(dt.Rows(i)("price_diff"), "#,##0.00")
                    .Rows(i).Cells(12).Value = dt.Rows(i)("status_flag").ToString

                    .Rows(i).Cells(5).Style.ForeColor = Color.Blue

                    ' These strings must match the CASE output exactly; any other value, including
                    ' the ceiling flag, falls through to the OrangeRed branch.
                    If dt.Rows(i)("status_flag").ToString = "ปกติ" Then
                        .Rows(i).Cells(9).Style.ForeColor = Color.Green
                        .Rows(i).Cells(12).Style.ForeColor = Color.Green

                    ElseIf dt.Rows(i)("status_flag").ToString = "เกินราคากลาง" Then
                        .Rows(i).Cells(9).Style.BackColor = Color.Yellow
                        .Rows(i).Cells(12).Style.BackColor = Color.Yellow

                    Else
                        .Rows(i).Cells(9).Style.BackColor = Color.OrangeRed
                        .Rows(i).Cells(12).Style.BackColor = Color.OrangeRed

                    End If

                Next
            End If

        End With
        ' Reached only when the query and the fill finish, which re-enables loading on activation.
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub


End Class
