''' <summary>
''' ใบโอนสินค้า
''' </summary>
Public Class Print_Preview_TRF
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
