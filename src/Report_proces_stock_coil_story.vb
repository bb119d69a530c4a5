''' <summary>
''' ความเคลื่อนไหววัตถุดิบแปรรูป (แยกม้วน)
''' </summary>
Public Class Report_proces_stock_coil_story
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
