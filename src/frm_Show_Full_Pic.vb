''' <summary>
''' Declares a class whose only added code is a constructor that runs InitializeComponent, so its
''' components are set up on creation.
''' </summary>
Public Class frm_Show_Full_Pic
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
