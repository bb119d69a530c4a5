Partial Public Class Report2_2_Titon
    ''' <summary>
    ''' Builds the layout and data binding; change items only after InitializeComponent returns.
    ''' </summary>
    Public Sub New()
        'This call is required by the designer
        InitializeComponent()
    End Sub

End Class
