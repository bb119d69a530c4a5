Partial Public Class Report_Barcode_Code128_A9

    ''' <summary>
    ''' Each product row prints three copies of the same label.
    ''' </summary>
    Public Sub New()
        'This call is required by the report designer.
        InitializeComponent()

    End Sub

End Class
