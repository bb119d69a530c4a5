''' <summary>
''' รายงานต้นทุน-ขาย-กำไร (แยกบิล)
''' </summary>
Public Class Report_Print_Preview_Cos_Sale_Balanc_Bil
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
