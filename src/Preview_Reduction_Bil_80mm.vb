''' <summary>
''' ใบลดต้น
''' </summary>
Public Class Preview_Reduction_Bil_80mm
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
