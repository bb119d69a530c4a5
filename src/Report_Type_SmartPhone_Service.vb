''' <summary>
''' รายงานตามรุ่นเครื่อง
''' </summary>
Public Class Report_Type_SmartPhone_Service
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
