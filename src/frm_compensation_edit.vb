' Edits one compensation row: after the user confirms, Save writes the combo's division and the
' cleaned detail text to the row whose ID is in lbl_id, then refreshes frm_compensation's grid and
' closes. lbl_id must already hold that ID.
Imports System.Data.SqlClient

Public Class frm_compensation_edit
    Private Sub frm_compensation_edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        Dim aa = confirm("คุณต้องการแก้ไขเป็น (" + Txt_Detail.Text + ") " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน")
        ' Answering No returns before any database work.
        If aa = vbNo Then Exit Sub

        connect()

        Sql = "update TB_Emproyee_compensation set 
            Division=@Division,
            Detail=@Detail 
            where Compensation_ID=@Compensation_ID"

        ' An empty switch setting sends the update through Cn; any other value uses Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@Compensation_ID", lbl_id.Text)

        cmd.Parameters.AddWithValue("@Division", CleanTextinput(Combo_Division.Text))
        cmd.Parameters.AddWithValue("@Detail", CleanTextinput(Txt_Detail.Text))

        Dim numAffectedRows As Integer = cmd.ExecuteNonQuery()

        ' Zero affected rows means no row had that ID, so the form stays open.
        If numAffectedRows = 0 Then
            msg_error("ไม่สามารถแก้ไขข้อมูลได้ !", "ผิดพลาด")
        Else
            msg_ok("แก้ไข สำเร็จ", "สำเร็จ")

            frm_compensation.Get_datagridview()

            Me.Close()

        End If

    End Sub

End Class
