''' <summary>
''' ใบตรวจนับสินค้า
''' </summary>
Public Class Report_Produck_Stock_Check
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
