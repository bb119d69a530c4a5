''' <summary>
''' Shows, for each product, the unit price on each supplier's most recent purchase order, narrowed
''' by search text, product group and optionally by lowest price. Load fills the group combo and
''' styles the grid. First activation, the Enter key, the search button, and user changes to the
''' combo or checkbox all call Get_Data_To_GridView1. That method builds a WHERE condition, gets the
''' full SQL from GetSqlQuery, runs it through M_cd and refills the grid.
''' </summary>
Public Class frm_Comparison_prd_price
    ''' <summary>
    ''' True while a load started by Activated is running, so Activated cannot start another; it
    ''' stays True if that load throws before its last lines.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Comparison_prd_price_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the combo with up to 500 distinct group names; the sentinel item is appended after
        ' them and selected, and Get_Data_To_GridView1 treats it as "no group filter".
        M_cd.Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category)
        Combo_category.Items.Add("ทั้งหมด")
        Combo_category.Text = "ทั้งหมด"

        'DataGridView1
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
        ' Get_Data_To_GridView1 resets the flag when it finishes, so each later activation reloads
        ' the grid.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        ' The Focused check limits reloads to user changes, so setting Text in Load does not query
        ' early.
        If Combo_category.Focused Then Get_Data_To_GridView1()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter triggers the search; Handled stops the key from reaching the text box.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub CheckEdit_filter_price_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_filter_price.CheckedChanged
        If CheckEdit_filter_price.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub


    Private Function GetSqlQuery(condition As String, filterLowestPrice As Boolean) As String
        ' LatestPO keeps, per supplier, the header with that supplier's latest po_date, or several
        ' headers if they share that date. For example, supplier A with POs on the 1st and 5th
        ' contributes only the 5th's items to PO_With_Items.
        Dim BaseCte As String = "
        WITH LatestPO AS (
            SELECT h.po_id, h.po_number, h.po_date, h.po_supplier_id
            FROM tbl_PO_Header h
            INNER JOIN (
                SELECT po_supplier_id, MAX(po_date) AS max_po_date
                FROM tbl_PO_Header
                GROUP BY po_supplier_id
            ) latest
            ON h.po_supplier_id = latest.po_supplier_id AND h.po_date = latest.max_po_date
        ),

        PO_With_Items AS (
            SELECT 
                i.po_item_id,
                i.product_id,
                i.unit_price,
                h.po_supplier_id,
                h.po_number,
                h.po_date
            FROM tbl_PO_item i
            INNER JOIN LatestPO h ON i.po_id = h.po_id
        )
    "

        Dim fullQuery As String

        ' The cheapest join keeps only rows whose price equals the product's minimum across all
        ' suppliers' latest POs. With product X at 10 from A and 12 from B, only A's row remains;
        ' if both are 10, both rows stay.
        If filterLowestPrice Then
            ' The condition is spliced into WHERE as raw SQL text, so the caller must already have
            ' doubled any quotes.
            fullQuery = $"
            {BaseCte}
            SELECT TOP(200)
                p.product_id,
                pr.P_GrName,
                pr.P_Name,
                pr.P_Unit,
                p.po_supplier_id,
                d.DL_Name,
                p.unit_price,
                p.po_number,
                FORMAT(p.po_date, 'dd MMM yy','TH') AS po_dateTH
            FROM PO_With_Items p
            INNER JOIN TB_Product pr ON p.product_id = pr.P_ID
            INNER JOIN TB_Dealer d ON p.po_supplier_id = d.DL_ID
            INNER JOIN (
                SELECT product_id, MIN(unit_price) AS min_price
                FROM PO_With_Items
                GROUP BY product_id
            ) cheapest
            ON p.product_id = cheapest.product_id AND p.unit_price = cheapest.min_price
            WHERE {condition}
            ORDER BY pr.P_Name, unit_price;
        "
        Else
            fullQuery = $"
            {BaseCte}
            SELECT TOP(200)
                p.product_id,
                pr.P_GrName,
                pr.P_Name,
                pr.P_Unit,
                p.po_supplier_id,
                d.DL_Name,
                p.unit_price,
                p.po_number,
                FORMAT(p.po_date, 'dd MMM yy','TH') AS po_dateTH
            FROM PO_With_Items p
            INNER JOIN TB_Product pr ON p.product_id = pr.P_ID
            INNER JOIN TB_Dealer d ON p.po_supplier_id = d.DL_ID
            WHERE {condition}
            ORDER BY pr.P_Name, unit_price;
        "
        End If

        Return fullQuery
    End Function

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' Quotes are doubled because the term is embedded inside SQL string literals in the
            ' condition.
            Dim searchTerm As String = M_gn.CleanTextinput(txt_Search.Text).Replace("'", "''")
            ' The term matches anywhere in the product name, id or group name.
            Dim condition As String = $"(pr.P_Name LIKE '%{searchTerm}%' OR p.product_id LIKE '%{searchTerm}%' OR pr.P_GrName LIKE '%{searchTerm}%')"

            If Combo_category.Text <> "ทั้งหมด" Then
                condition &= $" AND pr.P_GrName = '{Combo_category.Text.Replace("'", "''")}'"
            End If

            M_cd.Sql = GetSqlQuery(condition, CheckEdit_filter_price.Checked)

            Dim data As DataTable = M_cd.cmd_excuteTeDataTable

            ' Cell indices 0 to 8 must follow the column order set on the grid.
            .Rows.Clear()
            If data.Rows.Count > 0 Then
                For i As Integer = 0 To data.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' The row Tag carries the product id as a one-item tuple.
                    .Rows(i).Tag = Tuple.Create(Of String)(data.Rows(i)("product_id").ToString)
                    ' Column 0 is a 1-based running number, not a database value.
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = data.Rows(i)("P_GrName").ToString()
                    .Rows(i).Cells(2).Value = data.Rows(i)("product_id").ToString()
                    .Rows(i).Cells(3).Value = data.Rows(i)("P_Name").ToString()
                    .Rows(i).Cells(4).Value = data.Rows(i)("P_Unit").ToString()
                    ' Price uses the pattern #,##0.00, so 1234.5 is shown as 1,234.50.
                    .Rows(i).Cells(5).Value = M_gn.SafeToDoubleString(data.Rows(i)("unit_price"), "#,##0.00")
                    .Rows(i).Cells(6).Value = data.Rows(i)("DL_Name").ToString()
                    .Rows(i).Cells(7).Value = data.Rows(i)("po_number").ToString()
                    .Rows(i).Cells(8).Value = data.Rows(i)("po_dateTH").ToString()
                    .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                Next
            End If
        End With
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub

End Class
