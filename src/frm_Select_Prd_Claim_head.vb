''' <summary>
''' A product picker for a claim bill: it lists the stock of the shop named in frm_Bil_Claim_ad_head
''' and copies the chosen product into that form's grid. Search_Data runs one SQL query and fills
''' ListView1 with the projected balance of each matching product, then adds a grey total row.
''' Double-clicking a product row appends it to frm_Bil_Claim_ad_head.DataGridView1, refreshes that
''' form's totals and closes this form. The shop name must already be in the claim form's
''' Txt_Shop_Name before searching, because the query filters on it by exact match.
''' </summary>
Public Class frm_Select_Prd_Claim_head
    Private Sub frm_Select_Prd_Claim_head_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Setting Handled stops the Enter key from also being processed by the text box, so the
        ' search runs once with no character added.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' The stock_prd step sums in, out and balance quantities per shop and product. The
        ' tranfer_qty_shop step sums transfer lines with status 'โอนสินค้า' by sending shop
        ' (Bil_Shop_ID1), and qty_claim sums claim lines with status 'ส่งเคลม'. T_Qty_Balacn_Next
        ' is the balance minus both sums; for example 50 - 10 - 5 = 35. The LEFT JOINs with ISNULL
        ' keep a product with no transfers or claims at its full balance. qty_intransit is keyed
        ' on the receiving shop (Bil_Shop_ID2) and is returned without being subtracted. Single
        ' quotes are doubled before insertion, and an empty search text gives LIKE '%%', which
        ' lists every general-stock product of the shop.
        M_cd.Sql = String.Format("WITH qty_claim AS (
            SELECT 
                BilS_Shop_ID,
                BilS_Prd_ID, 
                SUM(BilS_Qty) AS Claim_Qty
            FROM TB_Bil_Claim_head_sub
            WHERE BilS_Status = 'ส่งเคลม'
            GROUP BY BilS_Shop_ID, BilS_Prd_ID
        ),

        qty_intransit AS (
            SELECT 
                tf.Bil_Shop_ID2,
                sh.Shop_Name,
                tf.Bil_Status,
                tfs.BilS_Prd_ID,
                SUM(tfs.BilS_Qty) AS qty_Intransit
            FROM TB_Bil_Tranfer_Sub tfs
            INNER JOIN TB_Bil_Tranfer tf 
                ON tfs.BilS_ID = tf.Bil_ID
            INNER JOIN tb_Shop sh 
                ON tf.Bil_Shop_ID2 = sh.Shop_ID
            WHERE tf.Bil_Status = 'โอนสินค้า'
            GROUP BY 
                tf.Bil_Shop_ID2, 
                tf.Bil_Status, 
                tfs.BilS_Prd_ID, 
                sh.Shop_Name
        ),

        stock_prd AS (
            SELECT
                TSH.Shop_ID,
                TSH.Shop_Name,
                TPrd.P_GrName,
                Tinout.BilS_Prd_ID,
                TPrd.P_Name,
                SUM(ISNULL(Tinout.BilS_Qty_in, 0)) AS T_Qty_in,
                SUM(ISNULL(Tinout.BilS_Qty_Out, 0)) AS T_Qty_Out,
                SUM(ISNULL(Tinout.Bils_Qty_Balacn, 0)) AS T_Qty_Balacn,
                TPrd.P_Unit,
                TPrd.P_Type,
                TPrd.P_PriceS,
                TPrd.P_PriceS2,
                TPrd.P_Qty_Min
            FROM TB_BilS_in_Out Tinout
            INNER JOIN TB_Product TPrd
                ON Tinout.BilS_Prd_ID = TPrd.P_ID
            INNER JOIN tb_Shop TSH
                ON Tinout.BilS_Shop_ID = TSH.Shop_ID
            GROUP BY
                TSH.Shop_ID,
                TSH.Shop_Name,
                TPrd.P_GrName,
                Tinout.BilS_Prd_ID,
                TPrd.P_Name,
                TPrd.P_Unit,
                TPrd.P_Type,
                TPrd.P_PriceS,
                TPrd.P_PriceS2,
                TPrd.P_Qty_Min
        ),

        tranfer_qty_shop AS (
            SELECT 
                T1.Bil_Shop_ID1, 
                T2.BilS_Prd_ID, 
                SUM(T2.BilS_Qty) AS BilS_Qty
            FROM TB_Bil_Tranfer T1
            INNER JOIN TB_Bil_Tranfer_Sub T2 
                ON T1.Bil_ID = T2.BilS_ID
            WHERE T1.Bil_Status = 'โอนสินค้า'
            GROUP BY 
                T1.Bil_Shop_ID1, 
                T2.BilS_Prd_ID
        ),

        final_data AS (
            SELECT 
                stp.Shop_ID,
                stp.Shop_Name,
                stp.P_GrName,
                stp.BilS_Prd_ID,
                stp.P_Name,
                stp.P_Unit,
                stp.P_Type,
                stp.P_PriceS,
                stp.P_PriceS2,
                stp.P_Qty_Min,
                stp.T_Qty_in,
                stp.T_Qty_Out,
                stp.T_Qty_Balacn,

                ISNULL(tfs.BilS_Qty, 0) AS BilS_Qty_Tranfer,
                ISNULL(qtyc.Claim_Qty, 0) AS Claim_Qty,
                ISNULL(qty_intran.qty_Intransit, 0) AS qty_Intransit,

                (
                    stp.T_Qty_Balacn
                    - ISNULL(tfs.BilS_Qty, 0)
                    - ISNULL(qtyc.Claim_Qty, 0)
                ) AS T_Qty_Balacn_Next

            FROM stock_prd stp

            LEFT JOIN tranfer_qty_shop tfs 
                ON stp.BilS_Prd_ID = tfs.BilS_Prd_ID 
               AND stp.Shop_ID = tfs.Bil_Shop_ID1

            LEFT JOIN qty_claim qtyc 
                ON stp.Shop_ID = qtyc.BilS_Shop_ID 
               AND stp.BilS_Prd_ID = qtyc.BilS_Prd_ID

            LEFT JOIN qty_intransit qty_intran 
                ON stp.BilS_Prd_ID = qty_intran.BilS_Prd_ID 
               AND stp.Shop_ID = qty_intran.Bil_Shop_ID2
        )

        SELECT * FROM final_data
            WHERE Shop_Name = '{0}'
            AND P_Type = N'สต็อกทั่วไป'
            AND (
                BilS_Prd_ID LIKE '%{1}%'
                OR P_Name LIKE '%{1}%'
            ) 
            ORDER BY Shop_Name, P_GrName, P_Name ASC", frm_Bil_Claim_ad_head.Txt_Shop_Name.Text.Replace("'", "''"), txt_Search.Text.Replace("'", "''"))

        Dim cmd As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Old results are cleared so that repeated searches don't pile up rows or distort the
        ' total.
        ListView1.Items.Clear()

        For i As Integer = 0 To cmd.Rows.Count - 1

            Dim str(7) As String
            ' The row number comes from the current item count, so numbering is 1-based and
            ' continuous.
            str(0) = ListView1.Items.Count + 1
            str(1) = cmd.Rows(i)("Bils_Prd_ID").ToString()
            str(2) = cmd.Rows(i)("P_Name").ToString()
            ' Column 3 holds the projected balance; the total row below is summed from this
            ' column.
            str(3) = cmd.Rows(i)("T_Qty_Balacn_Next").ToString()
            str(4) = cmd.Rows(i)("P_Unit").ToString()

            Dim lvi As New ListViewItem(str)
            ListView1.Items.Add(lvi)
            ' Even result indexes are white and odd ones light yellow, giving alternating stripes.
            If i Mod 2 = 0 Then
                For j = 0 To ListView1.Columns.Count - 1
                    lvi.SubItems(j).BackColor = Color.White
                Next
            Else
                For j = 0 To ListView1.Columns.Count - 1
                    lvi.SubItems(j).BackColor = Color.LightYellow
                Next
            End If
        Next
        ' The sum is taken before the total row is added, so the total never counts itself.
        Dim sum_total_qty As Double = M_listview.Sum_Column_Currency(ListView1, 3)

        ' The total row leaves column 1 (product ID) empty, and the double-click handler relies on
        ' that empty ID to ignore this row.
        Dim str1(5) As String
        str1(2) = "ยอดรวม "
        str1(3) = sum_total_qty.ToString("#,##0")

        Dim lvi1 As New ListViewItem(str1)
        ListView1.Items.Add(lvi1)

        For j = 0 To ListView1.Columns.Count - 1
            lvi1.SubItems(j).BackColor = Color.LightGray
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' The row is taken from the focused item's index rather than from SelectedItems.
            Dim iRow As Integer = ListView1.FocusedItem.Index
            Dim Prd_ID As String = ListView1.Items(iRow).SubItems(1).Text
            Dim Prd_Name As String = ListView1.Items(iRow).SubItems(2).Text
            If Prd_ID <> "" Then
                With frm_Bil_Claim_ad_head
                    ' Rows whose product-name cell (index 3) is empty are removed, walking
                    ' backwards so each RemoveAt does not shift rows not yet checked.
                    For i As Integer = .DataGridView1.Rows.Count - 1 To 0 Step -1
                        If .DataGridView1.Rows(i).Cells(3).Value = "" Then
                            .DataGridView1.Rows.RemoveAt(i)
                        End If
                    Next
                    With .DataGridView1
                        ' After the removals, the row count is the index of the new row. With 3
                        ' rows left, the new row is at index 3 and numbered 4 in cell 1.
                        Dim intRow As Integer = .Rows.Count
                        .Rows.Add(1)
                        .Rows(intRow).Height = 28
                        .Rows(intRow).Cells(1).Value = intRow + 1
                        .Rows(intRow).Cells(2).Value = Prd_ID
                        .Rows(intRow).Cells(3).Value = Prd_Name
                        .Rows(intRow).Cells(4).Value = ""
                        ' The quantity in cell 5 starts at 1, and cell 4 is left blank.
                        .Rows(intRow).Cells(5).Value = "1"
                    End With
                    ' The claim form's totals are recalculated so they include the added product.
                    .Sum_total_DataGridView()
                End With
                ' The form closes only when a product row was picked; double-clicking the total
                ' row leaves it open.
                Me.Close()
            End If
        End If
    End Sub
End Class
