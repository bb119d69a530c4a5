''' <summary>
''' วัตถุดิบแปรรูปคงเหลือ (แยกม้วน)
''' </summary>
Public Class Report_proces_stock_coil
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
