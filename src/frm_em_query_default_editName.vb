' Renames one row of TB_Emproyee_Query_default: the save handler checks the entered name's length,
' cleans it, rejects it if any row already holds that text, asks for confirmation, then updates
' the row whose QR_ID is shown in lbl_QR_id. On success it refreshes frm_em_query_default's grid
' and closes. Both queries reuse the shared Sql and cmd variables.
Imports System.Data.SqlClient
Public Class frm_em_query_default_editName
    Private Sub frm_em_query_default_editName_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub Btn_Save_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Save_Edit.Click
        ' The length check uses the raw text, not the cleaned value that is saved.
        If txt_Name_New.Text.Length < 4 Then
            Call M_cd.msg_confirm("กรุณาระบุชื่อ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim TextBot As String = CleanTextinput(txt_Name_New.Text)

        M_cd.connect()

        Sql = "select count (*) from TB_Emproyee_Query_default where QR_Detail=@QR_Detail"
        ' An empty setting selects Cn, any other value Cn2; the update repeats this choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@QR_Detail", TextBot)
        ' Any count above zero blocks saving, including when the row being edited already holds
        ' this name.
        If Not CInt(cmd.ExecuteScalar()) <= 0 Then
            Call M_cd.msg_confirm("ชื่อนี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If
        If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        M_cd.connect()

        Sql = "update TB_Emproyee_Query_default set QR_Detail=@QR_Detail where QR_ID=@QR_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@QR_ID", lbl_QR_id.Text)
        cmd.Parameters.AddWithValue("@QR_Detail", TextBot)
        ' Zero affected rows means no row matched QR_ID, so nothing changed.
        If cmd.ExecuteNonQuery = 0 Then
            Call M_cd.msg_confirm("แก้ไข TB_Emproyee_Query_default ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else
            txt_Name_New.Text = ""
            frm_em_query_default.Get_datagridview()
            Call M_cd.msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
            Me.Close()
        End If
    End Sub
End Class
