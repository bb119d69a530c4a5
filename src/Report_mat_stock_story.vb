''' <summary>
''' ความเคลื่อนไหววัตถุดิบ
''' </summary>
Public Class Report_mat_stock_story
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
