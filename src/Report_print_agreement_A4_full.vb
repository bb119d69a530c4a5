' Declares a class whose constructor's only work is calling InitializeComponent.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Report_print_agreement_A4_full
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
