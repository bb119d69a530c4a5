''' <summary>
''' สรุปรายรับรายวัน
''' </summary>
Public Class Report10_Summary_day
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
