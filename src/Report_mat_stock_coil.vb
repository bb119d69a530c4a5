''' <summary>
''' วัตถุดิบคงเหลือ (แยกม้วน)
''' </summary>
Public Class Report_mat_stock_coil
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
