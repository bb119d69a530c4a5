''' <summary>
''' รายงานรับซื้อรายวัน
''' </summary>
Public Class Report_Receive_Day
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
