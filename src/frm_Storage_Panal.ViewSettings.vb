' Fills six location pickers with the distinct PST1–PST6 values from TB_Location_Store and
' restores the saved warehouse, room, flow direction, name mode and panel sizes from My.Settings.
' Changing flow direction or name mode, or pressing reset, reruns Search_Data_Store. On close the
' flow panels are emptied, and layout, warehouse, room and direction are saved only if the zone
' picker is still on its catch-all item.
Imports System.Data.SqlClient
Imports System.Net.Http
Imports DevExpress.Utils.About
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Partial Public Class frm_Storage_Panal
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager

    ''' <summary>
    ''' Each picker is cleared before its query so that reopening never duplicates items. PST1 and
    ''' PST2 get their saved text, while PST3–PST6 get an extra catch-all item appended after the
    ''' query and start on it.
    ''' </summary>
    Private Sub frm_Storage_Panal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Txt_PST1.Items.Clear()
        M_cd.Sql = "select Distinct PST1 from TB_Location_Store Order by PST1 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST1)
        Txt_PST1.Text = My.Settings.Panal1_Kung

        Txt_PST2.Items.Clear()
        M_cd.Sql = "select Distinct PST2 from TB_Location_Store Order by PST2 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST2)
        Txt_PST2.Text = My.Settings.Panal1_Room

        Txt_PST3_Zone.Items.Clear()
        M_cd.Sql = "select Distinct PST3 from TB_Location_Store Order by PST3 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST3_Zone)
        Txt_PST3_Zone.Items.Add("ทั้งหมด")
        Txt_PST3_Zone.Text = "ทั้งหมด"

        Txt_PST4.Items.Clear()
        M_cd.Sql = "select Distinct PST4 from TB_Location_Store Order by PST4 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST4)
        Txt_PST4.Items.Add("ทั้งหมด")
        Txt_PST4.Text = "ทั้งหมด"

        Txt_PST5.Items.Clear()
        M_cd.Sql = "select Distinct PST5 from TB_Location_Store Order by PST5 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST5)
        Txt_PST5.Items.Add("ทั้งหมด")
        Txt_PST5.Text = "ทั้งหมด"

        Txt_PST6.Items.Clear()
        M_cd.Sql = "select Distinct PST6 from TB_Location_Store Order by PST6 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST6)
        Txt_PST6.Items.Add("ทั้งหมด")
        Txt_PST6.Text = "ทั้งหมด"

        ' Only 0, 1 and 2 are mapped; any other stored value leaves all three direction radios
        ' unchecked.
        If My.Settings.FlowDirection = 0 Then
            RadioButton1_Left_Ligth.Checked = True
        ElseIf My.Settings.FlowDirection = 1 Then
            RadioButton2_Top_Dow.Checked = True
        ElseIf My.Settings.FlowDirection = 2 Then
            RadioButton3_BottomUp.Checked = True
        End If

        PanelControl2_E.Visible = True
        PanelControl3_Left_D.Visible = True
        PanelControl6_Right_C_F.Visible = True
        PanelControl7_Center_B_E.Visible = True
        SplitterControl1.Visible = True
        SplitterControl2.Visible = True
        SplitterControl3.Visible = True
        SplitterControl4.Visible = True
        SplitterControl5.Visible = True
        SplitterControl6.Visible = True
        SplitterControl7.Visible = True
        GroupZ1.Visible = True
        GroupZ2.Visible = True
        GroupZ3.Visible = True
        GroupZ4.Visible = True
        GroupZ5.Visible = True
        GroupZ6.Visible = True

        ' Sizes are applied before docking. Bottom docking keeps the height and right docking
        ' keeps the width, so the saved values become the docked extents.
        PanelControl6_Right_C_F.Width = My.Settings.frm_Storage_Panal_Pal6_Width
        PanelControl7_Center_B_E.Width = My.Settings.frm_Storage_Panal_Pal7_Width

        GroupZ6.Height = My.Settings.frm_Storage_Panal_GroupZ6_Heigth
        PanelControl2_E.Height = My.Settings.frm_Storage_Panal_Pal2_Heigth
        PanelControl3_Left_D.Height = My.Settings.frm_Storage_Panal_Pal3_Heigth

        PanelControl3_Left_D.Dock = DockStyle.Bottom
        PanelControl2_E.Dock = DockStyle.Bottom
        PanelControl6_Right_C_F.Dock = DockStyle.Right
        PanelControl7_Center_B_E.Dock = DockStyle.Right
        ' Zero selects the code-name mode; any other stored value, for example 1.0, selects the
        ' product-name mode.
        If My.Settings.NameBox = 0.0 Then
            Radio1_BoxCodeName.Checked = True
            Radio1_BoxPrdName.Checked = False
        Else
            Radio1_BoxPrdName.Checked = True
            Radio1_BoxCodeName.Checked = False
        End If
    End Sub
    Private Sub frm_Storage_Panal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        FlowLayoutPanel1.Controls.Clear()
        FlowLayoutPanel2.Controls.Clear()
        FlowLayoutPanel3.Controls.Clear()
        FlowLayoutPanel4.Controls.Clear()
        FlowLayoutPanel5.Controls.Clear()
        FlowLayoutPanel6.Controls.Clear()

        ' The settings are written only when the zone picker is on the catch-all item. If one zone
        ' was chosen at close, nothing is saved, including warehouse, room and direction. If no
        ' direction radio is checked, the stored FlowDirection is left unchanged.
        If Txt_PST3_Zone.Text = "ทั้งหมด" Then 'เซ็ทค่า เอาไว้เปิดโปรแกรมใหม่แล้วจะได้จำขนาดช่อง
            My.Settings.frm_Storage_Panal_Pal6_Width = PanelControl6_Right_C_F.Width
            My.Settings.frm_Storage_Panal_Pal7_Width = PanelControl7_Center_B_E.Width

            My.Settings.frm_Storage_Panal_GroupZ6_Heigth = GroupZ6.Height
            My.Settings.frm_Storage_Panal_Pal2_Heigth = PanelControl2_E.Height
            My.Settings.frm_Storage_Panal_Pal3_Heigth = PanelControl3_Left_D.Height

            My.Settings.Panal1_Kung = Txt_PST1.Text
            My.Settings.Panal1_Room = Txt_PST2.Text

            If RadioButton1_Left_Ligth.Checked = True Then
                My.Settings.FlowDirection = 0
            ElseIf RadioButton2_Top_Dow.Checked = True Then
                My.Settings.FlowDirection = 1
            ElseIf RadioButton3_BottomUp.Checked = True Then
                My.Settings.FlowDirection = 2
            End If

            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all six pickers and swallows every typed key, so their text can only come
    ''' from list picks or from code.
    ''' </summary>
    Private Sub Txt_PST1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_PST3_Zone.KeyPress, Txt_PST4.KeyPress, Txt_PST5.KeyPress, Txt_PST6.KeyPress, Txt_PST2.KeyPress, Txt_PST1.KeyPress
        e.Handled = True
    End Sub
    Private Sub Txt_PST2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PST2.SelectedIndexChanged
        ' The group caption follows the selected room.
        GroupControl1.Text = Txt_PST2.Text
    End Sub
    Private Sub btn_Reset_Get_Data_Click(sender As Object, e As EventArgs) Handles btn_Reset_Get_Data.Click
        ' The selection list is hidden first, so it stays hidden even when validation below stops
        ' the refresh.
        GroupControl2_List_Select.Visible = False

        ' Warehouse and room are both required, and they are checked in that order. If both are
        ' empty, only the warehouse message is shown.
        If Txt_PST1.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือก คลังสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_PST2.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือก ห้องเก็บสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        Search_Data_Store()
    End Sub
    Private Sub RadioButton1_Left_Ligth_Click(sender As Object, e As EventArgs) Handles RadioButton1_Left_Ligth.Click
        ' The search runs only when this click leaves the radio checked.
        If RadioButton1_Left_Ligth.Checked = True Then
            Search_Data_Store()
        End If
    End Sub

    Private Sub RadioButton2_Top_Dow_Click(sender As Object, e As EventArgs) Handles RadioButton2_Top_Dow.Click
        If RadioButton2_Top_Dow.Checked = True Then
            Search_Data_Store()
        End If
    End Sub

    Private Sub RadioButton3_BottomUp_Click(sender As Object, e As EventArgs) Handles RadioButton3_BottomUp.Click
        If RadioButton3_BottomUp.Checked = True Then
            Search_Data_Store()
        End If
    End Sub
    Private Sub Radio1_BoxCodeName_Click(sender As Object, e As EventArgs) Handles Radio1_BoxCodeName.Click
        ' Both radios of the pair are set explicitly, so exactly one is checked whatever their
        ' grouping. The test below then passes and every click reruns the search.
        Radio1_BoxCodeName.Checked = True
        Radio1_BoxPrdName.Checked = False
        If Radio1_BoxCodeName.Checked = True Then
            Search_Data_Store()
        End If
    End Sub
    Private Sub Radio1_BoxPrdName_Click(sender As Object, e As EventArgs) Handles Radio1_BoxPrdName.Click
        ' Mirrors the code-name handler. It forces this radio on and the other off, then
        ' refreshes.
        Radio1_BoxPrdName.Checked = True
        Radio1_BoxCodeName.Checked = False
        If Radio1_BoxPrdName.Checked = True Then
            Search_Data_Store()
        End If
    End Sub

End Class
