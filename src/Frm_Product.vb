' Product-list window that loads group and status filter choices, lists products through
' Search_Product, and hands a chosen product to frm_New_Product for adding or editing. Each query
' is placed in the shared Sql variable right before a helper that takes no query argument, so that
' assignment must come first. The two check-box filters shown clear the other filter boxes and
' search again only when they become checked, and the reset button returns all filters to their
' defaults before searching. Rows where column 5 is at or below column 16 can be shown in red by
' Check_Amount_Low_Stock_Color.
Partial Public Class frm_Product
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frm_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Combo_grp.Items.Clear()
        Sql = "select Grp_prd_Name from tb_Gruop_Product ORDER BY Grp_prd_Name ASC "
        ' Sql must already hold the group query because the helper is given only the combo box to
        ' fill.
        cmd_excuteComboBoxAndListBox(Combo_grp)
        ' The all-groups entry is added after the database groups, so it ends up last in the list;
        ' CheckButton1 selects it by this same text.
        Combo_grp.Items.Add("ทั้งหมด")
        ' A width of zero hides these two panels when the form opens.
        GroupControl2.Width = 0  'Group_Add_Product
        GroupControl3_Serial.Width = 0  'Group_Serial=0

        Combo_Status_SN.Items.Clear()
        Combo_Status_SN.Items.Add("ALL")
        Combo_Status_SN.Items.Add("RECIVE")
        Combo_Status_SN.Items.Add("ORDER")
        Combo_Status_SN.Items.Add("SALE")

        Combo_Status_Link.Items.Clear()
        Combo_Status_Link.Items.Add("สถานะทั้งหมด ALL")
        Combo_Status_Link.Items.Add("สถานะเชื่อมโยง Link")
        Combo_Status_Link.Items.Add("สถานะไม่เชื่อมโยง New")
        Combo_Status_Link.Items.Add("ชื่อหน่วยนับสินค้า Unit")
        Search_Product()

    End Sub

    ''' <summary>
    ''' For example, a row with 3 in column 5 and 5 in column 16 turns both cells red, while 8
    ''' against 5 uses the row style again. A value that cannot be converted to a number ends the
    ''' loop in the empty Catch, and rows after it are left as they were.
    ''' </summary>
    Friend Sub Check_Amount_Low_Stock_Color()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim i As Integer
            For i = 0 To ListView1.Items.Count - 1
                If CDbl(ListView1.Items(i).SubItems(5).Text) <= CDbl(ListView1.Items(i).SubItems(16).Text) Then
                    ' Sub-item fore colours only show when the item style is turned off, so this
                    ' must be set before the cells are coloured.
                    ListView1.Items(i).UseItemStyleForSubItems = False
                    ListView1.Items(i).SubItems(5).ForeColor = Color.Red
                    ListView1.Items(i).SubItems(16).ForeColor = Color.Red
                Else
                    ListView1.Items(i).UseItemStyleForSubItems = True
                End If
            Next
        Catch ex As Exception
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click
        PlaySoundEffect_Click()

        ' When all shops are shown, the user is sent to pick a shop and this click ends there, so
        ' the button has to be pressed again.
        If Frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
            msg_confirm("กรุณาเลือกชื่อหน้าร้านก่อน !", "แจ้งเตือน")
            frm_Shop_Select.ShowDialog()
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' Hides Edit and shows Save so the shared dialog opens in add mode.
        With frm_New_Product
            .btn_Edit.Visible = False
            .btn_Ad_Save.Visible = True
            .Chk_Prd_Stock_Min.Checked = True
            .ShowDialog()
        End With
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        Combo_grp.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Chk_Prd_Low.Checked = False
        Chk_Prd_Link.Checked = False
        Chk_Prd_SN.Checked = False
        Chk_Open_Price_Sale_IF.Checked = False
        Search_Product()
    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click

        PlaySoundEffect_Click()

        Get_Listview_toTexbox()

    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_Listview_toTexbox()
    End Sub
    Private Sub Get_Listview_toTexbox()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim no As Integer
            Dim prd_ID As String
            ' The product ID is read from column 2 of the focused row, not from the selection
            ' checked above.
            no = ListView1.FocusedItem.Index
            prd_ID = ListView1.Items(no).SubItems(2).Text

            ' Single quotes are doubled in both values so they stay inside the SQL string
            ' literals.
            Sql = "select * from tb_Product where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND prd_ID=N'" & Replace(prd_ID, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' An empty result shows the same message as having no row selected.
            If dt.Rows.Count = 0 Then
                Cursor.Current = Cursors.Default
                msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")
                Exit Sub
            End If
            With frm_New_Product
                .txt_Prd_ID.Text = dt.Rows(0)("prd_ID").ToString
                .txt_Prd_Name.Text = dt.Rows(0)("prd_Name").ToString
                .txt_Prd_Detail.Text = dt.Rows(0)("prd_Detail").ToString
                .Cmb_Unit.Text = dt.Rows(0)("prd_Unit").ToString
                .txt_Price_Cos.Text = CDbl(dt.Rows(0)("prd_Cos")).ToString("#,##0.00")
                .txt_Price_Sale.Text = CDbl(dt.Rows(0)("prd_Sale")).ToString("#,##0.00")
                .lBL_Grub_ID.Text = dt.Rows(0)("prd_Grp_ID").ToString
                .Combo_Grub_Name.Text = dt.Rows(0)("prd_Grp_Name").ToString
                ' With prd_Srv "0" and any Prd_SN value other than "0" or "1", no branch matches
                ' and the type box keeps its earlier text.
                If dt.Rows(0)("prd_Srv") = "0" And dt.Rows(0)("Prd_SN") = "0" Then
                    .Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก)"
                ElseIf dt.Rows(0)("prd_Srv") = "0" And dt.Rows(0)("Prd_SN") = "1" Then
                    .Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก SerialNumber)"
                ElseIf dt.Rows(0)("prd_Srv") = "1" Then
                    .Combo_Type_Prd.Text = "เป็นค่าแรง/บริการ (ไม่เก็บสต็อก)"
                End If
                .txt_Prd_Low.Text = dt.Rows(0)("prd_Low").ToString
                .txt_Prd_Discount.Text = CDbl(dt.Rows(0)("prd_Discount")).ToString("#,##0.00")
                .txt_Prd_Point.Text = CDbl(dt.Rows(0)("prd_Point")).ToString("#,##0.00")
                ' Any nonzero stored value ticks the box; only 0 leaves it unticked.
                .Chk_Prd_Link.Checked = Not CDbl(dt.Rows(0)("Prd_Link")) = 0
                .Chk_Prd_Stock_Min.Checked = Not CDbl(dt.Rows(0)("Prd_Chk_Stock")) = 0
                ' The ID box is locked so the key used to find this row cannot be changed while
                ' editing.
                .txt_Prd_ID.Enabled = False
                .Chk_Open_Price_Sale_IF.Checked = Not CDbl(dt.Rows(0)("Prd_Open_Price_Sale_IF")) = 0
                .Txt_Qty_Inbox.Text = CDbl(dt.Rows(0)("Prd_QtyInbox")).ToString("#,##0.00")

                ' Shows Edit and hides Save, the reverse of the add path in btn_Ad_Save_Click.
                .btn_Edit.Visible = True
                .btn_Ad_Save.Visible = False
                .Txt_New_Qty.Text = CDbl(dt.Rows(0)("Prd_Qty")).ToString("#,##0.00")
                .Lbl_Unit.Text = dt.Rows(0)("Prd_Unit").ToString
                .Txt_Price_Sale_Unit.Text = dt.Rows(0)("Price_Unit").ToString

                .Group_Edit_Qty.Enabled = True
                .ShowDialog()
            End With

        Else
            Cursor.Current = Cursors.Default
            msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        Search_Product()
    End Sub

    Private Sub Chk_Prd_Low_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Prd_Low.CheckedChanged
        ' Clearing the other boxes also fires their handlers. The two handlers shown here do
        ' nothing when their box is unchecked, so they trigger no extra search. Unticking this box
        ' does not search again either.
        If Chk_Prd_Low.Checked Then
            Chk_Prd_Link.Checked = False
            Chk_Prd_SN.Checked = False
            Chk_Open_Price_Sale_IF.Checked = False
            Cursor.Current = Cursors.WaitCursor
            Search_Product()
        End If
    End Sub

    Private Sub Chk_Open_Price_Sale_IF_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Open_Price_Sale_IF.CheckedChanged
        If Chk_Open_Price_Sale_IF.Checked Then
            Chk_Prd_Link.Checked = False
            Chk_Prd_SN.Checked = False
            Chk_Prd_Low.Checked = False
            Cursor.Current = Cursors.WaitCursor
            Search_Product()
        End If
    End Sub

End Class
