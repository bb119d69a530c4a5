' Telerik report whose constructor does nothing but call InitializeComponent.
Partial Public Class Preview_Emproyee
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
