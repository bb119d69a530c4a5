' Telerik report class that sets up its components when constructed.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Report_ACC_Mont
    ''' <summary>
    ''' InitializeComponent runs here, before any caller can use the report.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub
End Class
