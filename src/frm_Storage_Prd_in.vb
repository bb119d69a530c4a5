''' <summary>
''' This form lists the stock lots that still have a positive balance at the location in
''' Lbl_P_LT_ID. The user ticks rows, types a quantity to cut and a unit price, and the chosen lines
''' are sent to the ListView on frm_Cut_Stock_ad. Get_Data_To_GridView1 rebuilds the grid from the
''' shared Sql string run through cmd_excuteTeDataTable, and it runs again on reset, on search and
''' on every key released in the search box. btn_OK_Click first checks all ticked rows, then copies
''' them, merging with Find_Slot_Item any line already listed for the same slot, product and lot. It
''' then asks that form to recompute its total and closes the helper forms and itself.
''' </summary>
Public Class frm_Storage_Prd_in
    Dim P_ID As String = ""
    Dim P_Location As String = ""
    Private Sub frm_Storage_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Putting the literal back into the lot box sends the next query down the branch with no
        ' lot filter.
        Txt_Lot_ID.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Every key release reruns the query and rebuilds the whole grid, so the list follows the text
    ''' as it is typed.
    ''' </summary>
    Private Sub txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyUp
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        With DataGridView1
            ' The grid ends up with 14 columns. Columns 0 to 3 get no name here, but later code
            ' reads column 0 as the tick box, 1 as the row number, 2 as the lot and 3 as the
            ' thumbnail image.
            .ColumnCount = 14


            .Columns(4).Name = "บาร์โค้ด"
            .Columns(5).Name = "ชื่อสินค้า"
            .Columns(6).Name = "จน.คงเหลือ"
            .Columns(7).Name = "หน่วยนับ"
            .Columns(8).Name = "ใส่จน.ตัดเบิก"
            .Columns(9).Name = "ใส่ราคา/หน่วย"

            .Columns(10).Name = "คลัง"
            .Columns(11).Name = "ห้อง"
            .Columns(12).Name = "รหัสช่องเก็บ"
            .Columns(13).Name = "ชื่อช่องเก็บ"

            .Columns(0).Visible = True

            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .Font = New Font("Tahoma", 12, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 100
            .Columns(3).Width = 100


            .Columns(4).Width = 120
            .Columns(5).Width = 140
            .Columns(6).Width = 120
            .Columns(7).Width = 100

            .Columns(8).Width = 140
            .Columns(9).Width = 140
            .Columns(10).Width = 80
            .Columns(11).Width = 80
            .Columns(12).Width = 120
            .Columns(13).Width = 120

            ' Among columns 1 to 13, only quantity (8) and unit price (9) can be edited. Column 0
            ' keeps its default so its box can still be ticked.
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            .Columns(8).ReadOnly = False
            .Columns(9).ReadOnly = False
            .Columns(10).ReadOnly = True
            .Columns(11).ReadOnly = True
            .Columns(12).ReadOnly = True
            .Columns(13).ReadOnly = True

            ' Each single quote is doubled so the value can sit inside the quoted literals of the
            ' SQL text built below.
            Dim Lot_ID As String = Txt_Lot_ID.Text.Replace("'", "''")
            Dim LT_ID As String = Lbl_P_LT_ID.Text.Replace("'", "''")
            Dim Search_Text As String = txt_Search.Text.Replace("'", "''")

            ' In both queries AND binds tighter than OR, so each side repeats the balance and
            ' location conditions and the row matches when either the name or the product ID
            ' contains the search text. An empty search becomes '%%', which matches any non-null
            ' value.
            If Txt_Lot_ID.Text = "ทั้งหมด" Then
                ' Sql is not declared in this class. It is assigned here and then read by
                ' cmd_excuteTeDataTable, so it must be set before that call.
                Sql = String.Format("SELECT ROW_NUMBER()OVER (ORDER BY P_LT_ID) AS row_number,P_Lotid,TBP.P_Pic,TBP.P_ID,TBP.P_Name, QtyBalanch , TBP.P_Unit, * " &
                                    "From View1_TBLS_TBIO_TBP_in_Store V_instore " &
                                    "inner join TB_Product TBP ON V_instore.P_ID=TBP.P_ID " &
                                    "Where QtyBalanch>0 AND P_LT_ID='" & LT_ID & "' AND TBP.P_Name Like '%" & Search_Text & "%' OR QtyBalanch>0 AND P_LT_ID='" & LT_ID & "' AND TBP.P_ID Like '%" & Search_Text & "%'")
            Else
                Sql = String.Format("SELECT ROW_NUMBER()OVER (ORDER BY P_LT_ID) AS row_number,P_Lotid,TBP.P_Pic,TBP.P_ID,TBP.P_Name, QtyBalanch , TBP.P_Unit, * " &
                                    "From View1_TBLS_TBIO_TBP_in_Store V_instore " &
                                    "inner join TB_Product TBP ON V_instore.P_ID=TBP.P_ID " &
                                    "Where P_Lotid='" & Lot_ID & "' AND QtyBalanch>0 AND P_LT_ID='" & LT_ID & "' AND TBP.P_Name Like '%" & Search_Text & "%' OR P_Lotid='" & Lot_ID & "' AND QtyBalanch>0 AND P_LT_ID='" & LT_ID & "' AND TBP.P_ID Like '%" & Search_Text & "%'")

            End If

            Dim dt As DataTable = cmd_excuteTeDataTable()


            ' Thumbnails from the previous load are disposed before the rows are cleared, so
            ' repeated searches do not pile up image handles.
            For Each oldRow As DataGridViewRow In .Rows
                If TypeOf oldRow.Cells(3).Value Is Image Then DirectCast(oldRow.Cells(3).Value, Image).Dispose()
            Next
            .Rows.Clear()
            ' Grid row i matches table row i because the rows were just cleared and the grid shows
            ' no new-row line.
            For i As Integer = 0 To dt.Rows.Count - 1

                .Rows.Add()
                .Rows(i).Height = 40

                .Rows(i).Cells(1).Value = dt.Rows(i).Item("row_number").ToString
                .Rows(i).Cells(2).Value = dt.Rows(i).Item("P_Lotid").ToString

                ' When P_Pic is null or not a readable image, the conversion or FromStream throws
                ' and the stock no-picture icon is used. Either way the cell gets its own 50×40
                ' copy from ResizeImage, while the source image is released by Using.
                Try
                    Dim P_Pic() As Byte = dt.Rows(i).Item("P_Pic")
                    Using ms As New IO.MemoryStream(P_Pic), src As Image = Image.FromStream(ms)
                        Dim p As Image = ResizeImage(src, 50, 40)
                        .Rows(i).Cells(3).Value = p
                    End Using
                Catch ex As Exception
                    Using P_Pic As Image = My.Resources.icon_nopicture
                        Dim p As Image = ResizeImage(P_Pic, 50, 40)
                        .Rows(i).Cells(3).Value = p
                    End Using
                End Try

                .Rows(i).Cells(4).Value = dt.Rows(i).Item("P_ID").ToString
                .Rows(i).Cells(5).Value = dt.Rows(i).Item("P_Name").ToString
                ' The balance is shown rounded to whole units, e.g. 1234.6 appears as "1,235".
                ' btn_OK_Click checks against the stored figure kept in the cell's Tag.
                .Rows(i).Cells(6).Value = CDbl(dt.Rows(i).Item("QtyBalanch")).ToString("#,##0")
                .Rows(i).Cells(6).Tag = CDbl(dt.Rows(i).Item("QtyBalanch"))
                .Rows(i).Cells(7).Value = dt.Rows(i).Item("P_Unit").ToString
                ' The quantity starts at "0.00", so a row ticked without typing a quantity fails
                ' the Qty <= 0 check in btn_OK_Click.
                .Rows(i).Cells(8).Value = "0.00"
                ' P_Price, PST1, PST2, P_LT_ID and PST7 come from the * part of the select and are
                ' carried unchanged into btn_OK_Click.
                .Rows(i).Cells(9).Value = dt.Rows(i).Item("P_Price").ToString
                .Rows(i).Cells(10).Value = dt.Rows(i).Item("PST1").ToString
                .Rows(i).Cells(11).Value = dt.Rows(i).Item("PST2").ToString
                .Rows(i).Cells(12).Value = dt.Rows(i).Item("P_LT_ID").ToString
                .Rows(i).Cells(13).Value = dt.Rows(i).Item("PST7").ToString

                .Rows(i).Cells(6).Style.ForeColor = Color.Blue

                .Rows(i).Cells(8).Style.ForeColor = Color.Red
                .Rows(i).Cells(9).Style.ForeColor = Color.Red

            Next
        End With

        ' The cursor is put back to the default once the grid is filled.
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub


    Private Sub Txt_Lot_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Lot_ID.KeyPress
        ' Marking every key as handled keeps typed characters out of the lot box, so its text
        ' changes only from code.
        e.Handled = True
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' The quantity cell is checked whenever any cell in the row ends editing. Empty or
        ' non-numeric text is set back to "0.00". The price column is not checked here;
        ' btn_OK_Click checks it.
        If Not IsNumeric(DataGridView1.Item(8, e.RowIndex).Value) Then
            DataGridView1.Item(8, e.RowIndex).Value = "0.00"
            msg_confirm("กรุณาใส่จำนวนตัดเบิก เป็นตัวเลข !", "แจ้งเตือน")
        Else

        End If
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click

        Dim CheckCountRow As Integer = 0
        For Each itemRow As DataGridViewRow In DataGridView1.Rows
            ' A tick box that was never touched holds Nothing, which compares as False, so only
            ' rows ticked by the user are counted.
            If itemRow.Cells(0).Value = True Then
                CheckCountRow = CheckCountRow + 1
            End If
        Next
        If CheckCountRow = 0 Then
            msg_confirm("กรุณา CheckBox เลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If


        Cursor.Current = Cursors.WaitCursor


        ' The first pass only checks, so one bad row stops the whole action before anything is
        ' copied. The checks run in order: over balance, then zero or negative, then a non-numeric
        ' price. For example, a balance of 1234.6 shown as "1,235" rejects an entry of 1235.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1 Step 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Dim QtyBalanch As Double = DataGridView1.Rows(i).Cells(6).Tag
                Dim Qty As Double = DataGridView1.Rows(i).Cells(8).Value
                If Qty > QtyBalanch Then
                    msg_confirm("รายการ " & DataGridView1.Rows(i).Cells(5).Value & " มีจำนวนคงเหลือ " & QtyBalanch & vbNewLine & vbNewLine & "ไม่เพียงพอต่อการตัดเบิก !", "แจ้งเตือน")
                    Exit Sub
                ElseIf Qty <= 0 Then
                    msg_confirm("รายการ " & DataGridView1.Rows(i).Cells(5).Value & " กรุณาใส่จำนวนตัดเบิก !", "แจ้งเตือน")
                    Exit Sub
                ElseIf Not IsNumeric(DataGridView1.Rows(i).Cells(9).Value) Then
                    msg_confirm("รายการ " & DataGridView1.Rows(i).Cells(5).Value & " กรุณาใส่ราคา/หน่วย เป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
        Next


        ' The second pass runs only after every ticked row has passed the first pass.
        With frm_Cut_Stock_ad
            For i As Integer = 0 To DataGridView1.Rows.Count - 1 Step 1
                If DataGridView1.Rows(i).Cells(0).Value = True Then
                    Dim P_Lotid As String = DataGridView1.Rows(i).Cells(2).Value
                    Dim P_ID As String = DataGridView1.Rows(i).Cells(4).Value
                    Dim P_Name As String = DataGridView1.Rows(i).Cells(5).Value
                    Dim P_Unit As String = DataGridView1.Rows(i).Cells(7).Value
                    Dim Tatbeard As Double = DataGridView1.Rows(i).Cells(8).Value
                    Dim P_Price As Double = DataGridView1.Rows(i).Cells(9).Value
                    Dim PST1 As String = DataGridView1.Rows(i).Cells(10).Value
                    Dim PST2 As String = DataGridView1.Rows(i).Cells(11).Value
                    Dim P_LT_ID As String = DataGridView1.Rows(i).Cells(12).Value
                    Dim PST7 As String = DataGridView1.Rows(i).Cells(13).Value

                    ' The slot label is PST1 and PST2 joined, then a dash, then PST7; for example
                    ' "A", "1" and "X" give "A1-X". Find_Slot_Item matches on this label.
                    Dim Pst_all As String = PST1 & PST2 & "-" & PST7

                    Dim _FindItem As ListViewItem
                    ' Returns the item with the same slot, product and lot, or Nothing.
                    _FindItem = Find_Slot_Item(Pst_all, P_ID, P_Lotid)
                    ' The first two branches build the same new line. The third one adds to a line
                    ' already listed for the same slot, product and lot.
                    If frm_Cut_Stock_ad.ListView1.Items.Count = 0 Then

                        ' New String(10) gives eleven entries, 0 to 10. Index 10 is left empty.
                        ' The running number is the count plus one, so numbering stays in sequence
                        ' while lines are only added.
                        Dim it As String() = New String(10) {}
                        it(0) = frm_Cut_Stock_ad.ListView1.Items.Count + 1
                        it(1) = P_ID.ToString
                        it(2) = P_Name.ToString
                        it(3) = P_LT_ID
                        it(4) = Pst_all
                        it(5) = Tatbeard.ToString("#,##0.00")
                        it(6) = P_Unit.ToString
                        it(7) = P_Lotid.ToString
                        it(8) = P_Price.ToString("#,##0.00")
                        ' The line total is quantity times unit price; for example 2.5 × 40.00
                        ' gives "100.00".
                        Dim Total As Double = Tatbeard * P_Price
                        it(9) = Total.ToString("#,##0.00")

                        Dim lst As New ListViewItem(it)
                        frm_Cut_Stock_ad.ListView1.Items.Add(lst)

                    ElseIf _FindItem Is Nothing Then

                        Dim it As String() = New String(10) {}
                        it(0) = frm_Cut_Stock_ad.ListView1.Items.Count + 1
                        it(1) = P_ID.ToString
                        it(2) = P_Name.ToString
                        it(3) = P_LT_ID
                        it(4) = Pst_all
                        it(5) = Tatbeard.ToString("#,##0.00")
                        it(6) = P_Unit.ToString
                        it(7) = P_Lotid.ToString
                        it(8) = P_Price.ToString("#,##0.00")
                        Dim Total As Double = Tatbeard * P_Price
                        it(9) = Total.ToString("#,##0.00")

                        Dim lst As New ListViewItem(it)
                        frm_Cut_Stock_ad.ListView1.Items.Add(lst)
                    Else
                        ' Lots are compared as numbers, so "007" and "7" count as the same lot.
                        ' Lot text that is not numeric makes CDbl throw.
                        Dim Lotid As Double = frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(7).Text

                        If Lotid = CDbl(P_Lotid) Then
                            ' The new quantity is added to the listed one, for example 3.00 + 2 =
                            ' 5.00. The price is replaced by the latest one, so the total is the
                            ' combined quantity times that price, not a sum of the old totals.
                            Dim n_Qty_old As Double = frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(5).Text
                            Dim n_Qty_new As Double = Tatbeard + n_Qty_old
                            Dim n_Price As Double = P_Price
                            Dim n_Total As Double = P_Price * n_Qty_new


                            frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(3).Text = P_LT_ID
                            frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(4).Text = Pst_all
                            frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(5).Text = n_Qty_new.ToString("#,##0.00")
                            frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(7).Text = P_Lotid
                            frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(8).Text = n_Price.ToString("#,##0.00")
                            frm_Cut_Stock_ad.ListView1.Items(_FindItem.Index).SubItems(9).Text = n_Total.ToString("#,##0.00")


                        Else
                            Dim it As String() = New String(10) {}
                            it(0) = frm_Cut_Stock_ad.ListView1.Items.Count + 1
                            it(1) = P_ID.ToString
                            it(2) = P_Name.ToString
                            it(3) = P_LT_ID
                            it(4) = Pst_all
                            it(5) = Tatbeard.ToString("#,##0.00")
                            it(6) = P_Unit.ToString
                            it(7) = P_Lotid.ToString
                            it(8) = P_Price.ToString("#,##0.00")
                            Dim Total As Double = Tatbeard * P_Price
                            it(9) = Total.ToString("#,##0.00")

                            Dim lst As New ListViewItem(it)
                            frm_Cut_Stock_ad.ListView1.Items.Add(lst)
                        End If

                    End If
                End If
            Next

            ' The total on frm_Cut_Stock_ad is recomputed once, after all ticked rows have been
            ' added or merged.
            .Calcultor_Total()
        End With
        ' Any selection forms still open are closed along with this one, which returns the user to
        ' the cut-stock form.
        If frm_Product_Select.Visible = True Then
            frm_Product_Select.Close()
        End If
        If frm_Storage_Panal_Ad_Cut.Visible = True Then
            frm_Storage_Panal_Ad_Cut.Close()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Scans the cut-stock list in order and returns the first line whose slot label and product ID
    ''' match as text and whose lot matches as a number. It returns Nothing when no line matches or
    ''' the list is empty.
    ''' </summary>
    Private Function Find_Slot_Item(Pst_all As String, P_ID As String, P_Lotid As String) As ListViewItem
        For Each item As ListViewItem In frm_Cut_Stock_ad.ListView1.Items
            If item.SubItems(4).Text = Pst_all AndAlso item.SubItems(1).Text = P_ID AndAlso CDbl(item.SubItems(7).Text) = CDbl(P_Lotid) Then
                Return item
            End If
        Next
        Return Nothing
    End Function
End Class
