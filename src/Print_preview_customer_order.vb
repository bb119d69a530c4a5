' Telerik report whose constructor runs only InitializeComponent when an instance is created.
Partial Public Class Print_preview_customer_order
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
