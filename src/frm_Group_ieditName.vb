' Renames a product group by rewriting P_GrName on every TB_Product row that has the old name.
' Both combos list up to 500 distinct existing names; Save checks both, confirms, runs the update,
' refreshes the product form and closes.
Imports System.Data.SqlClient
Public Class frm_Group_ieditName
    Private Sub frm_Group_ieditName_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Sql is shared state, so it is set again before each fill call.
        Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC" : cmd_excuteComboBoxAndListBox(Combo_GroupName_Old)
        Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC" : cmd_excuteComboBoxAndListBox(Combo_GroupName_New)
    End Sub
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If String.IsNullOrEmpty(Combo_GroupName_Old.Text) = True Then
            msg_confirm("กรุณาเลือกหมวดหมู่เดิม !", "แจ้งเตือน")
        Else
            If String.IsNullOrEmpty(Combo_GroupName_New.Text) = True Then
                msg_confirm("กรุณาระบุหมวดหมู่ใหม่ !", "แจ้งเตือน")
            Else
                If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
                Cursor.Current = Cursors.WaitCursor
                Call connect()
                Sql = "update TB_Product set P_GrName=@P_GrName where P_GrName=@P_GrName_Old"
                ' An empty setting sends the update through Cn; any other value uses Cn2.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@P_GrName_Old", Combo_GroupName_Old.Text)
                cmd.Parameters.AddWithValue("@P_GrName", Combo_GroupName_New.Text)
                ' Zero means no product had the old name, for example when a name was typed rather
                ' than picked.
                If cmd.ExecuteNonQuery = 0 Then
                    msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")
                Else
                    ' Refreshed before closing so frm_Product_ad lists the new name.
                    frm_Product_ad.Reset_Combobox()
                    msg_ok("แก้ไขชื่อหมวดหมู่สำเร็จ", "สำเร็จ")
                    Me.Close()
                End If
            End If
        End If
    End Sub
End Class
