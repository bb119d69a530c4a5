' Telerik report whose constructor does nothing but call InitializeComponent.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class ReportPipeCut_item
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
