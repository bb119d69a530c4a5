Partial Class frm_invoice_ad
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents Label2 As Label
    Private WithEvents Label1 As Label
End Class
