''' <summary>
''' On load, fills the shop name and enables that field only when the logged-in user's Chk_12 value
''' is "1"; the button matches Lbl_Title's Thai text to run one of three previews on frm_Report,
''' then closes.
''' </summary>
Public Class frm_Report_Select_show
    Private Sub frm_Report_Select_show_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Resources.Home_icon
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        'ร้าน/สาขา

        M_cd.Sql = "select * from tb_Shop Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
        Dim Shop_dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Rows(0) expects the Shop_ID query to return a row; no match throws here.
        Txt_Shop_Name.Text = Shop_dt.Rows(0).Item("shop_Name").ToString

        '-------------------------------------------------------
        'เรียกใช้ Chk_12 , สิทธิ์การเปลี่ยน ร้าน-สาขา 1=เปลี่ยนได้ , 0=เปลี่ยนไม่ได้
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim dt_Chk As DataTable = M_cd.cmd_excuteTeDataTable
        If dt_Chk.Rows(0).Item("Chk_12") = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

    End Sub

    Private Sub Btn_Show_Report_Click(sender As Object, e As EventArgs) Handles Btn_Show_Report.Click

        ' If the title matches none of the three strings, no preview runs, but the form still
        ' closes.
        If Lbl_Title.Text = "รายงานการรับเข้าสินค้า" Then
            frm_Report.Report_Preview_RCV()
        ElseIf Lbl_Title.Text = "รายงานการขายสินค้า" Then
            frm_Report.Report_Preview_Sale()
        ElseIf Lbl_Title.Text = "รายงานสต็อกสินค้าคงเหลือ" Then
            frm_Report.Report_Preview_Stock()
        End If

        Me.Close()
    End Sub

    Private Sub Txt_Bil_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_Name.KeyPress
        ' Swallowing every keypress stops typing in the shop name even when it is enabled.
        e.Handled = True
    End Sub


End Class
