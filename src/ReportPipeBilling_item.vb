''' <summary>
''' รายการใบวางบิล (แยกใบแจ้งหนี้)
''' </summary>
Public Class ReportPipeBilling_item
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
