''' <summary>
''' KPI ติดตามผู้สนใจ (แยกสถานะ)
''' </summary>
Public Class Print_ReportKpi_Interested
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
