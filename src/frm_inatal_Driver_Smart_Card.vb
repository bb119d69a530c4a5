Public Class frm_inatal_Driver_Smart_Card
    Dim Devmgmt As System.Diagnostics.Process

    Private Sub frm_inatal_Driver_Smart_Card_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub Btn_install_Driver_Click(sender As Object, e As EventArgs) Handles Btn_install_Driver.Click
        Try
            ' A failure to open Device Manager is ignored so the installer below still runs.
            Devmgmt = System.Diagnostics.Process.Start("devmgmt.msc")
        Catch ex As Exception
        End Try

        Try
            ' The installer path is relative to the program folder. If it cannot start, the
            ' exception message is shown.
            Dim Install_Driver As System.Diagnostics.Process = System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath() & "\Smart Card Driver\autorun.exe")
            ' ประกาศตัวแปรอ็อบเจกต์ Process เก็บสิ่งที่โปรแกรมต้องการให้ทำงาน
        Catch v As Exception
            msg_confirm("ไม่พบไฟล์ " & v.Message(), "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_Open_Lazada_Click(sender As Object, e As EventArgs) Handles Btn_Open_Lazada.Click

        System.Diagnostics.Process.Start("https://www.lazada.co.th/products/smart-card-reader-smart-id-40-i222474369-s339582155.html")
    End Sub

    Private Sub frm_inatal_Driver_Smart_Card_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Closes only the Device Manager that the install button opened; other consoles the
            ' user has open stay. CloseMainWindow only asks its window to close.
            If Devmgmt IsNot Nothing AndAlso Not Devmgmt.HasExited Then
                Devmgmt.CloseMainWindow() ' ปิด Process ตาม มีบางโปรแกรมใช้คำสั่งนี้ไม่ได้ หากไม่ปิดให้ใช้ Kill() ยิงทิ้งไปเลย
            End If
        Catch a As Exception
        End Try
    End Sub
End Class
