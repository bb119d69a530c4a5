''' <summary>
''' รายการใบแจ้งซ่อม
''' </summary>
Public Class Print_Report_infrom
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
