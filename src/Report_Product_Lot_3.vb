''' <summary>
''' สินค้าคงเหลือตาม Lot
''' </summary>
Public Class Report_Product_Lot_3
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
