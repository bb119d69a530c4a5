''' <summary>
''' รายงานหลุดจำนำ
''' </summary>
Public Class Report4_Ount_Off
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
