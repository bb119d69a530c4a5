' Raises the form's opacity in steps once it is shown, then closes it, and the closing handler
' fades it back out; both loops sleep on the UI thread.
Imports DevExpress.XtraEditors
Public Class frm_Alert_Fade_in_Fade_Out


    Private Sub frm_Alert_Fade_in_Fade_Out_Load(sender As Object, e As EventArgs) Handles Me.Shown
        Fade_in()
    End Sub
    Private Sub frm_Alert_Fade_in_Fade_Out_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Fade_Out()
    End Sub
    Private Sub Fade_in()
        For i As Single = 0.0 To 1.1 Step 0.1
            Me.Opacity = i
            Me.Refresh()
            Threading.Thread.Sleep(10)
        Next
        ' Closing here raises FormClosing, which runs Fade_Out, so each showing fades in and then
        ' out.
        Me.Close()
    End Sub
    Private Sub Fade_Out()
        For i As Single = 1.1 To 0.0 Step -0.1
            Me.Opacity = i
            Me.Refresh()
            Threading.Thread.Sleep(50)
        Next
    End Sub
End Class
