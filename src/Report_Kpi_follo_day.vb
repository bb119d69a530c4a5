''' <summary>
''' KPI ติดตามผู้สนใจรายวัน
''' </summary>
Public Class Report_Kpi_follo_day
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
