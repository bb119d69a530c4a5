' Fills two combo boxes from database name lists, then opens one of five report previews on
' frm_Report, chosen by exact match of the typed report name. The shared Sql value must be set
' before each cmd_excuteComboBoxAndListBox call.
Imports DevExpress.XtraEditors

Public Class frm_Report_Select

    Private Sub frm_Report_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Sql = "select Grp_prd_Name from tb_Gruop_Product Order by Grp_prd_Name ASC"
        cmd_excuteComboBoxAndListBox(ComBo_Group_Prd)
        ' Added only after the query call, so this extra entry follows the loaded group names.
        ComBo_Group_Prd.Items.Add("ทั้งหมด")

        Sql = "select Cus_Name_Last from tb_Customer Order by Cus_Name_Last ASC"
        cmd_excuteComboBoxAndListBox(ComBo_Cus)
        ComBo_Cus.Items.Add("ทั้งหมด")
    End Sub

    Private Sub Btn_Report_show_Click(sender As Object, e As EventArgs) Handles Btn_Report_show.Click
        ' Matching is exact string equality, so any extra space or typo falls through to the error
        ' branch.
        If (Txt_Report_name.Text) = "รายงานการตัดสต๊อก แยกกตามลุ่มสินค้า" Then
            frm_Report.Preview_Report_Sale_Prd_Group()
        ElseIf (Txt_Report_name.Text) = "รายงาน สต๊อกสินค้าคงเหลือทุกรายการ" Then
            frm_Report.Preview_Report_Stock()
        ElseIf (Txt_Report_name.Text) = "แสดงรายงานเฉพาะที่มีจำนวนคงเหลือ" Then
            frm_Report.Preview_Report_Stock_UP0()
        ElseIf (Txt_Report_name.Text) = "แสดงรายงานเฉพาะที่มีจำนวนคงเหลือ-ราคาขาย" Then
            frm_Report.Preview_Report_Stock_UP0_PriceSale()
        ElseIf (Txt_Report_name.Text) = "รายงานการขายแยกกตามชื่อลูกค้า" Then
            frm_Report.Preview_Report_sale_customer()
        Else
            msg_error("ชื่อรายงานไม่ถูกต้อง ! ", "ผิดพลาด")
            ' Leaving here skips Me.Close, keeping the form open so the name can be corrected.
            Exit Sub
        End If
        Me.Close()

    End Sub

    Private Sub ComBo_Group_Prd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComBo_Group_Prd.KeyPress
        ' Swallowing every keypress blocks typing, so a group can only be picked from the list.
        e.Handled = True     'Text readonly windows aplication
    End Sub

    Private Sub frm_Report_Select_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including after a preview, so both group controls end visible.
        Me.Lbl_Grp.Visible = True
        Me.ComBo_Group_Prd.Visible = True
    End Sub

End Class
