''' <summary>
''' ใบรับเคลมค่าซ่อมบ้าน
''' </summary>
Public Class Print_Preview_Claim
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
