' Telerik report whose constructor sets up its components by calling InitializeComponent.
Partial Public Class Print_Preview_Bil_ReceiveA5
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
