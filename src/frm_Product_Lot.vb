' Lists the stock lots of one product, with summed received and sold quantities and the balance,
' for whichever of three selection forms is open: receive, sale or quotation. The shop ID comes
' from Frm_main's status label and the product ID from the open form's txt_Prd_ID. Each query is
' built into the shared M_cn.Sql and run through M_cn.cmd_excuteTeDataTable. Sort direction is
' kept only in which of Btn_AZ and Btn_ZA is visible, and Chk_Show_Lot_0 decides whether lot '0'
' is listed. Double-clicking a lot with stock left writes its ID back to the receive or sale
' form's Combo_Lotid and closes this form.
Imports DevExpress.XtraEditors

Public Class frm_Product_Lot
    Private Sub frm_Product_Lot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Btn_ZA starts hidden, so the first Serch_Data call takes its ascending (ASC) branch.
        Btn_AZ.Visible = True
        Btn_ZA.Visible = False
        ' Shades column 4 (lot ID) of any rows already present. UseItemStyleForSubItems must be
        ' False, or the item's own style overrides the sub-item BackColor. Serch_Data repeats this
        ' for every row it adds.
        For I = 0 To ListViewLot.Items.Count - 1
            ListViewLot.Items(I).UseItemStyleForSubItems = False
            ListViewLot.Items(I).SubItems(4).BackColor = Color.LightGray
        Next

        ' Selecting all the text lets the user's first keystroke replace the old search term.
        txt_Search.Focus()
        txt_Search.SelectAll()
        Serch_Data()

        'รูปภาพ
        Try
            ' The box is cleared first so a failed lookup cannot leave another product's picture
            ' showing. Any failure in the block is swallowed and leaves the box empty, for example
            ' no matching row, a null picture or bytes that are not an image.
            PictureBox1.Image = Nothing

            ' Forms are checked in the same priority order as Serch_Data, so the picture and the
            ' lot list refer to the same product.
            If frm_New_Rcv_Prc_Selec.Visible Then
                ' Doubling each single quote keeps the text inside the SQL string literal, so
                ' O'Neil becomes O''Neil.
                M_cn.Sql = "select prd_pic from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND prd_ID='" & frm_New_Rcv_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "'"
            ElseIf frm_New_Sale_Prc_Selec.Visible Then
                M_cn.Sql = "select prd_pic from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND prd_ID='" & frm_New_Sale_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "'"
            ElseIf frm_New_Quotation_Prc_Selec.Visible Then
                M_cn.Sql = "select prd_pic from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND prd_ID='" & frm_New_Quotation_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "'"
            End If
            ' Rows(0) throws when the product has no row, and the Catch below absorbs it.
            Dim dtPic As DataTable = M_cn.cmd_excuteTeDataTable
            ' prd_pic is cast straight to a byte array. A DBNull value fails the cast and ends up
            ' in the Catch.
            Dim MyB() As Byte = dtPic.Rows(0)("prd_pic")
            'แปลงไบน์รี่โค๊ดให้เป็นรูปภาพ
            PictureBox1.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(MyB))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Serch_Data()
    End Sub
    ''' <summary>
    ''' Builds one of twelve queries: the open form × Btn_ZA visible (DESC) or hidden (ASC) ×
    ''' Chk_Show_Lot_0 checked (all lots) or unchecked (lot '0' excluded). Rows are grouped per lot,
    ''' so three rows for lot A1 with received 100, 50 and 0 collapse into one line showing 150. The
    ''' search text is matched anywhere in the lot ID, and an empty box matches every lot.
    ''' </summary>
    Private Sub Serch_Data()
        Cursor.Current = Cursors.WaitCursor

        ' Only the first visible form counts. If the receive form is open, the sale and quotation
        ' forms are ignored.
        If frm_New_Rcv_Prc_Selec.Visible Then
            If Btn_ZA.Visible = True Then
                If Chk_Show_Lot_0.Checked = True Then
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Rcv_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id DESC"
                Else
                    ' The not in('0') clause is the only difference from the branch above. It
                    ' hides the lot whose ID is the string '0'.
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Rcv_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id not in('0')  " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id DESC"
                End If

            Else
                If Chk_Show_Lot_0.Checked = True Then
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Rcv_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id ASC"
                Else
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Rcv_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id not in('0')  " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id ASC"
                End If
            End If

            'Sale----------------------------------------------------------------------------->
        ElseIf frm_New_Sale_Prc_Selec.Visible Then
            ' Same structure as the receive branch, but the product ID is read from the sale form.
            If Btn_ZA.Visible = True Then
                If Chk_Show_Lot_0.Checked = True Then
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Sale_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id DESC"
                Else
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Sale_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id not in('0')  " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id DESC"
                End If

            Else
                If Chk_Show_Lot_0.Checked = True Then
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Sale_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id ASC"
                Else
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Sale_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id not in('0')  " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id ASC"
                End If
            End If
            'Quotation---------------------------------------------------------------------------------------->

        ElseIf frm_New_Quotation_Prc_Selec.Visible Then
            ' Same structure again, with the product ID read from the quotation form.
            If Btn_ZA.Visible = True Then
                If Chk_Show_Lot_0.Checked = True Then
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Quotation_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id DESC"
                Else
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Quotation_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id not in('0')  " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id DESC"
                End If

            Else
                If Chk_Show_Lot_0.Checked = True Then
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Quotation_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id ASC"
                Else
                    M_cn.Sql = "SELECT R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id, SUM(Lot_RCV_QTY)as Lot_RCV_QTY, SUM(Lot_Sale_QTY)as Lot_Sale_QTY " &
                 "FROM tb_Lot_Recive_Sale R inner join tb_Product P ON  R.Lot_Prd_id=P.Prd_ID " &
                 "Where R.Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND R.Lot_Prd_id='" & frm_New_Quotation_Prc_Selec.txt_Prd_ID.Text.Replace("'", "''") & "' " &
                 "AND R.Lot_id not in('0')  " &
                 "AND R.Lot_id Like '%" & txt_Search.Text.Replace("'", "''") & "%' group by R.Lot_Prd_id, p.Prd_Name, p.Prd_Detail, P.Prd_Grp_Name, P.Prd_Unit,R.Lot_id Order By R.Lot_id ASC"
                End If
            End If

            'Quotation---------------------------------------------------------------------------------------->


        End If
        ' Runs whatever M_cn.Sql holds at this point, then rebuilds the list from scratch.
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
        ListViewLot.Items.Clear()

        For i = 0 To dt.Rows.Count - 1
            ' VB array bounds are inclusive, so arr(8) has nine slots. Slots 0–7 map to the
            ' columns row number, product ID, name, unit, lot ID, received, sold and balance, and
            ' slot 8 stays Nothing.
            Dim arr(8) As String
            ' The list was just cleared, so numbering starts at 1 and follows query order.
            arr(0) = ListViewLot.Items.Count + 1
            arr(1) = dt.Rows(i)("Lot_Prd_id")
            arr(2) = dt.Rows(i)("Prd_Name").ToString
            arr(3) = dt.Rows(i)("Prd_Unit")
            arr(4) = dt.Rows(i)("Lot_id")
            ' "#,##0" rounds to a whole number with group separators, so 1234.6 shows as "1,235".
            arr(5) = CDbl(dt.Rows(i)("Lot_RCV_QTY")).ToString("#,##0")
            arr(6) = CDbl(dt.Rows(i)("Lot_Sale_QTY")).ToString("#,##0")

            ' The balance is computed from the raw values before formatting. For example, received
            ' 1500 minus sold 200 gives "1,300".
            Dim daha As Double = CDbl(dt.Rows(i)("Lot_RCV_QTY")) - CDbl(dt.Rows(i)("Lot_Sale_QTY"))
            arr(7) = daha.ToString("#,##0")

            Dim Itm As New ListViewItem(arr)
            ListViewLot.Items.Add(Itm)
        Next


        ' This second pass reads the numbers back from the formatted text. CDbl parses "1,300"
        ' using the current culture's group separator.
        For I = 0 To ListViewLot.Items.Count - 1
            ListViewLot.Items(I).UseItemStyleForSubItems = False
            ListViewLot.Items(I).SubItems(4).BackColor = Color.LightGray

            ' Sold is shown in red when it exceeds received, for example 120 sold against 100
            ' received.
            If CDbl(ListViewLot.Items(I).SubItems(6).Text) > CDbl(ListViewLot.Items(I).SubItems(5).Text) Then
                ListViewLot.Items(I).SubItems(6).ForeColor = Color.Red
            End If

            ' A balance of zero or less is shown in red. The double-click handler refuses these
            ' same lots.
            If CDbl(ListViewLot.Items(I).SubItems(7).Text) <= 0 Then
                ListViewLot.Items(I).SubItems(7).ForeColor = Color.Red
            End If
        Next
        Dim Qty_rcv, Qty_sale, Qty_blance As Double

        ' Totals are taken from list columns 5, 6 and 7 through M_listview rather than from the
        ' DataTable, so they reflect the rows currently displayed.
        Qty_rcv = M_listview.Sum_Column_Currency(ListViewLot, 5)
        Qty_sale = M_listview.Sum_Column_Currency(ListViewLot, 6)
        Qty_blance = M_listview.Sum_Column_Currency(ListViewLot, 7)

        txt_T_RCV.Text = Qty_rcv.ToString("#,##0")
        Txt_T_Sale.Text = Qty_sale.ToString("#,##0")
        Txt_Blacn.Text = Qty_blance.ToString("#,##0")

        ' The colour is reset to black in the else branch, so a red total from an earlier search
        ' does not persist.
        If Qty_sale > Qty_rcv Then
            Txt_T_Sale.ForeColor = Color.Red
        Else
            Txt_T_Sale.ForeColor = Color.Black
        End If

        ' Same threshold as the per-row balance check: zero or below turns red.
        If Qty_blance <= 0 Then
            Txt_Blacn.ForeColor = Color.Red
        Else
            Txt_Blacn.ForeColor = Color.Black
        End If

        ' Restores the cursor set at the top. An exception thrown in between would skip this line.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Takes the lot from the focused row: the lot ID from column 4 and the balance text from
    ''' column 7.
    ''' </summary>
    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListViewLot.DoubleClick

        Dim i As Integer
        i = ListViewLot.FocusedItem.Index

        Dim lotid As String
        lotid = ListViewLot.Items(i).SubItems(4).Text
        Dim Qty As String = ListViewLot.Items(i).SubItems(7).Text

        ' The balance is parsed back from its formatted text. A lot with nothing left shows a
        ' warning and leaves the caller's lot field unchanged.
        If CDbl(Qty) <= 0 Then
            M_cn.msg_confirm("จำนวนคงเหลือในล็อตนี้ ไม่มีแล้ว !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Only the receive and sale forms receive the lot ID. With the quotation form open,
        ' neither branch runs and the form simply closes.
        If frm_New_Rcv_Prc_Selec.Visible Then
            With frm_New_Rcv_Prc_Selec
                .Combo_Lotid.Text = lotid
            End With
        End If

        If frm_New_Sale_Prc_Selec.Visible Then
            With frm_New_Sale_Prc_Selec
                .Combo_Lotid.Text = lotid
            End With
        End If

        ' Closes only after the lot ID has been written, so the caller sees it as soon as this
        ' form is gone.
        Me.Close()
    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        ' Setting Handled stops Enter from reaching other handling. The text is reselected so the
        ' next term replaces it.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            txt_Search.Focus()
            txt_Search.SelectAll()
            Serch_Data()
        End If
    End Sub

    ''' <summary>
    ''' Any change to the checkbox re-runs the query, so rows with lot '0' appear or disappear at
    ''' once.
    ''' </summary>
    Private Sub Chk_Show_Lot_0_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Show_Lot_0.CheckedChanged
        Serch_Data()
    End Sub

    ''' <summary>
    ''' Swapping visibility is the sort toggle. After this, Btn_ZA is visible and Serch_Data orders
    ''' lots descending.
    ''' </summary>
    Private Sub Btn_AZ_CheckedChanged(sender As Object, e As EventArgs) Handles Btn_AZ.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        Btn_AZ.Visible = False
        Btn_ZA.Visible = True

        Serch_Data()
    End Sub

    ''' <summary>
    ''' The reverse swap: Btn_ZA is hidden again and Serch_Data goes back to ascending order.
    ''' </summary>
    Private Sub Btn_ZA_CheckedChanged(sender As Object, e As EventArgs) Handles Btn_ZA.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        Btn_ZA.Visible = False
        Btn_AZ.Visible = True

        Serch_Data()
    End Sub
End Class
