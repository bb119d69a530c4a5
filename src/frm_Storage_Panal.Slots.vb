' Drives a warehouse slot map. A cascade of list views narrows a location level by level: PST1,
' PST2, PST4 and PST5 by single click, then PST6 by double-click, which calls Search_Data_Store to
' build slot buttons in six zone panels. Clicking a slot button runs Getbutton, which stores the
' slot id and caption in P_LT_ID and PST7_Name and pops up ContextMenuStrip2. Its Opening handler
' relabels the three menu items from the slot's first row, or cancels the menu when the slot has
' no rows. Each menu item opens a modal form prefilled from P_LT_ID: received history, issued
' history, or the lots remaining in the slot. Most queries go through the shared Sql field, so it
' must be assigned just before cmd_excuteTeDataTable or cmd_excuteComboBoxAndListBox is called;
' Search_Data_Store uses command parameters instead.
Partial Public Class frm_Storage_Panal
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Getbutton(Sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        ' Sender is typed Object, so Name and text resolve late-bound at run time. The buttons
        ' built in Search_Data_Store carry the slot id as Name and the shown caption as text, and
        ' both values stay in these fields for the menu handlers that follow.
        P_LT_ID = Sender.Name
        PST7_Name = Sender.text

        ' Show fires ContextMenuStrip2_Opening, which reads P_LT_ID, so the fields above must
        ' already be set; the menu is then moved to the pointer position.
        ContextMenuStrip2.Show()
        ContextMenuStrip2.Location = New Point(MousePosition.X, MousePosition.Y)

    End Sub

    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' Doubling each single quote keeps the slot id inside its quoted literal. All three
        ' captions read only Rows(0).
        Sql = "select P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where P_LT_ID='" & Replace(P_LT_ID, "'", "''") & "' Order by PST7 ASC"
        Dim DT As DataTable
        DT = cmd_excuteTeDataTable()

        ' A slot with no rows in the view gets no menu, because cancelling Opening keeps
        ' ContextMenuStrip2 closed.
        If DT.Rows.Count = 0 Then
            e.Cancel = True
            Exit Sub
        End If
        ' Each caption is a fixed numbered prefix (received, issued, remaining), then the slot's
        ' PST7 in parentheses, then its product name, so the menu names the slot that was clicked.
        Btn_Hist_RCV.Text = "1. สินค้า(รับเข้า) ( " & DT.Rows(0)("PST7").ToString & " ) " & DT.Rows(0)("PrdN").ToString
        Btn_Hist_Cut.Text = "2. สินค้า(ตัดเบิก) ( " & DT.Rows(0)("PST7").ToString & " ) " & DT.Rows(0)("PrdN").ToString
        Btn_Open_Prd_in_Store.Text = "3. สินค้าคงเหลือภายใน ( " & DT.Rows(0)("PST7").ToString & " ) " & DT.Rows(0)("PrdN").ToString

    End Sub
    Private Sub Btn_Open_Prd_in_Store_Click(sender As Object, e As EventArgs) Handles Btn_Open_Prd_in_Store.Click
        With frm_Storage_Prd_in
            .Lbl_Title.Text = "รายการสินค้าคงเหลือในช่องเก็บ" & " ( " & PST7_Name & " )"
            .Lbl_P_LT_ID.Text = P_LT_ID
            .Txt_Lot_ID.Items.Clear()
            ' Only lots of this slot with a positive balance fill the lot combo. The all value
            ' ("ทั้งหมด") is appended after the fill and preselected before the grid is loaded.
            Sql = "select P_Lotid,P_LT_ID from View1_TBLS_TBIO_TBP_Group Where QtyBalanch>0 AND P_LT_ID='" & Replace(P_LT_ID, "'", "''") & "' Order by P_Lotid ASC"
            cmd_excuteComboBoxAndListBox(.Txt_Lot_ID)
            .Txt_Lot_ID.Items.Add("ทั้งหมด")
            .Txt_Lot_ID.Text = "ทั้งหมด"
            .btn_OK.Visible = False
            .Get_Data_To_GridView1()
            ' These index-based hides come after Get_Data_To_GridView1, so they act on the columns
            ' present once the data is loaded.
            .DataGridView1.Columns(8).Visible = False
            .DataGridView1.Columns(9).Visible = False
            .PanelControl2_Bottom.Visible = False
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Hist_RCV_Click(sender As Object, e As EventArgs) Handles Btn_Hist_RCV.Click
        With frm_Recive_Prd_List
            ' The search window runs from the same day of the previous month up to today.
            .DateTimePicker1.Value = Today.AddMonths(-1)
            .DateTimePicker2.Value = Today
            .Txt_P_LT_Neme.Items.Clear()
            ' The name combo lists every PST7 in the view, not just this slot's.
            Sql = "Select PST7 From View1_TBLS_TBIO_TBP_Group Order by PST7 ASC"
            cmd_excuteComboBoxAndListBox(.Txt_P_LT_Neme)

            ' Rows(0) supplies the clicked slot's PST7 as the preselected name. The all value is
            ' added after the list fill, so it sits last in the combo.
            Sql = "Select * From View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & Replace(P_LT_ID, "'", "''") & "' Order by PST7 ASC"
            Dim DT As DataTable
            DT = cmd_excuteTeDataTable()
            .Txt_P_LT_Neme.Text = DT.Rows(0)("PST7").ToString
            .Txt_P_LT_Neme.Items.Add("ทั้งหมด")

            ' Search_Data runs with the prefilled dates and name before the dialog is shown
            ' modally.
            .Search_Data()

            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Hist_Cut_Click(sender As Object, e As EventArgs) Handles Btn_Hist_Cut.Click
        P_LT_ID = P_LT_ID
        PST7_Name = PST7_Name

        ' Same preparation as the received history, applied to frm_Cut_Stock_Prd_List.
        With frm_Cut_Stock_Prd_List
            .DateTimePicker1.Value = Today.AddMonths(-1)
            .DateTimePicker2.Value = Today
            .Txt_P_LT_Neme.Items.Clear()
            Sql = "Select PST7 From View1_TBLS_TBIO_TBP_Group Order by PST7 ASC"
            cmd_excuteComboBoxAndListBox(.Txt_P_LT_Neme)

            Sql = "Select * From View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & Replace(P_LT_ID, "'", "''") & "' Order by PST7 ASC"
            Dim DT As DataTable
            DT = cmd_excuteTeDataTable()
            .Txt_P_LT_Neme.Text = DT.Rows(0)("PST7").ToString
            .Txt_P_LT_Neme.Items.Add("ทั้งหมด")

            .Search_Data()

            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Setting_Button_Click(sender As Object, e As EventArgs) Handles Btn_Setting.Click
        ' The menu is anchored at the button's left edge and offset by its height, so it drops
        ' just below the button.
        ContextMenuStrip1.Show(Btn_Setting, 0, Btn_Setting.Height)

    End Sub

    Private Sub Btn_Open_Adstore_Click(sender As Object, e As EventArgs) Handles Btn_Open_Adstore.Click
        With frm_Product_ad_Location_Storage
            .Text = "ปรับขนาดปุ่มF1"
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Open_Setting_But_Click(sender As Object, e As EventArgs) Handles Btn_Open_Setting_But.Click
        With frm_Storage_Panal_Setting_Button
            .Text = "ปรับขนาดปุ่มF1"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Moving the pointer over any of the six zone panels hides the selection group, closing the
    ''' cascade once the user is back on the slot map. The next five handlers do the same for their
    ''' panels.
    ''' </summary>
    Private Sub FlowLayoutPanel1_MouseMove(sender As Object, e As MouseEventArgs) Handles FlowLayoutPanel1.MouseMove
        GroupControl2_List_Select.Visible = False
    End Sub

    Private Sub FlowLayoutPanel2_MouseMove(sender As Object, e As MouseEventArgs) Handles FlowLayoutPanel2.MouseMove
        GroupControl2_List_Select.Visible = False
    End Sub

    Private Sub FlowLayoutPanel3_MouseMove(sender As Object, e As MouseEventArgs) Handles FlowLayoutPanel3.MouseMove
        GroupControl2_List_Select.Visible = False
    End Sub

    Private Sub FlowLayoutPanel4_MouseMove(sender As Object, e As MouseEventArgs) Handles FlowLayoutPanel4.MouseMove
        GroupControl2_List_Select.Visible = False
    End Sub

    Private Sub FlowLayoutPanel5_MouseMove(sender As Object, e As MouseEventArgs) Handles FlowLayoutPanel5.MouseMove
        GroupControl2_List_Select.Visible = False
    End Sub

    Private Sub FlowLayoutPanel6_MouseMove(sender As Object, e As MouseEventArgs) Handles FlowLayoutPanel6.MouseMove
        GroupControl2_List_Select.Visible = False
    End Sub

    ''' <summary>
    ''' Restarts the cascade: it shows the group, empties the lower lists, and fills ListView1 with
    ''' one row per PST1 carrying its summed balance.
    ''' </summary>
    Private Sub Btn_Select_Store_Click(sender As Object, e As EventArgs) Handles Btn_Select_Store.Click
        GroupControl2_List_Select.Visible = True
        ListView2.Items.Clear()
        ListView3.Items.Clear()
        ListView4.Items.Clear()
        ListView5.Items.Clear()

        Sql = "select PST1,SUM(P_Qtyin)as P_Qtyin , SUM(P_Qtyout)as P_Qtyout , SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group GROUP BY PST1 ORDER BY PST1 ASC"
        Dim DT_Select_List_Prd_Store As DataTable
        DT_Select_List_Prd_Store = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For A = 0 To DT_Select_List_Prd_Store.Rows.Count - 1
            Dim StrList(6) As String
            ' Column 0 is a running number taken from the current item count. Column 1 is the PST1
            ' value and column 2 the balance with thousands separators, e.g. 12345.6 shows as
            ' 12,346. Only three of StrList's seven slots are filled.
            StrList(0) = ListView1.Items.Count + 1
            StrList(1) = DT_Select_List_Prd_Store.Rows(A)("PST1").ToString
            StrList(2) = CDbl(DT_Select_List_Prd_Store.Rows(A)("QtyBalanch")).ToString("#,##0")
            Dim LvItems As New ListViewItem(StrList)
            ListView1.Items.Add(LvItems)
        Next
        ''Modify Row Style
        For aq = 0 To ListView1.Items.Count - 2 Step 2
            ' Striping works in pairs up to Count-2. With 5 items, pairs (0,1) and (2,3) are
            ' coloured and item 4 keeps the default back colour; with 0 or 1 item the loop does
            ' not run.
            ListView1.Items(aq).BackColor = System.Drawing.Color.White
            ListView1.Items(aq + 1).BackColor = System.Drawing.Color.LightYellow
        Next

    End Sub


    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        If ListView1.SelectedItems.Count > 0 Then
            ' FocusedItem gives the clicked row. A new PST1 resets PST4 to PST6 to the all value
            ' and clears lists 3 to 5, because their contents belonged to the previous branch.
            Dim seq = ListView1.FocusedItem.Index
            Txt_PST4.Text = "ทั้งหมด"
            Txt_PST5.Text = "ทั้งหมด"
            Txt_PST6.Text = "ทั้งหมด"
            ListView3.Items.Clear()
            ListView4.Items.Clear()
            ListView5.Items.Clear()
            ' Txt_PST1 keeps the chosen PST1 so the deeper levels and Search_Data_Store can read
            ' it back.
            Txt_PST1.Text = ListView1.Items(seq).SubItems(1).Text
            Sql = "select PST2,SUM(P_Qtyin)as P_Qtyin , SUM(P_Qtyout)as P_Qtyout , SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where PST1='" & Replace(ListView1.Items(seq).SubItems(1).Text, "'", "''") & "' GROUP BY PST2 ORDER BY PST2 ASC"
            Dim DT_Select_List_Prd_Store As DataTable
            DT_Select_List_Prd_Store = cmd_excuteTeDataTable()

            ListView2.Items.Clear()
            For A = 0 To DT_Select_List_Prd_Store.Rows.Count - 1
                Dim StrList(6) As String
                StrList(0) = ListView2.Items.Count + 1
                StrList(1) = DT_Select_List_Prd_Store.Rows(A)("PST2").ToString
                StrList(2) = CDbl(DT_Select_List_Prd_Store.Rows(A)("QtyBalanch")).ToString("#,##0")
                Dim LvItems As New ListViewItem(StrList)
                ListView2.Items.Add(LvItems)
            Next
            ''Modify Row Style
            For aq = 0 To ListView2.Items.Count - 2 Step 2
                ListView2.Items(aq).BackColor = System.Drawing.Color.White
                ListView2.Items(aq + 1).BackColor = System.Drawing.Color.LightYellow
            Next
        End If
    End Sub

    Private Sub ListView2_Click(sender As Object, e As EventArgs) Handles ListView2.Click
        If ListView2.SelectedItems.Count > 0 Then
            Dim seq = ListView2.FocusedItem.Index
            Txt_PST4.Text = "ทั้งหมด"
            Txt_PST5.Text = "ทั้งหมด"
            Txt_PST6.Text = "ทั้งหมด"
            ListView4.Items.Clear()
            ListView5.Items.Clear()

            Txt_PST2.Text = ListView2.Items(seq).SubItems(1).Text
            ' The next level is PST4, not PST3. The zone PST3 is outside the cascade and comes
            ' from Txt_PST3_Zone when Search_Data_Store runs.
            Sql = "select PST4,SUM(P_Qtyin)as P_Qtyin , SUM(P_Qtyout)as P_Qtyout , SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where PST1='" & Replace(Txt_PST1.Text, "'", "''") & "' AND PST2='" & Replace(ListView2.Items(seq).SubItems(1).Text, "'", "''") & "' GROUP BY PST4 ORDER BY PST4 ASC"

            Dim DT_Select_List_Prd_Store As DataTable
            DT_Select_List_Prd_Store = cmd_excuteTeDataTable()

            ListView3.Items.Clear()
            For A = 0 To DT_Select_List_Prd_Store.Rows.Count - 1
                Dim StrList(6) As String
                StrList(0) = ListView3.Items.Count + 1
                StrList(1) = DT_Select_List_Prd_Store.Rows(A)("PST4").ToString
                StrList(2) = CDbl(DT_Select_List_Prd_Store.Rows(A)("QtyBalanch")).ToString("#,##0")
                Dim LvItems As New ListViewItem(StrList)
                ListView3.Items.Add(LvItems)
            Next
            ''Modify Row Style
            For aq = 0 To ListView3.Items.Count - 2 Step 2
                ListView3.Items(aq).BackColor = System.Drawing.Color.White
                ListView3.Items(aq + 1).BackColor = System.Drawing.Color.LightYellow
            Next
        End If
    End Sub
    Private Sub ListView3_Click(sender As Object, e As EventArgs) Handles ListView3.Click
        If ListView3.SelectedItems.Count > 0 Then
            Dim seq = ListView3.FocusedItem.Index
            Txt_PST5.Text = "ทั้งหมด"
            Txt_PST6.Text = "ทั้งหมด"
            ListView5.Items.Clear()
            Txt_PST4.Text = ListView3.Items(seq).SubItems(1).Text
            ' PST1 and PST2 come from the text boxes set by earlier clicks, while PST4 comes from
            ' the clicked row. Results group by PST5.
            Sql = "select PST5,SUM(P_Qtyin)as P_Qtyin , SUM(P_Qtyout)as P_Qtyout , SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where PST1='" & Replace(Txt_PST1.Text, "'", "''") & "' AND PST2='" & Replace(Txt_PST2.Text, "'", "''") & "' AND PST4='" & Replace(ListView3.Items(seq).SubItems(1).Text, "'", "''") & "' GROUP BY PST5 ORDER BY PST5 ASC"

            Dim DT_Select_List_Prd_Store As DataTable
            DT_Select_List_Prd_Store = cmd_excuteTeDataTable()

            ListView4.Items.Clear()
            For A = 0 To DT_Select_List_Prd_Store.Rows.Count - 1
                Dim StrList(6) As String
                StrList(0) = ListView4.Items.Count + 1
                StrList(1) = DT_Select_List_Prd_Store.Rows(A)("PST5").ToString
                StrList(2) = CDbl(DT_Select_List_Prd_Store.Rows(A)("QtyBalanch")).ToString("#,##0")
                Dim LvItems As New ListViewItem(StrList)
                ListView4.Items.Add(LvItems)
            Next
            ''Modify Row Style
            For aq = 0 To ListView4.Items.Count - 2 Step 2
                ListView4.Items(aq).BackColor = System.Drawing.Color.White
                ListView4.Items(aq + 1).BackColor = System.Drawing.Color.LightYellow
            Next
        End If
    End Sub
    Private Sub ListView4_Click(sender As Object, e As EventArgs) Handles ListView4.Click
        If ListView4.SelectedItems.Count > 0 Then
            Dim seq = ListView4.FocusedItem.Index
            ' This level resets nothing else first. ListView5 is cleared just before it is
            ' refilled with PST6 groups.
            Txt_PST5.Text = ListView4.Items(seq).SubItems(1).Text
            Sql = "select PST6,SUM(P_Qtyin)as P_Qtyin , SUM(P_Qtyout)as P_Qtyout , SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where PST1='" & Replace(Txt_PST1.Text, "'", "''") & "' AND PST2='" & Replace(Txt_PST2.Text, "'", "''") & "' AND PST4='" & Replace(Txt_PST4.Text, "'", "''") & "' AND PST5='" & Replace(ListView4.Items(seq).SubItems(1).Text, "'", "''") & "' GROUP BY PST6 ORDER BY PST6 ASC"

            Dim DT_Select_List_Prd_Store As DataTable
            DT_Select_List_Prd_Store = cmd_excuteTeDataTable()

            ListView5.Items.Clear()
            For A = 0 To DT_Select_List_Prd_Store.Rows.Count - 1
                Dim StrList(6) As String
                StrList(0) = ListView5.Items.Count + 1
                StrList(1) = DT_Select_List_Prd_Store.Rows(A)("PST6").ToString
                StrList(2) = CDbl(DT_Select_List_Prd_Store.Rows(A)("QtyBalanch")).ToString("#,##0")
                Dim LvItems As New ListViewItem(StrList)
                ListView5.Items.Add(LvItems)
            Next
            ''Modify Row Style
            For aq = 0 To ListView5.Items.Count - 2 Step 2
                ListView5.Items(aq).BackColor = System.Drawing.Color.White
                ListView5.Items(aq + 1).BackColor = System.Drawing.Color.LightYellow
            Next
        End If
    End Sub

    ''' <summary>
    ''' A double-click, not a single click, commits the last level: it stores PST6, hides the group
    ''' and rebuilds the slot map.
    ''' </summary>
    Private Sub ListView5_DoubleClick(sender As Object, e As EventArgs) Handles ListView5.DoubleClick
        If ListView5.SelectedItems.Count > 0 Then
            Dim seq = ListView5.FocusedItem.Index
            Dim Data_Send As String = ListView5.Items(seq).SubItems(1).Text
            Txt_PST6.Text = Data_Send.ToString
            GroupControl2_List_Select.Visible = False
            Search_Data_Store()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the slot buttons of zones A to F (panels 1 to 6) for the chosen warehouse and room,
    ''' narrowed by the zone and PST4-PST6 combos ("ทั้งหมด" = any). A button's Name is the slot id
    ''' that Getbutton reads; a slot holding stock shows its balance on yellow.
    ''' </summary>
    Friend Sub Search_Data_Store()
        Cursor.Current = Cursors.WaitCursor
        Dim Panels() As FlowLayoutPanel = {FlowLayoutPanel1, FlowLayoutPanel2, FlowLayoutPanel3, FlowLayoutPanel4, FlowLayoutPanel5, FlowLayoutPanel6}
        Dim Groups() As Control = {GroupZ1, GroupZ2, GroupZ3, GroupZ4, GroupZ5, GroupZ6}
        For Each P In Panels
            ' Buttons are disposed from the last index down, because disposing a child removes it
            ' from P.Controls and would shift the remaining indices under a forward loop.
            For j = P.Controls.Count - 1 To 0 Step -1
                P.Controls(j).Dispose()
            Next
            P.Controls.Clear()
            ' TopDown and BottomUp follow their radio buttons; any other choice gives LeftToRight.
            P.FlowDirection = If(RadioButton2_Top_Dow.Checked, FlowDirection.TopDown, If(RadioButton3_BottomUp.Checked, FlowDirection.BottomUp, FlowDirection.LeftToRight))
        Next
        Dim Tb As New DataTable
        connect()
        ' Each (@PSTn=N'ทั้งหมด' OR PSTn=@PSTn) filter is bypassed when its box holds the all
        ' value, while PST1 and PST2 must match exactly. Rows group by slot id together with PrdN,
        ' so each distinct slot and product name pair yields its own row and button. Cn is used
        ' while the Swicht_ConnectionString_Control setting is empty, and Cn2 otherwise.
        Using c As New SqlClient.SqlCommand("select P_LT_ID, SUM(QtyBalanch)as QtyBalanch,PST3,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST1=@PST1 AND PST2=@PST2 AND (@PST3=N'ทั้งหมด' OR PST3=@PST3) AND (@PST4=N'ทั้งหมด' OR PST4=@PST4) AND (@PST5=N'ทั้งหมด' OR PST5=@PST5) AND (@PST6=N'ทั้งหมด' OR PST6=@PST6) GROUP BY P_LT_ID,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST3,PST4,PST5,PST6,PST7",
                                            If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            For Each Box In {Txt_PST1, Txt_PST2, Txt_PST3_Zone, Txt_PST4, Txt_PST5, Txt_PST6}
                ' Parameter names come from the running count, so the array order fixes the
                ' mapping: Txt_PST1 to @PST1, Txt_PST3_Zone to @PST3, through Txt_PST6 to @PST6.
                ' Reordering the boxes would bind the wrong filters.
                c.Parameters.AddWithValue("@PST" & (c.Parameters.Count + 1), Box.Text)
            Next
            Using da As New SqlClient.SqlDataAdapter(c)
                da.Fill(Tb)
            End Using
        End Using
        For Each r As DataRow In Tb.Rows
            ' IndexOf matches substrings, hence the length check. "C" gives 2 (panel 3, GroupZ3),
            ' and "G" gives -1. "BC" gives 1 but has length 2, and an empty PST3 gives 0 but has
            ' length 0, so both are skipped.
            Dim Zone As Integer = "ABCDEF".IndexOf(r("PST3").ToString)
            If Zone < 0 OrElse r("PST3").ToString.Length <> 1 Then Continue For
            Groups(Zone).Text = "โซน " & r("PST3").ToString
            ' Val parses the balance text, so a null balance (empty text) counts as 0.
            Dim Qty As Double = Val(r("QtyBalanch").ToString)
            Dim B As New DevExpress.XtraEditors.SimpleButton With {.Name = r("P_LT_ID").ToString, .Size = New Size(My.Settings.Button_Width, My.Settings.Button_Heigth)}
            B.Appearance.Font = New Font("Tahoma", My.Settings.Button_Font_Size, FontStyle.Regular)
            ' The caption is PST7 when Radio1_BoxCodeName is checked or PrdN is empty, and PrdN
            ' otherwise. A positive balance is appended, e.g. 1250 adds " 1,250" and turns the
            ' button yellow; a zero balance leaves it white with no number.
            B.Text = If(Radio1_BoxCodeName.Checked OrElse r("PrdN").ToString = "", r("PST7").ToString, r("PrdN").ToString) & If(Qty > 0, " " & Qty.ToString("#,##0"), "")
            B.Appearance.BackColor = If(Qty > 0, Color.Yellow, Color.White)
            ' Every button shares Getbutton, which tells the slots apart by the Name set above.
            AddHandler B.Click, AddressOf Getbutton
            Panels(Zone).Controls.Add(B)
        Next
        Cursor.Current = Cursors.Default
    End Sub

End Class
