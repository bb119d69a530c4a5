Partial Class Print_Preview_cash_bill
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
