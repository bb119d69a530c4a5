' Telerik report whose constructor calls InitializeComponent to set up the report on creation.
Partial Public Class Report_Preview_Sale
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
