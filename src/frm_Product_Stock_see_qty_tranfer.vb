' Lists how much of the product whose ID is in lbl_prd_id was sent by transfer bills to each shop
' on each date. Load only styles the grid. Each change of the shop combo calls
' Getdata_datagridview, which builds the query from the label and combo text and refills the grid,
' so the label must hold the product ID before the combo changes.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports Newtonsoft.Json.Linq
Public Class frm_Product_Stock_see_qty_tranfer
    Private Sub frm_Product_Stock_see_qty_tranfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon '-------------------- set path icon 

        With DataGridView1
            .RowsDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .AlternatingRowsDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True ' ระบบตัดคำบรรทัดใหม่ให้วงเล็บขึ้นบรรทัดใหม่

            ' Column 0 holds the running row number written by Getdata_datagridview.
            .Columns(0).Width = 40
        End With

    End Sub
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Shop_Name.SelectedIndexChanged
        Getdata_datagridview()
    End Sub
    Friend Sub Getdata_datagridview()

        ' Single quotes are doubled so the ID stays inside the SQL string literal.
        Dim where_prdID As String = " AND tfs.BilS_Prd_ID='" & lbl_prd_id.Text.Replace("'", "''") & "'"

        ' When the combo text equals this literal, no shop condition is added and rows for every
        ' shop are returned.
        Dim where_ShopName As String = If(combo_Shop_Name.Text = "ทั้งหมด",
                                          "",
                                          " AND sh.Shop_Name='" & combo_Shop_Name.Text.Replace("'", "''") & "'")

        ' Sub lines are summed per shop, date, status and product, so lines of 3 and 5 for one
        ' shop on one date give one row of 8. Only bills with the status in the WHERE clause
        ' count, and rows come out in date order.
        M_cd.Sql = String.Format("SELECT 
            tf.Bil_Shop_ID2,                                 
            sh.Shop_Name,                                   
            tf.Bil_Date,                                     
            FORMAT(tf.Bil_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH,  
            tf.Bil_Status,                                  
            tfs.BilS_Prd_ID,                                 
            SUM(tfs.BilS_Qty) AS BilS_Qty                    
        FROM TB_Bil_Tranfer tf
        INNER JOIN TB_Bil_Tranfer_Sub tfs ON tf.Bil_ID = tfs.BilS_ID
        INNER JOIN tb_Shop sh ON tf.Bil_Shop_ID2 = sh.Shop_ID
        WHERE tf.Bil_Status = 'โอนสินค้า' {0} {1}
        GROUP BY  
            tf.Bil_Shop_ID2,
            sh.Shop_Name,
            tf.Bil_Date,
            FORMAT(tf.Bil_Date, 'dd MMM yyyy', 'TH'),
            tf.Bil_Status,
            tfs.BilS_Prd_ID
        ORDER BY tf.Bil_Date;", where_prdID, where_ShopName)

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        With DataGridView1
            ' The grid is cleared first so rows from the previous shop choice do not remain, and
            ' an empty result leaves it empty.
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1 'วนขื้น datagrid
                    .Rows.Add()
                    .Rows(i).Height = 25
                    ' Numbering starts at 1, matching the narrow first column.
                    .Rows(i).Cells(0).Value = (i + 1)
                    .Rows(i).Cells(1).Value = dt.Rows(i)("Bil_Shop_ID2").ToString
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Shop_Name").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Bil_DateTH").ToString
                    ' The summed quantity is shown with thousands separators and no decimals, so
                    ' 1234 becomes 1,234.
                    .Rows(i).Cells(4).Value = CDbl(dt.Rows(i)("BilS_Qty")).ToString("#,##0")
                Next
            End If
        End With


    End Sub

End Class
