''' <summary>
''' รายชื่อผู้สนใจบ้าน
''' </summary>
Public Class Print_Preview_intereted_in_Home
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Only calls InitializeComponent, so the report's layout comes entirely from that setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
