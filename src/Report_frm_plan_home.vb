' Telerik report whose constructor sets up its components by calling InitializeComponent.
Partial Public Class Report_frm_plan_home
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
