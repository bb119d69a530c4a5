' Defines a Telerik report class whose constructor only calls InitializeComponent.
Imports Telerik.Reporting

Partial Public Class Report_Sale_Group_Product
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
