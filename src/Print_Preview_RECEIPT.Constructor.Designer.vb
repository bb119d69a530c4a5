Partial Class Print_Preview_RECEIPT

    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
