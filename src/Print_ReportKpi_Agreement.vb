''' <summary>
''' KPI ใบสัญญา
''' </summary>
Public Class Print_ReportKpi_Agreement
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
