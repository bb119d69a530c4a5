' Creates the report by running InitializeComponent during construction.
Partial Public Class Report2_Mini_Lable80

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
