' Defines a Telerik report whose constructor only calls InitializeComponent.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Report_Sale_Bill_detail
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
