Public Class Report_Barcode_Code128_A5_PK

    ''' <summary>
    ''' Each new instance runs InitializeComponent before any other use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
