''' <summary>
''' รายละเอียดใบสั่งผลิต
''' </summary>
Public Class Report_order_detial
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
