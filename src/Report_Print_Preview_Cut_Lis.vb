''' <summary>
''' รายการตัดสต็อก
''' </summary>
Public Class Report_Print_Preview_Cut_Lis
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
