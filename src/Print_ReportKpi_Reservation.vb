''' <summary>
''' KPI ใบจอง
''' </summary>
Public Class Print_ReportKpi_Reservation
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
