' A Telerik Reporting report whose constructor only calls InitializeComponent.
Public Partial Class Report_Payment_Day
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
