' Creating an instance runs InitializeComponent to set up its components.
Partial Public Class Report_Recive_Prd_SN
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
