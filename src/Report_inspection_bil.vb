''' <summary>
''' ใบตรวจสอบบ้านก่อนส่งมอบ
''' </summary>
Public Class Report_inspection_bil
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
