''' <summary>
''' รายการใบแจ้งหนี้ (แยกสินค้า)
''' </summary>
Public Class ReportPipeInvoice_item
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
