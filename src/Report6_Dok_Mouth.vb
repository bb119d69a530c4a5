''' <summary>
''' รายงานดอกเบี้ยรายเดือน
''' </summary>
Public Class Report6_Dok_Mouth
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
