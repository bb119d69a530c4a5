' Renames an employee category: it rejects names under four characters or already present, asks
' for confirmation, then runs a parameterized UPDATE keyed by lbl_category_id. On success it
' refreshes frm_em_category's grid and closes.
Imports ElvoVio._0._0.M_cd
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Data.OleDb
Imports DevExpress.XtraBars
Imports Newtonsoft.Json.Linq
Imports ThaiNationalIDCard
Imports DevExpress.XtraEditors.Repository
Imports ElvoVio._0._0.M_gn

Public Class frm_em_category_access_Edit
    Private Sub frm_em_category_access_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Private Sub Btn_Save_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Save_Edit.Click

        ' The length rule applies to the raw text, before CleanTextinput runs.
        If txt_group_New.Text.Length < 4 Then
            msg_confirm("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim category_name_up As String = CleanTextinput(txt_group_New.Text)

        ' The name is embedded as a literal with each single quote doubled, so O'Neil becomes
        ' O''Neil; any matching row, including this category's unchanged name, blocks the save.
        Sql = "select count (*) from TB_Emproyee_Category where category_name='" & category_name_up.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        connect()
        Sql = "update TB_Emproyee_Category set category_name=@category_name where category_id=@category_id"
        ' An empty setting selects connection Cn; any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@category_id", lbl_category_id.Text)
        cmd.Parameters.AddWithValue("@category_name", category_name_up)

        ' Zero affected rows means no row has that id, so the form stays open.
        Dim ii As Integer = cmd.ExecuteNonQuery
        If ii = 0 Then
            msg_confirm("แก้ไข TB_Emproyee_Category ไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else
            txt_group_New.Text = ""
            frm_em_category.Get_Data_To_GridView1()
            msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
            Me.Close()
        End If

    End Sub
End Class
