' Telerik report whose constructor sets up its components through InitializeComponent.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Report_Barcode_Code128_A4_3Prd
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
