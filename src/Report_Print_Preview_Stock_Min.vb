''' <summary>
''' สินค้าต่ำกว่าจุดสั่งซื้อ
''' </summary>
Public Class Report_Print_Preview_Stock_Min
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
