''' <summary>
''' Help window whose buttons open other forms modally or pass a web address to the operating
''' system.
''' </summary>
Public Class Frm_Help
    Private Sub Frm_Help_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub Btn_install_Driver_Click(sender As Object, e As EventArgs) Handles Btn_install_Driver.Click
        ' ShowDialog blocks here until that dialog closes, so it stays modal over this window.
        frm_inatal_Driver_Smart_Card.ShowDialog()
    End Sub

    Private Sub btn_Regis_OK_Click(sender As Object, e As EventArgs) Handles btn_Regis_OK.Click
        frm_Register.ShowDialog()
    End Sub

    Private Sub Btn_Open_Manual_Click(sender As Object, e As EventArgs) Handles Btn_Open_Manual.Click
        Process.Start("https://youtu.be/w4zoH_tgoKg")
    End Sub
End Class
