''' <summary>
''' รายงานลดต้นรายวัน
''' </summary>
Public Class Report7_Reduction_day
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
