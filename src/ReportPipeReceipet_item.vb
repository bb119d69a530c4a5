''' <summary>
''' รายการใบเสร็จรับเงิน (แยกใบแจ้งหนี้)
''' </summary>
Public Class ReportPipeReceipet_item
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
