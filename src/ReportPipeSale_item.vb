''' <summary>
''' รายการขาย (แยกสินค้า)
''' </summary>
Public Class ReportPipeSale_item
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
