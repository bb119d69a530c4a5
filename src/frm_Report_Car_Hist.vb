''' <summary>
''' Returns the window to normal state whenever this report form closes.
''' </summary>
Public Class frm_Report_Car_Hist
    Private Sub frm_Report_Car_Hist_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
