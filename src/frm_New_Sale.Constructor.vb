Option Strict Off

Partial Public Class frm_New_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Each receipt format keeps its own print state, so full-page and 80 mm settings never
    ''' overwrite each other.
    ''' </summary>
    Private _receiptA4State As New SaleReceiptPrintState()
    Private _receipt80State As New SaleReceiptPrintState()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, so it is checked before disposing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
