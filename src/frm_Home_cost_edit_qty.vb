' Updates the quantity and prices of one product line in a home budget from this form's fields.
' The quantity must parse as an integer and the user must confirm before any database work starts.
' The update goes through a parameterized command on Cn or Cn2, depending on a setting. On success
' it refreshes the grid on frm_Home_budget and closes this form.
Imports System.Data.SqlClient

Public Class frm_Home_cost_edit_qty
    Private Sub frm_Home_cost_edit_qty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        '========================================= เช็คค่าว่าง ===========================================
        Dim qty As Integer
        ' NumberStyles.Any accepts current-culture group separators and currency symbols, e.g.
        ' "1,000" under en-US gives 1000, and text that fails to parse stops here.
        If Not Integer.TryParse(txt_new_qty.Text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, qty) Then

            '<========= ข้อความแจ้งเตือน =========>
            Call msg_confirm("กรุณาระบุเป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
            '<==================================================>

        Else

            '<========= ข้อความแจ้งเตือน =========>
            Dim result = confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
            ' Answering No leaves before connect() runs, so nothing is written.
            If result = MsgBoxResult.No Then
                Exit Sub
            End If
            '<============================================>

        End If
        '=================================================================================================

        '=======================================================================================================================================
        '===================================================================== อัพเดทข้อมูล เริ่มที่ตรงนี้ =====================================
        Cursor.Current = Cursors.WaitCursor ' คำสั่งให้หน้าเมาส์วนๆ
        Call connect()

        Sql = "update tbl_home_budget set HS_P_Qty=@HS_P_Qty,HS_P_Price=@HS_P_Price,HS_P_PriceS=@HS_P_PriceS where H_ID=@H_ID AND HS_P_ID=@HS_P_ID"

        ' An empty setting selects Cn, and any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' The row is matched on both the label's H_ID and the product ID text, so both must match
        ' an existing row.
        cmd.Parameters.AddWithValue("@H_ID", Lbl_H_ID.Text)
        cmd.Parameters.AddWithValue("@HS_P_ID", txt_prd_id.Text)
        ' The quantity was parsed above as a whole number within Integer range.
        cmd.Parameters.AddWithValue("@HS_P_Qty", qty)
        cmd.Parameters.AddWithValue("@HS_P_Price", txt_price.Text)
        cmd.Parameters.AddWithValue("@HS_P_PriceS", txt_priceS.Text)


        ' ExecuteNonQuery returns the affected row count, so zero means no row had that H_ID and
        ' HS_P_ID pair.
        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            '<========= ข้อความแจ้งเตือน =========>
            Call msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")

            '<=========================================>
        Else
            '============ รีเฟรชดาต้ากริด ============ 
            frm_Home_budget.Get_datagridview()
            '<=========================================>

            '<========= ข้อความแจ้งเตือน =========>
            Call msg_ok("แก้ไขจำนวนและราคาสำเร็จ", "สำเร็จ")
            ' The form closes only after a successful update, so a failed update leaves the
            ' entered values in place.
            Close()
            '<=========================================>
        End If
    End Sub
End Class
