''' <summary>
''' Lets the user set the size, font size and colour of a storage panel's buttons, showing a live
''' preview as values change. The form's caption picks one of two groups of saved settings. One
''' caption loads and saves Button_Width, Button_Heigth, Button_Font_Size, the colour flag and
''' NameBox; any other caption uses only the "2" size and font variants. Load copies settings into
''' the controls, each change to width, height, font size or the colour checkbox rebuilds the
''' preview through Create_Button_New, Button3 writes the values back and saves them, and closing
''' the form makes open storage forms search their data again.
''' </summary>
Public Class frm_Storage_Panal_Setting_Button
    Private Sub frm_Storage_Panal_Setting_Button_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The caption must be set before the form loads, because it chooses which settings group
        ' is shown. Assigning Value here raises ValueChanged, so the preview is rebuilt as each
        ' field is filled. A stored value outside a control's Minimum..Maximum range makes the
        ' assignment throw.
        If Me.Text = "ปรับขนาดปุ่มF1" Then
            NumericUpDown1_Btn_Width.Value = My.Settings.Button_Width
            NumericUpDown2_Btn_Heigth.Value = My.Settings.Button_Heigth
            NumericUpDown3_Font_Siz.Value = My.Settings.Button_Font_Size
            ' The checkbox is ticked only for the exact text "ON"; any other stored text leaves it
            ' unticked.
            Chk_Button_Color_PST6.Checked = (My.Settings.Button_Color_PST6 = "ON")
        Else
            ' This branch reads no colour setting, so the checkbox keeps the state the designer
            ' gave it.
            NumericUpDown1_Btn_Width.Value = My.Settings.Button_Width2
            NumericUpDown2_Btn_Heigth.Value = My.Settings.Button_Heigth2
            NumericUpDown3_Font_Siz.Value = My.Settings.Button_Font_Size2
        End If
        ' NameBox 0 selects the code-name radio and every other value selects the product-name
        ' radio. It is read in both modes, but Button3 writes it only in the first mode.
        If My.Settings.NameBox = 0 Then
            Radio1_BoxCodeName.Checked = True
        Else
            Radio1_BoxPrdName.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the preview by emptying FlowLayoutPanel1 and then adding five runs of six sample
    ''' buttons, 30 in all, sized and fonted from the three NumericUpDowns. When the checkbox is
    ''' ticked, the runs are coloured LightSkyBlue, LightGreen, LightPink, Violet and LightSalmon in
    ''' that order; otherwise every button is white.
    ''' </summary>
    Private Sub Create_Button_New()
        ' The wait cursor lasts only until the form next processes messages.
        Cursor.Current = Cursors.WaitCursor
        ' The loop counts down because disposing a child removes it from the collection. Going
        ' backwards keeps index j pointing at a control that has not yet been handled.
        For j As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            Dim old As Control = FlowLayoutPanel1.Controls(j)
            Dim oldBt As DevExpress.XtraEditors.SimpleButton = TryCast(old, DevExpress.XtraEditors.SimpleButton)
            Dim oldFont As Font = Nothing
            ' The font is read before the button is disposed and released afterwards, because each
            ' preview button was given its own Font object below.
            If oldBt IsNot Nothing AndAlso oldBt.Appearance.Options.UseFont Then
                oldFont = oldBt.Appearance.Font
            End If
            old.Dispose()
            If oldFont IsNot Nothing Then oldFont.Dispose()
        Next
        FlowLayoutPanel1.Controls.Clear()
        Try
            For i As Integer = 1 To 6
                Dim bt As New DevExpress.XtraEditors.SimpleButton
                ' Convert.ToInt32 rounds the decimal value to the nearest integer, with halves
                ' going to the even number, so 120.5 becomes 120 and 121.5 becomes 122.
                bt.Size = New Size(Convert.ToInt32(NumericUpDown1_Btn_Width.Value), Convert.ToInt32(NumericUpDown2_Btn_Heigth.Value))
                bt.Text = "A12345 " & i
                If Chk_Button_Color_PST6.Checked = True Then
                    bt.Appearance.BackColor = Color.LightSkyBlue
                Else
                    bt.Appearance.BackColor = Color.White
                End If
                ' If the font cannot be built, for example for a size of zero, the button keeps
                ' its default font and is still added.
                Try
                    bt.Appearance.Font = New Font("Tahoma", Convert.ToSingle(NumericUpDown3_Font_Siz.Value), FontStyle.Regular)
                Catch ex As Exception

                End Try

                bt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                bt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                FlowLayoutPanel1.Controls.Add(bt)
                bt.Cursor = Cursors.Hand
            Next

        Catch ex As Exception

        End Try

        ' This run repeats the first one and changes only the ticked colour, as do the three runs
        ' after it. A change to the size or font logic has to be made in all five runs.
        Try
            For i As Integer = 1 To 6
                Dim bt As New DevExpress.XtraEditors.SimpleButton
                bt.Size = New Size(Convert.ToInt32(NumericUpDown1_Btn_Width.Value), Convert.ToInt32(NumericUpDown2_Btn_Heigth.Value))
                bt.Text = "A12345 " & i
                If Chk_Button_Color_PST6.Checked = True Then
                    bt.Appearance.BackColor = Color.LightGreen
                Else
                    bt.Appearance.BackColor = Color.White
                End If
                Try
                    bt.Appearance.Font = New Font("Tahoma", Convert.ToSingle(NumericUpDown3_Font_Siz.Value), FontStyle.Regular)
                Catch ex As Exception

                End Try

                bt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                bt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                FlowLayoutPanel1.Controls.Add(bt)
                bt.Cursor = Cursors.Hand
            Next

        Catch ex As Exception

        End Try

        Try
            For i As Integer = 1 To 6
                Dim bt As New DevExpress.XtraEditors.SimpleButton
                bt.Size = New Size(Convert.ToInt32(NumericUpDown1_Btn_Width.Value), Convert.ToInt32(NumericUpDown2_Btn_Heigth.Value))
                bt.Text = "A12345 " & i
                If Chk_Button_Color_PST6.Checked = True Then
                    bt.Appearance.BackColor = Color.LightPink
                Else
                    bt.Appearance.BackColor = Color.White
                End If
                Try
                    bt.Appearance.Font = New Font("Tahoma", Convert.ToSingle(NumericUpDown3_Font_Siz.Value), FontStyle.Regular)
                Catch ex As Exception

                End Try

                bt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                bt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                FlowLayoutPanel1.Controls.Add(bt)
                bt.Cursor = Cursors.Hand
            Next

        Catch ex As Exception

        End Try

        Try
            For i As Integer = 1 To 6
                Dim bt As New DevExpress.XtraEditors.SimpleButton
                bt.Size = New Size(Convert.ToInt32(NumericUpDown1_Btn_Width.Value), Convert.ToInt32(NumericUpDown2_Btn_Heigth.Value))
                bt.Text = "A12345 " & i
                If Chk_Button_Color_PST6.Checked = True Then
                    bt.Appearance.BackColor = Color.Violet
                Else
                    bt.Appearance.BackColor = Color.White
                End If
                Try
                    bt.Appearance.Font = New Font("Tahoma", Convert.ToSingle(NumericUpDown3_Font_Siz.Value), FontStyle.Regular)
                Catch ex As Exception

                End Try

                bt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                bt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                FlowLayoutPanel1.Controls.Add(bt)
                bt.Cursor = Cursors.Hand
            Next

        Catch ex As Exception

        End Try

        Try
            For i As Integer = 1 To 6
                Dim bt As New DevExpress.XtraEditors.SimpleButton
                bt.Size = New Size(Convert.ToInt32(NumericUpDown1_Btn_Width.Value), Convert.ToInt32(NumericUpDown2_Btn_Heigth.Value))
                bt.Text = "A12345 " & i
                If Chk_Button_Color_PST6.Checked = True Then
                    bt.Appearance.BackColor = Color.LightSalmon
                Else
                    bt.Appearance.BackColor = Color.White
                End If
                Try
                    bt.Appearance.Font = New Font("Tahoma", Convert.ToSingle(NumericUpDown3_Font_Siz.Value), FontStyle.Regular)
                Catch ex As Exception

                End Try

                bt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                bt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
                FlowLayoutPanel1.Controls.Add(bt)
                bt.Cursor = Cursors.Hand
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each of these four handlers rebuilds the whole preview on every change, including the
    ''' changes made while Load fills the controls.
    ''' </summary>
    Private Sub NumericUpDown1_Btn_Width_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1_Btn_Width.ValueChanged
        Create_Button_New()
    End Sub

    Private Sub NumericUpDown2_Btn_Heigth_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2_Btn_Heigth.ValueChanged
        Create_Button_New()
    End Sub

    Private Sub NumericUpDown3_Fotn_Siz_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown3_Font_Siz.ValueChanged
        Create_Button_New()
    End Sub

    Private Sub Chk_Button_Color_PST6_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Button_Color_PST6.CheckedChanged
        Create_Button_New()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor

        ' This is the same caption test as in Load, so a form opened in one mode never writes the
        ' other group's settings.
        If Me.Text = "ปรับขนาดปุ่มF1" Then
            My.Settings.Button_Width = NumericUpDown1_Btn_Width.Value
            My.Settings.Button_Heigth = NumericUpDown2_Btn_Heigth.Value
            My.Settings.Button_Font_Size = NumericUpDown3_Font_Siz.Value
            ' The flag is stored as "ON" or as an empty string, to match the exact comparison in
            ' Load.
            If Chk_Button_Color_PST6.Checked = True Then
                My.Settings.Button_Color_PST6 = "ON"
            Else
                My.Settings.Button_Color_PST6 = ""
            End If
            If Radio1_BoxCodeName.Checked = True Then
                My.Settings.NameBox = 0
            Else
                My.Settings.NameBox = 1
            End If
            My.Settings.Save()
            ' The success message appears only when the stored width equals the control value
            ' after Save; otherwise nothing is shown.
            If My.Settings.Button_Width = NumericUpDown1_Btn_Width.Value Then
                msg_ok("OK", "สำเร็จ")
            End If
        Else

            ' This group stores size and font only. The colour checkbox and the name radios are
            ' not saved in this mode.
            My.Settings.Button_Width2 = NumericUpDown1_Btn_Width.Value
            My.Settings.Button_Heigth2 = NumericUpDown2_Btn_Heigth.Value
            My.Settings.Button_Font_Size2 = NumericUpDown3_Font_Siz.Value

            My.Settings.Save()
            If My.Settings.Button_Width2 = NumericUpDown1_Btn_Width.Value Then
                msg_ok("OK", "สำเร็จ")
            End If
        End If

    End Sub

    ''' <summary>
    ''' If frm_Storage_Panal is visible, it reloads through Search_Data_Store.
    ''' frm_Storage_Panal_Ad_Cut reloads only when it is visible and its caption equals the exact
    ''' text tested below.
    ''' </summary>
    Private Sub frm_Storage_Panal_Setting_Button_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If frm_Storage_Panal.Visible = True Then
            frm_Storage_Panal.Search_Data_Store()
        End If
        With frm_Storage_Panal_Ad_Cut
            If .Visible = True Then
                If .Text = "เลือกตำแหน่งช่องเก็บสินค้า(รับเข้า)" Then
                    .Search_Data_Store()
                End If


            End If
        End With
    End Sub

    
End Class
