Partial Class frm_Sale
    Inherits DevExpress.XtraEditors.XtraForm

End Class
