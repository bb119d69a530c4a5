''' <summary>
''' Warehouse slot picker: one button per slot in six zone panels, and a click opens receiving or
''' issuing depending on this form's title.
''' </summary>
Public Class frm_Storage_Panal_Ad_Cut
    Dim P_ID As String = ""
    Dim P_Lotid As String = ""
    Dim P_Location As String = ""
    ''' <summary>
    ''' Set on each slot click from the button's Name and Text.
    ''' </summary>
    Dim P_LT_ID As String
    ''' <summary>
    ''' Caption of the last clicked slot button. Getbutton copies it on every click, and it is used
    ''' only in the issue-mode title of frm_Storage_Prd_in, so it always holds the most recent
    ''' button's caption.
    ''' </summary>
    Dim PST7_Name As String
    ''' <summary>
    ''' Restores splitter sizes saved on closing. Buttons are not built here; the panels stay empty
    ''' until Refresh, a direction click or Enter in the search box.
    ''' </summary>
    Private Sub frm_Storage_Select_Cut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The icon is assigned first, then the saved splitter sizes. Nothing here reads the
        ' database, so the form opens with empty zone panels and no wait form.
        Me.Icon = My.Resources.Home_icon
        ' These five settings are the same ones written in FormClosing, under the same names on
        ' both sides. Adding or renaming a panel size means changing both places, or the value
        ' stops carrying over between sessions.
        PanelControl6.Width = My.Settings.frm_Storage_Panal_Pal6_Width2
        PanelControl7.Width = My.Settings.frm_Storage_Panal_Pal7_Width2

        ' GroupZ6 is the group that Search_Data_Store captions for zone F, so its height is
        ' restored along with the two panel heights.
        GroupZ6.Height = My.Settings.frm_Storage_Panal_GroupZ6_Heigth2
        PanelControl2.Height = My.Settings.frm_Storage_Panal_Pal2_Heigth2
        PanelControl3.Height = My.Settings.frm_Storage_Panal_Pal3_Heigth2

        ' FlowDirection 0, 1 and 2 select left-right, top-down and bottom-up. Any other value
        ' leaves the designer default, left-right.
        If My.Settings.FlowDirection = 0 Then
            RadioButton1_Left_Ligth.Checked = True
        ElseIf My.Settings.FlowDirection = 1 Then
            RadioButton2_Top_Dow.Checked = True
        ElseIf My.Settings.FlowDirection = 2 Then
            RadioButton3_BottomUp.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Saves panel sizes for the next Load. Any error is swallowed so closing is never blocked.
    ''' </summary>
    Private Sub frm_Storage_Panal_Ad_Cut_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The assignments run in the same order Load reads them, and Save comes last. If any
        ' assignment throws, nothing is written and the previous session's sizes remain.
        Try
            My.Settings.frm_Storage_Panal_Pal6_Width2 = PanelControl6.Width
            My.Settings.frm_Storage_Panal_Pal7_Width2 = PanelControl7.Width

            My.Settings.frm_Storage_Panal_GroupZ6_Heigth2 = GroupZ6.Height
            My.Settings.frm_Storage_Panal_Pal2_Heigth2 = PanelControl2.Height
            My.Settings.frm_Storage_Panal_Pal3_Heigth2 = PanelControl3.Height
            ' Save writes the in-memory settings to the user's settings store. Without it the new
            ' sizes would last only until the application exits.
            My.Settings.Save()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Refresh reruns the full rebuild with the current search text, checkbox state and flow
    ''' direction. This is also how newly added or edited slots appear on this form.
    ''' </summary>
    Private Sub btn_Reset_Get_Data_Click(sender As Object, e As EventArgs) Handles btn_Reset_Get_Data.Click
        Search_Data_Store()
    End Sub
    ''' <summary>
    ''' Click, not CheckedChanged, so setting Checked in Load does not trigger a reload. The Checked
    ''' test skips clicks on an already selected button.
    ''' </summary>
    Private Sub RadioButton1_Left_Ligth_Click(sender As Object, e As EventArgs) Handles RadioButton1_Left_Ligth.Click
        If RadioButton1_Left_Ligth.Checked = True Then
            Search_Data_Store()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the left-right handler. Search_Data_Store reads which radio is checked to
    ''' choose the panel direction.
    ''' </summary>
    Private Sub RadioButton2_Top_Dow_Click(sender As Object, e As EventArgs) Handles RadioButton2_Top_Dow.Click
        If RadioButton2_Top_Dow.Checked = True Then
            Search_Data_Store()
        End If
    End Sub
    ''' <summary>
    ''' Bottom-up variant. The rebuild maps this radio to FlowDirection.BottomUp for all six panels.
    ''' </summary>
    Private Sub RadioButton3_BottomUp_Click(sender As Object, e As EventArgs) Handles RadioButton3_BottomUp.Click
        If RadioButton3_BottomUp.Checked = True Then
            Search_Data_Store()
        End If
    End Sub
    ''' <summary>
    ''' Typing alone does not filter. The panels keep the previous results until Enter, Refresh or
    ''' another reload trigger runs the search.
    ''' </summary>
    Private Sub Txt_Search_Prd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search_Prd.KeyPress
        ' Enter triggers the search. Handled stops the key from reaching the TextBox.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data_Store()
        End If
    End Sub
    ''' <summary>
    ''' Toggling changes both the button captions (slot codes with quantities versus product names)
    ''' and the query's sort order. Existing buttons cannot be relabelled in place, so a full
    ''' rebuild is needed.
    ''' </summary>
    Private Sub CheckEdit1_Shows_Number_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_Shows_Number.CheckedChanged
        ' Focus is called here: it moves input focus to the check box and returns whether that
        ' worked. The reload runs only when it returns True.
        If CheckEdit1_Shows_Number.Focus = True Then
            Search_Data_Store()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the slot buttons for every zone letter in TB_Location_Store. Letters A to F map to
    ''' panels 1 to 6; any other letter stops the run with a message. A panel whose letter is absent
    ''' from the table is not cleared and keeps its earlier buttons. Each query sets the shared Sql
    ''' and then calls a helper with no arguments, so Sql must be assigned right before each call.
    ''' </summary>
    Friend Sub Search_Data_Store()
        ' The direction is chosen before the wait form opens and before any query. It is therefore
        ' applied to all six panels even when the zone table returns no rows.
        If RadioButton2_Top_Dow.Checked = True Then
            ' The direction is applied before the rebuild, so new buttons flow the chosen way. No
            ' radio checked falls to left-right.
            FlowLayoutPanel1.FlowDirection = FlowDirection.TopDown
            ' TopDown fills each column downward. Whether buttons wrap into further columns
            ' depends on each panel's WrapContents setting.
            FlowLayoutPanel2.FlowDirection = FlowDirection.TopDown
            FlowLayoutPanel3.FlowDirection = FlowDirection.TopDown

            FlowLayoutPanel4.FlowDirection = FlowDirection.TopDown
            FlowLayoutPanel5.FlowDirection = FlowDirection.TopDown
            FlowLayoutPanel6.FlowDirection = FlowDirection.TopDown
        ElseIf RadioButton3_BottomUp.Checked = True Then
            ' BottomUp stacks buttons from the bottom edge upward, so the first row of each zone
            ' query sits lowest in its panel.
            FlowLayoutPanel1.FlowDirection = FlowDirection.BottomUp
            FlowLayoutPanel2.FlowDirection = FlowDirection.BottomUp
            FlowLayoutPanel3.FlowDirection = FlowDirection.BottomUp

            FlowLayoutPanel4.FlowDirection = FlowDirection.BottomUp
            FlowLayoutPanel5.FlowDirection = FlowDirection.BottomUp
            FlowLayoutPanel6.FlowDirection = FlowDirection.BottomUp
        Else
            ' LeftToRight fills rows from the left edge, the same layout the designer default
            ' gives.
            FlowLayoutPanel1.FlowDirection = FlowDirection.LeftToRight
            FlowLayoutPanel2.FlowDirection = FlowDirection.LeftToRight
            FlowLayoutPanel3.FlowDirection = FlowDirection.LeftToRight

            FlowLayoutPanel4.FlowDirection = FlowDirection.LeftToRight
            FlowLayoutPanel5.FlowDirection = FlowDirection.LeftToRight
            FlowLayoutPanel6.FlowDirection = FlowDirection.LeftToRight
        End If
        ' Each zone branch sets the wait cursor again before its own query, in addition to this
        ' first call.
        Cursor.Current = Cursors.WaitCursor
        ' The wait form is closed on both ways out of the loop: the unknown-zone branch closes it
        ' before its message, and the normal path closes it after the loop.
        SplashScreenManager1.ShowWaitForm()
        ' Zones come back sorted, so A to F fill in order before any unknown letter stops the
        ' loop.
        Sql = "select Distinct PST3 from TB_Location_Store Order by PST3 ASC"
        ' The result has one row per distinct zone letter. An empty table skips the loop entirely,
        ' so no panel is cleared or refilled and the wait form closes at once.
        Dim dtE As DataTable = cmd_excuteTeDataTable()
        ' The zone list is requeried on every search, so a zone letter added to TB_Location_Store
        ' shows up on the next rebuild. A letter that sorts before A reaches the Else branch on
        ' the first row, and then no panel is rebuilt at all.
        For E = 0 To dtE.Rows.Count - 1
            If dtE.Rows(E)("PST3").ToString = "A" Then
                ' Old buttons are removed before new ones are added, so repeated searches do not
                ' stack duplicates.
                Dispose_Slot_Buttons(FlowLayoutPanel1)
                ' The cursor is set again after the panel is cleared, right before this zone's
                ' query runs.
                Cursor.Current = Cursors.WaitCursor
                ' The caption is the zone prefix followed by the letter, so GroupZ1 ends in A. The
                ' same pattern labels GroupZ2 to GroupZ6 in their branches.
                GroupZ1.Text = "โซน " & dtE.Rows(E)("PST3").ToString
                If CheckEdit1_Shows_Number.Checked = True Then
                    ' AND binds tighter than OR, so this reads (PST7 matches AND zone) OR (PrdN
                    ' matches AND zone), and both halves stay inside the zone. Single quotes in
                    ' the search text are doubled, so O'Neil becomes O''Neil. An empty box gives
                    ' LIKE '%%', which matches every non-null PST7 or PrdN. With the checkbox on,
                    ' the buttons show slot codes, so they are ordered by PST7; otherwise by PST3
                    ' to PST6, then PrdN.
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST7 ASC"
                Else
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST3,PST4,PST5,PST6,PrdN ASC"
                End If
                ' Each result row becomes one button. PrdN is part of the GROUP BY, so a slot
                ' holding two products yields two buttons with the same P_LT_ID in Name.
                ' QtyBalanch is summed per slot and product: rows of 10 and 5 for one slot and
                ' product give a single button showing 15.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' When the query returns nothing, the panel stays empty after the clear above.
                ' This is how a search with no match in this zone appears.
                For i = 0 To dt.Rows.Count - 1
                    ' Each slot gets its own button and its own ToolTip. The Disposed handler
                    ' added below ties the ToolTip's lifetime to the button.
                    Dim buttonN As New DevExpress.XtraEditors.SimpleButton
                    Dim ToolTip1 As New ToolTip
                    ' Button size and font size come from user settings, changed through the
                    ' button-size dialog.
                    buttonN.Size = New Size(My.Settings.Button_Width2, My.Settings.Button_Heigth2) 'เพิ่มปุ่ม...เลือก
                    ' The slot id goes into Name because Getbutton reads it back from the sender.
                    ' Changing this breaks every slot lookup on click.
                    buttonN.Name = dt.Rows(i)("P_LT_ID").ToString
                    ' PST6 colouring applies only when the setting is non-empty. A PST6 value
                    ' outside 1 to 5 leaves the button's default colour.
                    If My.Settings.Button_Color_PST6 <> "" Then
                        ' With the setting on, a PST6 of 3 gives light pink. The balance check
                        ' below can still replace that colour with yellow.
                        If dt.Rows(i)("PST6") = "1" Then
                            buttonN.Appearance.BackColor = Color.LightSkyBlue
                        ElseIf dt.Rows(i)("PST6") = "2" Then
                            buttonN.Appearance.BackColor = Color.LightGreen
                        ElseIf dt.Rows(i)("PST6") = "3" Then
                            buttonN.Appearance.BackColor = Color.LightPink
                        ElseIf dt.Rows(i)("PST6") = "4" Then
                            buttonN.Appearance.BackColor = Color.Violet
                        ElseIf dt.Rows(i)("PST6") = "5" Then
                            buttonN.Appearance.BackColor = Color.LightSalmon
                        End If
                    Else
                        ' With the setting empty, every button starts white, and only a positive
                        ' balance changes its colour.
                        buttonN.Appearance.BackColor = Color.White
                    End If

                    ' A positive balance turns the button yellow and overrides the PST6 colour set
                    ' above. The quantity uses "#,##0", so 1234.6 shows as 1,235. With the
                    ' checkbox off the caption is the product name, falling back to PST7 when the
                    ' name is empty.
                    If CheckEdit1_Shows_Number.Checked = True Then
                        ' A slot whose summed balance is 0 or negative keeps its PST6 or white
                        ' colour and shows only the PST7 code, with no number.
                        If dt.Rows(i)("QtyBalanch") > 0 Then
                            ' For example, PST7 A01 with a balance of 2500 gives the caption A01
                            ' 2,500 on a yellow button.
                            buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                            buttonN.Appearance.BackColor = Color.Yellow
                        Else
                            buttonN.Text = dt.Rows(i)("PST7").ToString
                        End If
                    Else
                        ' PrdN is tested after ToString, so a null product name counts as empty
                        ' and the slot code is shown instead of a blank caption.
                        If dt.Rows(i)("PrdN").ToString = "" Then
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PST7").ToString
                            End If
                        Else
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                ' When a product name is present, the name replaces the slot code
                                ' in the caption. A product Bolt with 40 in stock shows Bolt 40.
                                buttonN.Text = dt.Rows(i)("PrdN").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PrdN").ToString
                            End If
                        End If
                    End If

                    ' The title and the body both show the product name, so a slot with no product
                    ' gets an empty tooltip.
                    ToolTip1.ToolTipTitle = "ช่องเก็บ ( " & dt.Rows(i)("PrdN").ToString & " )"
                    ' ShowAlways lets the balloon appear even when this form is not the active
                    ' window.
                    ToolTip1.UseFading = True
                    ToolTip1.UseAnimation = True
                    ToolTip1.IsBalloon = True
                    ToolTip1.ShowAlways = True
                    ' Delays are in milliseconds: shown for 5 seconds after a 0.5 second hover.
                    ToolTip1.AutoPopDelay = 5000
                    ToolTip1.InitialDelay = 500
                    ' After one tooltip is showing, ReshowDelay lets the next one appear 200 ms
                    ' after the pointer moves to a neighbouring button.
                    ToolTip1.ReshowDelay = 200
                    ToolTip1.BackColor = Color.White
                    ToolTip1.ForeColor = Color.Blue
                    ToolTip1.SetToolTip(buttonN, dt.Rows(i)("PrdN").ToString)

                    ' Assigning Appearance.Font turns on Options.UseFont. Dispose_Slot_Buttons
                    ' checks that flag before disposing this Font on the next rebuild, since the
                    ' panel does not dispose it by itself.
                    buttonN.Appearance.Font = New Font("Tahoma", My.Settings.Button_Font_Size2, FontStyle.Regular)
                    ' Near alignment left-aligns captions, so long product names start at the
                    ' button edge instead of being centred.
                    buttonN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    buttonN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                    ' Buttons join the panel in query row order and are laid out by the flow
                    ' direction set at the top of this method.
                    FlowLayoutPanel1.Controls.Add(buttonN)
                    ' The lambda captures this ToolTip1, so disposing the button, as
                    ' Dispose_Slot_Buttons does, also disposes its tooltip. No other reference to
                    ' the ToolTip is kept.
                    AddHandler buttonN.Disposed, Sub(s As Object, a As EventArgs) ToolTip1.Dispose()
                    buttonN.Cursor = Cursors.Hand
                    ' All slot buttons share Getbutton as their click handler, and it identifies
                    ' the slot from the sender's Name.
                    AddHandler buttonN.Click, AddressOf Getbutton
                Next
            ElseIf dtE.Rows(E)("PST3").ToString = "B" Then
                ' Only FlowLayoutPanel2 is cleared, so the other zones keep their buttons until
                ' their own letter comes up in this loop.
                Dispose_Slot_Buttons(FlowLayoutPanel2)
                Cursor.Current = Cursors.WaitCursor
                GroupZ2.Text = "โซน " & dtE.Rows(E)("PST3").ToString
                ' The zone letter is repeated in both halves of the OR. Removing it from either
                ' half would let matching rows from other zones land in this panel.
                If CheckEdit1_Shows_Number.Checked = True Then
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST7 ASC"
                Else
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST3,PST4,PST5,PST6,PrdN ASC"
                End If
                ' dt is declared inside each branch, so every zone works on its own result table.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                For i = 0 To dt.Rows.Count - 1
                    Dim buttonN As New DevExpress.XtraEditors.SimpleButton
                    Dim ToolTip1 As New ToolTip
                    buttonN.Size = New Size(My.Settings.Button_Width2, My.Settings.Button_Heigth2) 'เพิ่มปุ่ม...เลือก
                    buttonN.Name = dt.Rows(i)("P_LT_ID").ToString

                    ' As in zone A, the PST6 colours apply only when Button_Color_PST6 is
                    ' non-empty. A PST6 of 5 gives light salmon unless the slot has a positive
                    ' balance.
                    If My.Settings.Button_Color_PST6 <> "" Then
                        If dt.Rows(i)("PST6") = "1" Then
                            buttonN.Appearance.BackColor = Color.LightSkyBlue
                        ElseIf dt.Rows(i)("PST6") = "2" Then
                            buttonN.Appearance.BackColor = Color.LightGreen
                        ElseIf dt.Rows(i)("PST6") = "3" Then
                            buttonN.Appearance.BackColor = Color.LightPink
                        ElseIf dt.Rows(i)("PST6") = "4" Then
                            buttonN.Appearance.BackColor = Color.Violet
                        ElseIf dt.Rows(i)("PST6") = "5" Then
                            buttonN.Appearance.BackColor = Color.LightSalmon
                        End If
                    Else
                        buttonN.Appearance.BackColor = Color.White
                    End If


                    If CheckEdit1_Shows_Number.Checked = True Then
                        If dt.Rows(i)("QtyBalanch") > 0 Then
                            buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                            buttonN.Appearance.BackColor = Color.Yellow
                        Else
                            buttonN.Text = dt.Rows(i)("PST7").ToString
                        End If
                    Else
                        ' For example, with the checkbox off, an empty PrdN and a balance of 0,
                        ' the caption is just the PST7 code in the PST6 or white colour.
                        If dt.Rows(i)("PrdN").ToString = "" Then
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PST7").ToString
                            End If
                        Else
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PrdN").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PrdN").ToString
                            End If
                        End If
                    End If

                    ToolTip1.ToolTipTitle = "ช่องเก็บ ( " & dt.Rows(i)("PrdN").ToString & " )"
                    ToolTip1.UseFading = True
                    ToolTip1.UseAnimation = True
                    ToolTip1.IsBalloon = True
                    ToolTip1.ShowAlways = True
                    ToolTip1.AutoPopDelay = 5000
                    ToolTip1.InitialDelay = 500
                    ToolTip1.ReshowDelay = 200
                    ToolTip1.BackColor = Color.White
                    ToolTip1.ForeColor = Color.Blue
                    ToolTip1.SetToolTip(buttonN, dt.Rows(i)("PrdN").ToString)

                    buttonN.Appearance.Font = New Font("Tahoma", My.Settings.Button_Font_Size2, FontStyle.Regular)
                    buttonN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    buttonN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                    ' Zone B's buttons go only to FlowLayoutPanel2. Adding them to another panel
                    ' would mix zones, because the clear above empties only this one.
                    FlowLayoutPanel2.Controls.Add(buttonN)
                    AddHandler buttonN.Disposed, Sub(s As Object, a As EventArgs) ToolTip1.Dispose()
                    buttonN.Cursor = Cursors.Hand
                    AddHandler buttonN.Click, AddressOf Getbutton
                Next
            ElseIf dtE.Rows(E)("PST3").ToString = "C" Then
                ' Zone C clears and refills FlowLayoutPanel3 and captions GroupZ3, in the same
                ' order of steps as zone A.
                Dispose_Slot_Buttons(FlowLayoutPanel3)
                Cursor.Current = Cursors.WaitCursor
                GroupZ3.Text = "โซน " & dtE.Rows(E)("PST3").ToString
                If CheckEdit1_Shows_Number.Checked = True Then
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST7 ASC"
                Else
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST3,PST4,PST5,PST6,PrdN ASC"
                End If
                ' The zone C query differs from those of A and B only in the letter taken from the
                ' current zone row.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                For i = 0 To dt.Rows.Count - 1
                    Dim buttonN As New DevExpress.XtraEditors.SimpleButton
                    Dim ToolTip1 As New ToolTip
                    buttonN.Size = New Size(My.Settings.Button_Width2, My.Settings.Button_Heigth2) 'เพิ่มปุ่ม...เลือก
                    buttonN.Name = dt.Rows(i)("P_LT_ID").ToString
                    If My.Settings.Button_Color_PST6 <> "" Then
                        If dt.Rows(i)("PST6") = "1" Then
                            buttonN.Appearance.BackColor = Color.LightSkyBlue
                        ElseIf dt.Rows(i)("PST6") = "2" Then
                            buttonN.Appearance.BackColor = Color.LightGreen
                        ElseIf dt.Rows(i)("PST6") = "3" Then
                            buttonN.Appearance.BackColor = Color.LightPink
                        ElseIf dt.Rows(i)("PST6") = "4" Then
                            buttonN.Appearance.BackColor = Color.Violet
                        ElseIf dt.Rows(i)("PST6") = "5" Then
                            buttonN.Appearance.BackColor = Color.LightSalmon
                        End If
                    Else
                        buttonN.Appearance.BackColor = Color.White
                    End If


                    ' In zone C the checkbox decides the caption. When it is on, the caption is
                    ' PST7 plus any positive balance. When it is off, the product name is used if
                    ' one exists.
                    If CheckEdit1_Shows_Number.Checked = True Then
                        If dt.Rows(i)("QtyBalanch") > 0 Then
                            buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                            buttonN.Appearance.BackColor = Color.Yellow
                        Else
                            buttonN.Text = dt.Rows(i)("PST7").ToString
                        End If
                    Else
                        If dt.Rows(i)("PrdN").ToString = "" Then
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PST7").ToString
                            End If
                        Else
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PrdN").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PrdN").ToString
                            End If
                        End If
                    End If

                    ToolTip1.ToolTipTitle = "ช่องเก็บ ( " & dt.Rows(i)("PrdN").ToString & " )"
                    ToolTip1.UseFading = True
                    ToolTip1.UseAnimation = True
                    ToolTip1.IsBalloon = True
                    ToolTip1.ShowAlways = True
                    ToolTip1.AutoPopDelay = 5000
                    ToolTip1.InitialDelay = 500
                    ToolTip1.ReshowDelay = 200
                    ToolTip1.BackColor = Color.White
                    ToolTip1.ForeColor = Color.Blue
                    ToolTip1.SetToolTip(buttonN, dt.Rows(i)("PrdN").ToString)

                    buttonN.Appearance.Font = New Font("Tahoma", My.Settings.Button_Font_Size2, FontStyle.Regular)
                    buttonN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    buttonN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                    ' Buttons are added to FlowLayoutPanel3, the same panel cleared at the top of
                    ' this branch.
                    FlowLayoutPanel3.Controls.Add(buttonN)
                    AddHandler buttonN.Disposed, Sub(s As Object, a As EventArgs) ToolTip1.Dispose()
                    buttonN.Cursor = Cursors.Hand
                    AddHandler buttonN.Click, AddressOf Getbutton
                Next

            ElseIf dtE.Rows(E)("PST3").ToString = "D" Then
                ' Zone D uses FlowLayoutPanel4 and GroupZ4, with the same order of steps: clear,
                ' caption, query, build.
                Dispose_Slot_Buttons(FlowLayoutPanel4)
                Cursor.Current = Cursors.WaitCursor
                GroupZ4.Text = "โซน " & dtE.Rows(E)("PST3").ToString
                If CheckEdit1_Shows_Number.Checked = True Then
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST7 ASC"
                Else
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST3,PST4,PST5,PST6,PrdN ASC"
                End If
                ' The result rows are read by column name, so the view must keep the names
                ' QtyBalanch, PST6, PST7, PrdN and P_LT_ID.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                For i = 0 To dt.Rows.Count - 1
                    Dim buttonN As New DevExpress.XtraEditors.SimpleButton
                    Dim ToolTip1 As New ToolTip
                    buttonN.Size = New Size(My.Settings.Button_Width2, My.Settings.Button_Heigth2) 'เพิ่มปุ่ม...เลือก
                    buttonN.Name = dt.Rows(i)("P_LT_ID").ToString
                    If My.Settings.Button_Color_PST6 <> "" Then
                        If dt.Rows(i)("PST6") = "1" Then
                            buttonN.Appearance.BackColor = Color.LightSkyBlue
                        ElseIf dt.Rows(i)("PST6") = "2" Then
                            buttonN.Appearance.BackColor = Color.LightGreen
                        ElseIf dt.Rows(i)("PST6") = "3" Then
                            buttonN.Appearance.BackColor = Color.LightPink
                        ElseIf dt.Rows(i)("PST6") = "4" Then
                            buttonN.Appearance.BackColor = Color.Violet
                        ElseIf dt.Rows(i)("PST6") = "5" Then
                            buttonN.Appearance.BackColor = Color.LightSalmon
                        End If
                    Else
                        buttonN.Appearance.BackColor = Color.White
                    End If


                    ' Zone D follows the same caption rule. A positive balance always adds the
                    ' formatted quantity and turns the button yellow, whichever caption is chosen.
                    If CheckEdit1_Shows_Number.Checked = True Then
                        If dt.Rows(i)("QtyBalanch") > 0 Then
                            buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                            buttonN.Appearance.BackColor = Color.Yellow
                        Else
                            buttonN.Text = dt.Rows(i)("PST7").ToString
                        End If
                    Else
                        If dt.Rows(i)("PrdN").ToString = "" Then
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PST7").ToString
                            End If
                        Else
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PrdN").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PrdN").ToString
                            End If
                        End If
                    End If

                    ToolTip1.ToolTipTitle = "ช่องเก็บ ( " & dt.Rows(i)("PrdN").ToString & " )"
                    ToolTip1.UseFading = True
                    ToolTip1.UseAnimation = True
                    ToolTip1.IsBalloon = True
                    ToolTip1.ShowAlways = True
                    ToolTip1.AutoPopDelay = 5000
                    ToolTip1.InitialDelay = 500
                    ToolTip1.ReshowDelay = 200
                    ToolTip1.BackColor = Color.White
                    ToolTip1.ForeColor = Color.Blue
                    ToolTip1.SetToolTip(buttonN, dt.Rows(i)("PrdN").ToString)

                    buttonN.Appearance.Font = New Font("Tahoma", My.Settings.Button_Font_Size2, FontStyle.Regular)
                    buttonN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    buttonN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                    ' Zone D's buttons join FlowLayoutPanel4 in the direction chosen at the top of
                    ' the method.
                    FlowLayoutPanel4.Controls.Add(buttonN)
                    AddHandler buttonN.Disposed, Sub(s As Object, a As EventArgs) ToolTip1.Dispose()
                    buttonN.Cursor = Cursors.Hand
                    AddHandler buttonN.Click, AddressOf Getbutton
                Next
            ElseIf dtE.Rows(E)("PST3").ToString = "E" Then
                ' Zone E uses FlowLayoutPanel5 and GroupZ5.
                Dispose_Slot_Buttons(FlowLayoutPanel5)
                Cursor.Current = Cursors.WaitCursor
                GroupZ5.Text = "โซน " & dtE.Rows(E)("PST3").ToString
                If CheckEdit1_Shows_Number.Checked = True Then
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST7 ASC"
                Else
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST3,PST4,PST5,PST6,PrdN ASC"
                End If
                Dim dt As DataTable = cmd_excuteTeDataTable()
                For i = 0 To dt.Rows.Count - 1
                    Dim buttonN As New DevExpress.XtraEditors.SimpleButton
                    Dim ToolTip1 As New ToolTip
                    buttonN.Size = New Size(My.Settings.Button_Width2, My.Settings.Button_Heigth2) 'เพิ่มปุ่ม...เลือก
                    buttonN.Name = dt.Rows(i)("P_LT_ID").ToString
                    If My.Settings.Button_Color_PST6 <> "" Then
                        If dt.Rows(i)("PST6") = "1" Then
                            buttonN.Appearance.BackColor = Color.LightSkyBlue
                        ElseIf dt.Rows(i)("PST6") = "2" Then
                            buttonN.Appearance.BackColor = Color.LightGreen
                        ElseIf dt.Rows(i)("PST6") = "3" Then
                            buttonN.Appearance.BackColor = Color.LightPink
                        ElseIf dt.Rows(i)("PST6") = "4" Then
                            buttonN.Appearance.BackColor = Color.Violet
                        ElseIf dt.Rows(i)("PST6") = "5" Then
                            buttonN.Appearance.BackColor = Color.LightSalmon
                        End If
                    Else
                        buttonN.Appearance.BackColor = Color.White
                    End If


                    ' In zone E, a balance of 0.4 still counts as positive, so the button turns
                    ' yellow, but "#,##0" rounds it to 0 in the caption.
                    If CheckEdit1_Shows_Number.Checked = True Then
                        If dt.Rows(i)("QtyBalanch") > 0 Then
                            buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                            buttonN.Appearance.BackColor = Color.Yellow
                        Else
                            buttonN.Text = dt.Rows(i)("PST7").ToString
                        End If
                    Else
                        If dt.Rows(i)("PrdN").ToString = "" Then
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PST7").ToString
                            End If
                        Else
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PrdN").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PrdN").ToString
                            End If
                        End If
                    End If

                    ToolTip1.ToolTipTitle = "ช่องเก็บ ( " & dt.Rows(i)("PrdN").ToString & " )"
                    ToolTip1.UseFading = True
                    ToolTip1.UseAnimation = True
                    ToolTip1.IsBalloon = True
                    ToolTip1.ShowAlways = True
                    ToolTip1.AutoPopDelay = 5000
                    ToolTip1.InitialDelay = 500
                    ToolTip1.ReshowDelay = 200
                    ToolTip1.BackColor = Color.White
                    ToolTip1.ForeColor = Color.Blue
                    ToolTip1.SetToolTip(buttonN, dt.Rows(i)("PrdN").ToString)

                    buttonN.Appearance.Font = New Font("Tahoma", My.Settings.Button_Font_Size2, FontStyle.Regular)
                    buttonN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    buttonN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                    ' FlowLayoutPanel5 receives zone E's buttons, the panel cleared at the top of
                    ' this branch.
                    FlowLayoutPanel5.Controls.Add(buttonN)
                    AddHandler buttonN.Disposed, Sub(s As Object, a As EventArgs) ToolTip1.Dispose()
                    buttonN.Cursor = Cursors.Hand
                    AddHandler buttonN.Click, AddressOf Getbutton
                Next
            ElseIf dtE.Rows(E)("PST3").ToString = "F" Then
                ' F is the last mapped letter. Its group, GroupZ6, is the one whose height is
                ' saved on closing.
                Dispose_Slot_Buttons(FlowLayoutPanel6)
                Cursor.Current = Cursors.WaitCursor
                GroupZ6.Text = "โซน " & dtE.Rows(E)("PST3").ToString
                If CheckEdit1_Shows_Number.Checked = True Then
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST7 ASC"
                Else
                    Sql = "select P_LT_ID, SUM(QtyBalanch)as QtyBalanch ,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN FROM View1_TBLS_TBIO_TBP Where PST7 Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' OR PrdN Like '%" & Txt_Search_Prd.Text.Replace("'", "''") & "%' AND PST3='" & dtE.Rows(E)("PST3").ToString & "' GROUP BY P_LT_ID,PST1,PST2,PST3,PST4,PST5,PST6,PST7,PrdN ORDER BY PST3,PST4,PST5,PST6,PrdN ASC"
                End If
                Dim dt As DataTable = cmd_excuteTeDataTable()
                For i = 0 To dt.Rows.Count - 1
                    Dim buttonN As New DevExpress.XtraEditors.SimpleButton
                    Dim ToolTip1 As New ToolTip
                    buttonN.Size = New Size(My.Settings.Button_Width2, My.Settings.Button_Heigth2) 'เพิ่มปุ่ม...เลือก
                    buttonN.Name = dt.Rows(i)("P_LT_ID").ToString

                    If My.Settings.Button_Color_PST6 <> "" Then
                        If dt.Rows(i)("PST6") = "1" Then
                            buttonN.Appearance.BackColor = Color.LightSkyBlue
                        ElseIf dt.Rows(i)("PST6") = "2" Then
                            buttonN.Appearance.BackColor = Color.LightGreen
                        ElseIf dt.Rows(i)("PST6") = "3" Then
                            buttonN.Appearance.BackColor = Color.LightPink
                        ElseIf dt.Rows(i)("PST6") = "4" Then
                            buttonN.Appearance.BackColor = Color.Violet
                        ElseIf dt.Rows(i)("PST6") = "5" Then
                            buttonN.Appearance.BackColor = Color.LightSalmon
                        End If
                    Else
                        buttonN.Appearance.BackColor = Color.White
                    End If

                    ' In zone F with the checkbox on, a balance of 999.7 is shown as 1,000,
                    ' because the format keeps no decimals.
                    If CheckEdit1_Shows_Number.Checked = True Then
                        If dt.Rows(i)("QtyBalanch") > 0 Then
                            buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                            buttonN.Appearance.BackColor = Color.Yellow
                        Else
                            buttonN.Text = dt.Rows(i)("PST7").ToString
                        End If
                    Else
                        If dt.Rows(i)("PrdN").ToString = "" Then
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PST7").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PST7").ToString
                            End If
                        Else
                            If dt.Rows(i)("QtyBalanch") > 0 Then
                                buttonN.Text = dt.Rows(i)("PrdN").ToString & " " & CDbl(dt.Rows(i)("QtyBalanch")).ToString("#,##0")
                                buttonN.Appearance.BackColor = Color.Yellow
                            Else
                                buttonN.Text = dt.Rows(i)("PrdN").ToString
                            End If
                        End If
                    End If

                    ToolTip1.ToolTipTitle = "ช่องเก็บ ( " & dt.Rows(i)("PrdN").ToString & " )"
                    ToolTip1.UseFading = True
                    ToolTip1.UseAnimation = True
                    ToolTip1.IsBalloon = True
                    ToolTip1.ShowAlways = True
                    ToolTip1.AutoPopDelay = 5000
                    ToolTip1.InitialDelay = 500
                    ToolTip1.ReshowDelay = 200
                    ToolTip1.BackColor = Color.White
                    ToolTip1.ForeColor = Color.Blue
                    ToolTip1.SetToolTip(buttonN, dt.Rows(i)("PrdN").ToString)

                    buttonN.Appearance.Font = New Font("Tahoma", My.Settings.Button_Font_Size2, FontStyle.Regular)
                    buttonN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    buttonN.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                    ' FlowLayoutPanel6 holds zone F. A seventh zone letter has no panel and falls
                    ' to the Else branch below.
                    FlowLayoutPanel6.Controls.Add(buttonN)
                    AddHandler buttonN.Disposed, Sub(s As Object, a As EventArgs) ToolTip1.Dispose()
                    buttonN.Cursor = Cursors.Hand
                    AddHandler buttonN.Click, AddressOf Getbutton
                Next

            Else
                ' The wait form must be closed here, because Exit Sub skips the CloseWaitForm
                ' after the loop. Closing it before the message box keeps the splash from covering
                ' the dialog. Zones drawn before this row stay on screen; later rows are not
                ' processed.
                SplashScreenManager1.CloseWaitForm()
                ' The message's return value is not read; the call only shows the warning.
                M_cd.msg_confirm("จำนวนโซน เกินเพื้นที่ !", "แจ้งเตือน")
                Exit Sub
            End If

        Next
        ' Reached only when every zone letter was A to F. This is the normal close of the wait
        ' form opened before the loop.
        SplashScreenManager1.CloseWaitForm()


    End Sub
    ''' <summary>
    ''' Shared click handler for every slot button. Sender is late-bound, so Name and Text are read
    ''' without a cast. The form's own Text picks the mode and must match one of the two strings
    ''' below exactly; any other title makes a click do nothing.
    ''' </summary>
    Sub Getbutton(Sender As Object, e As EventArgs)
        ' The wait cursor covers the queries that run before either dialog opens.
        Cursor.Current = Cursors.WaitCursor
        ' Name holds the P_LT_ID stored when the button was built. Several buttons can share one
        ' slot id, and any of them opens the same slot.
        P_LT_ID = Sender.Name
        ' This is the whole button caption, which may be the product name and may end in a
        ' quantity, not only the PST7 code.
        PST7_Name = Sender.text
        ' Receiving mode fills frm_Product_Select_ad from three queries and shows it modally.
        ' Issue mode below uses frm_Storage_Prd_in instead.
        If Text = "เลือกตำแหน่งช่องเก็บสินค้า(รับเข้า)" Then
            ' Rows(0) of this result is read further down, so the clicked slot must have a row in
            ' this view.
            Sql = "select * from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & P_LT_ID.Replace("'", "''") & "'"
            ' Only PST1, PST2 and PST7 of dt0's first row are used, to build the slot label.
            Dim dt0 As DataTable = cmd_excuteTeDataTable()
            ' The default instance is reused, so any field not set here keeps the value it had
            ' when the dialog last closed.
            With frm_Product_Select_ad
                ' Lbl_Prd_ID must hold an existing P_ID, because row 0 is read with no count
                ' check.
                Sql = "select * from TB_Product Where P_ID='" & Lbl_Prd_ID.Text.Replace("'", "''") & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Txt_Prd_ID.Text = dt.Rows(0)("P_ID").ToString
                .Txt_Prd_Name.Text = dt.Rows(0)("P_Name").ToString
                .Lbl_Unit.Text = dt.Rows(0)("P_Unit").ToString
                ' Prices use two decimals, so 12.5 shows as 12.50 and 1234 as 1,234.00.
                .Txt_Price.Text = CDbl(dt.Rows(0)("P_Price")).ToString("#,##0.00")
                .Txt_PriceS.Text = CDbl(dt.Rows(0)("P_PriceS")).ToString("#,##0.00")
                ' The end date is copied from the receiving form's second picker, so both forms
                ' show the same date.
                .DateTimePicker1_End.Value = My.Forms.frm_Recive_ad.DateTimePicker2_End.Value
                ' The picture is cleared first so an empty or unreadable P_Pic does not leave the
                ' previous product's image; the error is swallowed.
                .PictureBox1.Image = Nothing
                Try
                    Dim cover As Byte() = dt.Rows(0)("P_Pic")
                    ' The stream is left open because Image.FromStream needs its stream for the
                    ' whole lifetime of the image.
                    Dim ms As New IO.MemoryStream(cover)
                    .PictureBox1.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try
                Cursor.Current = Cursors.WaitCursor
                ' Lots for this product are listed in descending P_Lotid order as text.
                Sql = "select Distinct P_Lotid from TB_In_Out_Sub Where P_ID='" & dt.Rows(0)("P_ID").ToString.Replace("'", "''") & "'Order by P_Lotid DESC"
                ' Sql is set on the line just above, because this helper is passed only the target
                ' control.
                M_cd.cmd_excuteComboBoxAndListBox(.Txt_Lot_ID)
                ' The lot from the receiving form is written after the list is filled, so it wins
                ' over the list's selection.
                .Txt_Lot_ID.Text = My.Forms.frm_Recive_ad.Txt_Lot_ID.Text
                ' The slot id reaches the product dialog in Txt_P_LT_ID, alongside the readable
                ' label built next. With PST1 W, PST2 1 and PST7 A01, that label is W1-A01.
                .Txt_P_LT_ID.Text = P_LT_ID
                ' The slot label is PST1 and PST2 joined directly, then a dash and PST7.
                .Txt_P_LT_Name.Text = dt0.Rows(0)("PST1").ToString & dt0.Rows(0)("PST2").ToString & "-" & dt0.Rows(0)("PST7").ToString

                ' Balance of this product in this slot only. When there is no row it shows 0.00,
                ' and "#,##0.00" shows 1500 as 1,500.00.
                Sql = "Select P_LT_ID, P_ID,PSTLimit, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & P_LT_ID.Replace("'", "''") & "' AND P_ID='" & Lbl_Prd_ID.Text.Replace("'", "''") & "' GROUP BY P_LT_ID, P_ID,PSTLimit"
                Dim dtB As DataTable = M_cd.cmd_excuteTeDataTable()
                ' If the grouped query returns more than one row, for different PSTLimit values,
                ' only the first row's balance is shown.
                If dtB.Rows.Count > 0 Then
                    ' The column is named Qtybalanch here and QtyBalanch in the query. DataRow
                    ' lookup by name falls back to a case-insensitive match, so both refer to the
                    ' same column.
                    Dim Sum_Qty As Double = dtB.Rows(0)("Qtybalanch")
                    .Txt_Qty_Balanch.Text = Sum_Qty.ToString("#,##0.00")
                Else
                    .Txt_Qty_Balanch.Text = "0.00"
                End If
                ' The caption and colour are set on every open, so anything left on this instance
                ' from an earlier showing is replaced.
                .btn_OK.Text = "ตกลง"
                .btn_OK.ForeColor = Color.Blue
                ' ShowDialog blocks until the product dialog closes. The slot buttons are not
                ' rebuilt afterwards, so their captions keep the balances from the last search.
                .ShowDialog()
            End With
        ElseIf Text = "เลือกตำแหน่งช่องเก็บสินค้า(ตัดเบิก)" Then
            ' Issue mode lists only lots with a positive balance in this slot. The "ทั้งหมด" entry
            ' is added after them and selected, so the grid starts unfiltered.
            With frm_Storage_Prd_in
                ' PST7_Name is the whole button caption, so the title can contain a product name
                ' and quantity, such as Bolt 40, inside the brackets.
                .Lbl_Title.Text = "รายการสินค้าคงเหลือในช่องเก็บ ( " & PST7_Name & " )"
                .Lbl_P_LT_ID.Text = P_LT_ID
                ' The list is cleared because the dialog instance is reused. Without this, lots
                ' from the previously opened slot would stay listed.
                .Txt_Lot_ID.Items.Clear()
                ' Lots with a zero or negative balance in this slot are left out, so an emptied
                ' lot does not appear in the list.
                Sql = "select P_Lotid,P_LT_ID from View1_TBLS_TBIO_TBP_Group Where QtyBalanch>0 AND P_LT_ID='" & P_LT_ID.Replace("'", "''") & "' Order by P_Lotid ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.Txt_Lot_ID)
                .Txt_Lot_ID.Items.Add("ทั้งหมด")
                .Txt_Lot_ID.Text = "ทั้งหมด"
                ' btn_OK is shown here, and the grid columns and bottom panel are made visible
                ' below, on every open, since the reused instance keeps whatever state it last
                ' had.
                .btn_OK.Visible = True
                ' Columns 8 and 9 are indexed after this load, so the grid must have at least ten
                ' columns by then.
                .Get_Data_To_GridView1()
                .DataGridView1.Columns(8).Visible = True
                .DataGridView1.Columns(9).Visible = True
                .PanelControl2_Bottom.Visible = True
                ' Control returns here only after the issue dialog closes, and nothing on this
                ' form is refreshed afterwards.
                .ShowDialog()
            End With
        End If

    End Sub
    ''' <summary>
    ''' Empties a panel by disposing its controls one at a time. Disposing a control removes it from
    ''' its parent, so index 0 is always the next control and the count falls by one each pass.
    ''' Search_Data_Store calls this before refilling each zone.
    ''' </summary>
    Private Sub Dispose_Slot_Buttons(panel As Control)
        While panel.Controls.Count > 0
            Dim ctl As Control = panel.Controls(0)
            ' Controls that are not SimpleButtons are still disposed, but no font is taken from
            ' them.
            Dim btn As DevExpress.XtraEditors.SimpleButton = TryCast(ctl, DevExpress.XtraEditors.SimpleButton)
            ' The font is captured before Dispose and freed after it. A font is taken only when
            ' UseFont shows the button had its own Font assigned, so a button without one frees
            ' nothing.
            Dim fnt As Font = If(btn IsNot Nothing AndAlso btn.Appearance.Options.UseFont, btn.Appearance.Font, Nothing)
            ctl.Dispose()
            If fnt IsNot Nothing Then fnt.Dispose()
        End While
    End Sub
    ''' <summary>
    ''' The button only opens the menu. The rights check for its items runs in the menu's Opening
    ''' handler.
    ''' </summary>
    Private Sub Btn_Setting_Click(sender As Object, e As EventArgs) Handles Btn_Setting.Click
        ' Opens the menu just below the button's bottom edge.
        ContextMenuStrip1.Show(Btn_Setting, 0, Btn_Setting.Height)
    End Sub

    ''' <summary>
    ''' Opens the slot editor modally, and only users passing the Chk_5 check can reach it. Nothing
    ''' reloads afterwards, so new or changed slots appear after Refresh.
    ''' </summary>
    Private Sub Btn_Open_Adstore_Click(sender As Object, e As EventArgs) Handles Btn_Open_Adstore.Click
        With frm_Product_ad_Location_Storage
            .Text = "ปรับขนาดปุ่มF2"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The dialog edits the size and font settings that are read when buttons are built. Its
    ''' changes therefore reach only buttons made by the next rebuild.
    ''' </summary>
    Private Sub Btn_Open_Setting_But_Click(sender As Object, e As EventArgs) Handles Btn_Open_Setting_But.Click
        With frm_Storage_Panal_Setting_Button
            .Text = "ปรับขนาดปุ่มF2"
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Rights are checked every time the menu opens. Only Chk_5 = 1 enables adding slots; any other
    ''' value disables it. The button-size item is always enabled.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The username comes from the main form's label, with single quotes doubled as in the slot
        ' queries.
        Sql = "select Chk_5 from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        ' The scalar is converted to Double on assignment, so a stored 1 of any numeric type
        ' enables the item.
        Dim dtP As Double = cmd_excuteScalar()
        If dtP = 1 Then
            Btn_Open_Adstore.Enabled = True
        Else
            Btn_Open_Adstore.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Closing goes through FormClosing, which saves the layout.
    ''' </summary>
    Private Sub Btn_Close_frm_Click(sender As Object, e As EventArgs) Handles Btn_Close_frm.Click
        Me.Close()
    End Sub
End Class
