''' <summary>
''' Form whose load handler sets its window icon from a project resource.
''' </summary>
Public Class frm_picture_show
    Private Sub frm_picture_show_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.borrow_60_1
    End Sub
End Class
