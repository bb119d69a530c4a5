''' <summary>
''' Its only behavior is calling InitializeComponent whenever a new instance is constructed.
''' </summary>
Public Class Report_Barcode_Code128_A4_4Prd

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
