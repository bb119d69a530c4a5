' Handles the Enter key in the sale form's barcode box. The scanned text is first looked up as an
' in-stock serial number at the current shop, and then, if that finds nothing, as a product ID in
' that shop's stock view. A serial hit adds one line to ListView2 for that serial and either
' raises the product's quantity in DataGridView1 or adds a new row for it. A product-ID hit only
' touches the grid, and products of the serial-stock type are refused on that path. Both paths
' take their price from ResolveSalePriceByPolicy and then refresh totals through Calcultor_Total.
' GridView_Create_RowsNumber rewrites the grid's running-number column.
Imports System.Text.RegularExpressions

Partial Public Class frm_Bil_Sale_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only Enter does any work here; every other key passes through to the text box unchanged.
    ''' </summary>
    Private Sub Txt_Scan_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Scan_Barcode.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True '<---  รับค่า ให้หยุดเสียง dingdong
            Change_LANG_English()
            ' Accepts one or more letters, digits or hyphens and nothing else, so empty input and
            ' input with spaces are rejected before any query runs; for example "AB-12" passes and
            ' "AB 12" fails.
            If Regex.IsMatch(Txt_Scan_Barcode.Text, "^[0-9A-Za-z\-]+$") = False Then
                MessageBox.Show("กรุณาสแกนบาร์โค้ดสินค้าเท่านั้น", "ผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Txt_Scan_Barcode.Focus()
                Txt_Scan_Barcode.SelectAll()
                Exit Sub
            End If
            ' These escaped values are spliced into both lookup queries below, so they must stay
            ' escaped.
            Dim Bil_Scan = real_escape_string(Txt_Scan_Barcode.Text)
            Dim Bil_Shop_ID = real_escape_string(Txt_Shop_ID.Text)
            '==============================      ตรวจเช็ค Serial เข้าสต็อก
            Sql = "select TP.P_ID,TP.P_Name,TP.P_Unit,TP.P_Type,TP.P_Bran,TP.P_PriceC,TP.P_PriceS,TP.P_PriceS2,TPSN.PSN_SN,TPSN.PSN_Status,TPSN.PSN_Shop_ID,ISNULL(TSH.Shop_Level,'BRANCH') as Shop_Level,ISNULL(TPSP.Allow_PriceS,1) as Allow_PriceS,ISNULL(TPSP.Allow_PriceS2,0) as Allow_PriceS2 from TB_Product TP inner join TB_Product_SN TPSN ON TP.P_ID=TPSN.PSN_P_ID inner join tb_Shop TSH ON TPSN.PSN_Shop_ID=TSH.Shop_ID left join TB_Product_Shop_PricePolicy TPSP ON TPSN.PSN_Shop_ID=TPSP.Shop_ID AND TP.P_ID=TPSP.P_ID Where TP.P_ON_OFF='เปิดใช้งาน' AND TPSN.PSN_Status='รับเข้า' AND TPSN.PSN_Shop_ID='" & Bil_Shop_ID & "' AND TPSN.PSN_SN='" & Bil_Scan & "'"
            ' The query in Sql joins product, serial, shop and the optional per-shop price policy.
            ' A missing policy row yields Allow_PriceS 1 and Allow_PriceS2 0, and a missing shop
            ' level yields BRANCH. Only row 0 of the result is read.
            Dim dt_Check_Scan_Prd_IN_SERIAL As DataTable = cmd_excuteTeDataTable()
            ' Any row means the scan is a serial held in stock at this shop; otherwise the code
            ' falls back to treating the scan as a product ID.
            If dt_Check_Scan_Prd_IN_SERIAL.Rows.Count > 0 Then
                Check_Serial_Show.Checked = True
                GroupControl2.Visible = True '<---- เปิด Gridview และ Listview ขึ้นมา

                Dim resolvedPrice As Double = 0
                ' When the resolver returns False nothing is added, and the scan text stays in the
                ' box because it is cleared only at the end of a successful scan.
                If Not ResolveSalePriceByPolicy(dt_Check_Scan_Prd_IN_SERIAL, resolvedPrice) Then
                    Exit Sub
                End If

                ' A scanned serial counts as a duplicate only when a listed line holds the same
                ' serial.
                Dim Find_Prd_ID = ListView2.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) lv.SubItems(3).Text = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("PSN_SN").ToString)
                ' The empty-list branch and the no-match branch below build the same five-column
                ' item; a change to the columns must be made in both.
                If ListView2.Items.Count = 0 Then
                    Dim Item_n(4) As String '<--- สมมุติ 5 ฟิลด์
                    ' The running number is the current count plus one, so the third serial listed
                    ' gets "3".
                    Item_n(0) = ListView2.Items.Count + 1
                    Item_n(1) = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_ID").ToString
                    Item_n(2) = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_Name").ToString
                    Item_n(3) = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("PSN_SN").ToString
                    ' Format "#,##0.00" gives thousands separators and two decimals; for example
                    ' 1234.5 becomes "1,234.50".
                    Item_n(4) = resolvedPrice.ToString("#,##0.00")
                    Dim LvItem1 As New ListViewItem(Item_n)
                    ListView2.Items.Add(LvItem1)
                Else

                    If Find_Prd_ID Is Nothing Then
                        Dim Item_n(4) As String '<--- สมมุติ 5 ฟิลด์
                        Item_n(0) = ListView2.Items.Count + 1
                        Item_n(1) = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_ID").ToString
                        Item_n(2) = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_Name").ToString
                        Item_n(3) = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("PSN_SN").ToString
                        Item_n(4) = resolvedPrice.ToString("#,##0.00")
                        Dim LvItem1 As New ListViewItem(Item_n)
                        ListView2.Items.Add(LvItem1) '<--- เพิ่มรายการก่อน
                    Else

                        ' A duplicate serial exits before the grid is touched, so the product's
                        ' quantity is not raised a second time for the same serial.
                        msg_confirm("หมายเลข Serialnumber ( " & Bil_Scan & " ) ซ้ำ ! " & vbCrLf & vbCrLf & "มีแล้วในรายการ กรุณาตรวจสอบ !", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If

                '==================================== GridView Count
                With DataGridView1
                    ' Grid rows are keyed by product ID in column 2, so several serials of one
                    ' product share a single row whose quantity grows by one per serial.
                    If DataGridView1.Rows.Count = 0 Then
                        Dim Nrow = .Rows.Count
                        .Rows.Add()
                        .Rows(Nrow).Height = 28 '<--- ขนาดความสูงของ rows ใน GridView
                        .Rows(Nrow).Cells(1).Value = Nrow + 1
                        .Rows(Nrow).Cells(2).Value = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_ID").ToString
                        .Rows(Nrow).Cells(3).Value = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_Name").ToString
                        .Rows(Nrow).Cells(4).Value = 1.ToString("#,##0.00")
                        .Rows(Nrow).Cells(5).Value = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_Unit").ToString
                        .Rows(Nrow).Cells(6).Value = resolvedPrice.ToString("#,##0.00")
                        ' A new row always starts at quantity 1, so the line total equals the
                        ' resolved price.
                        Dim itotal = 1 * resolvedPrice
                        .Rows(Nrow).Cells(7).Value = itotal.ToString("#,##0.00")

                        '=====================ส่วนลด
                        .Rows(Nrow).Cells(8).Value = "0.00"
                        ' Columns 8 to 10 start at zero, which makes the net amount in column 11
                        ' equal to the line total.
                        .Rows(Nrow).Cells(9).Value = "0.00"
                        .Rows(Nrow).Cells(10).Value = "0.00"
                        .Rows(Nrow).Cells(11).Value = itotal.ToString("#,##0.00") 'จำนวนเงิน
                        ' Moves the current cell to the quantity column of the row just added.
                        DataGridView1.CurrentCell = DataGridView1.Item(4, DataGridView1.RowCount - 1)
                    Else
                        Dim CheckValduplicate = 0
                        ' The loop does not stop at the first match, so every row carrying this
                        ' product ID has its quantity raised.
                        For i As Integer = 0 To DataGridView1.Rows.Count - 1
                            Dim data As String = DataGridView1.Rows(i).Cells(2).Value
                            If data = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_ID").ToString Then
                                CheckValduplicate += 1
                                ' The cell holds formatted text, and the late-bound addition
                                ' converts it to a number; for example "2.00" plus 1 gives 3,
                                ' which is stored back as "3.00". Only the quantity is changed
                                ' here.
                                Dim item2 As Double = DataGridView1.Rows(i).Cells(4).Value + 1
                                DataGridView1.Rows(i).Cells(4).Value = item2.ToString("#,##0.00")
                                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(4)

                            End If
                        Next

                        If CheckValduplicate = 0 Then
                            Dim Nrow = .Rows.Count
                            .Rows.Add()
                            .Rows(Nrow).Height = 28 '<--- ขนาดความสูงของ rows ใน GridView
                            .Rows(Nrow).Cells(1).Value = Nrow + 1
                            .Rows(Nrow).Cells(2).Value = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_ID").ToString
                            .Rows(Nrow).Cells(3).Value = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_Name").ToString
                            .Rows(Nrow).Cells(4).Value = 1.ToString("#,##0.00")
                            .Rows(Nrow).Cells(5).Value = dt_Check_Scan_Prd_IN_SERIAL.Rows(0).Item("P_Unit").ToString
                            .Rows(Nrow).Cells(6).Value = resolvedPrice.ToString("#,##0.00")
                            Dim itotal = 1 * resolvedPrice
                            .Rows(Nrow).Cells(7).Value = itotal.ToString("#,##0.00")

                            '=====================ส่วนลด
                            .Rows(Nrow).Cells(8).Value = "0.00"
                            .Rows(Nrow).Cells(9).Value = "0.00"
                            .Rows(Nrow).Cells(10).Value = "0.00"
                            .Rows(Nrow).Cells(11).Value = itotal.ToString("#,##0.00")
                            DataGridView1.CurrentCell = DataGridView1.Item(4, DataGridView1.RowCount - 1)
                        End If

                    End If
                End With
                ' On the serial path Calcultor_Total runs here and again after the If block, so it
                ' runs twice for one scan.
                Calcultor_Total() '<---- คำนวณ Total เงินจริง
            Else
                '==============================     เช็คการสแกนยอดสินค้าใน Gridview
                Sql = "SELECT TPrd.P_ID,TPrd.P_Name,TPrd.P_Unit,TPrd.P_PriceC,TPrd.P_PriceS,TPrd.P_PriceS2,TPrd.P_GrName,TPrd.P_Bran,TPrd.P_ON_OFF,VST.Shop_Name,VST.T_Qty_Balacn,TPrd.P_Type,ISNULL(TSH.Shop_Level,'BRANCH') as Shop_Level,ISNULL(TPSP.Allow_PriceS,1) as Allow_PriceS,ISNULL(TPSP.Allow_PriceS2,0) as Allow_PriceS2 FROM TB_Product TPrd inner join View_Stock_Prd VST ON TPrd.P_ID=VST.BilS_Prd_ID inner join tb_Shop TSH ON VST.Shop_ID=TSH.Shop_ID left join TB_Product_Shop_PricePolicy TPSP ON VST.Shop_ID=TPSP.Shop_ID AND TPrd.P_ID=TPSP.P_ID Where TPrd.P_ON_OFF='เปิดใช้งาน' AND VST.Shop_ID='" & Bil_Shop_ID & "' AND TPrd.P_ID='" & Bil_Scan & "'"
                ' This second lookup matches the scan against product ID in the shop's stock view,
                ' using the same price-policy and shop-level defaults as the serial query.
                Dim dt_Check_Scan_Prd As DataTable = cmd_excuteTeDataTable()
                If dt_Check_Scan_Prd.Rows.Count > 0 Then
                    Dim resolvedPriceStock As Double = 0
                    If Not ResolveSalePriceByPolicy(dt_Check_Scan_Prd, resolvedPriceStock) Then
                        Exit Sub
                    End If

                    ' Products of the serial-stock type are refused on this path, so they can only
                    ' reach the bill through a serial scan.
                    If dt_Check_Scan_Prd.Rows(0).Item("P_Type").ToString <> "สต็อกซีเรียลนัมเบอร์" Then

                        '==================================== GridView Count
                        With DataGridView1
                            ' This is the same add-or-increment logic as the serial path, keyed on
                            ' product ID in column 2; a change to either copy must be made in
                            ' both.
                            If DataGridView1.Rows.Count = 0 Then
                                Dim Nrow = .Rows.Count
                                .Rows.Add()
                                .Rows(Nrow).Height = 28 '<--- ขนาดความสูงของ rows ใน GridView
                                .Rows(Nrow).Cells(1).Value = Nrow + 1
                                .Rows(Nrow).Cells(2).Value = dt_Check_Scan_Prd.Rows(0).Item("P_ID").ToString
                                .Rows(Nrow).Cells(3).Value = dt_Check_Scan_Prd.Rows(0).Item("P_Name").ToString
                                .Rows(Nrow).Cells(4).Value = 1.ToString("#,##0.00")
                                .Rows(Nrow).Cells(5).Value = dt_Check_Scan_Prd.Rows(0).Item("P_Unit").ToString
                                .Rows(Nrow).Cells(6).Value = resolvedPriceStock.ToString("#,##0.00")
                                Dim itotal = 1 * resolvedPriceStock
                                .Rows(Nrow).Cells(7).Value = itotal.ToString("#,##0.00")

                                '=====================ส่วนลด
                                .Rows(Nrow).Cells(8).Value = "0.00"
                                .Rows(Nrow).Cells(9).Value = "0.00"
                                .Rows(Nrow).Cells(10).Value = "0.00"
                                .Rows(Nrow).Cells(11).Value = itotal.ToString("#,##0.00") 'จำนวนเงิน
                                DataGridView1.CurrentCell = DataGridView1.Item(4, DataGridView1.RowCount - 1)
                            Else
                                Dim CheckValduplicate = 0
                                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                                    Dim data As String = DataGridView1.Rows(i).Cells(2).Value
                                    If data = dt_Check_Scan_Prd.Rows(0).Item("P_ID").ToString Then
                                        CheckValduplicate += 1
                                        ' As above, the quantity text is converted back to a
                                        ' number, raised by one and reformatted.
                                        Dim item2 As Double = DataGridView1.Rows(i).Cells(4).Value + 1
                                        DataGridView1.Rows(i).Cells(4).Value = item2.ToString("#,##0.00")
                                        DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(4)

                                    End If
                                Next

                                If CheckValduplicate = 0 Then
                                    Dim Nrow = .Rows.Count
                                    .Rows.Add()
                                    .Rows(Nrow).Height = 28 '<--- ขนาดความสูงของ rows ใน GridView
                                    .Rows(Nrow).Cells(1).Value = Nrow + 1
                                    .Rows(Nrow).Cells(2).Value = dt_Check_Scan_Prd.Rows(0).Item("P_ID").ToString
                                    .Rows(Nrow).Cells(3).Value = dt_Check_Scan_Prd.Rows(0).Item("P_Name").ToString
                                    .Rows(Nrow).Cells(4).Value = 1.ToString("#,##0.00")
                                    .Rows(Nrow).Cells(5).Value = dt_Check_Scan_Prd.Rows(0).Item("P_Unit").ToString
                                    .Rows(Nrow).Cells(6).Value = resolvedPriceStock.ToString("#,##0.00")
                                    Dim itotal = 1 * resolvedPriceStock
                                    .Rows(Nrow).Cells(7).Value = itotal.ToString("#,##0.00")

                                    '=====================ส่วนลด
                                    .Rows(Nrow).Cells(8).Value = "0.00"
                                    .Rows(Nrow).Cells(9).Value = "0.00"
                                    .Rows(Nrow).Cells(10).Value = "0.00"
                                    .Rows(Nrow).Cells(11).Value = itotal.ToString("#,##0.00") 'จำนวนเงิน
                                    DataGridView1.CurrentCell = DataGridView1.Item(4, DataGridView1.RowCount - 1)
                                End If

                            End If
                        End With
                        Calcultor_Total() '<---- คำนวณ Total เงินจริง
                    Else
                        ' Focusing and selecting the text lets the next scan overwrite it instead
                        ' of adding to it.
                        Txt_Scan_Barcode.Focus()
                        Txt_Scan_Barcode.SelectAll()
                        msg_confirm("สินค้ารหัส  ( " & Bil_Scan & " ) ชนิดเก็บสต็อก Serialnumber ! " & vbCrLf & vbCrLf & " กรุณาสแกน Serial.... !", "แจ้งเตือน")
                        Exit Sub
                    End If

                Else
                    Txt_Scan_Barcode.Focus()
                    Txt_Scan_Barcode.SelectAll()
                    ' The scan matched neither a serial nor a product ID at this shop.
                    msg_confirm("ไม่พบ ( " & Bil_Scan & " ) ! " & vbCrLf & vbCrLf & " กรุณาตรวจสอบ !", "แจ้งเตือน")
                    Exit Sub
                End If

            End If
            ' Only the success paths reach this point; every refusal exits earlier and leaves the
            ' scanned text in the box.
            Call Calcultor_Total()
            Txt_Scan_Barcode.Clear()
            Txt_Scan_Barcode.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Renumbers column 1 from 1 in the grid's current row order; for example, numbers 1, 2, 4
    ''' become 1, 2, 3.
    ''' </summary>
    Friend Sub GridView_Create_RowsNumber()
        For a1 As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(a1).Cells(1).Value = a1 + 1
        Next
    End Sub
End Class
