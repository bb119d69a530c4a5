' Constructing an instance only runs InitializeComponent to set up its components.
Partial Public Class Report2_2_Titon_Lable80

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
