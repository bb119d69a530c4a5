''' <summary>
''' The follow-up history of a transferred interest (TB_Home_Interested_Detail_Transfer), which
''' frm_interested_Follo fills into DataGridView1 and shows on top.
''' </summary>
Public Class frm_frm_interested_Follo_history_old
    Private Sub frm_frm_interested_Follo_history_old_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DataGridView1.Columns(0).FillWeight = 15
        DataGridView1.Columns(1).FillWeight = 25
        DataGridView1.Columns(2).FillWeight = 100
        DataGridView1.Columns(3).FillWeight = 30
    End Sub
End Class
