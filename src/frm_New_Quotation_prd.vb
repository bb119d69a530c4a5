' On load, fills the product-group combo box from the group table and runs two more setup
' routines; the customer button opens another form modally.
Imports System.Data.SqlClient

Partial Public Class frm_New_Quotation_prd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frm_New_Quotation_prd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sql is set just before the combo-fill call, which is passed no query of its own.
        Sql = "select Grp_prd_Name from tb_Gruop_Product"
        cmd_excuteComboBoxAndListBox(Comb_grp)
        Call Get_data_Shop_totexbox()
        Call Call_Total()
    End Sub

    Private Sub txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Cus_ID.ButtonClick
        PlaySoundEffect_Click()
        frm_New_Quotation_Prd_Cus.ShowDialog()
    End Sub
End Class
