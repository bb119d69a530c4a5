''' <summary>
''' ประวัติการซ่อมรถ
''' </summary>
Public Class Report_Car_Hist
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
