' Constructs this partial class by running base construction first, then InitializeComponent.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class Print_product_delivery
    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
