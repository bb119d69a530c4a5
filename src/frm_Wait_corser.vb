''' <summary>
''' The wait form that the SplashScreenManagers of frm_Login and other screens show while work
''' runs (ShowWaitForm / CloseWaitForm).
''' </summary>
Public Class frm_Wait_corser
End Class
