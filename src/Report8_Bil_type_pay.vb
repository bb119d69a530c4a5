''' <summary>
''' รายงานตามประเภทการชำระ
''' </summary>
Public Class Report8_Bil_type_pay
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
