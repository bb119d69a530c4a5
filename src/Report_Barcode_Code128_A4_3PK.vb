' Telerik report class whose constructor does nothing but call InitializeComponent.
Partial Public Class Report_Barcode_Code128_A4_3PK
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
