''' <summary>
''' รายงานค่าคอมมิชชั่นสาขา
''' </summary>
Public Class Report_commision_shop
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
