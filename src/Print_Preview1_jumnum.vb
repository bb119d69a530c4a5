''' <summary>
''' Sizes the form to a centered, normal window of 1200 by 700 pixels when it loads.
''' </summary>
Public Class Print_Preview1_jumnum
    Private Sub Print_Preview1_jumnum_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Normal
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Size = New System.Drawing.Size(1200, 700)
    End Sub

    Private Sub Print_Preview1_jumnum_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' If the window is maximized or minimized, this returns it to normal state as closing
        ' begins.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
