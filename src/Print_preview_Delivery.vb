' A Telerik report whose constructor sets itself up by calling InitializeComponent.
Partial Public Class Print_preview_Delivery
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
