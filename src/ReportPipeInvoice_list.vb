''' <summary>
''' รายการใบแจ้งหนี้
''' </summary>
Public Class ReportPipeInvoice_list
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
