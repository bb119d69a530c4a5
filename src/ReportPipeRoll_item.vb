''' <summary>
''' รายการรีดท่อ (แยกสินค้า)
''' </summary>
Public Class ReportPipeRoll_item
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
