' A Windows form for creating or editing one claim bill. The user picks a shop and a head-office
' shop, adds product rows to DataGridView1 through a modal picker, and saves. genarate_ID_Auto
' turns both shop names into IDs and builds the bill number. It keeps those IDs in form fields
' that the later writes read, so the IDs must be set before saving. Saving checks each row,
' compares per-product totals with the stock worked out by GetStockQuantity, then writes the head
' row, replaces the sub rows and updates serial records, in that order.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frm_Bil_Claim_ad_head
    ''' <summary>
    ''' ID of the shop named in Txt_Shop_Name. It is set by genarate_ID_Auto, Btn_Delete_Click and
    ''' the edit branch of btn_Save_Click. The head insert, sub-row inserts, serial checks and
    ''' serial updates all read it.
    ''' </summary>
    Dim Shop_ID As String
    ''' <summary>
    ''' ID of the shop named in Txt_Shop_Name2. Only genarate_ID_Auto sets it, and only the head
    ''' insert writes it.
    ''' </summary>
    Dim Shop_ID2 As String
    ''' <summary>
    ''' RowsID, Prd_ID and Prd_name are captured when a "..." cell is clicked. RowsID and Prd_name
    ''' go into the delete confirmation text.
    ''' </summary>
    Dim RowsID As String
    Dim Prd_ID As String
    Dim Prd_name As String
    Private Sub frm_Bil_Claim_ad_head_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The bill number cannot be typed; it comes only from genarate_ID_Auto.
        Txt_Bil_ID.ReadOnly = True

        ''''''''''''''''''''''' Set Datagrid'''''''''''''''''''''''
        With DataGridView1
            'ฟอนต์และสไตล์ของข้อมูลในเซลล์ 
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            'ฟอนต์และสไตล์ของหัวของคอลัมน์ 
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 11, FontStyle.Regular)
            'จัดให้ข้อมูลในหัวของคอลัมน์อยู่ตรงกลาง 
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            'กำหนดความกว้างของคอลัมน์ตามข้อมูล 
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            '================================================================
            .Columns(0).Width = 40
            ' Column 1 holds the 1-based row number that Clear_datagriview and Btn_Delete_Click
            ' write.
            .Columns(1).Width = 50
            '================================================================
        End With
    End Sub
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' Regenerates only while the combo box has focus. A selection set from code while another
        ' control has focus does not replace the bill number.
        If Txt_Shop_Name.Focused = True Then
            genarate_ID_Auto()
        End If
    End Sub
    ''' <summary>
    ''' Both lookups take Rows(0), so a shop name with no match throws. The catch then shows the
    ''' error and leaves Txt_Bil_ID as it was. btn_Save_Click relies on this by blanking the box
    ''' before calling here.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            Sql = "select Shop_ID from tb_Shop Where Shop_Name='" & Replace(Txt_Shop_Name.Text, "'", "''") & "'"
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            Shop_ID = Dt.Rows(0)("Shop_ID").ToString
            Sql = "select Shop_ID from tb_Shop Where Shop_Name='" & Replace(Txt_Shop_Name2.Text, "'", "''") & "'"
            Dim Dt2 As DataTable = cmd_excuteTeDataTable()
            Shop_ID2 = Dt2.Rows(0)("Shop_ID").ToString
            ' Uses the per-shop cycle numbering from M_Shop_Cycle when it is ready, and the
            ' highest existing suffix otherwise. Example: MaxID 41 for shop S01 gives runNo 42 and
            ' "S01-CH0000042".
            If M_Shop_Cycle.CycleNumberingReady() Then
                Dim dtNo = M_Shop_Cycle.CycleNumberMax("CLAIM", Shop_ID)
                ' A null MaxID means no bill exists yet in the cycle, so numbering starts at 1.
                Dim runNo As Integer = If(dtNo.Rows(0).IsNull("MaxID"), 1, Convert.ToInt32(dtNo.Rows(0)("MaxID")) + 1)
                Txt_Bil_ID.Text = Shop_ID & "-CH" & runNo.ToString("0000000")
            Else
                ' Counting first lets a shop with no bills get 0000001 without reading an empty
                ' result set.
                Sql = "select count(Bil_ID) from TB_Bil_Claim_head Where Bil_Shop_ID='" & Replace(Shop_ID, "'", "''") & "'"
                Dim a = cmd_excuteScalar()
                If a > 0 Then
                    ' RIGHT(Bil_ID,7) takes the last seven characters as text. The text ordering
                    ' matches numeric order because every suffix is padded to seven digits.
                    ' Example: "0000123" is highest, so runNo becomes 124 and the new number ends
                    ' "0000124".
                    Sql = "select TOP(1)  RIGHT(Bil_ID,7) AS Maxid from TB_Bil_Claim_head Where Bil_Shop_ID='" & Replace(Shop_ID, "'", "''") & "' Order by Maxid DESC"
                    Dim DtMax As DataTable = cmd_excuteTeDataTable()
                    Dim runNo As Integer = DtMax.Rows(0)("Maxid") + 1
                    Dim PaddedNumber As String = runNo.ToString.PadLeft(7, "0")
                    Txt_Bil_ID.Text = Shop_ID & "-CH" & PaddedNumber
                Else
                    Txt_Bil_ID.Text = Shop_ID & "-CH0000001"
                End If
            End If

        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the grid to one blank row numbered 1 and sets the total to 0.00. Btn_Delete_Click
    ''' calls it when the last row is removed, so the grid always keeps one row. Num_row is 0 after
    ''' Rows.Clear.
    ''' </summary>
    Friend Sub Clear_datagriview()
        With DataGridView1
            .Rows.Clear()
            Dim Num_row As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(Num_row).Height = 28
            '================================================================
            .Rows(Num_row).Cells(1).Value = Num_row + 1

        End With
        Txt_Total_Qty.Text = "0.00"
    End Sub
    ''' <summary>
    ''' Only a click in the "..." column opens the context menu, at the cursor position. A header
    ''' click has RowIndex -1, so indexing Rows throws and the empty catch ends the handler quietly.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    RowsID = .Rows(e.RowIndex).Cells(1).Value
                    Prd_ID = .Rows(e.RowIndex).Cells(2).Value
                    Prd_name = .Rows(e.RowIndex).Cells(3).Value
                    Dim Mouse_position As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(Mouse_position)

                End If
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Both shop names must be chosen before products can be added.
    ''' </summary>
    Private Sub Btn_Ad_Prd_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Prd.Click
        If Txt_Shop_Name.Text = "" Then
            msg_confirm("กรุณาเลือกชื่อหน้าร้าน !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Shop_Name2.Text = "" Then
            msg_confirm("กรุณาเลือก(สำนักงานใหญ่) !", "แจ้งเตือน")
            Exit Sub
        End If
        frm_Select_Prd_Claim_head.ShowDialog()
    End Sub
    ''' <summary>
    ''' The delete item is enabled only while the grid has at least one row.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim Num_row_DataGridView As Integer = DataGridView1.Rows.Count
        If Num_row_DataGridView >= 1 Then
            Btn_Delete.Enabled = True
        Else
            Btn_Delete.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Rows whose product ID (column 2) and serial (column 4) M_Serial_Claim marks as serial-claim
    ''' products cannot be deleted here.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If DataGridView1.CurrentRow IsNot Nothing AndAlso
           M_Serial_Claim.IsSerialClaimProduct(
               Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value),
               Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value)) Then
            M_cd.msg_confirm("Serial ห้ามลบและคืนสถานะผ่านหน้าระบบเดิม กรุณาจัดการที่ระบบเคลม Serial", "แจ้งเตือน")
            Exit Sub
        End If
        ContextMenuStrip1.Close()
        ' Shop_ID is re-read from the current shop name so the reverted serial record gets that
        ' shop.
        Sql = "select Shop_ID from tb_Shop Where Shop_Name='" & Replace(Txt_Shop_Name.Text, "'", "''") & "'"
        Dim Dt As DataTable = cmd_excuteTeDataTable()
        Shop_ID = Dt.Rows(0)("Shop_ID").ToString
        ' The confirmation text uses the values captured at the last "..." click, while the
        ' removal acts on CurrentRow.
        Dim MB = confirm("ลบรายการที่ (" & RowsID & ") รายการ ( " & Prd_name & " ) ใช่หรือไม่ ?", "ยืนยัน")
        If MB = vbNo Then
            Exit Sub
        End If
        '//////////////////////// DELETE   TB_Product_SN////////////////////////
        With DataGridView1
            Try
                Dim Prd_Claim_ID = .CurrentRow.Cells(2).Value.ToString
                Dim SN = GetCellValue(DataGridView1, .CurrentRow.Index, 4).ToString
                ' Only rows with a serial touch TB_Product_SN. That record's shop is set back to
                ' Shop_ID and its status to the literal given here.
                If SN <> "" Then
                    connect()
                    Dim updateSQL As String
                    updateSQL = "Update TB_Product_SN Set PSN_Shop_ID=@PSN_Shop_ID, PSN_Status=@PSN_Status Where PSN_SN=@PSN_SN AND PSN_P_ID=@PSN_P_ID"
                    Dim cmd As SqlCommand
                    ' An empty Swicht_ConnectionString_Control setting selects Cn, and any other
                    ' value selects Cn2. Every write in this form follows the same rule.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(updateSQL, Cn)
                    Else
                        cmd = New SqlCommand(updateSQL, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("PSN_Shop_ID", Shop_ID)
                    cmd.Parameters.AddWithValue("PSN_Status", "รับเข้า")
                    cmd.Parameters.AddWithValue("PSN_SN", SN)
                    cmd.Parameters.AddWithValue("PSN_P_ID", Prd_Claim_ID)
                    cmd.ExecuteNonQuery()
                End If
            Catch ex As Exception
                msg_confirm("ผิดพลาด ! TB_Product_SN " & ex.Message, "แจ้งเตือน")
                ' If the database update fails, the row stays in the grid.
                Exit Sub
            End Try
        End With
        '//////////////////////// DELETE   TB_Product_SN/////////////////////////
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
        ' Renumbers column 1 from 1 after the removal. Example: deleting row 2 of 3 turns the old
        ' row 3 into row 2.
        Dim Num_Row_DataGridView As Integer = DataGridView1.Rows.Count - 1
        For R = 0 To Num_Row_DataGridView
            DataGridView1.Rows(R).Cells(1).Value = R + 1
        Next
        ' An emptied grid is rebuilt as one blank row, which also resets the total. Otherwise the
        ' quantity total is recomputed.
        If DataGridView1.Rows.Count = 0 Then
            Clear_datagriview()
        Else

            Call Sum_total_DataGridView()
        End If
    End Sub
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Call Sum_total_DataGridView()
    End Sub
    ''' <summary>
    ''' Sums column 5 through Sum_Column_DataGridView and formats it with thousands separators and
    ''' no decimals. Example: 1234.6 is shown as "1,235".
    ''' </summary>
    Friend Sub Sum_total_DataGridView()
        Try
            Dim d As Double = Sum_Column_DataGridView(DataGridView1, 5)
            Dim fm As String = "###,###,##0"
            Dim result = Format(d, fm)
            Txt_Total_Qty.Text = result
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the quantity still free to claim: stock balance, minus quantity in transfers from
    ''' this shop with the transfer status, minus quantity on claim sub rows with the claim status.
    ''' claimQty and balacnQty receive the raw claim quantity and balance. Example: balance 10,
    ''' transfer 3, claims 2 returns 5.
    ''' </summary>
    Private Function GetStockQuantity(productCode As String, ByRef claimQty As Integer, ByRef balacnQty As Integer, isEditMode As Boolean) As Integer
        Dim x As String = ""
        ' In edit mode, x adds a filter to the qty_claim CTE that leaves out this bill's own sub
        ' rows, so its saved quantities are not counted against it again.
        If isEditMode = True Then x = " AND BilS_ID <> '" & Replace(Txt_Bil_ID.Text, "'", "''") & "' "
        Dim shopName As String = Replace(Txt_Shop_Name.Text, "'", "''")
        Dim prdCode As String = Replace(productCode, "'", "''")

        ' stock_prd totals TB_BilS_in_Out per shop and product. The outer query keeps the row for
        ' the selected shop name and the given product.
        Sql = $"WITH qty_claim AS (
            SELECT 
                BilS_Shop_ID,
                BilS_Prd_ID, 
                SUM(BilS_Qty) AS Claim_Qty
            FROM TB_Bil_Claim_head_sub
            WHERE BilS_Status = 'ส่งเคลม'
            {x}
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
        WHERE Shop_Name = '{shopName}' 
        AND BilS_Prd_ID = '{prdCode}'
        ORDER BY Shop_Name, P_GrName, P_Name ASC"

        ' A product with no in/out movements at the selected shop has zero stock.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            balacnQty = 0
            claimQty = 0
            Return 0
        End If
        ' All three values come from the single matching row. The claim quantity is held in the
        ' variable named transit.
        Dim stockQty As Integer = CInt(dt.Rows(0)("T_Qty_Balacn"))
        Dim transit As Integer = CInt(dt.Rows(0)("Claim_Qty"))
        Dim nextBalacn As Integer = CInt(dt.Rows(0)("T_Qty_Balacn_Next"))

        balacnQty = stockQty
        claimQty = transit

        Return nextBalacn
    End Function
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        Try
            ' Throws when the bill number is blank or M_Serial_Claim rejects the stored bill. Any
            ' exception stops the save with a message.
            AssertBillCanSave()
            ' If any row is a serial-claim product, the save stops and points to a different claim
            ' menu.
            If DataGridView1.Rows.Cast(Of DataGridViewRow)().Any(Function(row) M_Serial_Claim.IsSerialClaimProduct(Convert.ToString(row.Cells(2).Value), Convert.ToString(row.Cells(4).Value))) Then
                M_cd.msg_confirm("สินค้ามี Serial ให้เปิดเคลมผ่านเมนู เคลมสินค้า Serial ในหน้ารายการใบเคลม", "แจ้งเตือน")
                Exit Sub
            End If
        Catch ex As Exception
            M_cd.msg_confirm("ตรวจรายการเคลมไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        With DataGridView1
            ' Checks each row in turn. At the first failure it moves the current cell to the
            ' offending cell, shows a message and stops.
            For Num_row = 0 To .Rows.Count - 1
                Dim Prd_ID = GetCellValue(DataGridView1, Num_row, 2)
                Dim Prd_Qty = GetCellValue(DataGridView1, Num_row, 6)
                Dim Prd_SN = GetCellValue(DataGridView1, Num_row, 4)
                If Prd_ID = "" Then
                    .CurrentCell = .Rows(Num_row).Cells(2)
                    M_cd.msg_confirm("ไม่พบรหัสสินค้า..กรุณาเลือกรายการสินค้า !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Prd_Qty holds column 6, the text later saved as BilS_remark_from, and it must
                ' not be empty.
                If Prd_Qty = "" Then
                    .CurrentCell = .Rows(Num_row).Cells(6)
                    M_cd.msg_confirm("กรุณาระบปัญหาหรืออาการ !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Column 5 must be a whole number above 0. "3" passes, "2.5" fails the truncation
                ' comparison and "0" fails the second test.
                If IsNumeric(.Rows(Num_row).Cells(5).Value) AndAlso CDec(.Rows(Num_row).Cells(5).Value) = Decimal.Truncate(CDec(.Rows(Num_row).Cells(5).Value)) Then
                    Dim Qty_B As Integer = Convert.ToInt32(CDec(.Rows(Num_row).Cells(5).Value))
                    If Qty_B > 0 Then
                    Else
                        .CurrentCell = .Rows(Num_row).Cells(5)
                        M_cd.msg_confirm("กรุณาระบุจำนวนมากกว่า 0 !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Else
                    .CurrentCell = .Rows(Num_row).Cells(5)
                    M_cd.msg_confirm("กรุณาระบุจำนวนที่เป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' For products of the serial-stock type, a serial is required and must exist in
                ' TB_Product_SN under Shop_ID.
                Sql = "select count(P_ID) from TB_Product Where P_ID='" & Replace(Prd_ID, "'", "''") & "' AND P_Type='สต็อกซีเรียลนัมเบอร์'"
                Dim a = cmd_excuteScalar()
                If a > 0 Then
                    If Prd_SN = "" Then
                        M_cd.msg_confirm("สินค้ารหัส " & Prd_ID & " กรุณาระบุซีเรียลนัมเบอร์ประจำเครื่อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    Sql = "select count(PSN_SN) from TB_Product_SN Where PSN_SN='" & Replace(Prd_SN, "'", "''") & "' AND PSN_Shop_ID='" & Replace(Shop_ID, "'", "''") & "'"
                    Dim b = cmd_excuteScalar()
                    If b = 0 Then
                        M_cd.msg_confirm("ซีเรียลนัมเบอร์ประจำเครื่อง " & Prd_SN & " ไม่มีในระบบ !", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Next


            '============================== เช็คยอด ===============================================
            Dim productTotals As New Dictionary(Of String, Integer)()

            ' รวมยอดสินค้าในระบบ grid
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' Adds up quantities per product across rows. Two rows of one product with 2 and 3
                ' are checked as 5.
                If Not row.IsNewRow Then
                    Dim productCode As String = row.Cells(2).Value.ToString()
                    Dim qtyStr As String = row.Cells(5).Value.ToString().Trim()

                    Dim qtyDecimal As Decimal
                    If Not Decimal.TryParse(qtyStr, qtyDecimal) Then
                        MessageBox.Show("กรุณากรอกจำนวนสินค้าให้ถูกต้อง", "แจ้งเตือน", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If

                    ' Each quantity is already a whole number from the row checks, so this
                    ' conversion changes no value.
                    Dim qty As Integer = Convert.ToInt32(qtyDecimal)  ' แปลงเป็น Integer

                    If productTotals.ContainsKey(productCode) Then
                        productTotals(productCode) += qty
                    Else
                        productTotals.Add(productCode, qty)
                    End If
                End If
            Next

            ' ตรวจสอบยอดของแต่ละสินค้ากับ stock db
            For Each kvp As KeyValuePair(Of String, Integer) In productTotals
                Dim productCode As String = kvp.Key
                Dim qtyClaim As Integer = kvp.Value

                Dim Qty_claim As Integer = 0

                Dim Qty_balacn As Integer = 0
                ' Edit mode is taken from the save button's caption, which also decides insert
                ' versus update below.
                Dim x As Integer = GetStockQuantity(productCode, Qty_claim, Qty_balacn, If(btn_Save.Text = "แก้ไขข้อมูล", True, False))

                ' ถ้ายอดสินค้าใน DB ไม่พอสำหรับรายการนี้
                If qtyClaim > x Then
                    ' The shortage details are written into Txt_Remark, the same box that is saved
                    ' as the bill remark, and also shown in a message.
                    Txt_Remark.Text = "จำนวนไม่เพียงพอต่อการส่งเคลม !" & vbCrLf & vbCrLf &
                              "รหัสสินค้า " & productCode & vbCrLf & vbCrLf &
                              "จำนวนสต็อกคงเหลือ: " & Qty_balacn & vbCrLf & vbCrLf &
                              "จำนวนระหว่างส่งเคลม: " & Qty_claim & vbCrLf & vbCrLf &
                              "จำนวนคงเหลือสุทธิ: " & x
                    MessageBox.Show("จำนวนไม่เพียงพอต่อการส่งเคลม !" & vbCrLf & vbCrLf &
                              "รหัสสินค้า " & productCode & vbCrLf & vbCrLf &
                              "จำนวนสต็อกคงเหลือ: " & Qty_balacn & vbCrLf & vbCrLf &
                              "จำนวนระหว่างส่งเคลม: " & Qty_claim & vbCrLf & vbCrLf &
                              "จำนวนคงเหลือสุทธิ: " & x, "แจ้งเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                If x <= 0 Then
                    MessageBox.Show("จำนวนคงเหลือต้องมากกว่า 0 !" & vbCrLf & vbCrLf &
                              "รหัสสินค้า " & productCode & vbCrLf & vbCrLf &
                              "จำนวนสต็อกคงเหลือ: " & Qty_balacn & vbCrLf & vbCrLf &
                              "จำนวนระหว่างส่งเคลม: " & Qty_claim & vbCrLf & vbCrLf &
                              "จำนวนคงเหลือสุทธิ: " & x, "แจ้งเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

            Next
            '============================== เช็คยอด ===============================================
        End With

        ' The bill check runs again just before writing.
        Try
            AssertBillCanSave()
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกใบเคลม: " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        ' For a new bill, the number and both shop IDs are regenerated right before insert, so
        ' bills saved since the form opened are counted. If generation fails, the box stays blank,
        ' the earlier number is restored and the save stops.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            Dim Prev_Bil_ID As String = Txt_Bil_ID.Text
            Txt_Bil_ID.Text = ""
            genarate_ID_Auto()
            If Txt_Bil_ID.Text = "" Then
                Txt_Bil_ID.Text = Prev_Bil_ID
                Exit Sub
            End If
            Dim MB = confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
            If MB = vbNo Then
                Exit Sub
            End If

            Me.insert_TB_Bil_Claim_head()
            Exit Sub
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            ' Edit mode re-reads only Shop_ID. Shop_ID2 is not used by the update.
            Sql = "select Shop_ID from tb_Shop Where Shop_Name='" & Replace(Txt_Shop_Name.Text, "'", "''") & "'"
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            Shop_ID = Dt.Rows(0)("Shop_ID").ToString

            Dim MB = confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
            If MB = vbNo Then
                Exit Sub
            End If
            Me.update_TB_Bil_Claim_head()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The stored time is the picker's date plus the current time of day. Example: picker date 5th
    ''' and clock 14:30:10 give the 5th at 14:30:10. After the head row come sub rows, serial
    ''' updates, a list refresh, a print preview and closing the form.
    ''' </summary>
    Private Sub insert_TB_Bil_Claim_head()
        Dim currentTime As DateTime = TimeOfDay()
        Dim CombinedDateTime As DateTime = DateTimePicker1.Value.Date.Add(currentTime.TimeOfDay())
        connect()
        Sql = "insert into TB_Bil_Claim_head (Bil_Shop_ID,Bil_Shop_ID2,Bil_DateTime,Bil_ID,Bil_EM1,Bil_Remark) values(@Bil_Shop_ID,@Bil_Shop_ID2,@Bil_DateTime,@Bil_ID,@Bil_EM1,@Bil_Remark)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_Shop_ID", Shop_ID)
        cmd.Parameters.AddWithValue("Bil_Shop_ID2", Shop_ID2)
        cmd.Parameters.AddWithValue("Bil_DateTime", GetdateStart_datetime(CombinedDateTime)).ToString()
        cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_EM1", Txt_EM_1.Text)
        cmd.Parameters.AddWithValue("Bil_Remark", Txt_Remark.Text)
        ' The affected-row count is converted to Boolean, so any nonzero count counts as success.
        If cmd.ExecuteNonQuery Then
            insert_TB_Bil_Claim_head_sub()
            update_status_TB_Product_SN()
            frm_Bil_Claim_List_head.Search_Data()
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            M_bil.Fuc_Print_Preview_Claim_head(Txt_Bil_ID.Text)
            Me.Close()
        Else
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        End If
    End Sub
    ''' <summary>
    ''' Changes only the date, employee and remark of the head row. The shop IDs stay as stored,
    ''' while the sub rows are rebuilt from the grid.
    ''' </summary>
    Private Sub update_TB_Bil_Claim_head()
        Dim currentTime As DateTime = TimeOfDay()
        Dim CombinedDateTime As DateTime = DateTimePicker1.Value.Date.Add(currentTime.TimeOfDay())
        connect()
        Sql = "Update TB_Bil_Claim_head Set Bil_DateTime=@Bil_DateTime,Bil_EM1=@Bil_EM1,Bil_Remark=@Bil_Remark Where Bil_ID=@Bil_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_DateTime", GetdateStart_datetime(CombinedDateTime)).ToString()
        cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_EM1", Txt_EM_1.Text)
        cmd.Parameters.AddWithValue("Bil_Remark", Txt_Remark.Text)
        If cmd.ExecuteNonQuery Then
            insert_TB_Bil_Claim_head_sub()
            update_status_TB_Product_SN()
            frm_Bil_Claim_List_head.Search_Data()

            msg_ok("อัพเดทข้อมูล สำเร็จ", "สำเร็จ")
            M_bil.Fuc_Print_Preview_Claim_head(Txt_Bil_ID.Text)
            Me.Close()
        Else
            msg_confirm("อัพเดทข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        End If
    End Sub
    ''' <summary>
    ''' Replaces the bill's sub rows: it deletes all existing rows for this bill number, then
    ''' inserts one per grid row. For a new bill the count is 0 and nothing is deleted.
    ''' </summary>
    Private Sub insert_TB_Bil_Claim_head_sub()
        Sql = "select count(BilS_ID) from TB_Bil_Claim_head_sub Where BilS_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
        Dim a = cmd_excuteScalar()
        If a > 0 Then
            Sql = "delete TB_Bil_Claim_head_sub Where BilS_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
            cmd_excuteNonquery()
        End If
        With DataGridView1
            connect()
            For i = 0 To .Rows.Count - 1
                Dim Prd_ID As String = .Rows(i).Cells(2).Value
                Dim Prd_SN As String = .Rows(i).Cells(4).Value
                ' The quantity cell is converted to Double when assigned.
                Dim Prd_Qty As Double = .Rows(i).Cells(5).Value
                Dim Prd_remark_from = GetCellValue(DataGridView1, i, 6)

                Sql = "insert into TB_Bil_Claim_head_sub (BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_Qty,BilS_remark_from) values(@BilS_Shop_ID,@BilS_ID,@BilS_Prd_ID,@BilS_SN,@BilS_Qty,@BilS_remark_from)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("BilS_Shop_ID", Shop_ID)
                cmd.Parameters.AddWithValue("BilS_ID", Txt_Bil_ID.Text)
                cmd.Parameters.AddWithValue("BilS_Prd_ID", Prd_ID)
                cmd.Parameters.AddWithValue("BilS_SN", Prd_SN)
                cmd.Parameters.AddWithValue("BilS_Qty", Prd_Qty)
                cmd.Parameters.AddWithValue("BilS_remark_from", Prd_remark_from)
                cmd.ExecuteNonQuery()
            Next
        End With
    End Sub
    ''' <summary>
    ''' Sets each row's serial record to Shop_ID and the claim status literal. The first error shows
    ''' a message and skips the remaining rows.
    ''' </summary>
    Private Sub update_status_TB_Product_SN()
        Try
            ' UPDATE TB_Product_SN
            connect()
            With DataGridView1
                For A = 0 To .Rows.Count - 1
                    Dim Prd_ID As String = .Rows(A).Cells(2).Value
                    Dim PSN_SN As String = GetCellValue(DataGridView1, A, 4)
                    If PSN_SN <> "" Then
                        Sql = "Update TB_Product_SN Set PSN_Shop_ID=@PSN_Shop_ID,PSN_Status=@PSN_Status Where PSN_SN='" & Replace(PSN_SN, "'", "''") & "' AND PSN_P_ID='" & Replace(Prd_ID, "'", "''") & "'"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlCommand(Sql, Cn2)
                        End If
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("PSN_Shop_ID", Shop_ID)
                        cmd.Parameters.AddWithValue("PSN_Status", "ส่งเคลม")
                        cmd.ExecuteNonQuery()
                    End If
                Next
            End With
        Catch ex As Exception
            msg_confirm("ผิดพลาด ! TB_Product_SN " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        ' UPDATE TB_Product_SN
    End Sub
    ''' <summary>
    ''' Throws when the bill number is blank. It then collects each distinct shop ID on the stored
    ''' head and sub rows for this bill (UNION removes duplicates) and passes each to
    ''' AssertLegacyClaimEditable. A bill not yet stored returns no rows, so only the blank check
    ''' applies.
    ''' </summary>
    Friend Sub AssertBillCanSave()
        If String.IsNullOrWhiteSpace(Txt_Bil_ID.Text) Then Throw New InvalidOperationException("กรุณาระบุเลขใบเคลม")

        Dim Dt = M_Serial_Claim.ClaimQuery("SELECT Bil_Shop_ID AS Shop_ID FROM TB_Bil_Claim_head WHERE Bil_ID=@bill " &
                                           "UNION SELECT BilS_Shop_ID AS Shop_ID FROM TB_Bil_Claim_head_sub WHERE BilS_ID=@bill",
                                           "@bill", Txt_Bil_ID.Text)
        For Each rSel As DataRow In Dt.Rows
            M_Serial_Claim.AssertLegacyClaimEditable(Convert.ToString(rSel("Shop_ID")), Txt_Bil_ID.Text, Nothing, Nothing)
        Next
    End Sub

End Class
