''' <summary>
''' Dialog for entering one stock-cut line (lot, quantity, price and storage slot) for a product and
''' writing it into ListView1 of frm_Cut_Stock_ad. Picking a lot fills the slot fields from the
''' database. OK validates the fields and checks the slot balance unless the slot ID is "0". It then
''' adds a row, merges into the row for the same product and slot name, or overwrites that row when
''' the button reads แก้ใข. Every query goes through the shared M_cd object, with Sql set first and
''' cmd_excuteTeDataTable run next, and closing the form clears its fields for the next opening.
''' </summary>
Public Class frm_Product_Select_ad_Cut
    Private Sub frm_Product_Select_ad_Cut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Me.Size = New System.Drawing.Size(460, 550)
        Txt_Qty.Focus() : Txt_Qty.SelectAll()

        ' Price entry is enabled only when the account row of the user named on Frm_main has
        ' Chk_10 equal to "1"; any other value leaves the price field disabled.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim DT2 As DataTable = M_cd.cmd_excuteTeDataTable()
        If DT2.Rows(0)("Chk_10").ToString = "1" Then
            Txt_Price.Enabled = True
        Else
            Txt_Price.Enabled = False
        End If


    End Sub

    Private Sub Txt_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty.KeyPress
        ' Enter moves focus along quantity, price, OK; setting Handled stops the key from being
        ' processed as typed text.
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Price.Focus() : Txt_Price.SelectAll()
        End If
    End Sub

    Private Sub Txt_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            btn_OK.Focus()
        End If
    End Sub

    Private Sub Txt_Lot_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Lot_ID.KeyPress
        ' Every key is swallowed, so a lot can only be picked from the list, and picking one fills
        ' the slot fields through Txt_Lot_ID_SelectedIndexChanged.
        e.Handled = True
    End Sub

    Private Sub Txt_Location_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub


    Private Sub Txt_Storage_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        ''##################### Check Parameter ######################################
        If Txt_Lot_ID.Text = "" Then
            Txt_Lot_ID.Focus() : Txt_Lot_ID.SelectAll()
            M_cd.msg_confirm("กรุณาระบุเลขล็อต !", "แจ้งเตือน")
            Exit Sub
        End If

        If IsNumeric(Txt_Qty.Text) = False Then
            Txt_Qty.Focus() : Txt_Qty.SelectAll()
            M_cd.msg_confirm("กรุณาใส่จำนวนให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The text is converted to a number for this comparison, so "0" and "-2" stop here while
        ' "0.5" passes.
        If Txt_Qty.Text <= 0 Then
            Txt_Qty.Focus() : Txt_Qty.SelectAll()
            M_cd.msg_confirm("กรุณาใส่จำนวน !", "แจ้งเตือน")
            Exit Sub
        End If

        If IsNumeric(Txt_Price.Text) = False Then
            Txt_Price.Focus() : Txt_Price.SelectAll()
            M_cd.msg_confirm("กรุณาใส่ราคาให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If


        ' In this file only Txt_Lot_ID_SelectedIndexChanged fills the two slot fields, so an empty
        ' one means no slot with stock was found for the chosen lot.
        If Txt_P_LT_ID.Text = "" Then
            Txt_P_LT_ID.Focus()
            M_cd.msg_confirm("กรุณาระบุสถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_P_LT_Name.Text = "" Then
            Txt_P_LT_Name.Focus()
            M_cd.msg_confirm("กรุณาระบุช่องเก็บ !", "แจ้งเตือน")
            Exit Sub
        End If

        ''####################### Chceck Qty Balanch ################################
        If Txt_P_LT_ID.Text <> "0" Then

            ''#################### เช็คจำนวน ช่องเก็บคงเหลือที่เท่าไหร่ ####################
            M_cd.Sql = "Select P_LT_ID, P_ID, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & Txt_P_LT_ID.Text.Replace("'", "''") & "' AND P_ID='" & Txt_Prd_ID.Text.Replace("'", "''") & "'" & If(btn_OK.Text = "ตกลง", " AND P_Lotid='" & Txt_Lot_ID.Text.Replace("'", "''") & "'", "") & " GROUP BY P_LT_ID, P_ID"
            ' A slot ID of "0" skips this check entirely. When adding, the balance is that of the
            ' chosen lot of this product in the slot, so 30 and 20 left in two lots give 20 for the
            ' second. An edit keeps the sum over every lot in the slot (50), as a line picked in
            ' frm_Product_Select_Cut holds the slot ID where the lot would be.
            Dim DT_xx As DataTable = M_cd.cmd_excuteTeDataTable()
            ' Only the first row is read; grouping on slot and product yields a single row for
            ' this pair.
            Dim _Qty As Double = DT_xx.Rows(0)("QtyBalanch")
            Dim _Qty_chk As Double = Txt_Qty.Text
            Dim x_chk As ListViewItem = Find_Listed_Row()
            ' When adding to a row already listed for this product and slot name, that row's
            ' quantity counts too: with 20 left, 15 listed and 10 entered, 25 exceeds 20 and is
            ' refused.
            If btn_OK.Text = "ตกลง" AndAlso x_chk IsNot Nothing Then _Qty_chk += CDbl(x_chk.SubItems(5).Text)
            If _Qty_chk > _Qty Then
                M_cd.msg_confirm("ช่องเก็บมีจำนวนคงเหลือ " & _Qty.ToString("#,##0") & vbCrLf & vbCrLf & "คุณไม่สามารถตัดเบิกเกินจำนวนที่มีอยู่ได้ ! ", "แจ้งเตือน")
                Exit Sub
            End If

        End If


        ''###################### กรณีเพิ่มสินค้าใสลิสรายการ #########################
        If btn_OK.Text = "ตกลง" Then


            With frm_Cut_Stock_ad
                ' List rows are matched by product and slot name. x is the row already holding
                ' this product in this slot, or Nothing.
                Dim x As ListViewItem = Find_Listed_Row()
                ' An empty list and a list without a matching row take the same path: a new row is
                ' appended, numbered Count + 1.
                If .ListView1.Items.Count = 0 Then
                    M_cd.Sql = "select * from TB_Product Where P_ID='" & Txt_Prd_ID.Text.Replace("'", "''") & "'"
                    Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
                    ' Columns are 0 row number, 1 product ID, 2 name, 3 slot ID, 4 slot name, 5
                    ' quantity, 6 unit, 7 lot, 8 price, 9 quantity times price; numbers are stored
                    ' as "#,##0.00" text and read back later with CDbl.
                    Dim arr(10) As String
                    arr(0) = .ListView1.Items.Count + 1
                    arr(1) = DT.Rows(0)("P_ID").ToString
                    arr(2) = DT.Rows(0)("P_Name").ToString
                    arr(3) = Txt_P_LT_ID.Text
                    arr(4) = Txt_P_LT_Name.Text
                    arr(5) = CDbl(Txt_Qty.Text).ToString("#,##0.00")
                    arr(6) = Lbl_Unit.Text
                    arr(7) = Txt_Lot_ID.Text
                    arr(8) = CDbl(Txt_Price.Text).ToString("#,##0.00")
                    Dim _TL_N As Double = CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)
                    arr(9) = _TL_N.ToString("#,##0.00")
                    Dim itm As ListViewItem
                    itm = New ListViewItem(arr)
                    .ListView1.Items.Add(itm)
                Else
                    If x Is Nothing = True Then
                        M_cd.Sql = "select * from TB_Product Where P_ID='" & Txt_Prd_ID.Text.Replace("'", "''") & "'"
                        Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
                        Dim arr(10) As String
                        arr(0) = .ListView1.Items.Count + 1
                        arr(1) = DT.Rows(0)("P_ID").ToString
                        arr(2) = DT.Rows(0)("P_Name").ToString
                        arr(3) = Txt_P_LT_ID.Text
                        arr(4) = Txt_P_LT_Name.Text
                        arr(5) = CDbl(Txt_Qty.Text).ToString("#,##0.00")
                        arr(6) = Lbl_Unit.Text
                        arr(7) = Txt_Lot_ID.Text
                        arr(8) = CDbl(Txt_Price.Text).ToString("#,##0.00")
                        Dim _TL_N As Double = CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)
                        arr(9) = _TL_N.ToString("#,##0.00")
                        Dim itm As ListViewItem
                        itm = New ListViewItem(arr)
                        .ListView1.Items.Add(itm)
                    Else
                        ' Choosing No leaves the list unchanged and the dialog open.
                        If M_cd.confirm("ช่องเก็บ ( " & Txt_P_LT_Name.Text & " ) คุณได้ลงรายการใว้แล้ว ! " & vbCrLf & vbCrLf & "คุณต้องการอัพเดทรายการนี้ใหม่ หรือ + เพิ่มจำนวน ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

                        Dim _Qty As Double = .ListView1.Items(x.Index).SubItems(5).Text
                        ' A merge adds the quantities but takes the new price and lot for the
                        ' whole row: 5 listed at 10 plus 3 entered at 12 gives 8.00 at 12.00,
                        ' total 96.00.
                        Dim _Qty_T As Double = CDbl(Txt_Qty.Text) + _Qty
                        Dim _Price As Double = CDbl(Txt_Price.Text)
                        Dim _TL As Double = CDbl(Txt_Price.Text) * _Qty_T
                        .ListView1.Items(x.Index).SubItems(3).Text = Txt_P_LT_ID.Text
                        .ListView1.Items(x.Index).SubItems(4).Text = Txt_P_LT_Name.Text
                        .ListView1.Items(x.Index).SubItems(5).Text = _Qty_T.ToString("#,##0.00")
                        .ListView1.Items(x.Index).SubItems(7).Text = Txt_Lot_ID.Text
                        .ListView1.Items(x.Index).SubItems(8).Text = _Price.ToString("#,##0.00")
                        .ListView1.Items(x.Index).SubItems(9).Text = _TL.ToString("#,##0.00")
                    End If
                End If


                ' Rows are recoloured in pairs, white then light yellow; with 3 rows i takes only
                ' 0, so row 2 keeps its current colour.
                For i As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items(i).BackColor = Color.White
                    .ListView1.Items(i + 1).BackColor = Color.LightYellow
                Next
                .Calcultor_Total()
            End With


            ''###################### กรณีแก็ใขจำนวนรายการ #########################
        ElseIf btn_OK.Text.ToString = "แก้ใข" Then
            With frm_Cut_Stock_ad

                Dim x As ListViewItem = Find_Listed_Row()
                ' With no rows or no matching row an edit changes nothing, yet the dialog still
                ' closes below.
                If .ListView1.Items.Count = 0 Then

                ElseIf x Is Nothing = True Then

                Else
                    ' An edit replaces the quantity instead of adding to it, and the total is
                    ' recomputed from the new price and quantity.
                    Dim _Num_Qty As Double = CDbl(Txt_Qty.Text)
                    Dim _Num_Price As Double = CDbl(Txt_Price.Text)
                    Dim _TL As Double = CDbl(Txt_Price.Text) * _Num_Qty
                    .ListView1.Items(x.Index).SubItems(3).Text = Txt_P_LT_ID.Text
                    .ListView1.Items(x.Index).SubItems(4).Text = Txt_P_LT_Name.Text
                    .ListView1.Items(x.Index).SubItems(5).Text = _Num_Qty.ToString("#,##0.00")
                    .ListView1.Items(x.Index).SubItems(7).Text = Txt_Lot_ID.Text
                    .ListView1.Items(x.Index).SubItems(8).Text = _Num_Price.ToString("#,##0.00")
                    .ListView1.Items(x.Index).SubItems(9).Text = _TL.ToString("#,##0.00")
                End If
                .Calcultor_Total()
            End With
        End If


        ' frm_Product_Select is closed as well when it is showing, so both dialogs go away after a
        ' completed OK.
        If frm_Product_Select.Visible = True Then frm_Product_Select.Close()

        Me.Close()
    End Sub

    Private Sub frm_Product_Select_ad_Cut_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clearing on every close means the next opening starts with no lot, slot or lot list, and
        ' with quantity and price at 0, which fails the quantity check until changed.
        Txt_Lot_ID.Text = ""
        Txt_P_LT_ID.Text = ""
        Txt_P_LT_Name.Text = ""

        Txt_Qty.Text = "0"
        Txt_Price.Text = "0"
        Txt_Lot_ID.Items.Clear()
        Txt_Lot_ID.Enabled = True
    End Sub

    Private Sub Txt_Lot_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Lot_ID.SelectedIndexChanged
        ' If the lot has no slot with a positive balance, Rows(0) throws on the empty table, the
        ' error is ignored and the slot fields keep their previous text.
        Try

            ' Balances of the chosen lot of this product per slot, only slots holding more than
            ' zero, largest first, so the slot with the most left is taken.
            M_cd.Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7 from View1_TBLS_TBIO_TBP Where QtyBalanch>0 AND P_Lotid='" & Txt_Lot_ID.Text.Replace("'", "''") & "' AND P_ID='" & Txt_Prd_ID.Text.Replace("'", "''") & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7 ORDER BY QtyBalanch DESC"
            Dim dt_x As DataTable = M_cd.cmd_excuteTeDataTable()
            Txt_P_LT_ID.Text = dt_x.Rows(0)("P_LT_ID").ToString
            ' The slot name joins PST1 and PST2 directly and PST7 after a dash, so "A", "01" and
            ' "3" give "A01-3"; Find_Listed_Row matches list rows on this text.
            Txt_P_LT_Name.Text = dt_x.Rows(0)("PST1").ToString & dt_x.Rows(0)("PST2").ToString & "-" & dt_x.Rows(0)("PST7").ToString
        Catch ex As Exception

        End Try

    End Sub

    Private Function Find_Listed_Row() As ListViewItem
        For Each itm As ListViewItem In frm_Cut_Stock_ad.ListView1.Items
            ' The first row whose product ID and slot name both match is returned; lot and slot ID
            ' are not compared, so different lots in one slot share a row.
            If itm.SubItems(1).Text = Txt_Prd_ID.Text AndAlso itm.SubItems(4).Text = Txt_P_LT_Name.Text Then Return itm
        Next
        Return Nothing
    End Function
End Class
