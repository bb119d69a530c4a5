' Builds the sale detail form, frees its designer components on disposal, and keeps two separate
' receipt print-state objects created along with the form.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json


Partial Public Class frm_Sale_Detail
    Inherits DevExpress.XtraEditors.XtraForm

    Private _receiptA4State As New SaleReceiptPrintState()

    Private _receipt80State As New SaleReceiptPrintState()

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing when the designer added none, so it is checked
        ' first.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
