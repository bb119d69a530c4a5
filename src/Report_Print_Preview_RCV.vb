' Telerik report whose constructor sets up its contents by calling InitializeComponent.
Partial Public Class Report_Print_Preview_RCV
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
