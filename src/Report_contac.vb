''' <summary>
''' รายชื่อผู้ติดต่อ
''' </summary>
Public Class Report_contac
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
