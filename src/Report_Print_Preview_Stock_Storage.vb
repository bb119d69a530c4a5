''' <summary>
''' สินค้าคงเหลือตามที่เก็บ
''' </summary>
Public Class Report_Print_Preview_Stock_Storage
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
