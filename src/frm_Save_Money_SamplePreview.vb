''' <summary>
''' A larger view of the sample bill picture that frm_Save_Money puts in PictureBox1.
''' </summary>
Public Class frm_Save_Money_SamplePreview
    Private Sub frm_Save_Money_SamplePreview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
End Class
