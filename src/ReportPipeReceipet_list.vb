''' <summary>
''' รายการใบเสร็จรับเงิน
''' </summary>
Public Class ReportPipeReceipet_list
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
