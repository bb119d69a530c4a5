' A Telerik report whose constructor initializes its components on creation.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Report_Preview_Total_Book_Bank
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Calls InitializeComponent so each new instance is set up before use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
